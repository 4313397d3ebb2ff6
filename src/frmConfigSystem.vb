' Declares the controls of a dialog form that inherits RenriLia.frm00ShowDialog, in the
' designer-generated part of a partial class. Each field here is only declared, not created, so it
' stays Nothing until other code in the class assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfigSystem
    Inherits RenriLia.frm00ShowDialog

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents, so methods in the class can bind to its events
    ''' with a Handles clause, and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents cboKioskBackType As RiverControl.RiverCombo
    Friend WithEvents Label36 As Label
    Friend WithEvents txtKioskBackUserFile As RiverControl.RiverTextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label26 As Label
    ''' <summary>
    ''' Combo boxes, text boxes, check boxes, buttons and panels come from RiverControl, while
    ''' labels and column headers use the standard Windows Forms types.
    ''' </summary>
    Friend WithEvents cboPaymentTableSize As RiverControl.RiverCombo
    Friend WithEvents Label25 As Label
    Friend WithEvents chkShowPointTF As RiverControl.rcCheckBox
    Friend WithEvents txtFooterTitle As RiverControl.RiverTextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents chkKeypadHiddenTF As RiverControl.rcCheckBox
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents chkShowMemberNameTF As RiverControl.rcCheckBox
    Friend WithEvents Label40 As Label
    Friend WithEvents cboPaymentTableAlign As RiverControl.RiverCombo
    Friend WithEvents pnlVitaHomeGallery As RiverControl.RiverPanel
    Friend WithEvents Label41 As Label
    ''' <summary>
    ''' Removing or renaming one of these fields breaks any Handles clause that names it, since
    ''' Handles needs a matching WithEvents field.
    ''' </summary>
    Friend WithEvents btnGalleryDown As RiverControl.RiverButton
    Friend WithEvents btnGalleryUp As RiverControl.RiverButton
    Friend WithEvents btnGalleryRemove As RiverControl.RiverButton
    Friend WithEvents btnGalleryModify As RiverControl.RiverButton
    Friend WithEvents lvGallery As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader25 As ColumnHeader
    Friend WithEvents btnGalleryAdd As RiverControl.RiverButton
    Friend WithEvents Label42 As Label
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents chkUsePhotoTF As RiverControl.rcCheckBox
    Friend WithEvents chkUsePlanTF As RiverControl.rcCheckBox
    Friend WithEvents chkUseBizTF As RiverControl.rcCheckBox
    Friend WithEvents chkProgramExitConfirmTF As RiverControl.rcCheckBox
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents cboExcelCodePage As RiverControl.RiverCombo
    Friend WithEvents Label56 As Label
    Friend WithEvents txtUserNameCustom As RiverControl.RiverTextBox
    Friend WithEvents Label55 As Label
    Friend WithEvents txtAgeRange As RiverControl.RiverTextBox
    Friend WithEvents Label58 As Label
    Friend WithEvents RcCommentLabel11 As RiverControl.rcCommentLabel
    Friend WithEvents chkUseTagTF As RiverControl.rcCheckBox
    Friend WithEvents chkUseFriendTF As RiverControl.rcCheckBox
    Friend WithEvents chkUseMsgTF As RiverControl.rcCheckBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls, not only
    ''' the form itself.
    ''' </summary>
    Friend WithEvents chkUseNorlaLioTF As RiverControl.rcCheckBox

End Class
