' Startup sequence: registers a URL protocol handler for this executable, checks that user
' settings load and save, handles a second running instance, asks the server for its status, runs
' the update check, then prepares data folders and shows the login form followed by the main
' window. Each stage sits in its own Try block. A settings failure resets the configuration and
' exits, an OFF or blocking server status exits, and only an update result other than "1"
' continues to login. Settings are saved again after the main window closes.
Imports Newtonsoft.Json
Imports System.IO
Imports Microsoft.Win32
Imports System.Windows.Forms.Application
Module Main
	<STAThread()>
	Sub Main(args As String())
		Dim blnRemoteUpdate As Boolean = True
		Dim strUpdateCheck As String = ""

		' 비주얼 스타일을 설정합니다.
		Application.EnableVisualStyles()
		Application.DoEvents()
		Control.CheckForIllegalCrossThreadCalls = False
		' An exception an event leaves unhandled is reported as the program's other errors are, and the
		' window stays (Mono, given no handler, prints it and ends the window's message loop).
		AddHandler Application.ThreadException, Sub(sender, e) fnErrorReport("MAIN:ThreadException", e.Exception)

		' DOMAIN URL 처리 부분
		Try
			Dim regKey As RegistryKey
			' Writes a protocol key under HKEY_CLASSES_ROOT whose shell\open\command runs this
			' executable by its quoted full path; any failure here, such as lacking write access
			' to that hive, is silently ignored.
			regKey = Registry.ClassesRoot.CreateSubKey("vcrmopen")
			Using regKey
				regKey.SetValue("URL protocol", "")
				Using cmdKey As RegistryKey = regKey.CreateSubKey("shell\open\command")
					cmdKey.SetValue("", """" & Application.StartupPath &
								String.Format("\{0}.exe", Process.GetCurrentProcess().ProcessName) & """")
				End Using
			End Using
		Catch ex As Exception
		End Try

		Try
			' Reading one setting and saving a fresh timestamp forces the user settings file to be
			' loaded and written, so a damaged file fails here rather than later.
			Dim intTemp As Integer = My.Settings.CONFIG_AUTO_LOGIN_TF.Length
			My.Settings.CONFIG_DUMMY_CHECK = Now.ToString("yyyyMMddHHmmss")
			My.Settings.Save()
		Catch ex As Exception
			fnErrorReport("MAIN:Main1", ex, "Settings 오류 체크")

			Try
				' Recovery deletes the user config, the folders under
				' LocalApplicationData\Zalsanix whose path contains the assembly name, and the exe
				' config. It then exits, so the reset takes effect only on the next run.
				System.IO.File.Delete(System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal).FilePath)

				Dim diLocal As DirectoryInfo = New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Zalsanix")
				If diLocal.Exists Then
					For Each dir As DirectoryInfo In diLocal.GetDirectories
						If InStr(dir.FullName, My.Application.Info.AssemblyName) > 0 Then
							dir.Delete(True)
						End If
					Next
				End If

			Catch exDelete As Exception
				fnErrorReport("MAIN:Main1", exDelete)
			End Try


			Try
				' The file name is fixed as RenriLia.exe.config, not taken from the assembly
				' name.
				If System.IO.File.Exists($"{Application.StartupPath}\{"RenriLia"}.exe.config") Then
					System.IO.File.Delete($"{Application.StartupPath}\{"RenriLia"}.exe.config")
				End If

			Catch exDelete As Exception
				fnErrorReport("MAIN:Main1", exDelete)
			End Try

			Try
				Dim frmConfigErrorView As RiverControl.frmConfigErrorView = New RiverControl.frmConfigErrorView("비타민CRM", My.Resources.vitamin_icon)
				frmConfigErrorView.ShowDialog()

			Catch exRun As Exception
				ShowMsg("프로그램 환경설정 오류가 발생하여 설정을 초기화하였습니다. 프로그램을 다시 실행하여 주세요. 이 오류가 반복될 경우 고객센터로 문의하여 주세요.", MsgBoxStyle.Exclamation)
			End Try

			' Startup always ends after recovery, whether or not the error form could be shown.
			Exit Sub
		End Try

		Try
			' Mode 1 allows extra instances silently. Mode 0 sets dual mode, warns once and
			' continues. Mode 2 brings the other instance forward and exits. Any other value scans
			' the processes but takes no action.
			Select Case My.Settings.CONFIG_DUPLICATE_RUN_TYPE
				Case 1
				Case Else
					' A UBound above 0 means at least two processes share this name, counting this
					' one; only processes that are still running and have a main window are acted
					' on.
					If UBound(Process.GetProcessesByName(Process.GetCurrentProcess().ProcessName)) > 0 Then
						For Each pro As Process In Process.GetProcessesByName(Process.GetCurrentProcess().ProcessName)
							If Not pro.HasExited AndAlso pro.MainWindowHandle <> IntPtr.Zero Then
								Select Case My.Settings.CONFIG_DUPLICATE_RUN_TYPE
									Case 0
										VARS_LOGIN_DUAL_MODE_TF = True
										ShowMsg("프로그램이 이미 실행 중입니다. 동시 실행 상태에서 데이터 입력, 수정시 특히 더 주의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
										Exit For
									Case 2
										AppActivate(pro.Id)
										Exit Sub
								End Select
							End If
						Next
					End If
			End Select

		Catch exRun As Exception
		End Try

		Try
			' OFF shows a message and exits, and UNABLE or LOGOUT shows the status popup and
			' exits. NOTICE, any other result, or an exception from the check continues startup.
			Dim feedback As RiverControl.RcServerStatus.ServerStatus = RiverControl.RcServerStatus.fnServerStatusCheck(80)

			Select Case feedback.Result
				Case "OFF"
					MsgBox("현재 서버에 접속을 할 수가 없습니다. 자세한 내용은 공지를 참고하여 주시기 바랍니다.", MsgBoxStyle.Critical)
					Exit Sub

				Case "NOTICE"
				Case "UNABLE", "LOGOUT"
					Dim serverStatusPopup As RiverControl.frmServerStatusPopup = New RiverControl.frmServerStatusPopup(My.Resources.vitamin_icon, feedback)
					serverStatusPopup.ShowDialog()
					Exit Sub
				Case Else
			End Select

		Catch ex As Exception
		End Try

		blnRemoteUpdate = True
		' An argument of -A or A, in any letter case, turns off the remote part of the update
		' check.
		If args.Length > 0 Then
			For Each arg As String In args
				Select Case arg.ToUpper
					Case "-A", "A"
						blnRemoteUpdate = False
				End Select
			Next
		End If

		strUpdateCheck = ""
		Try
			strUpdateCheck = RiverControl.RcAutoUpdate.fnAutoUpdateCheck("RenriLia", "RenriLia", blnRemoteUpdate, My.Settings.CONFIG_BETA_USER_TF,
																		"https://www.download.example/pages/download.html")

		Catch ex As Exception
			' If the full call throws, it is retried without the beta flag and page address; an
			' exception from this retry is not caught here.
			strUpdateCheck = RiverControl.RcAutoUpdate.fnAutoUpdateCheck("RenriLia", "RenriLia", blnRemoteUpdate)
		End Try

		' The condition reduces to strUpdateCheck <> "1". Any other result, including "-1", "-2"
		' and "-4", goes on to login, while "1" ends startup.
		If strUpdateCheck = "-1" OrElse strUpdateCheck = "-2" OrElse strUpdateCheck = "-4" OrElse strUpdateCheck <> "1" Then
			Try
				' Shared data lives under CommonApplicationData\Zalsanix\RenriLia, with Photo,
				' Print, Temp and Xml subfolders, created parent first. A failure is reported
				' without stopping login.
				VARS_PATH = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Zalsanix\RenriLia"

				If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)) Then
					Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData))
				End If

				If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Zalsanix") Then
					Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Zalsanix")
				End If

				If Not Directory.Exists(VARS_PATH) Then
					Directory.CreateDirectory(VARS_PATH)
				End If

				If Not Directory.Exists(VARS_PATH & "\Photo") Then
					Directory.CreateDirectory(VARS_PATH & "\Photo")
				End If

				If Not Directory.Exists(VARS_PATH & "\Print") Then
					Directory.CreateDirectory(VARS_PATH & "\Print")
				End If

				If Not Directory.Exists(VARS_PATH & "\Temp") Then
					Directory.CreateDirectory(VARS_PATH & "\Temp")
				End If

				If Not Directory.Exists(VARS_PATH & "\Xml") Then
					Directory.CreateDirectory(VARS_PATH & "\Xml")
				End If

				If Not Directory.Exists(Application.StartupPath & "\Update") Then
					Directory.CreateDirectory(Application.StartupPath & "\Update")
				End If

			Catch ex As Exception
				fnErrorReport("MAIN:Main3", ex, Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData))
			End Try

			Try
				initFtpInfo()
				initFcmInfo()

			Catch ex As Exception
				fnErrorReport("MAIN:Main4", ex)
			End Try

			Try
				Dim frmLogin As frmLogin = New frmLogin()

				' The main window opens only after a successful login, and settings changed during
				' the session are saved when it closes.
				If frmLogin.ShowDialog() = DialogResult.OK Then
					Dim frmMainMdi As frmMainMdi5 = New frmMainMdi5()
					frmMainMdi.ShowDialog()
					My.Settings.Save()
				End If

			Catch ex As Exception
				fnErrorReport("MAIN:Main5", ex)
			End Try
		End If
	End Sub
End Module
