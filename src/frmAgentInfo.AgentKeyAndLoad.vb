' Loads one agent into the dialog: fnSetAgentKey stores the key, clears member keys, then
' refreshes the general and detail sections in that order. The Load handler prepares the window
' and its auto-complete filter combos, and Escape closes the form.
Imports System.Windows.Forms
Imports RenriLia.PrgClass
Imports RiverControl
Imports RiverSchedule
Imports System.Net.Mail
Imports Newtonsoft.Json

Partial Public Class frmAgentInfo
    Inherits RenriLia.frm00ShowDialog

    Public WithEvents Panel1 As System.Windows.Forms.Panel

    Public Sub fnSetAgentKey(ByVal AgentKey As Integer)


        ' The flag is raised before the refresh calls run.
        FORM_LOAD_COMPLETE_TF = True

        intAgentKey = AgentKey
        ' Member keys are zeroed so a previously chosen member does not stay attached to the new
        ' agent.
        intMemberDataKey = 0
        intMemberKey = 0

        '-----------------------------------------------------------------------------------------------
        ' 회원사 정보 출력
        '-----------------------------------------------------------------------------------------------
        update_info()
        '-----------------------------------------------------------------------------------------------
        ' 입력 상세 항목 출력
        '-----------------------------------------------------------------------------------------------
        update_info_detail()

    End Sub

    '-----------------------------------------------------------------------------------------------
    ' 회원사 명 리턴
    '-----------------------------------------------------------------------------------------------
    Public Function fnGetAgentTitle() As String


        '제목 변환
        fnGetAgentTitle = txtAgentTitle.Text

    End Function


    Private Sub frmAgentInfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        initWindowForm()

        '거이치 상품 콤보 박스 자동완성 후 빈칸 추가

        FUNC_COMBO.fnSetAutoComboProductGroup(cboProductGroup, "상품 그룹")
        FUNC_COMBO.fnSetAutoComboStd(cboProductStd, "규격")
        FUNC_COMBO.fnSetAutoComboBrand(cboProductBrand, "브랜드")
        FUNC_COMBO.fnSetAutoComboStockDiv(cboStockDiv, "거래 구분")
        ' Defaults the stock date picker to the current month.
        dtpStockDate.fnSetDateThisMonth()
    End Sub

    Private Sub frmAgentInfo_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' KeyData includes modifiers, so Shift+Escape does not match and leaves the form open.
        If e.KeyData = Keys.Escape Then Me.Close()
    End Sub


End Class
