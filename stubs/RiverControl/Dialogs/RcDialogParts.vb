' Part of the stand-in for the maker's RiverControl dialogs (not served anywhere): the small
' pieces every dialog here is built from in code (a fixed dialog frame, a text area and a row of
' buttons that answer a DialogResult).

Namespace RiverControl
    Friend Module RcDialogParts

        ''' <summary>Makes frm a fixed, centred dialog of the given client size.</summary>
        Public Sub sbInitDialog(frm As Form, strTitle As String, icon As Icon, intWidth As Integer, intHeight As Integer)
            frm.Text = If(strTitle, "")
            If icon IsNot Nothing Then frm.Icon = icon Else frm.ShowIcon = False
            frm.FormBorderStyle = FormBorderStyle.FixedDialog
            frm.MaximizeBox = False
            frm.MinimizeBox = False
            frm.ShowInTaskbar = False
            frm.StartPosition = FormStartPosition.CenterParent
            frm.ClientSize = New Size(intWidth, intHeight)
            frm.Font = New Font(FontFamily.GenericSansSerif, 9)
        End Sub

        ''' <summary>A row of buttons along the bottom; each closes the dialog with its result. The first is the default.</summary>
        Public Function fnAddButtons(frm As Form, ParamArray buttons As Object()) As FlowLayoutPanel
            Dim pnl As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 44, .Padding = New Padding(8)}
            Dim lst As New List(Of Button)
            For i As Integer = 0 To buttons.Length - 2 Step 2
                Dim btn As New Button With {.Text = CStr(buttons(i)), .DialogResult = CType(buttons(i + 1), DialogResult), .Width = 90, .Height = 28}
                lst.Add(btn)
            Next
            ' Right-to-left flow: add in reverse so they read in the order given.
            For i As Integer = lst.Count - 1 To 0 Step -1
                pnl.Controls.Add(lst(i))
            Next
            frm.Controls.Add(pnl)
            If lst.Count > 0 Then frm.AcceptButton = lst(0)
            Dim btnCancel As Button = lst.FirstOrDefault(Function(b) b.DialogResult = DialogResult.Cancel OrElse b.DialogResult = DialogResult.No)
            frm.CancelButton = If(btnCancel, lst.LastOrDefault)
            Return pnl
        End Function

        ''' <summary>A read-only text area filling the dialog above the buttons.</summary>
        Public Function fnAddText(frm As Form, strText As String) As TextBox
            Dim txt As New TextBox With {.Multiline = True, .ReadOnly = True, .BorderStyle = BorderStyle.None, .BackColor = SystemColors.Control,
                                         .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill, .TabStop = False,
                                         .Text = If(strText, "").Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)}
            Dim pnl As New Panel With {.Dock = DockStyle.Fill, .Padding = New Padding(16, 14, 16, 4)}
            pnl.Controls.Add(txt)
            frm.Controls.Add(pnl)
            pnl.BringToFront()
            Return txt
        End Function

        ''' <summary>A label and a text box in a row, placed at y.</summary>
        Public Function fnAddField(parent As Control, strLabel As String, strValue As String, y As Integer, Optional blnPasswordTF As Boolean = False) As TextBox
            parent.Controls.Add(New Label With {.Text = strLabel, .Location = New Point(16, y + 3), .AutoSize = True})
            Dim txt As New TextBox With {.Text = If(strValue, ""), .Location = New Point(110, y), .Width = parent.ClientSize.Width - 126,
                                         .UseSystemPasswordChar = blnPasswordTF, .Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right}
            parent.Controls.Add(txt)
            Return txt
        End Function

        ''' <summary>
        ''' Makes frm a picker: clicking an entry types it into the text box at the top, which is
        ''' returned; OK and Cancel close it.
        ''' </summary>
        Public Function fnBuildPicker(frm As Form, strTitle As String, icon As Icon, arrEntries As String(), intButtonWidth As Integer) As TextBox
            sbInitDialog(frm, strTitle, icon, 420, 300)
            Dim txtChars As New TextBox With {.Dock = DockStyle.Top}
            Dim pnl As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .Padding = New Padding(6)}
            For Each strEntry As String In arrEntries
                Dim btn As New Button With {.Text = strEntry, .Width = intButtonWidth, .Height = 28, .Margin = New Padding(2)}
                AddHandler btn.Click, Sub(s, e) txtChars.SelectedText = DirectCast(s, Button).Text
                pnl.Controls.Add(btn)
            Next
            frm.Controls.Add(pnl)
            frm.Controls.Add(txtChars)
            fnAddButtons(frm, "확인", DialogResult.OK, "취소", DialogResult.Cancel)
            pnl.BringToFront()
            Return txtChars
        End Function

    End Module
End Namespace
