' Shows one sender number and collects proof documents for it. On load it reads the number through
' a stored procedure, sorts it by length and prefix, and decides whether the service-certificate
' document is required. Each browse button runs sbCallOpenFile, which checks the file size and
' uploads the file to FTP at once, under a name built from the sender key and a slot number.
' intFileCount carries that slot from there into sbDocUpdate and sbClearUploadedName. OK checks
' that the required name boxes are filled, asks for confirmation, and calls a second procedure
' that records the submission.
Imports System.Data.SqlClient
Imports System.IO
Imports FluentFTP
Imports RiverControl

Public Class frmConfigSenderNumDocAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Key of the sender number being documented. It is set once by the constructor, sent to both
    ''' procedures and used as the prefix of every uploaded file name.
    ''' </summary>
    Dim intSenderKey As Integer = 0
    ''' <summary>
    ''' Category label set by update_info. fnFormValidCheck compares it with the mobile label to
    ''' require the work document. It stays empty when the number matches none of the prefix lists.
    ''' </summary>
    Dim strSenderDiv As String = ""
    Dim strSenderNum As String = ""
    ''' <summary>
    ''' True means the service-certificate document is required. It is cleared only for a mobile
    ''' number whose AuthMethod is NAME.
    ''' </summary>
    Dim blnImageCertTF As Boolean = True
    ''' <summary>
    ''' Makes the notice dialog appear only before the first file choice in this form instance.
    ''' </summary>
    Dim blnFileNotice As Boolean = False
    ''' <summary>
    ''' Slot of the file being uploaded: 1 business, 2 certificate, 3 work. sbCallOpenFile writes it
    ''' and sbDocUpdate and sbClearUploadedName read it later, so it must be set before the upload
    ''' starts.
    ''' </summary>
    Dim intFileCount As Integer = 1
    ''' <summary>
    ''' InitializeComponent runs first so the designer controls exist before anything uses them. The
    ''' key is kept for update_info at Load.
    ''' </summary>
    Public Sub New(SenderKey As Integer)
        InitializeComponent()
        intSenderKey = SenderKey
    End Sub

    Private Sub frmConfigSenderNumDocAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call update_info()
    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor
            ' Rows are selected by the logged-in user and this sender key. UseTF -1 is passed to
            ' the procedure as it stands.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SENDERNUM_SELECT", New SqlParameter() {
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@SenderKey", intSenderKey),
                                            New SqlParameter("@UseTF", -1)})
            If dt.Rows.Count > 0 Then
                ' Every row overwrites the two text boxes, so with several rows the last one is
                ' what shows.
                For Each drRow As DataRow In dt.Rows
                    strSenderNum = CStr(drRow("SenderNumber"))
                    ' The number is sorted by length and prefix only, and the first matching
                    ' branch wins. For example, 01012345678 has 11 digits and starts with 010, so
                    ' it is a mobile number.
                    If (strSenderNum.Length = 10 Or strSenderNum.Length = 11) And
                        (strSenderNum.StartsWith("010") Or
                         strSenderNum.StartsWith("011") Or
                         strSenderNum.StartsWith("016") Or
                         strSenderNum.StartsWith("017") Or
                         strSenderNum.StartsWith("018") Or
                         strSenderNum.StartsWith("019")
                         ) Then
                        strSenderDiv = "휴대폰"
                        ' AuthMethod is compared without regard to case. NAME disables the
                        ' certificate picker and drops that document from the set fnFormValidCheck
                        ' requires.
                        If drRow("AuthMethod").ToString.ToUpper.Equals("NAME") Then
                            txtImageCert.Enabled = False
                            btnImageCert.Enabled = False
                            blnImageCertTF = False
                        End If
                    ElseIf (strSenderNum.Length = 10 Or strSenderNum.Length = 11 Or strSenderNum.Length = 12) And
                        (strSenderNum.StartsWith("02") Or
                         strSenderNum.StartsWith("031") Or
                         strSenderNum.StartsWith("032") Or
                         strSenderNum.StartsWith("033") Or
                         strSenderNum.StartsWith("041") Or
                         strSenderNum.StartsWith("042") Or
                         strSenderNum.StartsWith("043") Or
                         strSenderNum.StartsWith("044") Or
                         strSenderNum.StartsWith("051") Or
                         strSenderNum.StartsWith("052") Or
                         strSenderNum.StartsWith("053") Or
                         strSenderNum.StartsWith("054") Or
                         strSenderNum.StartsWith("055") Or
                         strSenderNum.StartsWith("061") Or
                         strSenderNum.StartsWith("062") Or
                         strSenderNum.StartsWith("063") Or
                         strSenderNum.StartsWith("064") Or
                         strSenderNum.StartsWith("0502") Or
                         strSenderNum.StartsWith("0503") Or
                         strSenderNum.StartsWith("0504") Or
                         strSenderNum.StartsWith("0505") Or
                         strSenderNum.StartsWith("0506") Or
                         strSenderNum.StartsWith("0507") Or
                         strSenderNum.StartsWith("070") Or
                         strSenderNum.StartsWith("080")
                         ) Then
                        strSenderDiv = "일반번호"
                    ElseIf strSenderNum.Length = 8 And
                        (strSenderNum.StartsWith("1522") Or
                         strSenderNum.StartsWith("1533") Or
                         strSenderNum.StartsWith("1544") Or
                         strSenderNum.StartsWith("1566") Or
                         strSenderNum.StartsWith("1577") Or
                         strSenderNum.StartsWith("1588") Or
                         strSenderNum.StartsWith("1599") Or
                         strSenderNum.StartsWith("1600") Or
                         strSenderNum.StartsWith("1644") Or
                         strSenderNum.StartsWith("1661") Or
                         strSenderNum.StartsWith("1666") Or
                         strSenderNum.StartsWith("1668") Or
                         strSenderNum.StartsWith("1670") Or
                         strSenderNum.StartsWith("1688") Or
                         strSenderNum.StartsWith("1800") Or
                         strSenderNum.StartsWith("1833") Or
                         strSenderNum.StartsWith("1855") Or
                         strSenderNum.StartsWith("1877") Or
                         strSenderNum.StartsWith("1899")
                         ) Then
                        ' Reached for 8-digit numbers such as 15881234. A number that matches none
                        ' of the three lists leaves strSenderDiv at its previous value, which
                        ' starts empty.
                        strSenderDiv = "대표번호"
                    End If
                    txtSenderDiv.Text = strSenderDiv
                    ' The box shows the formatted number, while strSenderNum keeps the raw digits
                    ' used for sorting.
                    txtSenderNum.Text = RcUserLib.fnFormatPhoneNumber(strSenderNum)
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure. The business document is always required,
    ''' the work document only for mobile numbers and the certificate only when blnImageCertTF is
    ''' set. A Yes/No confirmation comes last.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        ' Controls are disabled whatever the result. btnOk_Click re-enables them when this returns
        ' False and in its own Finally block.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        ' Only the name boxes are checked. A box is filled only after a file passes the size
        ' checks in sbCallOpenFile, and it is emptied again if that upload fails.
        If txtImageCompany.Text.Length = 0 Then
            Call ShowMsg("사업자등록증 사진을 첨부하여 주세요.", vbExclamation)
            Return False
        ElseIf strSenderDiv = "휴대폰" AndAlso txtImageWork.Text.Length = 0 Then
            Call ShowMsg("휴대폰 명의자의 재직증명서 또는 사업자와의 관계 확인 서류를 첨부하여 주세요.", vbExclamation)
            Return False
        ElseIf blnImageCertTF AndAlso txtImageCert.Text.Length = 0 Then
            Call ShowMsg("등록하려는 발신번호의 통신서비스이용증명원을 첨부하여 주세요.", vbExclamation)
            Return False
        ElseIf MsgBox("식별이 불가하거나 임의의 서류를 등록한 경우 반려됩니다. 서류 등록을 하시겠습니까?", vbQuestion + vbYesNo) = vbNo Then
            Return False
        End If
        Return True
    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If
        Dim intResult As Integer = 0
        Try
            Cursor = Cursors.WaitCursor
            ' The files are already on the FTP server by now. This call only records the
            ' submission, and any result above zero counts as success.
            intResult = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_SENDERNUM_UPDATE_VALID", New SqlParameter() {
                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                New SqlParameter("@SenderKey", intSenderKey)
                                }))
            If intResult > 0 Then
                Call ShowMsg("발신번호 서류가 등록되었습니다.." & vbCrLf & "서류 검토 후 빠른 시일내로 연락을 드리도록 하겠습니다." & vbCrLf & vbCrLf & "감사합니다.", vbInformation)
                ' Setting DialogResult closes the modal dialog with OK. On failure the dialog
                ' stays open for another try.
                DialogResult = DialogResult.OK
            Else
                Call ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' rtn is the name box of one slot. Its Name picks the slot number and remote file name, so
    ''' renaming those controls breaks the Select Case below.
    ''' </summary>
    Private Sub sbCallOpenFile(rtn As RiverControl.RiverTextBox)
        Try
            If Not blnFileNotice Then
                blnFileNotice = True
                Dim frmNotice As New frmKsNetDocumentNotice
                frmNotice.ShowDialog()
            End If
            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                ' Clearing first means a rejected file leaves the slot empty, so fnFormValidCheck
                ' still demands it.
                rtn.Text = ""
                rtn.Tag = ""
                Dim GetFileInfo As New FileInfo(OpenFileDialog1.FileName)
                Dim strExtension As String = GetFileInfo.Extension.ToLower.Replace(".", "")
                ' 51200 bytes is 50 × 1024. PDFs skip this lower limit, so a 30 KB JPG is refused
                ' but a 30 KB PDF passes.
                If Not strExtension.Equals("pdf") AndAlso GetFileInfo.Length < 51200 Then
                    Call ShowMsg("첨부파일은 50KB 이상의 선명한 이미지를 등록하여 주세요." & vbCrLf & "(카카오톡 등으로 전달 받은 이미지는 반드시 원본 이미지를 첨부하여 주시기 바랍니다.)", vbExclamation)
                    Exit Sub
                End If
                ' 8388608 bytes is 8 × 1024 × 1024, and this limit applies to every file type.
                If GetFileInfo.Length > 8388608 Then
                    Call ShowMsg("첨부파일은 최대 8MB까지 등록할 수 있습니다.", vbExclamation)
                    Exit Sub
                End If
                rtn.Text = OpenFileDialog1.SafeFileName
                Dim strTargetFile As String = ""
                Select Case rtn.Name
                    Case "txtImageCompany"
                        intFileCount = 1
                        ' The remote name is the sender key, the slot number and a label, plus the
                        ' original extension. With sender key 57 and a PDF it starts with 57_1 and
                        ' ends in .pdf.
                        strTargetFile = intSenderKey.ToString & "_1사업자등록증." & strExtension
                    Case "txtImageCert"
                        intFileCount = 2
                        strTargetFile = intSenderKey.ToString & "_2이용증명원." & strExtension
                    Case "txtImageWork"
                        intFileCount = 3
                        strTargetFile = intSenderKey.ToString & "_3재직증명서." & strExtension
                End Select
                ' The upload happens as soon as a file is chosen, not when OK is pressed.
                Call sbDocUpdate(OpenFileDialog1.FileName, strTargetFile)
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub sbDocUpdate(strFileName As String, strTargetFile As String)
        Try
            Cursor = Cursors.WaitCursor
            ProgressBar.Visible = True
            ProgressBar.Invalidate()
            ' Connection details come from VARS_FTP. The Using block disposes the client even when
            ' the upload throws.
            Using client As FtpClient = New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                ' Called by UploadFile while it sends the file. It keeps the bar's value between 0
                ' and 100 whatever percentage arrives.
                Dim progress As System.Action(Of FtpProgress) = Sub(p)
                                                                    If p.Progress = 100 Then
                                                                        ProgressBar.Value = 100
                                                                        ProgressBar.Invalidate()
                                                                    Else
                                                                        ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                                        ProgressBar.Invalidate()
                                                                    End If
                                                                End Sub
                client.Connect()
                ' Mod binds tighter than &, so the last digit of the user key forms a bucket
                ' folder. User key 1234 gives FtpWorkDir, then sender/4/1234/, then the target
                ' name.
                Dim newFile As String = VARS_FTP.FtpWorkDir & "sender/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS.VARS_LOGIN_USER_KEY & "/" & strTargetFile
                ' Overwrite replaces an earlier upload for the same slot, True creates missing
                ' remote folders, and nothing is verified after the transfer.
                Dim result As FtpStatus = client.UploadFile(strFileName, newFile, FtpRemoteExists.Overwrite, True, FtpVerify.None, progress)
                ' A slot that uploads successfully has its button disabled, so that document
                ' cannot be replaced later in this dialog. A status other than Success or Failed
                ' changes nothing.
                If result = FtpStatus.Success Then
                    Select Case intFileCount
                        Case 1
                            btnImageCompany.Text = "전송 완료"
                            btnImageCompany.Enabled = False
                        Case 2
                            btnImageCert.Text = "전송 완료"
                            btnImageCert.Enabled = False
                        Case 3
                            btnImageWork.Text = "전송 완료"
                            btnImageWork.Enabled = False
                    End Select
                ElseIf result = FtpStatus.Failed Then
                    Call sbClearUploadedName()
                    Call ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", vbExclamation)
                End If
            End Using
        Catch ex As Exception
            ' An exception also empties the slot's name box, so validation demands that file
            ' again.
            Call sbClearUploadedName()
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' Hiding the bar in Finally means it never stays visible after an error.
            ProgressBar.Visible = False
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>Empties the name box of the slot being uploaded, after a failed upload.</summary>
    Private Sub sbClearUploadedName()
        Select Case intFileCount
            Case 1
                txtImageCompany.Text = ""
            Case 2
                txtImageCert.Text = ""
            Case 3
                txtImageWork.Text = ""
        End Select
    End Sub

    Private Sub btnImageCompany_Click(sender As Object, e As EventArgs) Handles btnImageCompany.Click
        Call sbCallOpenFile(txtImageCompany)
    End Sub

    Private Sub btnImageCert_Click(sender As Object, e As EventArgs) Handles btnImageCert.Click
        ' The picker opens only after the user answers Yes to the note about the certificate's
        ' issue date.
        If ShowMsg("발급일자가 3개월 이내인 통신서비스 이용증명원을 첨부하여 주세요. 전화번호 식별이 불가할 경우 반려됩니다.", vbYesNo + vbQuestion) = DialogResult.Yes Then
            Call sbCallOpenFile(txtImageCert)
        End If
    End Sub

    Private Sub btnImageWork_Click(sender As Object, e As EventArgs) Handles btnImageWork.Click
        ' The same Yes gate as the certificate button, here for the work or relationship document.
        If ShowMsg("발신번호 명의자가 가입자와 다를 경우 관계를 증명할 재직증명서 등의 서류를 첨부하여 주세요.", vbYesNo + vbQuestion) = DialogResult.Yes Then
            Call sbCallOpenFile(txtImageWork)
        End If
    End Sub

    Private Sub btnSenderHelp_Click(sender As Object, e As EventArgs) Handles btnSenderHelp.Click
        ' Hands a fixed help address to RcUserLib.fnShowWebPage.
        RcUserLib.fnShowWebPage("https://help.example/sender-documents")
    End Sub

End Class
