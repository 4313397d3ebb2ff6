' Lets the user lay out printable items on a form or label and preview them. update_info loads the
' form's size and default font, then update_item rebuilds the item list from the database, storing
' each row in its list entry's Tag, and calls draw to render the preview. Mouse, keyboard and
' align buttons edit those in-memory rows and set EditTF to 1. sbModifyItemSave writes every
' flagged row back before any reload, print or cancel, because update_item replaces the Tags with
' fresh rows and would drop unsaved edits. The companion add/modify window, f, raises ItemUpdate,
' which saves pending edits and then reloads the list.
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverControl.RcUserLib
Public Class frmConfigFormReceipt

    ''' <summary>
    ''' True only when the two-argument constructor is used; the load handler then hides the editing
    ''' panel and disables the layout tools.
    ''' </summary>
    Private blnShareModeTF As Boolean = False
    Private intUserKey As Integer = 0
    ''' <summary>
    ''' Form whose items are listed, previewed and saved; it is passed to every stored procedure
    ''' together with intUserKey.
    ''' </summary>
    Private intFormKey As Integer = 0
    Private strFormName As String = "폼"
    ''' <summary>
    ''' 1 means a page form whose size comes from its orientation; any other value takes width and
    ''' height from the database row.
    ''' </summary>
    Private intFormDiv As Integer = 1
    ''' <summary>
    ''' ItemKey of the first selected list entry, or 0 when nothing is selected. update_item uses it
    ''' to reselect that entry after a reload.
    ''' </summary>
    Private intKey As Integer = 0
    Private intFormType As Integer = 0

    ''' <summary>
    ''' Form size in the units stored for item positions. While either value is 0, draw does
    ''' nothing.
    ''' </summary>
    Private intFormWidth As Integer = 0
    Private intFormHeight As Integer = 0

    Private strFontName As String = ""
    Private intFontSize As Integer = 0
    Private intFontStyle As Integer = 0

    ''' <summary>
    ''' Item add/modify window. It is created once in Load and reused, so it must exist before any
    ''' handler that calls it runs.
    ''' </summary>
    Private f As frmConfigFormReceiptItemAdd
    ''' <summary>
    ''' Preview pixels per form unit, set by draw. Clicks on the preview are converted back to form
    ''' units with it.
    ''' </summary>
    Private sngPrintRate As Single = 1.0F
    ''' <summary>
    ''' Optional background image for the preview. This form disposes it when it is replaced or
    ''' cleared.
    ''' </summary>
    Private imgBackground As Image


    Public Sub New(ByVal UserKey As Integer,
                   ByVal FormKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intUserKey = UserKey
        intFormKey = FormKey

        ' Share mode: the load handler hides pnlMain and disables the background, align and
        ' line-up controls.
        blnShareModeTF = True
    End Sub

    Public Sub New(ByVal FormKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intUserKey = VARS_LOGIN_USER_KEY
        intFormKey = FormKey

        ' Uses the logged-in user's key and keeps the full editing layout.
        blnShareModeTF = False
    End Sub

    Private Sub frmConfigFormReceipt_Load(sender As Object,
                                          e As EventArgs) _
                                          Handles MyBase.Load

        ' Must run before the item window is created, because that window receives intFormDiv,
        ' intFormType and the font values that update_info fills in.
        update_info()
        ' Builds the list and the first preview. draw needs the form size set by update_info, or
        ' it returns without drawing.
        update_item()

        If blnShareModeTF Then
            pnlMain.Visible = False
            btnLoadBackground.Enabled = False
            btnClearBackground.Enabled = False

            btnAlignLeft.Enabled = False
            btnAlignCenter.Enabled = False
            btnAlignRight.Enabled = False
            btnLineUpLeft.Enabled = False
            btnLineUpCenter.Enabled = False
            btnLineUpRight.Enabled = False

            chkItemBoxTF.Checked = False
            chkShowGuideTF.Checked = False
            chkMouseLocationTF.Enabled = False

            ' With pnlMain hidden, the preview is moved to the top-left corner and stretched to
            ' almost the full form width.
            pnlPreview.Location = New Point(8, 8)
            pnlPreview.Size = New Size(Me.Size.Width - 32, pnlPreview.Height)

            btnOk.Enabled = False
            btnOk.Visible = False
        End If

        ' The rate box is shown only when the logged-in user key equals 1.
        If VARS_LOGIN_USER_KEY = 1 Then Me.txtRate.Visible = True

        f = New frmConfigFormReceiptItemAdd(intFormKey, intFormDiv, intFormType, strFontName, intFontSize, intFontStyle)
        ' Every item add or edit in f saves pending position changes and then reloads the list and
        ' preview.
        AddHandler f.ItemUpdate, AddressOf update_item_save
    End Sub

    Private Sub frmConfigFormReceipt_Closing(sender As Object,
                                             e As System.ComponentModel.CancelEventArgs) _
                                             Handles Me.Closing

        ' Closes the companion item window together with this form.
        f.Close()

    End Sub


    Private Sub update_info()


        Try

            Me.Cursor = Cursors.WaitCursor

            ' Fills the shared dt table with the form's header row. If several rows come back, the
            ' last one wins, because every field is overwritten on each pass.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_FORM_SELECT",
                                     New SqlParameter("@UserKey", intUserKey),
                                     New SqlParameter("@Formkey", intFormKey),
                                     New SqlParameter("@FormDiv", 0))

            If dt.Rows.Count > 0 Then

                For Each r As DataRow In dt.Rows

                    intFormDiv = r("FormDiv")

                    ' Page form: 210 wide and 297 high in portrait, swapped in landscape.
                    If intFormDiv = 1 Then

                        strFormName = "폼"

                        If r("FormLandscape") Then
                            intFormWidth = 297
                            intFormHeight = 210
                        Else
                            intFormWidth = 210
                            intFormHeight = 297
                        End If
                    Else
                        ' Label: its size comes straight from the row.
                        strFormName = "라벨"
                        intFormWidth = r("FormWidth")
                        intFormHeight = r("FormHeight")
                    End If

                    Me.Text = String.Format("{0} 세부 설정 - {1}", strFormName, r("FormName"))
                    intFormType = r("FormType")
                    ' These font settings are only passed to the item window as defaults. Each
                    ' item's own font is used when drawing.
                    strFontName = r("FontName").ToString
                    intFontSize = r("FontSize")
                    intFontStyle = r("FontStyle")

                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub update_item_save()

        ' Saving first matters: update_item reloads rows from the database and would drop any
        ' position edits still marked EditTF.
        sbModifyItemSave()
        update_item()

    End Sub


    Private Sub update_item()

        Dim intNo As Integer

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Reloads all items of the form. The list is cleared and rebuilt, so selection is
            ' restored only through intKey.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_FORM_ITEM_SELECT",
                                     New SqlParameter("@UserKey", intUserKey),
                                     New SqlParameter("@FormKey", intFormKey))

            lvFormItem.BeginUpdate()
            ' BeginUpdate/EndUpdate suppress repainting while rows are added. EndUpdate sits in
            ' Finally so the list repaints even after an error.
            lvFormItem.Items.Clear()

            intNo = 0

            If dt.Rows.Count > 0 Then

                For Each r As DataRow In dt.Rows

                    intNo += 1

                    With lvFormItem.Items.Add("", 0)
                        ' Allows the type column to have its own colour per item type.
                        .UseItemStyleForSubItems = False
                        ' The whole data row travels in the Tag. draw, the editors and
                        ' sbModifyItemSave all read and write item values through it.
                        .Tag = New RcCode("", r)
                        ' The first column shows a running number starting at 1, not the item key.
                        .Text = intNo.ToString

                        ' Types 1–5 each add a type label and the name shown for that type. Any
                        ' other type adds no sub-items.
                        Select Case r("ItemType")
                            Case 1
                                .SubItems.Add("텍스트").ForeColor = Color.Black
                                .SubItems.Add(r("PrintItemName").ToString)
                            Case 2
                                .SubItems.Add("회원정보").ForeColor = Color.MediumSeaGreen
                                .SubItems.Add(r("MemberItemName").ToString)
                            Case 3
                                .SubItems.Add("상담항목").ForeColor = Color.SteelBlue
                                .SubItems.Add(r("QuesTitle").ToString)
                            Case 4
                                .SubItems.Add("이미지").ForeColor = Color.MediumOrchid
                                .SubItems.Add(r("PrintItemName").ToString)
                            Case 5
                                .SubItems.Add("상품정보").ForeColor = Color.MediumSeaGreen
                                .SubItems.Add(r("ProductItemName").ToString)
                        End Select

                        ' Reselects the item that was selected before the reload, such as after a
                        ' swap or an edit.
                        If intKey = CInt(r("ItemKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If

                    End With

                Next
            End If

            ' Redraws from the freshly built Tags. draw walks the list entries, not dt.
            draw()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvFormItem.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub draw()

        ' Skips drawing until the form size is known, so the divisions by width and height below
        ' never see 0.
        If Not (intFormWidth = 0 Or intFormHeight = 0) Then

            Try

                Dim intW As Integer = pnlBase.Width
                Dim intH As Integer = pnlBase.Height

                Dim intReal As Integer = 0

                ' Fits the page inside pnlBase with an 8-pixel margin and keeps the aspect ratio.
                ' If the panel is relatively taller than the page, the width fills the panel;
                ' otherwise the height does. For example, a 500x500 panel and a 297x210 page give
                ' 500*210 < 500*297, so the width is 484, the height is CInt(484*210/297)=342, and
                ' the top is (500-342)/2=79.
                If intW * intFormHeight < intH * intFormWidth Then
                    intReal = CInt((pnlBase.Width - 16) * intFormHeight / intFormWidth)
                    picPrint.Size = New Size(pnlBase.Width - 16, intReal)
                    picPrint.Location = New Point(8, CInt((intH - intReal) / 2))
                Else
                    ' Height-bound case. A 600x400 panel and a 210x297 page give height 384, width
                    ' CInt(384*210/297)=272, and left (600-272)/2=164.
                    intReal = CInt((pnlBase.Height - 16) * intFormWidth / intFormHeight)
                    picPrint.Size = New Size(intReal, pnlBase.Height - 16)
                    picPrint.Location = New Point(CInt((intW - intReal) / 2), 8)
                End If

                Dim bmpPrint = New Bitmap(picPrint.Width, picPrint.Height)

                ' Pixels per form unit, taken from the bitmap height. In the 384-pixel example
                ' this is 384/297, about 1.293.
                sngPrintRate = bmpPrint.Height / intFormHeight
                txtRate.Text = sngPrintRate.ToString

                Dim g = Graphics.FromImage(bmpPrint)
                g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
                g.FillRectangle(Brushes.White, g.ClipBounds)

                If imgBackground IsNot Nothing Then
                    pnlBackgroundOpacity.Visible = True
                    ' The track bar value divided by 10 sets the background opacity. The faded
                    ' copy is disposed right after it is drawn over the whole page area.
                    Using imgOpacity As Image = fnGetImageOpacity(imgBackground, TrackBar1.Value / 10)
                        g.DrawImage(imgOpacity, New Rectangle(0, 0, intFormWidth * sngPrintRate, intFormHeight * sngPrintRate))
                    End Using
                Else
                    pnlBackgroundOpacity.Visible = False
                End If

                '가이드
                If chkShowGuideTF.Checked Then
                    Dim pGuid As Pen
                    pGuid = New Pen(Color.FromArgb(196, 74, 255, 255))
                    pGuid.DashStyle = Drawing2D.DashStyle.Dash

                    ' Dashed guide lines every 10 form units, starting at 0 and including each
                    ' multiple up to the width or height.
                    For i As Integer = 0 To intFormWidth Step 10
                        g.DrawLine(pGuid, i * sngPrintRate, 0, i * sngPrintRate, intFormHeight * sngPrintRate)
                    Next

                    For j As Integer = 0 To intFormHeight Step 10
                        g.DrawLine(pGuid, 0, j * sngPrintRate, intFormWidth * sngPrintRate, j * sngPrintRate)
                    Next
                    pGuid.Dispose()
                End If

                ' rectF is the item's outer box in pixels, used for fill, borders, outline and
                ' images. rectB is the text area inside it.
                Dim rectF As Rectangle
                Dim rectB As Rectangle

                ' A single StringFormat is reused for every item, so a TextAlign or TextVAlign
                ' outside 1–3 keeps the value left by the previous item.
                Dim sf As StringFormat = New StringFormat()


                ' pnSet outlines unselected items when item boxes are shown. The thicker pnSel
                ' always marks selected items.
                Dim pnSet As Pen = New Pen(Color.FromArgb(128, 70, 130, 180))
                Dim pnSel As Pen = New Pen(Color.FromArgb(30, 144, 255))
                pnSel.Width = 2


                For Each l As ListViewItem In lvFormItem.Items

                    Dim row As RcCode = RcCode.fnCtype(l.Tag)

                    ' Items with UseTF false are skipped entirely: no box, text or image.
                    If CBool(row.fnCode("UseTF")) Then

                        Dim blnSelection As Boolean = l.Selected

                        rectF.X = CInt(row.fnCode("LocationX") * sngPrintRate)
                        rectF.Y = CInt(row.fnCode("LocationY") * sngPrintRate)
                        rectF.Width = CInt(row.fnCode("BoxWidth") * sngPrintRate)
                        rectF.Height = CInt(row.fnCode("BoxHeight") * sngPrintRate)

                        ' Padding insets the text by 1 form unit on every side. With LocationX 10,
                        ' BoxWidth 50 and rate 2, rectF is X 20 and width 100, while rectB is X 22
                        ' and width 96.
                        If CBool(row.fnCode("PaddingTF")) Then

                            rectB.X = CInt((row.fnCode("LocationX") + 1) * sngPrintRate)
                            rectB.Y = CInt((row.fnCode("LocationY") + 1) * sngPrintRate)
                            rectB.Width = CInt((row.fnCode("BoxWidth") - 2) * sngPrintRate)
                            rectB.Height = CInt((row.fnCode("BoxHeight") - 2) * sngPrintRate)
                        Else

                            rectB.X = CInt(row.fnCode("LocationX") * sngPrintRate)
                            rectB.Y = CInt(row.fnCode("LocationY") * sngPrintRate)
                            rectB.Width = CInt(row.fnCode("BoxWidth") * sngPrintRate)
                            rectB.Height = CInt(row.fnCode("BoxHeight") * sngPrintRate)

                        End If

                        ' Image items (type 4) get no fill, border or text. They are drawn in the
                        ' block further below.
                        If CInt(row.fnCode("ItemType")) = 4 Then
                            '이미지면 스킵
                        Else
                            If row.fnCode("BackColor") <> -1 Then '투명이면 스킵
                                Using brBack As New SolidBrush(Color.FromArgb(CInt(row.fnCode("BackColor"))))
                                    g.FillRectangle(brBack, rectF)
                                End Using
                            End If

                            ' Style 0 and any value outside 1–6 leave the pen as constructed: a
                            ' solid line of width 1.
                            Dim pnBorder As Pen = New Pen(Color.FromArgb(CInt(row.fnCode("BorderColor"))))

                            Select Case CInt(row.fnCode("BorderStyle"))
                                Case 0 '실선-안보임

                                Case 1
                                    pnBorder.DashStyle = Drawing2D.DashStyle.Solid
                                    pnBorder.Width = 1

                                Case 2
                                    pnBorder.DashStyle = Drawing2D.DashStyle.Solid
                                    pnBorder.Width = 2

                                Case 3
                                    pnBorder.DashStyle = Drawing2D.DashStyle.Solid
                                    pnBorder.Width = 3

                                Case 4
                                    pnBorder.DashStyle = Drawing2D.DashStyle.Dot
                                    pnBorder.Width = 1
                                Case 5
                                    pnBorder.DashStyle = Drawing2D.DashStyle.Dash
                                    pnBorder.Width = 1

                                Case 6
                                    pnBorder.DashStyle = Drawing2D.DashStyle.Dot
                                    pnBorder.Width = 2
                            End Select

                            ' Each side is drawn only when its flag is set, so any combination of
                            ' the four borders can be shown.
                            If CBool(row.fnCode("BorderLeftTF")) Then g.DrawLine(pnBorder, rectF.X, rectF.Y, rectF.X, rectF.Y + rectF.Height)
                            If CBool(row.fnCode("BorderRightTF")) Then g.DrawLine(pnBorder, rectF.X + rectF.Width, rectF.Y, rectF.X + rectF.Width, rectF.Y + rectF.Height)
                            If CBool(row.fnCode("BorderTopTF")) Then g.DrawLine(pnBorder, rectF.X, rectF.Y, rectF.X + rectF.Width, rectF.Y)
                            If CBool(row.fnCode("BorderBottomTF")) Then g.DrawLine(pnBorder, rectF.X, rectF.Y + rectF.Height, rectF.X + rectF.Width, rectF.Y + rectF.Height)
                            pnBorder.Dispose()

                            ' The stored font size is divided by 3.77952 and scaled by the print
                            ' rate. A size of 10 at rate 2 gives about 5.29.
                            Dim font1 = New Font(row.fnCode("FontName").ToString,
                                                 CSng(row.fnCode("FontSize") / 3.77952 * sngPrintRate),
                                                 CType(row.fnCode("FontStyle"), FontStyle))

                            Select Case CInt(row.fnCode("TextAlign"))
                                Case 1
                                    sf.Alignment = StringAlignment.Near
                                Case 2
                                    sf.Alignment = StringAlignment.Center
                                Case 3
                                    sf.Alignment = StringAlignment.Far
                            End Select

                            Select Case CInt(row.fnCode("TextVAlign"))
                                Case 1
                                    sf.LineAlignment = StringAlignment.Near
                                Case 2
                                    sf.LineAlignment = StringAlignment.Center
                                Case 3
                                    sf.LineAlignment = StringAlignment.Far
                            End Select

                            Dim brText As New SolidBrush(Color.FromArgb(CInt(row.fnCode("TextColor"))))
                            ' Text items print their literal text. Member, question and product
                            ' items print their field name in braces as a placeholder, and types
                            ' outside 1, 2, 3 and 5 print nothing here.
                            Select Case CInt(row.fnCode("ItemType"))
                                Case 1
                                    g.DrawString(row.fnCode("PrintItemName").ToString, font1, brText, rectB, sf)
                                Case 2
                                    g.DrawString("{" & row.fnCode("MemberItemName").ToString & "}", font1, brText, rectB, sf)
                                Case 3
                                    g.DrawString("{" & row.fnCode("QuesTitle").ToString & "}", font1, brText, rectB, sf)
                                Case 5
                                    g.DrawString("{" & row.fnCode("ProductItemName").ToString & "}", font1, brText, rectB, sf)
                            End Select
                            brText.Dispose()
                            font1.Dispose()

                            If chkItemBoxTF.Checked And l.Selected = False Then g.DrawRectangle(pnSet, rectF)
                            If l.Selected Then g.DrawRectangle(pnSel, rectF)

                        End If

                        If CInt(row.fnCode("ItemType")) = 4 Then
                            ' Image items with no stored bytes draw nothing, not even the outline.
                            If row.fnCode("ItemImage") IsNot DBNull.Value Then

                                Using img As Image = fnConvertDBByteToImage(row.fnCode("ItemImage"))
                                    g.DrawImage(img, rectF)
                                End Using

                                If chkItemBoxTF.Checked And l.Selected = False Then g.DrawRectangle(pnSet, rectF)
                                If l.Selected Then g.DrawRectangle(pnSel, rectF)

                            End If
                        End If


                    End If

                Next

                g.Dispose()
                pnSet.Dispose()
                pnSel.Dispose()
                sf.Dispose()

                ' Swaps in the new bitmap first and only then disposes the old one, so the picture
                ' box never holds a disposed image.
                Dim imgOld As Image = picPrint.Image
                picPrint.Image = bmpPrint
                If imgOld IsNot Nothing Then imgOld.Dispose()

            Catch ex As Exception
                fnErrorReport(MyBase.Text, ex)
            End Try
        End If

    End Sub

    Private Sub btnOk_Click(sender As Object,
                            e As EventArgs) _
                            Handles btnOk.Click

        ' Printing needs at least one item.
        If lvFormItem.Items.Count = 0 Then
            ShowMsg("출력할 항목을 등록하여 출력폼을 완성하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Pending position edits are written first so the printed layout matches the preview.
        sbModifyItemSave()

        ' Prints the form by key. The remaining constructor arguments are all passed as 0.
        Dim p As PrintForm = New PrintForm(intFormKey, 0, 0, 0, 0, 0, 0)
        p.sbPrintDocument()

    End Sub

    Private Sub btnCancel_Click(sender As Object,
                                e As EventArgs) _
                                Handles btnCancel.Click

        ' Cancel still saves moved or resized items before closing with a Cancel result.
        sbModifyItemSave()

        Me.DialogResult = DialogResult.Cancel

    End Sub

    Private Sub sbModifyItemSave()


        Try

            Me.Cursor = Cursors.WaitCursor

            ' Only rows flagged EditTF = 1 are sent. The flag is cleared only when the procedure
            ' returns 1, so a failed row stays flagged and is retried on the next save.
            For Each l As ListViewItem In lvFormItem.Items

                Dim row As RcCode = RcCode.fnCtype(l.Tag)

                If CInt(row.fnCode("EditTF")) = 1 Then

                    ' Only position and box size are written here. Other item properties are saved
                    ' through the item window.
                    If CInt(fnGetExecProcScalar(SV_MAIN, "CS_FORM_ITEM_UPDATE_POSTION",
                                                New SqlParameter("@UserKey", intUserKey),
                                                New SqlParameter("@FormKey", intFormKey),
                                                New SqlParameter("@ItemKey", row.fnCode("ItemKey")),
                                                New SqlParameter("@LocationX", row.fnCode("LocationX")),
                                                New SqlParameter("@LocationY", row.fnCode("LocationY")),
                                                New SqlParameter("@BoxWidth", row.fnCode("BoxWidth")),
                                                New SqlParameter("@BoxHeight", row.fnCode("BoxHeight")))) = 1 Then

                        row.fnCode("EditTF") = 0
                    End If
                End If

            Next

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' These controls are re-enabled whether or not the save succeeded.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try


    End Sub


    Private Sub btnFormItemAdd_Click(sender As Object,
                                     e As EventArgs) _
                                     Handles btnFormItemAdd.Click

        ' The item window is shown without blocking this form and only once. Later clicks reuse
        ' the open window.
        If Not f.Visible Then
            f.Show()
        End If

        f.fnSetNewItem()

    End Sub

    Private Sub btnFormItemModify_Click(sender As Object, e As EventArgs) Handles btnFormItemModify.Click

        sbFormItemModify()

    End Sub

    Private Sub lvFormItem_DoubleClick(sender As Object, e As EventArgs) Handles lvFormItem.DoubleClick

        sbFormItemModify()

    End Sub

    Private Sub sbFormItemModify()

        ' Requires both a remembered key and a live selection. The first selected entry is the one
        ' edited.
        If intKey = 0 Or lvFormItem.SelectedItems.Count = 0 Then
            ShowMsg("수정할 아이템을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Not f.Visible Then f.Show()

        f.fnSetItem(RcCode.fnCtype(lvFormItem.SelectedItems(0).Tag).fnCodeRow)

    End Sub

    Private Sub btnFormItemRemove_Click(sender As Object,
                                        e As EventArgs) _
                                        Handles btnFormItemRemove.Click

        ' Pending edits are saved before deleting, because a successful delete reloads the list
        ' from the database.
        sbModifyItemSave()

        If intKey = 0 Then
            ShowMsg("삭제할 아이템을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The delete continues on any answer other than No.
        If Not ShowMsg("선택한 폼을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or vbQuestion) = DialogResult.No Then

            Try

                Me.Cursor = Cursors.WaitCursor

                ' A result above 0 counts as success. Clearing intKey keeps the reload from trying
                ' to reselect the deleted item.
                If CInt(fnGetExecProcScalar(SV_MAIN, "CS_FORM_ITEM_DELETE",
                                            New SqlParameter("@UserKey", intUserKey),
                                            New SqlParameter("@FormKey", intFormKey),
                                            New SqlParameter("@ItemKey", intKey))) > 0 Then

                    intKey = 0

                    fnAddWorking(WORK_DELETE, "[설정] 폼 아이템 삭제", 0, 0, 0, 0, False)
                    ShowMsg("선택한 아이템이 삭제되었습니다.", MsgBoxStyle.Information)

                    update_item()
                Else
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If

    End Sub

    Private Sub pnlBase_Click(sender As Object, e As EventArgs) Handles pnlBase.Click
        ' Moves focus off the list so the arrow-key handler, which ignores keys while the list is
        ' focused, moves items instead.
        picPrint.Focus()
    End Sub

    Private Sub picPrint_Click(sender As Object, e As EventArgs) Handles picPrint.Click

        picPrint.Focus()

    End Sub

    Private Sub picPrint_MouseClick(sender As Object, e As MouseEventArgs) Handles picPrint.MouseClick

        ' With mouse placement on, a click puts the first selected item's top-left corner at the
        ' clicked point. For example, X 130 at rate 1.3 becomes 100.0 form units, rounded to one
        ' decimal place.
        If chkMouseLocationTF.Checked Then
            If lvFormItem.SelectedItems.Count = 0 Then Exit Sub

            Try
                Dim row As RcCode = RcCode.fnCtype(lvFormItem.SelectedItems(0).Tag)

                row.fnCode("LocationX") = Math.Round(e.X / sngPrintRate, 1)
                row.fnCode("LocationY") = Math.Round(e.Y / sngPrintRate, 1)
                row.fnCode("EditTF") = 1

                draw()
            Catch ex As Exception

            End Try

        End If

    End Sub

    Private Sub frmConfigFormReceipt_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Needs a selection. While the list has focus, arrow keys keep their normal list
        ' navigation.
        If lvFormItem.SelectedItems.Count = 0 Then Exit Sub
        If lvFormItem.Focused Then Exit Sub

        Try
            ' Applies to every selected item. Alt resizes by 1 unit (not for images), Ctrl moves
            ' by 10, and no modifier moves by 1. Up and Left decrease the value.
            For Each l As ListViewItem In lvFormItem.SelectedItems

                Dim row As RcCode = RcCode.fnCtype(l.Tag)

                If My.Computer.Keyboard.AltKeyDown Then
                    If row.fnCode("ItemType") <> 4 Then
                        Select Case e.KeyCode
                            Case Keys.Up
                                row.fnCode("BoxHeight") -= 1
                                row.fnCode("EditTF") = 1
                            Case Keys.Down
                                row.fnCode("BoxHeight") += 1
                                row.fnCode("EditTF") = 1
                            Case Keys.Left
                                row.fnCode("BoxWidth") -= 1
                                row.fnCode("EditTF") = 1
                            Case Keys.Right
                                row.fnCode("BoxWidth") += 1
                                row.fnCode("EditTF") = 1
                        End Select
                    End If
                Else
                    If My.Computer.Keyboard.CtrlKeyDown = True Then
                        Select Case e.KeyCode
                            Case Keys.Up
                                row.fnCode("LocationY") -= 10
                                row.fnCode("EditTF") = 1
                            Case Keys.Down
                                row.fnCode("LocationY") += 10
                                row.fnCode("EditTF") = 1
                            Case Keys.Left
                                row.fnCode("LocationX") -= 10
                                row.fnCode("EditTF") = 1
                            Case Keys.Right
                                row.fnCode("LocationX") += 10
                                row.fnCode("EditTF") = 1
                        End Select
                    Else
                        Select Case e.KeyCode
                            Case Keys.Up
                                row.fnCode("LocationY") -= 1
                                row.fnCode("EditTF") = 1
                            Case Keys.Down
                                row.fnCode("LocationY") += 1
                                row.fnCode("EditTF") = 1
                            Case Keys.Left
                                row.fnCode("LocationX") -= 1
                                row.fnCode("EditTF") = 1
                            Case Keys.Right
                                row.fnCode("LocationX") += 1
                                row.fnCode("EditTF") = 1
                        End Select
                    End If
                End If

            Next
        Catch ex As Exception

        Finally
            ' Redraws even if a conversion failed partway, so items already changed are shown.
            draw()
        End Try

    End Sub

    Private Sub btnAlignLeft_Click(sender As Object, e As EventArgs) Handles btnAlignLeft.Click

        If lvFormItem.SelectedItems.Count = 0 Then Exit Sub

        Try
            For Each l As ListViewItem In lvFormItem.SelectedItems

                Dim row As RcCode = RcCode.fnCtype(l.Tag)
                ' Moves every selected item to the left edge of the form.
                row.fnCode("LocationX") = 0
                row.fnCode("EditTF") = 1

            Next

            draw()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnAlignCenter_Click(sender As Object, e As EventArgs) Handles btnAlignCenter.Click

        If lvFormItem.SelectedItems.Count = 0 Then Exit Sub

        Try
            For Each l As ListViewItem In lvFormItem.SelectedItems

                Dim row As RcCode = RcCode.fnCtype(l.Tag)
                ' Centres each selected item on the form by its own width. A 210-wide form and a
                ' 50-wide box give X 80.
                row.fnCode("LocationX") = (intFormWidth - row.fnCode("BoxWidth")) / 2
                row.fnCode("EditTF") = 1

            Next

            draw()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnAlignRight_Click(sender As Object, e As EventArgs) Handles btnAlignRight.Click

        If lvFormItem.SelectedItems.Count = 0 Then Exit Sub

        Try
            For Each l As ListViewItem In lvFormItem.SelectedItems

                Dim row As RcCode = RcCode.fnCtype(l.Tag)
                ' Aligns each item's right edge with the form's right edge. A 210-wide form and a
                ' 50-wide box give X 160.
                row.fnCode("LocationX") = intFormWidth - row.fnCode("BoxWidth")
                row.fnCode("EditTF") = 1

            Next

            draw()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnLineUpLeft_Click(sender As Object, e As EventArgs) Handles btnLineUpLeft.Click

        If lvFormItem.SelectedItems.Count < 1 Then Exit Sub

        Try

            ' Starts from the form width as an upper bound. Every selected item then takes the
            ' smallest X found among them.
            Dim XLeft As Double = intFormWidth
            For Each l As ListViewItem In lvFormItem.SelectedItems
                Dim row As RcCode = RcCode.fnCtype(l.Tag)
                XLeft = Math.Min(XLeft, row.fnCode("LocationX"))
            Next

            For Each l As ListViewItem In lvFormItem.SelectedItems
                Dim row As RcCode = RcCode.fnCtype(l.Tag)
                row.fnCode("LocationX") = XLeft
                row.fnCode("EditTF") = 1
            Next

            draw()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnLineUpCenter_Click(sender As Object, e As EventArgs) Handles btnLineUpCenter.Click


        If lvFormItem.SelectedItems.Count < 1 Then Exit Sub

        Try

            ' Centres all selected items on the middle of their combined span. Items at X 10 width
            ' 40 and X 100 width 20 give a span of 10–120 and a centre of 65, so their new X
            ' values are 45 and 55.
            Dim XLeft As Integer = intFormWidth
            Dim XRight As Integer = 0
            Dim XS As Integer = 0

            For Each l As ListViewItem In lvFormItem.SelectedItems
                Dim row As RcCode = RcCode.fnCtype(l.Tag)
                XLeft = Math.Min(XLeft, row.fnCode("LocationX"))
            Next
            For Each l As ListViewItem In lvFormItem.SelectedItems
                Dim row As RcCode = RcCode.fnCtype(l.Tag)
                XRight = Math.Max(XRight, row.fnCode("LocationX") + row.fnCode("BoxWidth"))
            Next

            XS = CInt((XLeft + XRight) / 2)

            For Each l As ListViewItem In lvFormItem.SelectedItems
                Dim row As RcCode = RcCode.fnCtype(l.Tag)
                row.fnCode("LocationX") = XS - (row.fnCode("BoxWidth") / 2)
                row.fnCode("EditTF") = 1
            Next

            draw()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnLineUpRight_Click(sender As Object, e As EventArgs) Handles btnLineUpRight.Click


        If lvFormItem.SelectedItems.Count < 1 Then Exit Sub

        Try

            ' Right-aligns all selected items to the largest right edge. Items ending at 50 and
            ' 120 both end at 120 afterwards.
            Dim XRight As Double = 0
            For Each l As ListViewItem In lvFormItem.SelectedItems
                Dim row As RcCode = RcCode.fnCtype(l.Tag)
                XRight = Math.Max(XRight, row.fnCode("LocationX") + row.fnCode("BoxWidth"))
            Next

            For Each l As ListViewItem In lvFormItem.SelectedItems
                Dim row As RcCode = RcCode.fnCtype(l.Tag)
                row.fnCode("LocationX") = XRight - row.fnCode("BoxWidth")
                row.fnCode("EditTF") = 1
            Next

            draw()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnLoadBackground_Click(sender As Object, e As EventArgs) Handles btnLoadBackground.Click

        Dim ofd = New OpenFileDialog()

        If ofd.ShowDialog() = DialogResult.OK Then
            ' Disposes the previous background before loading the new file, because this form owns
            ' the image.
            If imgBackground IsNot Nothing Then imgBackground.Dispose()
            imgBackground = System.Drawing.Image.FromFile(ofd.FileName)
            draw()
        End If
    End Sub

    Private Sub btnClearBackground_Click(sender As Object, e As EventArgs) Handles btnClearBackground.Click
        ' Removing the background also hides the opacity panel on the next draw.
        If imgBackground IsNot Nothing Then imgBackground.Dispose()
        imgBackground = Nothing
        draw()
    End Sub

    Private Sub btnFormItemUp_Click(sender As Object, e As EventArgs) Handles btnFormItemUp.Click

        ' Both up and down swap the selected item with its neighbour in the database and then
        ' reload the list.
        If intKey = 0 Or lvFormItem.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim preItemKey As Integer = 0

            ' Does nothing when the item is already first.
            If lvFormItem.SelectedItems(0).Index > 0 Then
                preItemKey = RcCode.fnCtype(lvFormItem.Items(lvFormItem.SelectedItems(0).Index - 1).Tag).fnCodeRow("ItemKey")

                fnGetExecProcScalar(SV_MAIN, "CS_FORM_ITEM_UPDATE_SWAP",
                                        New SqlParameter("@UserKey", intUserKey),
                                        New SqlParameter("@FormKey", intFormKey),
                                        New SqlParameter("@Key1", intKey),
                                        New SqlParameter("@Key2", preItemKey))

                ' intKey is unchanged, so the reload reselects the moved item at its new position.
                update_item()
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnFormItemDown_Click(sender As Object, e As EventArgs) Handles btnFormItemDown.Click

        If intKey = 0 Or lvFormItem.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim nextItemKey As Integer = 0

            ' Does nothing when the item is already last.
            If lvFormItem.SelectedItems(0).Index < lvFormItem.Items.Count - 1 Then
                nextItemKey = RcCode.fnCtype(lvFormItem.Items(lvFormItem.SelectedItems(0).Index + 1).Tag).fnCodeRow("ItemKey")

                fnGetExecProcScalar(SV_MAIN, "CS_FORM_ITEM_UPDATE_SWAP",
                                        New SqlParameter("@UserKey", intUserKey),
                                        New SqlParameter("@FormKey", intFormKey),
                                        New SqlParameter("@Key1", intKey),
                                        New SqlParameter("@Key2", nextItemKey))

                update_item()
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    Private Sub lvFormItem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvFormItem.SelectedIndexChanged

        ' With nothing selected, the key is cleared and the preview is redrawn without the
        ' selection outline.
        If lvFormItem.SelectedItems.Count = 0 Then
            intKey = 0
            draw()
            Exit Sub
        End If

        Try
            Dim row As RcCode = RcCode.fnCtype(lvFormItem.SelectedItems(0).Tag)
            ' Only the first selected entry sets intKey and is loaded into the item window. The
            ' other selected entries take part only in moves and alignment.
            intKey = row.fnCodeRow("ItemKey")

            ' Line-up needs at least two items, so those buttons are enabled only for multiple
            ' selections.
            If lvFormItem.SelectedItems.Count > 1 Then
                btnLineUpLeft.Enabled = True
                btnLineUpCenter.Enabled = True
                btnLineUpRight.Enabled = True
            Else
                btnLineUpLeft.Enabled = False
                btnLineUpCenter.Enabled = False
                btnLineUpRight.Enabled = False

            End If

            f.fnSetItem(row.fnCodeRow)

            draw()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub pnlBase_SizeChanged(sender As Object, e As EventArgs) Handles pnlBase.SizeChanged
        ' Resizing the container refits the page and recomputes sngPrintRate.
        draw()
    End Sub

    Private Sub chkItemBoxTF_CheckedChanged() Handles chkItemBoxTF.CheckedChanged
        draw()
    End Sub

    Private Sub chkShowGuideTF_CheckedChanged() Handles chkShowGuideTF.CheckedChanged
        draw()
    End Sub

    Private Sub TrackBar1_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar1.ValueChanged
        ' The opacity slider changes only the background fade, which is applied on redraw.
        draw()
    End Sub
End Class
