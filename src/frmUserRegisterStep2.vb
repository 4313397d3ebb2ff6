''' <summary>
''' Sign-up step 2: shop name, business type and area. frmLogin reads all three for CS_USER_INSERT.
''' </summary>
Public Class frmUserRegisterStep2
    Inherits frm00ShowDialog

    Private Sub frmUserRegisterStep2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each combo gets a leading prompt entry; the checks below take an unpicked business type
        ' as key 0 and an unpicked area as -1.
        FUNC_COMBO.fnSetAutoComboUserDiv(cboUserDiv, "업종 분류 선택")
        RiverControl.RcCombo.fnSetComboWeatherArea(cboUserArea, "지역 선택")
    End Sub

    Public Function fnGetCompanyTitle() As String
        Return txtCompanyTitle.Text.Trim
    End Function

    Public Function fnGetUserDivKey() As Integer
        ' Read by the caller after OK, when fnFormValidCheck has already refused an unpicked
        ' business type.
        Return CInt(RiverControl.RcCode.fnGetComboValue(cboUserDiv))
    End Function

    Public Function fnGetAddrIdx() As Integer
        Return CInt(RiverControl.RcCode.fnGetComboValue(cboUserArea))
    End Function

    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If fnGetCompanyTitle.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("매장명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        If cboUserDiv.fnGetSelectedKey() = 0 Then
            FUNC_MSGBOX.ShowMsg("업종을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        ' The area uses -1 as its unpicked key rather than 0, so an area keyed 0 is accepted.
        If cboUserArea.fnGetSelectedKey() = -1 Then
            FUNC_MSGBOX.ShowMsg("지역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() Then
            Me.DialogResult = DialogResult.OK
        End If
        ' Re-enables the controls disabled by fnFormValidCheck, whatever its result.
        pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
    End Sub
End Class
