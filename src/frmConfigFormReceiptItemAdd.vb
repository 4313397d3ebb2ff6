''' <summary>
''' Dialog for adding or editing one print item on a receipt form, covering its content type,
''' position, size, border, font, colors and alignment, and saving it through stored procedures. The
''' constructor fixes the form key, the form division and type, and a default font. Load fills the
''' type, border and alignment combos and loads the member, product and counsel lists from the
''' database. fnSetNewItem or fnSetItem prepares the dialog, and intItemKey is 0 for a new item or
''' the existing item's key when editing. OK runs fnSave, which validates, saves, uploads a newly
''' chosen image under the returned key, and then btnOk raises ItemUpdate on a positive result.
''' </summary>
Public Class frmConfigFormReceiptItemAdd : Inherits frm00ShowDialog
    '-----------------------------------------------------------------------------------------------
    Private intFormKey As Integer = 0
    Private intItemKey As Integer = 0
    ''' <summary>
    ''' Division 1 offers member (and possibly counsel) items in the type combo at load; any other
    ''' value offers product items instead.
    ''' </summary>
    Private intFormDiv As Integer = 1
    Private intFormType As Integer = 0
    ''' <summary>
    ''' The font fields start as the constructor's defaults, are replaced by the row's font in
    ''' fnSetItem or by the font dialog, and are sent unchanged on save.
    ''' </summary>
    Private strFontName As String = ""
    Private intFontSize As Integer = 0
    Private intFontStyle As Integer = 0
    ''' <summary>
    ''' Set when the user loads or removes an image, so fnSave only calls the image procedure when
    ''' the image actually changed; cleared whenever a new or existing item is loaded.
    ''' </summary>
    Private blnNewItemImageTF As Boolean = False
    '-----------------------------------------------------------------------------------------------
    Public Event ItemUpdate()
    '-----------------------------------------------------------------------------------------------
    Public Sub New(ByVal FormKey As Integer, ByVal FormDiv As Integer, ByVal FormType As Integer, ByVal FontName As String, ByVal FontSize As Integer, ByVal FontStyle As Integer)
        ' 디자이너는 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intFormKey = FormKey
        intFormDiv = FormDiv
        intFormType = FormType
        ' The font values given here become the default for new items and are what txtFontInfo
        ' shows after load.
        strFontName = FontName
        intFontSize = FontSize
        intFontStyle = FontStyle
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub frmConfigFormReceiptItemAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Item type keys are not in display order. For example, FormDiv=1 with FormType=1 gives
        ' keys 1, 2, 4, FormDiv=1 with FormType=2 gives 1, 2, 3, 4, and any other division gives
        ' 1, 5, 4.
        cboItemType.Items.Add(New RiverControl.RcCode("텍스트 입력", 1))
        If (intFormDiv = 1) Then
            cboItemType.Items.Add(New RiverControl.RcCode("회원 정보", 2))
            If (intFormType = 2) Then
                cboItemType.Items.Add(New RiverControl.RcCode("상담 항목", 3))
            End If
        Else
            cboItemType.Items.Add(New RiverControl.RcCode("상품 정보", 5))
        End If
        cboItemType.Items.Add(New RiverControl.RcCode("이미지", 4))
        ' Selecting index 0 runs cboItemType_SelectedIndexChanged, so the controls start in the
        ' text-item state.
        cboItemType.SelectedIndex = 0

        cboBorderStyle.Items.Add(New RiverControl.RcCode("실선", 1))
        cboBorderStyle.Items.Add(New RiverControl.RcCode("굵은 실선", 2))
        cboBorderStyle.Items.Add(New RiverControl.RcCode("아주 굵은 실선", 3))
        cboBorderStyle.Items.Add(New RiverControl.RcCode("점선", 4))
        cboBorderStyle.Items.Add(New RiverControl.RcCode("넓은 점선", 5))
        cboBorderStyle.Items.Add(New RiverControl.RcCode("굵은 점선", 6))
        cboBorderStyle.SelectedIndex = 0

        cboTextAlign.Items.Add(New RiverControl.RcCode("좌측 정렬", 1))
        cboTextAlign.Items.Add(New RiverControl.RcCode("가운데 정렬", 2))
        cboTextAlign.Items.Add(New RiverControl.RcCode("우측 정렬", 3))
        cboTextAlign.SelectedIndex = 0

        cboTextVAlign.Items.Add(New RiverControl.RcCode("위쪽 정렬", 1))
        cboTextVAlign.Items.Add(New RiverControl.RcCode("가운데 정렬", 2))
        cboTextVAlign.Items.Add(New RiverControl.RcCode("아래쪽 정렬", 3))
        ' Vertical alignment defaults to the middle entry (key 2), unlike horizontal alignment,
        ' which defaults to left.
        cboTextVAlign.SelectedIndex = 1

        btnBackColor.fnSetColorCol(System.Drawing.Color.White)
        btnBorderColor.fnSetColorCol(System.Drawing.Color.DimGray)
        txtFontInfo.Text = strFontName & ", " & intFontSize.ToString & "pt"

        ' The member, product and counsel lists are filled only here, once per instance, so
        ' fnSetNewItem and fnSetItem can select from them every time the dialog is reused.
        update_member_item()
        update_product_item()
        update_counsel_item()
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub frmConfigFormReceiptItemAdd_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closing is cancelled and the form only hidden, so this instance keeps its loaded lists
        ' and current values and can be shown again.
        e.Cancel = True
        Me.Hide()
    End Sub
    '-----------------------------------------------------------------------------------------------
    Public Sub fnSetNewItem()
        Try
            intItemKey = 0
            ' Resets the type to text (key 1); when this changes the selection, the type handler
            ' re-applies the control enabling.
            cboItemType.fnSetKey("") = 1
            txtPrintItemName.Text = ""
            ' Index 0 is selected only when the member or product list has rows.
            If (cboMemberItemKey.Items.Count > 0) Then cboMemberItemKey.SelectedIndex = 0
            If (cboProductItemKey.Items.Count > 0) Then cboProductItemKey.SelectedIndex = 0
            If (cboCounselAnswerKey.Items.Count > 0) Then
                cboCounselAnswerKey.SelectedIndex = 0
            Else
                ' An empty counsel list leaves the combo disabled, matching the validation that
                ' refuses the counsel type without entries.
                cboCounselAnswerKey.Enabled = False
            End If
            txtItemImage.Text = ""
            txtItemImage.Tag = ""
            blnNewItemImageTF = False
            ' Geometry is only defaulted when blank, so a reused dialog keeps the previous item's
            ' position and size; for example, an earlier X of 25 stays 25 rather than becoming 10.
            If (txtLocationX.Text.Length = 0) Then txtLocationX.Text = "10"
            If (txtLocationY.Text.Length = 0) Then txtLocationY.Text = "10"
            If (txtBoxWidth.Text.Length = 0) Then txtBoxWidth.Text = "40"
            If (txtBoxHeight.Text.Length = 0) Then txtBoxHeight.Text = "10"
            txtPrintItemName.Focus()
        Catch ex As Exception
        End Try
    End Sub
    '-----------------------------------------------------------------------------------------------
    Public Sub fnSetItem(ByVal drItem As DataRow)
        Try
            ' A nonzero key makes the next save update this item instead of inserting a new one.
            intItemKey = drItem.Item("ItemKey")
            ' Image state is reset so the stored image is not uploaded again unless the user picks
            ' or removes one.
            txtItemImage.Tag = ""
            blnNewItemImageTF = False
            cboItemType.fnSetKey("") = CInt(drItem.Item("ItemType"))
            Select Case drItem.Item("ItemType")
                Case 1
                    txtPrintItemName.Text = drItem.Item("PrintItemName").ToString
                Case 2
                    cboMemberItemKey.fnSetKey("") = CInt(drItem.Item("MemberItemKey"))
                Case 3
                    cboCounselAnswerKey.fnSetKey("") = CInt(drItem.Item("CounselAnswerKey"))
                Case 4
                    ' For image items the PrintItemName column holds the image file name, the same
                    ' value fnSave sends for type 4.
                    txtItemImage.Text = drItem.Item("PrintItemName").ToString
                Case 5
                    cboProductItemKey.fnSetKey("") = CInt(drItem.Item("ProductItemKey"))
            End Select
            ' Position, size, border, font, color and alignment are loaded for every type,
            ' whichever content field was set above.
            txtLocationX.Text = drItem.Item("LocationX")
            txtLocationY.Text = drItem.Item("LocationY")
            txtBoxWidth.Text = drItem.Item("BoxWidth")
            txtBoxHeight.Text = drItem.Item("BoxHeight")
            btnBackColor.fnSetColor(CInt(drItem.Item("BackColor")))
            chkBorderLeftTF.Checked = CBool(drItem.Item("BorderLeftTF"))
            chkBorderRightTF.Checked = CBool(drItem.Item("BorderRightTF"))
            chkBorderTopTF.Checked = CBool(drItem.Item("BorderTopTF"))
            chkBorderBottomTF.Checked = CBool(drItem.Item("BorderBottomTF"))
            btnBorderColor.fnSetColor(CInt(drItem.Item("BorderColor")))
            cboBorderStyle.fnSetKey("") = CInt(drItem.Item("BorderStyle"))
            ' The row's font replaces the constructor default, so a later save keeps this item's
            ' own font.
            strFontName = drItem.Item("FontName")
            intFontSize = CInt(drItem.Item("FontSize"))
            txtFontInfo.Text = strFontName & ", " & intFontSize.ToString & "pt"
            intFontStyle = drItem.Item("FontStyle")
            btnTextColor.fnSetColor(CInt(drItem.Item("TextColor")))
            cboTextAlign.fnSetKey("") = CInt(drItem.Item("TextAlign"))
            cboTextVAlign.fnSetKey("") = CInt(drItem.Item("TextVAlign"))
            chkPaddingTF.Checked = CBool(drItem.Item("PaddingTF"))
            chkUseTF.Checked = CBool(drItem.Item("UseTF"))
        Catch ex As Exception
            ' On a failure the error is reported and the fields set before the failing column keep
            ' their new values.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub update_member_item()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim arParam(0) As SqlClient.SqlParameter
            ' The form type selects which member fields the procedure returns.
            arParam(0) = New SqlClient.SqlParameter("@DataDiv", intFormType)
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_MEMBERITEM_SELECT", arParam)
            cboMemberItemKey.BeginUpdate()
            cboMemberItemKey.Items.Clear()
            ' Each row is added under its MemberItemName text together with the row itself; an
            ' empty result leaves the combo empty, which fnSetNewItem allows for.
            If (dt.Rows.Count > 0) Then
                For Each dr As DataRow In dt.Rows
                    cboMemberItemKey.Items.Add(New RiverControl.RcCode(dr.Item("MemberItemName").ToString, dr))
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate and the cursor reset run in Finally, so a failed query still leaves the
            ' combo drawable and the cursor normal.
            cboMemberItemKey.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub update_product_item()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' An array declared with upper bound -1 has zero elements, so this procedure is called
            ' with no parameters.
            Dim arParam(-1) As SqlClient.SqlParameter
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_PRODUCTITEM_SELECT", arParam)
            cboProductItemKey.BeginUpdate()
            cboProductItemKey.Items.Clear()
            If (dt.Rows.Count > 0) Then
                For Each dr As DataRow In dt.Rows
                    cboProductItemKey.Items.Add(New RiverControl.RcCode(dr.Item("ProductItemName").ToString, dr))
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            cboProductItemKey.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub update_counsel_item()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim arParam(0) As SqlClient.SqlParameter
            ' Counsel entries are loaded for the logged-in user, keyed by VARS_LOGIN_USER_KEY.
            arParam(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_QUES_SELECT", arParam)
            cboCounselAnswerKey.BeginUpdate()
            cboCounselAnswerKey.Items.Clear()
            If (dt.Rows.Count > 0) Then
                For Each dr As DataRow In dt.Rows
                    cboCounselAnswerKey.Items.Add(New RiverControl.RcCode(dr.Item("QuesTitle").ToString, dr))
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            cboCounselAnswerKey.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Function fnFormValidCheck() As Boolean
        ' Input is locked while validating; the early returns below leave it locked, and fnSave
        ' re-enables it on both the failure and the success paths.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        Select Case cboItemType.fnGetSelectedKey
            Case 1
                If (txtPrintItemName.Text.Length = 0) Then
                    ' Empty text is allowed if the user answers Yes; answering No returns to the
                    ' text box and cancels the save.
                    If (ShowMsg("텍스트를 입력하지 않으셨습니다. 그대로 입력하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No) Then
                        txtPrintItemName.Focus()
                        Return False
                    End If
                End If
            Case 3
                ' Only an empty counsel list is refused here, since the combo always has a
                ' selection when it has entries.
                If (cboCounselAnswerKey.Items.Count = 0) Then
                    ShowMsg("출력할 상담 항목을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                    cboCounselAnswerKey.Focus()
                    Return False
                End If
            Case 4
                If (txtItemImage.Text.Length = 0) Then
                    ShowMsg("출력할 이미지를 등록하여 주세요.", MsgBoxStyle.Exclamation)
                    btnOpenItemImage.Focus()
                    Return False
                End If
        End Select
        ' A value of 0 is treated as not entered, so checks run in the order X, Y, width, height
        ' and the first zero stops the save; for example, X=0 with Y=10 is rejected at X even
        ' though 0 may be a real coordinate.
        If (txtLocationX.GetMoneyValueInt = 0) Then
            ShowMsg("항목의 출력할 위치를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtLocationX.Focus()
            Return False
        ElseIf (txtLocationY.GetMoneyValueInt = 0) Then
            ShowMsg("항목의 출력할 위치를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtLocationY.Focus()
            Return False
        ElseIf (txtBoxWidth.GetMoneyValueInt = 0) Then
            ShowMsg("항목의 크기를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtBoxWidth.Focus()
            Return False
        ElseIf (txtBoxHeight.GetMoneyValueInt = 0) Then
            ShowMsg("항목의 크기를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtBoxHeight.Focus()
            Return False
        End If
        Return True
    End Function
    '-----------------------------------------------------------------------------------------------
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Result: above 0 saved; 0 stopped by validation or an exception;
        ' -2 item limit; -3 image limit; else error.
        Dim intResult As Integer = fnSave()
        ' A positive result raises ItemUpdate in both cases, whether the item was inserted or
        ' updated.
        If (intResult > 0) Then
            RaiseEvent ItemUpdate()
            ' A new item closes the dialog after saving, while an edited item stays open with a
            ' confirmation so further changes can be saved.
            If (intItemKey = 0) Then
                fnAddWorking(WORK_INSERT, "[설정] 폼 아이템 등록", 0, 0, 0, 0, False)
                Me.Hide()
            Else
                fnAddWorking(WORK_UPDATE, "[설정] 폼 아이템 수정", 0, 0, 0, 0, False)
                ShowMsg("설정이 반영되었습니다.", MsgBoxStyle.Information)
            End If
        ElseIf (intResult = 0) Then
        ElseIf (intResult = -2) Then
            ShowMsg("출력 항목은 한 폼당 최대 200개까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
        ElseIf (intResult = -3) Then
            ShowMsg("이미지는 한 폼당 최대 3개까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
        Else
            ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Function fnSave() As Integer
        ' A failed validation re-enables the input locked by fnFormValidCheck and returns 0, so
        ' nothing is sent to the database.
        If (fnFormValidCheck() = False) Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return 0
        End If
        Dim intResult As Integer = 0
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim intMemberItemKey As Integer = 0
            Dim intProductItemKey As Integer = 0
            Dim intCounselAnswerKey As Integer = 0
            Dim strPrintItemName As String = ""
            ' Only the key for the selected type is filled; the other two stay 0 in the
            ' parameters.
            If (cboItemType.fnGetSelectedKey = 2) Then
                intMemberItemKey = cboMemberItemKey.fnGetSelectedKey
            ElseIf (cboItemType.fnGetSelectedKey = 5) Then
                intProductItemKey = cboProductItemKey.fnGetSelectedKey
            ElseIf (cboItemType.fnGetSelectedKey = 3) Then
                intCounselAnswerKey = cboCounselAnswerKey.fnGetSelectedKey
            End If
            strPrintItemName = txtPrintItemName.Text
            ' For image items, the image's file name is sent in place of the text field.
            If (cboItemType.fnGetSelectedKey = 4) Then
                strPrintItemName = txtItemImage.Text
            End If
            ' Twenty-seven parameters (indices 0 to 26) are sent to the same procedure for both
            ' insert and update, with @ItemKey deciding which.
            Dim arParam(26) As SqlClient.SqlParameter
            arParam(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            arParam(1) = New SqlClient.SqlParameter("@FormKey", intFormKey)
            arParam(2) = New SqlClient.SqlParameter("@ItemKey", intItemKey)
            arParam(3) = New SqlClient.SqlParameter("@ItemType", cboItemType.fnGetSelectedKey)
            arParam(4) = New SqlClient.SqlParameter("@MemberItemKey", intMemberItemKey)
            arParam(5) = New SqlClient.SqlParameter("@ProductItemKey", intProductItemKey)
            arParam(6) = New SqlClient.SqlParameter("@CounselAnswerKey", intCounselAnswerKey)
            arParam(7) = New SqlClient.SqlParameter("@PrintItemName", strPrintItemName)
            arParam(8) = New SqlClient.SqlParameter("@LocationX", txtLocationX.GetMoneyValueInt)
            arParam(9) = New SqlClient.SqlParameter("@LocationY", txtLocationY.GetMoneyValueInt)
            arParam(10) = New SqlClient.SqlParameter("@BackColor", btnBackColor.fnGetColor)
            arParam(11) = New SqlClient.SqlParameter("@BoxWidth", txtBoxWidth.GetMoneyValueInt)
            arParam(12) = New SqlClient.SqlParameter("@BoxHeight", txtBoxHeight.GetMoneyValueInt)
            arParam(13) = New SqlClient.SqlParameter("@BorderLeftTF", chkBorderLeftTF.Checked)
            arParam(14) = New SqlClient.SqlParameter("@BorderTopTF", chkBorderTopTF.Checked)
            arParam(15) = New SqlClient.SqlParameter("@BorderRightTF", chkBorderRightTF.Checked)
            arParam(16) = New SqlClient.SqlParameter("@BorderBottomTF", chkBorderBottomTF.Checked)
            arParam(17) = New SqlClient.SqlParameter("@BorderStyle", cboBorderStyle.fnGetSelectedKey)
            arParam(18) = New SqlClient.SqlParameter("@BorderColor", btnBorderColor.fnGetColor)
            arParam(19) = New SqlClient.SqlParameter("@FontName", strFontName)
            arParam(20) = New SqlClient.SqlParameter("@FontSize", intFontSize)
            arParam(21) = New SqlClient.SqlParameter("@FontStyle", intFontStyle)
            arParam(22) = New SqlClient.SqlParameter("@TextColor", btnTextColor.fnGetColor)
            arParam(23) = New SqlClient.SqlParameter("@TextAlign", cboTextAlign.fnGetSelectedKey)
            arParam(24) = New SqlClient.SqlParameter("@TextVAlign", cboTextVAlign.fnGetSelectedKey)
            arParam(25) = New SqlClient.SqlParameter("@PaddingTF", chkPaddingTF.Checked)
            arParam(26) = New SqlClient.SqlParameter("@UseTF", chkUseTF.Checked)
            ' The scalar result is the saved item's key when positive, or a negative code that
            ' btnOk interprets, such as -2 for the item limit or -3 for the image limit.
            intResult = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_FORM_ITEM_INSERT", arParam)
            ' The image is uploaded only when the item saved and the user changed the image, using
            ' the key just returned, so a brand-new item gets its image under its new key.
            If (intResult > 0 AndAlso blnNewItemImageTF = True) Then
                Dim arParamImage(3) As SqlClient.SqlParameter
                arParamImage(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                arParamImage(1) = New SqlClient.SqlParameter("@FormKey", intFormKey)
                arParamImage(2) = New SqlClient.SqlParameter("@ItemKey", intResult)
                ' The file is read from the full path kept in Tag, converted to bytes, and
                ' disposed at End Using, releasing the file.
                Using imgItem As System.Drawing.Image = System.Drawing.Image.FromFile(txtItemImage.Tag.ToString)
                    arParamImage(3) = New SqlClient.SqlParameter("@ItemImage", RiverControl.RcUserLib.fnConvertImageToDBByte(imgItem))
                End Using
                ' The image procedure's result replaces the item result, so btnOk reports on the
                ' image step, for example -3 when the image limit is reached.
                intResult = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_FORM_ITEM_IMAGE_INSERT", arParamImage)
            End If
        Catch ex As Exception
            ' Keep the saved item's key so that a retry updates the same item.
            If intResult > 0 Then intItemKey = intResult
            intResult = 0
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after both success and failure, restoring input that fnFormValidCheck locked.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
        Return intResult
    End Function
    '-----------------------------------------------------------------------------------------------
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancel only hides the form, like closing it, so the instance stays available for reuse.
        Me.Hide()
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub btnOpenItemImage_Click(sender As Object, e As EventArgs) Handles btnOpenItemImage.Click
        Try
            ' The button toggles between load and remove: an empty name opens the file dialog, and
            ' any existing name clears the image.
            If (txtItemImage.Text.Length = 0) Then
                If (OpenFileDialog1.ShowDialog = DialogResult.OK) Then
                    Dim finfo As New System.IO.FileInfo(OpenFileDialog1.FileName)
                    ' The size limit is 512000 bytes; for example, a 600000-byte file is refused
                    ' and leaves the current state unchanged.
                    If (finfo.Length > 512000) Then
                        ShowMsg("이미지는 최대 512KB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                    blnNewItemImageTF = True
                    ' The box shows only the file name, while Tag keeps the full path that fnSave
                    ' reads.
                    txtItemImage.Text = OpenFileDialog1.SafeFileName
                    txtItemImage.Tag = OpenFileDialog1.FileName
                    btnOpenItemImage.Text = "이미지삭제"
                End If
            Else
                ' Removal also sets the change flag, so the next save goes through the image step.
                blnNewItemImageTF = True
                txtItemImage.Text = ""
                txtItemImage.Tag = ""
                btnOpenItemImage.Text = "불러오기"
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub btnFontModify_Click(sender As Object, e As EventArgs) Handles btnFontModify.Click
        Try
            Dim fdlgFont As New FontDialog
            ' The dialog opens with the current font; the stored style integer is cast back to
            ' FontStyle flags.
            fdlgFont.Font = New Drawing.Font(strFontName, intFontSize, CType(intFontStyle, Drawing.FontStyle))
            If (fdlgFont.ShowDialog = DialogResult.OK) Then
                strFontName = fdlgFont.Font.Name
                ' Font.Size is fractional, and assigning it to the integer field rounds it; for
                ' example, 9.75 is stored as 10.
                intFontSize = fdlgFont.Font.Size
                intFontStyle = fdlgFont.Font.Style
                txtFontInfo.Text = strFontName & ", " & intFontSize.ToString & "pt"
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub cboItemType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboItemType.SelectedIndexChanged
        ' Every type-specific control is first disabled and hidden and the styling controls
        ' enabled, so the Select below only needs to turn on what the chosen type uses.
        txtPrintItemName.Enabled = False
        cboMemberItemKey.Enabled = False
        cboProductItemKey.Enabled = False
        cboCounselAnswerKey.Enabled = False
        txtItemImage.Enabled = False
        btnOpenItemImage.Enabled = False

        lblMemberItemKey.Visible = False
        lblProductItemKey.Visible = False
        lblCounselAnswerKey.Visible = False
        cboMemberItemKey.Visible = False
        cboProductItemKey.Visible = False
        cboCounselAnswerKey.Visible = False

        btnBackColor.Enabled = True
        chkBorderLeftTF.Enabled = True
        chkBorderRightTF.Enabled = True
        chkBorderTopTF.Enabled = True
        chkBorderBottomTF.Enabled = True
        btnFontModify.Enabled = True
        btnTextColor.Enabled = True
        cboTextAlign.Enabled = True
        chkPaddingTF.Enabled = True

        Select Case (cboItemType.fnGetSelectedKey)
            Case 1
                txtPrintItemName.Enabled = True
            Case 2
                cboMemberItemKey.Enabled = True
                lblMemberItemKey.Visible = True
                cboMemberItemKey.Visible = True
            Case 3
                ' Counsel items are only selectable when the list has entries, which agrees with
                ' the counsel check in fnFormValidCheck.
                If (cboCounselAnswerKey.Items.Count > 0) Then
                    cboCounselAnswerKey.Enabled = True
                End If
                lblCounselAnswerKey.Visible = True
                cboCounselAnswerKey.Visible = True
            Case 5
                cboProductItemKey.Enabled = True
                lblProductItemKey.Visible = True
                cboProductItemKey.Visible = True
            Case 4
                txtItemImage.Enabled = True
                btnOpenItemImage.Enabled = True

                ' Image items disable background, side borders, font, text color, horizontal
                ' alignment and padding; the border style, border color and vertical alignment
                ' controls are not changed here.
                btnBackColor.Enabled = False
                chkBorderLeftTF.Enabled = False
                chkBorderRightTF.Enabled = False
                chkBorderTopTF.Enabled = False
                chkBorderBottomTF.Enabled = False
                btnFontModify.Enabled = False
                btnTextColor.Enabled = False
                cboTextAlign.Enabled = False
                chkPaddingTF.Enabled = False
        End Select
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub chkBorderLeftTF_CheckedChanged() Handles chkBorderLeftTF.CheckedChanged
        sbBorderEnabled()
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub chkBorderRightTF_CheckedChanged() Handles chkBorderRightTF.CheckedChanged
        sbBorderEnabled()
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub chkBorderTopTF_CheckedChanged() Handles chkBorderTopTF.CheckedChanged
        sbBorderEnabled()
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub chkBorderBottomTF_CheckedChanged() Handles chkBorderBottomTF.CheckedChanged
        sbBorderEnabled()
    End Sub
    '-----------------------------------------------------------------------------------------------
    Private Sub sbBorderEnabled()
        ' The border style combo is enabled only while at least one of the four sides is checked,
        ' and all four checkbox handlers call this.
        cboBorderStyle.Enabled = chkBorderLeftTF.Checked Or chkBorderRightTF.Checked Or chkBorderTopTF.Checked Or chkBorderBottomTF.Checked
    End Sub
    '-----------------------------------------------------------------------------------------------
End Class
