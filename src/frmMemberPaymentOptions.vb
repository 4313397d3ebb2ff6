''' <summary>
''' A modal dialog that splits a fixed payment total, passed to the constructor, between cash and
''' card. Each edit to the cash box refills the card box with the total minus cash. OK closes the
''' dialog only when the two amounts add up to the total, cash is nonzero and card is above zero.
''' The caller then reads the amounts, the chosen card and the installment through the getter
''' functions, which read the controls at call time.
''' </summary>
Public Class frmMemberPaymentOptions

    ''' <summary>
    ''' 금액
    ''' </summary>
    Private intPriceSum As Integer = 0

    ''' <summary>
    ''' contructor
    ''' </summary>
    Sub New(ByVal PriceSum As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intPriceSum = PriceSum
    End Sub

    ''' <summary>
    ''' load
    ''' </summary>
    Private Sub frmMemberPaymentOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When this flag is True, the card combo is neither filled nor enabled.
        If VARS_KSNET.VAR_KSNET_VALID_TF = True Then
            cboBank.Enabled = False
        Else
            Call FUNC_COMBO.fnSetAutoComboCredit(cboBank, "카드 선택")
            cboBank.Enabled = True
        End If

        '카드할부 콤보박스 생성
        Call FUNC_COMBO.fnSetAutoComboPayCreditInstall(cboCreditInstall, "")

        '총금액
        txtPayPrice.Text = RiverControl.RcUserLib.fnFormatComma(CStr(intPriceSum))

    End Sub

    ''' <summary>
    ''' cash text changed
    ''' </summary>
    Private Sub txtCash_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCash.TextChanged
        ' txtCredit 금액 = intPriceSum - txtCash값

        txtCredit.SetMoneyValue = CStr(intPriceSum - txtCash.GetMoneyValueInt)
    End Sub

    ''' <summary>
    ''' ok
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' Example: with a total of 50000, typing 20000 cash auto-fills 30000 card and passes this
        ' check. If the card box is edited to 25000, the sum is 45000 and the check fails.
        If txtCash.GetMoneyValueInt + txtCredit.GetMoneyValueInt <> intPriceSum Then
            Call FUNC_MSGBOX.ShowMsg("현금, 카드 합계 금액이 총 결제 금액과 일치하지 않습니다.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtCash.GetMoneyValueInt = 0 Then
            Call FUNC_MSGBOX.ShowMsg("현금의 결제할 금액을 입력하여 주세요.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtCredit.GetMoneyValueInt <= 0 Then
            Call FUNC_MSGBOX.ShowMsg("카드의 결제할 금액을 입력하여 주세요.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Setting DialogResult closes the modal form. Each earlier Exit Sub leaves the dialog open
        ' for correction.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' cash
    ''' </summary>
    Public Function fnGetCash() As Integer

        Return txtCash.GetMoneyValueInt

    End Function

    ''' <summary>
    ''' credit
    ''' </summary>
    Public Function fnGetCredit() As Integer

        Return txtCredit.GetMoneyValueInt

    End Function

    ''' <summary>
    ''' bank
    ''' </summary>
    Public Function fnGetBank() As String

        Return RiverControl.RcCode.fnGetComboTextValue(cboBank)

    End Function

    ''' <summary>
    ''' install
    ''' </summary>
    Public Function fnGetInstall() As Integer

        ' Returns the key of the selected installment item, not its display text.
        Return cboCreditInstall.fnGetSelectedKey()

    End Function

End Class
