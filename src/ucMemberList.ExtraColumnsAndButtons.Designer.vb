Partial Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Friend WithEvents chCarNameAll As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMobile2All As System.Windows.Forms.ColumnHeader
    Public WithEvents btnServiceUse As RiverControl.RiverButtonTop
    Public WithEvents btnBaroErpTransfer As RiverControl.RiverButtonTop
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents btnMemberPointAdd As RiverControl.RiverButtonTop
    Friend WithEvents chBirthAll As System.Windows.Forms.ColumnHeader
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents btnPhotoSaveAll As RiverControl.RiverButtonTop
End Class
