' Holds the control fields for a dialog form that derives from frm00ShowDialog. Partial merges
' these declarations with the rest of the class at compile time, and the DesignerGenerated
' attribute marks the class as maintained by the forms designer. Every control field is declared
' WithEvents, so a method can attach to a control's events with a Handles clause, and assigning a
' new control to the field moves those handlers over to it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfigMyPage
    Inherits RenriLia.frm00ShowDialog

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these controls, not just this form.
    ''' </summary>
    Friend WithEvents btnShopUp As RiverControl.RiverButton
    Friend WithEvents btnShopRemove As RiverControl.RiverButton
    Friend WithEvents btnShopModify As RiverControl.RiverButton
    Friend WithEvents lvShop As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader25 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents btnShopAdd As RiverControl.RiverButton
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents Label9 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents cboEndMemberDayGap As RiverControl.RiverCombo
    Friend WithEvents pnlUserPlan As RiverControl.RiverPanel
    Friend WithEvents Label28 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents lblHeadUserPrice As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents lblSmsMoneyService As Label
    ''' <summary>
    ''' Renaming one of these fields means updating every Handles clause and reference that names
    ''' it, because a Handles clause refers to the WithEvents field by name.
    ''' </summary>
    Friend WithEvents txtSmsMoneyPay As RiverControl.RiverTextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents txtSmsMoney As RiverControl.RiverTextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents txtTalkF As RiverControl.RiverTextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents txtTalk As RiverControl.RiverTextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents txtMms As RiverControl.RiverTextBox
    Friend WithEvents Label43 As Label
    Friend WithEvents txtLms As RiverControl.RiverTextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents txtSms As RiverControl.RiverTextBox
    Friend WithEvents Label52 As Label
    Friend WithEvents txtSmsMoneyService As RiverControl.RiverTextBox
    Friend WithEvents Label55 As Label
    Friend WithEvents txtSumPrice As RiverControl.RiverTextBox
    Friend WithEvents txtHeadUserPrice As RiverControl.RiverTextBox
    Friend WithEvents txtMonthPrice As RiverControl.RiverTextBox
    Friend WithEvents txtCurrentDate As RiverControl.RiverTextBox
    Friend WithEvents txtLimitPriceName As RiverControl.RiverTextBox
    Friend WithEvents txtPriceName As RiverControl.RiverTextBox
    Friend WithEvents txtTalkImg As RiverControl.RiverTextBox
    Friend WithEvents Label53 As Label
    ''' <summary>
    ''' Declaring a button field attaches no click behavior by itself. A handler has to name the
    ''' field in a Handles clause, or be wired up with AddHandler.
    ''' </summary>
    Friend WithEvents btnMoneyRecharge As RiverControl.RiverButton
    Friend WithEvents btnMemberRelease As RiverControl.RiverButton
    Friend WithEvents btnLimitDate As RiverControl.RiverButton
    Friend WithEvents btnTranEstimate As RiverControl.RiverButton

End Class
