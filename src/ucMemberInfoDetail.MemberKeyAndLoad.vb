' Holds the member key that drives the detail display and readies the control on load.
' fnSetMemberKey zeroes the data, display and year keys before refreshing, and Load finishes
' setup, sets FORM_LOAD_COMPLETE_TF, then calls init_info.
Imports RiverControl

Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Panel9 As System.Windows.Forms.Panel

    Public Sub fnSetMemberKey(ByVal MemberKey As Integer)
        ' The dependent keys are reset to 0 so that update_info and update_info_detail start from
        ' the new member, not from values left by the previous one.
        intMemberKey = MemberKey
        intMemberDataKey = 0
        intDisplayKey = 0
        intDisplayDataKey = 0
        intTableYear = 0

        Call update_info()
        Call update_info_detail()
    End Sub

    Public Function fnGetDisplayKey() As Integer
        Return intDisplayKey
    End Function

    Public Function fnGetMemberName() As String
        ' Reads the text box directly, so the result is whatever the box currently shows.
        Return Me.txtMemberName.Text
    End Function

    Public Function fnGetMemberMobile1() As String
        Return Me.txtMobile1.Text
    End Function

    Public Function fnGetMemberMobile2() As String
        Return Me.txtMobile2.Text
    End Function

    Public Function fnGetMemberFax() As String
        Return Me.txtFaxNum.Text
    End Function

    Private Sub ucMemberInfoDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.DoubleBuffered = True
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()

        sbInitCustomName()

        Call sbInitCombo()

        If My.Settings.DEFAULT_TAB_MEMBERINFO.Length > 0 AndAlso TabControl1.TabPages.Count > 0 Then
            ' FirstOrDefault yields 0 when no tab name matches the setting, so an unknown name
            ' selects the first tab, while a match at index 2 selects 2.
            Dim intTarget As Integer = (From x As Integer In Enumerable.Range(0, TabControl1.TabPages.Count) Where TabControl1.TabPages(x).Name.Equals(My.Settings.DEFAULT_TAB_MEMBERINFO)).FirstOrDefault
            TabControl1.SelectedIndex = intTarget
        End If

        Call sbInitPermit()
        ' sbInitPermit may dispose the selected tab; Mono then keeps the index but leaves the page
        ' that moves into it hidden, where Windows shows it.
        If TabControl1.TabPages.Count > 0 Then TabControl1.SelectedTab.Show()

        FORM_LOAD_COMPLETE_TF = True

        Call init_info()
    End Sub
End Class
