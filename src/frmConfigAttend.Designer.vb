<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigAttend
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents imgConfigType As ImageList
    Friend WithEvents lvConfig As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents Label25 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents RcCommentLabel18 As RiverControl.rcCommentLabel
    Friend WithEvents txtAttendOutName As RiverControl.RiverTextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents txtAttendInName As RiverControl.RiverTextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents chkAttendEndMemberTF As RiverControl.rcCheckBox
    Friend WithEvents chkAttendReturnCheckTF As RiverControl.rcCheckBox
    Friend WithEvents chkAttendViewMemberTF As RiverControl.rcCheckBox
    Friend WithEvents pnlApp As RiverControl.RiverPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents txtAppNoticeText As RiverControl.RiverTextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents pnlKiosk As RiverControl.RiverPanel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents cboKeypadAuthType As RiverControl.RiverCombo
    Friend WithEvents Label40 As Label
    Friend WithEvents chkShowAttendTF As RiverControl.rcCheckBox
    Friend WithEvents Label99 As Label
    Friend WithEvents txtKioskTitle As RiverControl.RiverTextBox
    Friend WithEvents rsColorMainText As RiverControl.rcSwitch
    Friend WithEvents Label101 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents chkKioskAutoStart As RiverControl.rcCheckBox
    Friend WithEvents cboKeypadColor As RiverControl.RiverCombo
    Friend WithEvents chkKioskTaskBar As RiverControl.rcCheckBox
    Friend WithEvents Label105 As Label
    Friend WithEvents chkKioskTopMost As RiverControl.rcCheckBox
    Friend WithEvents btnOpenBackFile As RiverControl.RiverButton
    Friend WithEvents chkKeypadHiddenTF As RiverControl.rcCheckBox
    Friend WithEvents cboKioskBackType As RiverControl.RiverCombo
    Friend WithEvents Label106 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents cboKeypadAlign As RiverControl.RiverCombo
    Friend WithEvents txtKioskBackUserFile As RiverControl.RiverTextBox
    Friend WithEvents chkKeypadPwdTF As RiverControl.rcCheckBox
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents OpenFileDialog2 As OpenFileDialog
    Friend WithEvents pnlCard As RiverControl.RiverPanel
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents RcCommentLabel15 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel14 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel13 As RiverControl.rcCommentLabel
    Friend WithEvents Label3 As Label
    Friend WithEvents chkAttendTopMost As RiverControl.rcCheckBox
    Friend WithEvents cboSerialPort2 As RiverControl.RiverCombo
    Friend WithEvents cboSerialPort1 As RiverControl.RiverCombo
    Friend WithEvents chkAttendTaskBar As RiverControl.rcCheckBox
    Friend WithEvents chkAttendAutoStart As RiverControl.rcCheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents btnPortConfirm As RiverControl.RiverButton
    Friend WithEvents pnlVoice As RiverControl.RiverPanel
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel17 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel16 As RiverControl.rcCommentLabel
    Friend WithEvents btnVoiceOver As RiverControl.RiverButton
    Friend WithEvents txtVoiceOver As RiverControl.RiverTextBox
    Friend WithEvents btnVoiceNoResult As RiverControl.RiverButton
    Friend WithEvents txtVoiceNoResult As RiverControl.RiverTextBox
    Friend WithEvents btnVoiceOut As RiverControl.RiverButton
    Friend WithEvents txtVoiceOut As RiverControl.RiverTextBox
    Friend WithEvents btnVoiceIn As RiverControl.RiverButton
    Friend WithEvents txtVoiceIn As RiverControl.RiverTextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents cboVoiceOver As RiverControl.RiverCombo
    Friend WithEvents Label23 As Label
    Friend WithEvents cboVoiceNoResult As RiverControl.RiverCombo
    Friend WithEvents Label22 As Label
    Friend WithEvents cboVoiceOut As RiverControl.RiverCombo
    Friend WithEvents Label17 As Label
    Friend WithEvents cboVoiceIn As RiverControl.RiverCombo
    Friend WithEvents RcCommentLabel6 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents Label19 As Label
    Friend WithEvents RcCommentLabel7 As RiverControl.rcCommentLabel
    Friend WithEvents btnAppLogo As RiverControl.RiverButton
    Friend WithEvents txtAppLogo As RiverControl.RiverTextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents btnVitaminAppAttendView As RiverControl.RiverButton
    Friend WithEvents OpenFileDialog3 As OpenFileDialog
    Friend WithEvents chkAttendOnePerDayCheckTF As RiverControl.rcCheckBox
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents chkCheckBodyTemp As RiverControl.rcCheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents pnlVisitPurpose As RiverControl.RiverPanel
    Friend WithEvents Label10 As Label
    Friend WithEvents btnVisitDown As RiverControl.RiverButton
    Friend WithEvents btnVisitUp As RiverControl.RiverButton
    Friend WithEvents btnVisitRemove As RiverControl.RiverButton
    Friend WithEvents btnVisitModify As RiverControl.RiverButton
    Friend WithEvents lvVisitPurpose As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents btnVisitAdd As RiverControl.RiverButton
    Friend WithEvents Label11 As Label
    Friend WithEvents txtOneLineNotice As RiverControl.RiverTextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents chkCheckCovid19 As RiverControl.rcCheckBox
    Friend WithEvents Label18 As Label
    Friend WithEvents lblAttendStaffCheckTF As RiverControl.rcCommentLabel
    Friend WithEvents chkAttendStaffCheckTF As RiverControl.rcCheckBox
    Friend WithEvents Label21 As Label
    Friend WithEvents btnPlayOver As RiverControl.RiverButton
    Friend WithEvents btnPlayNoResult As RiverControl.RiverButton
    Friend WithEvents btnPlayOut As RiverControl.RiverButton
    Friend WithEvents btnPlayIn As RiverControl.RiverButton
    Friend WithEvents Label28 As Label
    Friend WithEvents btnActiveBoxColor As RiverControl.rcColorPicker
    Friend WithEvents chkVoiceSelectTempTF As RiverControl.rcCheckBox
    Friend WithEvents chkVoiceSelectProgramTF As RiverControl.rcCheckBox
    Friend WithEvents chkVoiceSelectMemberTF As RiverControl.rcCheckBox
    Friend WithEvents Label31 As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents btnPlayReIn As RiverControl.RiverButton
    Friend WithEvents btnVoiceReIn As RiverControl.RiverButton
    Friend WithEvents txtVoiceReIn As RiverControl.RiverTextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents cboVoiceReIn As RiverControl.RiverCombo
    Friend WithEvents btnPlayNoInput As RiverControl.RiverButton
    Friend WithEvents btnVoiceNoInput As RiverControl.RiverButton
    Friend WithEvents txtVoiceNoInput As RiverControl.RiverTextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents cboVoiceNoInput As RiverControl.RiverCombo
    Friend WithEvents btnPlayDelay As RiverControl.RiverButton
    Friend WithEvents btnVoiceDelay As RiverControl.RiverButton
    Friend WithEvents txtVoiceDelay As RiverControl.RiverTextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents cboVoiceDelay As RiverControl.RiverCombo
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents chkAttendNotifyTF As RiverControl.rcCheckBox
    Friend WithEvents Label33 As Label
    Friend WithEvents chkAttendEndDayTF As RiverControl.rcCheckBox
    Friend WithEvents chkAttendNotifyAlarmTF As RiverControl.rcCheckBox
    Friend WithEvents chkAttendNotifyOneTF As RiverControl.rcCheckBox
End Class
