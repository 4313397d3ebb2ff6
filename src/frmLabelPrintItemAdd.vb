''' <summary>
''' Lets the user pick one member field for a label, along with its font, size, bold flag and
''' alignment, and hands these back through the getter functions once OK closes the dialog. Passing
''' a DataRow opens it in edit mode: the row's stored settings are preloaded and the field choice is
''' locked. Passing Nothing opens it with default settings. The Load handler fills every combo
''' before the edit values are applied. Choosing the zip code field forces a fixed size and
''' alignment.
''' </summary>
Public Class frmLabelPrintItemAdd
    ''' <summary>
    ''' Row being edited. Load tests it for Nothing to decide between add and edit.
    ''' </summary>
    Dim drItem As DataRow
    Public Sub New(dr As DataRow)

        ' 디자이너에서 이 호출이 필요합니다.
        Call InitializeComponent()
        drItem = dr
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub
    Private Sub frmLabelPrintItemAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' This placeholder has an empty code, so validation rejects it until a real field is
        ' chosen.
        cboItem.Items.Add(New RiverControl.rcCode("항목 선택", ""))
        cboItem.Items.Add(New RiverControl.rcCode("회원 번호", "MemberNo"))
        cboItem.Items.Add(New RiverControl.rcCode("이름", "MemberName"))
        cboItem.Items.Add(New RiverControl.rcCode("별명", "NickName"))
        cboItem.Items.Add(New RiverControl.rcCode("그룹", "GroupName"))
        cboItem.Items.Add(New RiverControl.rcCode("휴대폰", "Mobile1"))
        cboItem.Items.Add(New RiverControl.rcCode("우편번호", "MemberZip"))
        cboItem.Items.Add(New RiverControl.rcCode("주소", "MemberAddr"))
        cboItem.Items.Add(New RiverControl.rcCode("회사명", "CompanyTitle"))
        cboItem.SelectedIndex = 0
        RiverControl.rcCombo.fnSetComboFont(cboFont, String.Empty)
        cboFont.Text = "돋움"
        cboSize.Items.Add(New RiverControl.rcCode("작게", 8))
        cboSize.Items.Add(New RiverControl.rcCode("보통", 10))
        cboSize.Items.Add(New RiverControl.rcCode("크게", 12))
        cboSize.Items.Add(New RiverControl.rcCode("아주 크게", 14))
        ' Index 1 selects the "보통" entry, whose code is 10.
        cboSize.SelectedIndex = 1
        cboItemAlign.Items.Add(New RiverControl.rcCode("좌측", 0))
        cboItemAlign.Items.Add(New RiverControl.rcCode("가운데", 1))
        cboItemAlign.Items.Add(New RiverControl.rcCode("우측", 2))
        cboItemAlign.SelectedIndex = 1
        ' Each stored value selects the matching combo entry by key. The field combo is then
        ' disabled so only the formatting can change.
        If drItem IsNot Nothing Then
            cboItem.fnSetKey(String.Empty) = CType(drItem("ItemName"), String)
            cboItem.Enabled = False
            cboFont.fnSetKey(String.Empty) = CType(drItem("FontName"), String)
            cboSize.fnSetKey(String.Empty) = CType(drItem("FontSize"), String)
            chkBoldTF.Checked = CBool(CType(drItem("FontBold"), Boolean))
            cboItemAlign.fnSetKey(String.Empty) = CType(drItem("ItemAlign"), String)
        End If

    End Sub

    Private Sub cboItem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboItem.SelectedIndexChanged
        ' The zip code field is pinned to size 10 and alignment 0, the "좌측" entry. Both combos
        ' stay disabled until another field is selected.
        If cboItem.fnGetSelectedCode = "MemberZip" Then
            cboSize.fnSetKey(String.Empty) = CStr(10)
            cboSize.Enabled = False
            cboItemAlign.fnSetKey(String.Empty) = CStr(0)
            cboItemAlign.Enabled = False
        Else
            cboSize.Enabled = True
            cboItemAlign.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' 입력값 체크
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        ' The inputs are disabled during the check. The caller must re-enable them on both
        ' outcomes, which btnOk_Click does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        If cboItem.fnGetSelectedCode.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("항목을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If
        pnlMain.Enabled = True
        btnOk.Enabled = True
        btnCancel.Enabled = True
        ' Setting DialogResult closes a modal dialog. The caller then reads the getters below.
        DialogResult = DialogResult.OK
    End Sub
    Public Function fnGetItemTitle() As String
        ' Returns the displayed caption of the chosen field, whereas fnGetItemName returns its
        ' column code.
        Return cboItem.Text
    End Function
    Public Function fnGetItemName() As String
        Return cboItem.fnGetSelectedCode
    End Function
    Public Function fnGetItemAlign() As String
        Return CType(cboItemAlign.fnGetSelectedKey, String)
    End Function

    Public Function fnGetFontName() As String
        Return cboFont.fnGetSelectedCode
    End Function
    Public Function fnGetFontSize() As String
        Return cboSize.fnGetSelectedCode
    End Function
    Public Function fnGetFontBoldTF() As Boolean
        Return chkBoldTF.Checked
    End Function

End Class
