''' <summary>
''' Form for adding or editing a set product. The constructor keeps the product key. On load, the
''' group combo is filled, and when the key is above 0, update_info loads the product's saved fields
''' and totals its component rows. Saving runs fnFormValidCheck, then sends one stored-procedure
''' call for both add and edit, using key 0 to mean a new product. The scalar result decides which
''' message is shown and whether the dialog returns OK.
''' </summary>
Public Class frmProductAddSet
	''★' 상품 코드
	Private intProductKey As Integer = 0

	''''' 생성자
	Public Sub New(Optional ProductKey As Integer = 0)
		' 디자이너에서 이 호출이 필요합니다.
		InitializeComponent()
		' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
		intProductKey = ProductKey
	End Sub

	''''' 폼 로드
	Private Sub frmProductAddSet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		'★ 상품 그룹 ComboBox 세팅
		fnSetAutoComboProductGroup(cboProductGroup, "상품 그룹 선택")
		'★ 상품 수정인 경우 정보 불러옴
		If intProductKey > 0 Then update_info()
	End Sub

	''''' 상품 정보 업데이트
	Private Sub update_info()
		Try
			' The Finally block restores the cursor even when a query throws.
			Me.Cursor = Cursors.WaitCursor	'대기 커서
			''★ 상품 기본 정보
			dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT", New SqlClient.SqlParameter() {
										   New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
										   New SqlClient.SqlParameter("@ProductKey", intProductKey)
										   })
			' If the procedure returns more than one row, each row overwrites the controls, so the
			' last row's values stay on screen.
			If dt.Rows.Count > 0 Then
				For Each drNow As DataRow In dt.Rows
					RiverControl.RcCode.fnSetComboValue(cboProductGroup, drNow("GroupKey"), "") '상품 그룹 키
					txtProductName.Text = drNow("ProductName").ToString     '상품 명
					txtProductDesc.Text = drNow("ProductDesc").ToString     '상품 간략 설명
					txtProductDescUrl.Text = drNow("ProductDescUrl").ToString	'상품 설명 링크
					txtSetProductPay.SetMoneyValue = drNow("ProductPrice").ToString     '상품 할인가
					chkFavorTF.Checked = CBool(drNow("FavorTF"))       '인기 상품 체크
					chkUseTF.Checked = CBool(drNow("UseTF"))       '사용 가능 체크
				Next
			End If
			''★ 세트상품 정보
			dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SET_SELECT", New SqlClient.SqlParameter() {
										   New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
										   New SqlClient.SqlParameter("@ProductKey", intProductKey)
										   })
			' The number of component rows is shown as the set's item count.
			txtSetProductCount.SetMoneyValue = dt.Rows.Count
			Dim intSetProductPrice As Integer = 0, intSetProductSale As Integer = 0
			If dt.Rows.Count > 0 Then
				For Each drNow As DataRow In dt.Rows
					' Columns are added to Integer through late-bound conversion. A DBNull value
					' throws here, and the Catch below handles it. For example, rows priced 10000
					' and 5000 with sales of 1000 and 0 give 15000 and 1000.
					intSetProductPrice += drNow("SetProductPrice")  '정상가 합계
					intSetProductSale += drNow("SetProductSale")  '할인 합계
				Next
			End If
			' This summed regular price is the value checked for zero in validation and sent as
			' @ProductPrice on save.
			txtSetProductPrice.SetMoneyValue = intSetProductPrice  '정상가
			txtSetProductSale.SetMoneyValue = intSetProductSale  '할인

		Catch ex As Exception
			' The form caption is passed as the context of the error report.
			fnErrorReport(Text, ex)
		Finally
			Me.Cursor = Cursors.Default	'일반 커서
		End Try
	End Sub

	''''' 화면 입력값 확인
	Private Function fnFormValidCheck() As Boolean
		' Inputs stay disabled while checking. On a False result, btnOk_Click re-enables all three
		' controls.
		pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False
		If txtProductName.Text.Length = 0 Then
			ShowMsg("상품명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
			pnlMain.Enabled = True
			txtProductName.Focus()
			Return False
		End If

		' A zero price only asks for confirmation. Answering Yes lets the save go on.
		If CInt(txtSetProductPrice.GetMoneyValue) = 0 Then
			If ShowMsg("판매가격이 0원입니다. 그래도 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
				txtSetProductPrice.Focus()
				Return False
			End If
		End If

		Return True
	End Function

	''''' 저장 버튼
	Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
		If fnFormValidCheck() = False Then
			pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
			Exit Sub
		End If
		Try
			Me.Cursor = Cursors.WaitCursor	'대기 커서
			' The same procedure handles both insert and update. @ProductKey 0 creates a new
			' product, and any other key updates that product. The remaining fixed values are sent
			' unchanged for every set product.
			Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_INSERT", New SqlClient.SqlParameter() {
										   New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
										   New SqlClient.SqlParameter("@ProductKey", intProductKey),
										   New SqlClient.SqlParameter("@GroupKey", RiverControl.RcCode.fnGetComboValue(cboProductGroup)),	'상품 그룹 선택
										   New SqlClient.SqlParameter("@GroupName", cboProductGroup.fnGetSelectedText),
										   New SqlClient.SqlParameter("@ProductName", txtProductName.Text),
										   New SqlClient.SqlParameter("@ProductDesc", txtProductDesc.Text),
										   New SqlClient.SqlParameter("@ProductDescUrl", txtProductDescUrl.Text),
										   New SqlClient.SqlParameter("@ProductPriceIn", 0),
										   New SqlClient.SqlParameter("@ProductPrice", txtSetProductPrice.GetMoneyValue),
										   New SqlClient.SqlParameter("@TaxFreeTF", True),
										   New SqlClient.SqlParameter("@ProductType", 99),
										   New SqlClient.SqlParameter("@LimitMonth", 0),
										   New SqlClient.SqlParameter("@LimitDay", 0),
										   New SqlClient.SqlParameter("@LimitCount", 0),
										   New SqlClient.SqlParameter("@LimitTime", 0),
										   New SqlClient.SqlParameter("@LimitMinuteTF", False),
										   New SqlClient.SqlParameter("@MemberPoint", -1),
										   New SqlClient.SqlParameter("@BarCode", ""),
										   New SqlClient.SqlParameter("@UseTF", chkUseTF.Checked),
										   New SqlClient.SqlParameter("@FavorTF", chkFavorTF.Checked),
										   New SqlClient.SqlParameter("@ManageTF", False),
										   New SqlClient.SqlParameter("@StockTF", False),
										   New SqlClient.SqlParameter("@OutReserveTF", False)
										   })
			' A positive result means success, -1 means the name is already used, and any other
			' value shows a generic error.
			If intResult > 0 Then
				If intProductKey = 0 Then
					fnAddWorking(WORK_INSERT, "[설정] 세트상품 등록(" + txtProductName.Text + ")", 0, 0, 0, 0, False)
					ShowMsg("새 세트상품이 등록되었습니다.", MsgBoxStyle.Information)
				Else
					fnAddWorking(WORK_UPDATE, "[설정] 세트상품 수정(" + txtProductName.Text + ")", 0, 0, 0, 0, False)
					ShowMsg("세트상품 정보가 변경되었습니다.", MsgBoxStyle.Information)
				End If
				' Setting DialogResult closes a modal form and tells the caller that a save
				' happened.
				Me.DialogResult = Windows.Forms.DialogResult.OK
			ElseIf intResult = -1 Then
				ShowMsg("이미 등록된 상품명입니다.", MsgBoxStyle.Exclamation)
				' The duplicate name is cleared so the user must type a new one before retrying.
				txtProductName.Text = "" : txtProductName.Focus()
			Else
				ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
			End If
		Catch ex As Exception
			fnErrorReport(Text, ex)
		Finally
			' The controls are re-enabled after every outcome, including success and exceptions.
			pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
			Me.Cursor = Cursors.Default	'일반 커서
		End Try
	End Sub

	''' <summary>
	''' Only an empty box is rejected. The text is passed to fnShowWebPage without checking its
	''' format.
	''' </summary>
	Private Sub btnProductDescUrl_Click(sender As Object, e As EventArgs) Handles btnProductDescUrl.Click
		'★ 상품 설명 링크 주소가 없으면
		If txtProductDescUrl.Text.Length = 0 Then
			ShowMsg("세트상품 링크 URL을 입력하여 주세요.", MsgBoxStyle.Exclamation)
			Exit Sub
		End If

		RiverControl.RcUserLib.fnShowWebPage(txtProductDescUrl.Text)
	End Sub
End Class
