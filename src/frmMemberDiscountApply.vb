''' <summary>
''' Collects a discount value and how it applies, then closes with DialogResult.OK once the value
''' passes validation. The caller then reads the value through fnGetDiscountPrice. Whenever either
''' radio option changes, sbDiscountDesc rebuilds the description text and the unit label. When
''' rsDiscountDiv2 is checked the value is a fixed won amount; otherwise it is a percent capped at
''' 100.
''' </summary>
Public Class frmMemberDiscountApply
    Private Sub frmMemberDiscountApply_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' The value is in won when rsDiscountDiv2 is checked and in percent otherwise.
    ''' </summary>
    Public Function fnGetDiscountPrice() As Int32
        Return Me.txtDiscountPrice.GetMoneyValueInt
    End Function

    ''' <summary>
    ''' Locks the panel and buttons while checking, and btnOk_Click unlocks them on every outcome.
    ''' Zero is rejected in both modes; in percent mode 150 fails and 100 passes.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        If Me.txtDiscountPrice.GetMoneyValueInt = 0 Then
            FUNC_MSGBOX.ShowMsg("할인 금액을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Me.txtDiscountPrice.Focus()
            Return False
        ElseIf Not Me.rsDiscountDiv2.Checked AndAlso Me.txtDiscountPrice.GetMoneyValueInt > 100 Then
            FUNC_MSGBOX.ShowMsg("할인 금액을 1~100까지 %로 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Me.txtDiscountPrice.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Without re-enabling here, a failed check would leave the form unusable.
        If Not fnFormValidCheck() Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        End If

        Me.pnlMain.Enabled = True
        Me.btnOk.Enabled = True
        Me.btnCancel.Enabled = True
        ' Setting DialogResult closes the form when it is shown modally.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub rsDiscountDiv1_CheckedChanged() Handles rsDiscountDiv1.CheckedChanged
        sbDiscountDesc()
    End Sub

    Private Sub rsDiscountDiv2_CheckedChanged() Handles rsDiscountDiv2.CheckedChanged
        sbDiscountDesc()
    End Sub

    ''' <summary>
    ''' Joins two sentences: the first depends on rsDiscountDiv1, and the second on rsDiscountDiv2,
    ''' which also sets the unit label.
    ''' </summary>
    Private Sub sbDiscountDesc()
        Try
            Dim strTmp As String = ""
            If Me.rsDiscountDiv1.Checked Then
                strTmp = "장바구니에 담긴 각 상품마다 지정한 금액을 할인합니다."
            Else
                strTmp = "장바구니 합계 금액에서 지정한 금액을 할인합니다."
            End If

            If Me.rsDiscountDiv2.Checked Then
                strTmp &= "각 상품 금액 관계없이 고정 금액을 할인합니다."
                Me.txtDiscountUnit.Text = "원"
            Else
                strTmp &= "퍼센트를 적용하여, 금액을 할인합니다."
                Me.txtDiscountUnit.Text = "%"
            End If

            Me.txtDiscountDesc.Text = strTmp
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
