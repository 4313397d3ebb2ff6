Partial Class frmConfigMessage
    Inherits RenriLia.frm00ShowDialog

    Friend WithEvents imgConfigType As System.Windows.Forms.ImageList
    Friend WithEvents lvConfig As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlKakaoTemplate As RiverControl.RiverPanel
    Friend WithEvents pnlTalkTemplateAddTF As System.Windows.Forms.Panel
    Friend WithEvents btnTemplateDown As RiverControl.RiverButton
    Friend WithEvents btnTemplateUp As RiverControl.RiverButton
    Friend WithEvents lvKakaoTemplate As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnTemplateRemove As RiverControl.RiverButton
    Friend WithEvents btnTemplateAdd As RiverControl.RiverButton
    Friend WithEvents btnTemplateModify As RiverControl.RiverButton
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents pnlAutoTalkList As RiverControl.RiverPanel
    Friend WithEvents cboTalkMsgGroup As RiverControl.RiverCombo
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lvTalk As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnTalkModify As RiverControl.RiverButton
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents pnlAutoSmsList As RiverControl.RiverPanel
    Friend WithEvents cboSmsMsgGroup As RiverControl.RiverCombo
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lvAutoSms As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAutoSmsModify As RiverControl.RiverButton
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents pnlKakaoSender As RiverControl.RiverPanel
    Friend WithEvents btnSenderIdRemove As RiverControl.RiverButton
    Friend WithEvents btnSenderIdAdd As RiverControl.RiverButton
    Friend WithEvents txtYellowId As RiverControl.RiverTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents pnlSenderNumber As RiverControl.RiverPanel
    Friend WithEvents btnSenderDocAdd As RiverControl.RiverButton
    Friend WithEvents btnSenderExpire As RiverControl.RiverButton
    Friend WithEvents btnSenderPhoneAdd As RiverControl.RiverButton
    Friend WithEvents btnSenderNumRemove As RiverControl.RiverButton
    Friend WithEvents btnSenderNumModify As RiverControl.RiverButton
    Friend WithEvents btnSenderNumAdd As RiverControl.RiverButton

End Class
