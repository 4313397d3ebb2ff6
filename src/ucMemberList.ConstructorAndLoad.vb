' Builds the member list user control, either with no member or with a given member key, and
' prepares it when it loads. The Load handler first runs the three init routines, then marks
' loading as done, then refreshes the product-term, rent and list views only when the matching
' VARS counts allow it.
Imports System.Windows.Forms

Partial Public Class ucMemberList
    Inherits uc00UserControl

    Public WithEvents Panel36 As System.Windows.Forms.Panel
    Public WithEvents Panel37 As System.Windows.Forms.Panel
    Public WithEvents btnPrivacyMsgReq As RiverControl.RiverButtonTop
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents btnPrivacyMemberInfoPopup As RiverControl.RiverButtonTop
    Public WithEvents btnPrivacyPrint As RiverControl.RiverButtonTop
    Public WithEvents btnPrivacyRefresh As RiverControl.RiverButtonTop
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents btnPrivacyMemberModifyAll As RiverControl.RiverButtonTop
    Public WithEvents btnPrivacyMemberRcvModify As RiverControl.RiverButtonTop
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents btnPrivacyExcel As RiverControl.RiverButtonTop
    Public WithEvents btnPrivacyMemberRemoveAll As RiverControl.RiverButtonTop
    Public WithEvents btnMemoRemove As RiverControl.RiverButtonTop
    Public WithEvents btnMemoRemoveAll As RiverControl.RiverButtonTop
    Public WithEvents btnFileRemoveAll As RiverControl.RiverButtonTop

    Dim intProductKey As Integer = 0
    Dim intMemberKey As Integer = 0
    Dim intMemberDataKey As Integer = 0
    Dim strSelectedCounsel As String = ""

    ''' <summary>
    ''' Field initializer, so one options form is created with each control instance, before either
    ''' constructor body runs.
    ''' </summary>
    Dim frmSearchDetail As New frmMemberSearchOptions()

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(InMemberKey As Integer)
        InitializeComponent()
        ' Set after InitializeComponent; the parameterless constructor leaves the key at 0.
        intMemberKey = InMemberKey
    End Sub

    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

    Dim blnImportantTF As Integer = -1

    Private Sub ucMemberInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbInitCustomName()
        sbInitCombo()
        sbInitPermit()

        ' Raised only after the three init calls have returned.
        FORM_LOAD_COMPLETE_TF = True

        If VARS.VARS_PAYMENT_SERVICE_COUNT > 0 Then
            update_product_term()
        End If

        If VARS.VARS_PAYMENT_RENT_COUNT > 0 Then
            update_product_rent()
        End If

        ' For example, a count of 999 refreshes the list on load, while 1000 or more skips it.
        If VARS.VARS_MEMBER_COUNT < 1000 Then
            update_list()
        End If
    End Sub


End Class
