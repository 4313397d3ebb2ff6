Partial Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Public WithEvents pnlSearchOption As System.Windows.Forms.Panel
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents btnModifyRefresh As RiverControl.RiverButtonTop
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents btnModifyMemberRemoveAll As RiverControl.RiverButtonTop
    Public WithEvents btnModifyMemberModifyAll As RiverControl.RiverButtonTop
    Public WithEvents btnModifyMemberModify As RiverControl.RiverButtonTop
    Public WithEvents lblSep As System.Windows.Forms.Label
    Public WithEvents btnModifyExcel As RiverControl.RiverButtonTop
    Public WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents Panel5 As System.Windows.Forms.Panel
    Public WithEvents btnEventRefresh As RiverControl.RiverButtonTop
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents btnEventExcel As RiverControl.RiverButtonTop
    Public WithEvents btnEventSms As RiverControl.RiverButtonTop
    Public WithEvents Panel8 As System.Windows.Forms.Panel
    Public WithEvents Panel9 As System.Windows.Forms.Panel
    Public WithEvents btnCompanyRefresh As RiverControl.RiverButtonTop
    Public WithEvents btnCompanyModify As RiverControl.RiverButtonTop
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents btnCompanyExcel As RiverControl.RiverButtonTop
End Class
