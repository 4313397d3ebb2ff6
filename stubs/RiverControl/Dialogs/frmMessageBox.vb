' Stand-in for frmMessageBox of the maker's RiverControl library (not served anywhere), written from
' its caller in src/ (FUNC_MSGBOX.ShowMsg): the program's message box. SetMessage takes the text
' and a MsgBoxStyle (buttons, icon, default button); ShowDialog answers the button the user chose
' as a DialogResult (whose values equal MsgBoxResult's).
Imports System.Media

Namespace RiverControl
    Public Class frmMessageBox
        Inherits Form

        Private ReadOnly _blnSoundTF As Boolean
        Private ReadOnly picIcon As New PictureBox With {.Size = New Size(32, 32), .Location = New Point(16, 18), .SizeMode = PictureBoxSizeMode.CenterImage}
        Private ReadOnly lblMessage As New Label With {.Location = New Point(60, 18)}
        Private ReadOnly pnlButtons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 44, .Padding = New Padding(8)}
        Private _sound As SystemSound

        Public Sub New(strTitle As String, icon As Icon, blnSoundTF As Boolean)
            sbInitDialog(Me, strTitle, icon, 360, 140)
            StartPosition = FormStartPosition.CenterScreen
            _blnSoundTF = blnSoundTF
            Controls.Add(picIcon)
            Controls.Add(lblMessage)
            Controls.Add(pnlButtons)
        End Sub

        ''' <summary>Sets the text, the buttons, the icon and the default button for the next ShowDialog.</summary>
        Public Sub SetMessage(strMessage As String, style As MsgBoxStyle)
            lblMessage.Text = If(strMessage, "")

            Dim intButtons As Integer = CInt(style) And &H7
            ' A question given no buttons is answered 예 or 아니요: its caller reads Yes.
            If intButtons = MsgBoxStyle.OkOnly AndAlso (CInt(style) And &H70) = MsgBoxStyle.Question Then intButtons = MsgBoxStyle.YesNo
            Dim buttons As New List(Of Button)
            Select Case intButtons
                Case MsgBoxStyle.OkCancel : buttons.AddRange({fnButton("확인", DialogResult.OK), fnButton("취소", DialogResult.Cancel)})
                Case MsgBoxStyle.AbortRetryIgnore : buttons.AddRange({fnButton("중단", DialogResult.Abort), fnButton("다시 시도", DialogResult.Retry), fnButton("무시", DialogResult.Ignore)})
                Case MsgBoxStyle.YesNoCancel : buttons.AddRange({fnButton("예", DialogResult.Yes), fnButton("아니요", DialogResult.No), fnButton("취소", DialogResult.Cancel)})
                Case MsgBoxStyle.YesNo : buttons.AddRange({fnButton("예", DialogResult.Yes), fnButton("아니요", DialogResult.No)})
                Case MsgBoxStyle.RetryCancel : buttons.AddRange({fnButton("다시 시도", DialogResult.Retry), fnButton("취소", DialogResult.Cancel)})
                Case Else : buttons.Add(fnButton("확인", DialogResult.OK))
            End Select
            pnlButtons.Controls.Clear()
            For i As Integer = buttons.Count - 1 To 0 Step -1
                pnlButtons.Controls.Add(buttons(i))
            Next

            Dim intDefault As Integer = 0
            If (style And MsgBoxStyle.DefaultButton2) = MsgBoxStyle.DefaultButton2 Then intDefault = 1
            If (style And MsgBoxStyle.DefaultButton3) = MsgBoxStyle.DefaultButton3 Then intDefault = 2
            AcceptButton = buttons(Math.Min(intDefault, buttons.Count - 1))
            ActiveControl = buttons(Math.Min(intDefault, buttons.Count - 1))
            ' Esc answers Cancel, or No, or the only button.
            CancelButton = If(buttons.FirstOrDefault(Function(b) b.DialogResult = DialogResult.Cancel),
                              If(buttons.FirstOrDefault(Function(b) b.DialogResult = DialogResult.No), buttons.Last))

            Dim intIcon As Integer = CInt(style) And &H70
            Select Case intIcon
                Case MsgBoxStyle.Critical : picIcon.Image = SystemIcons.Error.ToBitmap : _sound = SystemSounds.Hand
                Case MsgBoxStyle.Question : picIcon.Image = SystemIcons.Question.ToBitmap : _sound = SystemSounds.Question
                Case MsgBoxStyle.Exclamation : picIcon.Image = SystemIcons.Warning.ToBitmap : _sound = SystemSounds.Exclamation
                Case MsgBoxStyle.Information : picIcon.Image = SystemIcons.Information.ToBitmap : _sound = SystemSounds.Asterisk
                Case Else : picIcon.Image = Nothing : _sound = Nothing
            End Select
            lblMessage.Left = If(picIcon.Image Is Nothing, 16, 60)

            ' Measured with its line breaks and wrapped at 420 (Mono's preferred size of a label
            ' counts one line only); the label then takes that size.
            Dim szText As Size = TextRenderer.MeasureText(lblMessage.Text, lblMessage.Font, New Size(420, 0), TextFormatFlags.WordBreak)
            szText.Width = Math.Min(420, szText.Width + 8)
            szText.Height = TextRenderer.MeasureText(lblMessage.Text, lblMessage.Font, New Size(szText.Width, 0), TextFormatFlags.WordBreak).Height + 4
            lblMessage.Size = szText
            Dim intButtonsWidth As Integer = buttons.Count * 96 + 24
            ClientSize = New Size(Math.Max(intButtonsWidth, Math.Min(520, lblMessage.Left + szText.Width + 24)),
                                  Math.Max(picIcon.Bottom, lblMessage.Top + szText.Height) + 18 + pnlButtons.Height)
        End Sub

        Private Function fnButton(strText As String, result As DialogResult) As Button
            Return New Button With {.Text = strText, .DialogResult = result, .Width = 90, .Height = 28}
        End Function

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            ' Where there is no sound device, Mono's player never ends: nothing plays then.
            If _blnSoundTF AndAlso _sound IsNot Nothing AndAlso RcSound.fnHasSoundDevice() Then
                Try
                    _sound.Play()
                Catch ex As Exception
                End Try
            End If
        End Sub

    End Class
End Namespace
