' Sets up two payment toolbars and, when the control loads, enables or disables its SMS, Excel and
' Print buttons from the menu-usage flags. Loading runs in a fixed order: custom-name setup first,
' then the button gating, then the load-complete flag, then the first list refresh.
Imports RiverControl

Partial Public Class ucStatusMember
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' Each toolbar has its own panels, label and buttons, one set prefixed PaymentRe and the other
    ''' Payment; WithEvents lets Handles clauses bind to their events.
    ''' </summary>
    Public WithEvents Panel9 As System.Windows.Forms.Panel
    Public WithEvents Panel10 As System.Windows.Forms.Panel
    Public WithEvents btnPaymentReMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentRePrint As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentReSms As RiverControl.RiverButtonTop
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents btnPaymentReExcel As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentReRefresh As RiverControl.RiverButtonTop
    Public WithEvents Panel13 As System.Windows.Forms.Panel
    Public WithEvents Panel14 As System.Windows.Forms.Panel
    Public WithEvents btnPaymentMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentPrint As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentSms As RiverControl.RiverButtonTop
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents btnPaymentExcel As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentRefresh As RiverControl.RiverButtonTop


    Private Sub ucStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbInitCustomName()
        ' SMS buttons are enabled only when both the message-use flag and the SMS flag are true.
        btnMemberSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnSecedeSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnPaymentSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnPaymentReSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF

        ' Excel buttons depend only on the Excel flag.
        btnMemberExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnSecedeExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnPaymentExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnPaymentReExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnRegReasonExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnAdverChannelExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnMonthlyExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF

        ' Print buttons follow the print flag alone.
        btnMemberPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnSecedePrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnPaymentPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnPaymentRePrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF

        ' The flag is set before update_list runs, so it is already True during the first refresh.
        FORM_LOAD_COMPLETE_TF = True
        update_list()
    End Sub

End Class
