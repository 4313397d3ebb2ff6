<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAgentInfo : Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the call comes from a finalizer, and other managed objects must
        ' not be touched then. components stays Nothing if the designer added no component that
        ' needs a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This line is reached on both the finalizer path and the Dispose path, so the base class
        ' cleanup always runs.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents, assigning a new control to one of them moves its
    ''' Handles-clause handlers to the new control. Setting one to Nothing detaches them.
    ''' </summary>
    Friend WithEvents pnlBase As Panel
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txtBankInfo As RiverControl.RiverTextBox
    Friend WithEvents txtAgentHomepage As RiverControl.RiverTextBox
    Friend WithEvents txtAgentFax As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtAgentTitle As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtAgentTel As RiverControl.RiverTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents txtAgentType As RiverControl.RiverTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Splitter2 As Splitter
    Friend WithEvents Label8 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtAgentMobile As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtAgentUserName As RiverControl.RiverTextBox
    Friend WithEvents txteSeroEmail As RiverControl.RiverTextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents txtBusinessNum As RiverControl.RiverTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtCompanyAddress As RiverControl.RiverTextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents txtBusinessType As RiverControl.RiverTextBox
    Friend WithEvents txtOwnerName As RiverControl.RiverTextBox
    Friend WithEvents txtCompanyTitle As RiverControl.RiverTextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents txtBusinessItem As RiverControl.RiverTextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents pnlDetail As Panel
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents tabProductStock As TabPage
    Friend WithEvents RiverPanel8 As RiverControl.RiverPanel
    Friend WithEvents lvProductStock As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader49 As ColumnHeader
    Friend WithEvents ColumnHeader32 As ColumnHeader
    Friend WithEvents ColumnHeader38 As ColumnHeader
    Friend WithEvents ColumnHeader39 As ColumnHeader
    Friend WithEvents ColumnHeader40 As ColumnHeader
    Friend WithEvents ColumnHeader41 As ColumnHeader
    Friend WithEvents ColumnHeader42 As ColumnHeader
    Friend WithEvents ColumnHeader43 As ColumnHeader
    Friend WithEvents ColumnHeader44 As ColumnHeader
    Friend WithEvents ColumnHeader45 As ColumnHeader
    Friend WithEvents ColumnHeader46 As ColumnHeader
    Friend WithEvents ColumnHeader47 As ColumnHeader
    Friend WithEvents ColumnHeader48 As ColumnHeader
    Friend WithEvents stProductStock As RiverControl.rcStatusLabel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents cboStockDiv As RiverControl.RiverCombo
    Friend WithEvents btnProductStockKeyword As RiverControl.RiverButton
    Friend WithEvents txtProductStockKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnProductStockPrint As RiverControl.RiverButton
    Friend WithEvents btnProductStockExcel As RiverControl.RiverButton
    Friend WithEvents tabProduct As TabPage
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents stProduct As RiverControl.rcStatusLabel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents btnProductPrint As RiverControl.RiverButton
    Friend WithEvents btnProductExcel As RiverControl.RiverButton
    Friend WithEvents dtpStockDate As RiverControl.rcDateTermSearch
    Friend WithEvents cboProductStd As RiverControl.RiverCombo
    Friend WithEvents cboProductBrand As RiverControl.RiverCombo
    Friend WithEvents cboProductGroup As RiverControl.RiverCombo
    Friend WithEvents btnProductKeyword As RiverControl.RiverButton
    Friend WithEvents txtProductKeyword As RiverControl.RiverTextBox
    Friend WithEvents lvProduct As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents ColumnHeader23 As ColumnHeader
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents ColumnHeader20 As ColumnHeader
    Friend WithEvents ColumnHeader21 As ColumnHeader
    Friend WithEvents ColumnHeader22 As ColumnHeader
    Friend WithEvents Label7 As Label
    Friend WithEvents tabUnPayList As TabPage
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents stUncollect As RiverControl.rcStatusLabel
    Friend WithEvents btnUncollectKeyword As RiverControl.RiverButton
    Friend WithEvents txtUncollectKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnUncollectPrint As RiverControl.RiverButton
    Friend WithEvents btnUncollectExcel As RiverControl.RiverButton
    Friend WithEvents btnUncollectModify As RiverControl.RiverButton
    Friend WithEvents txtUncolPriceIn As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents txtUncolCountIn As RiverControl.RiverTextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents txtTranPriceIn As RiverControl.RiverTextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txtTranCountIn As RiverControl.RiverTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    ''' <summary>
    ''' BackgroundWorker runs DoWork on a thread-pool thread. No control on this form may be touched
    ''' there, only from the ProgressChanged or RunWorkerCompleted handlers, which return to the
    ''' thread that started the worker.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnFaxSend As RiverControl.RiverButton
    Friend WithEvents btnProductStockModify As RiverControl.RiverButton
    Friend WithEvents txtUncolPriceOut As RiverControl.RiverTextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents txtUncolCountOut As RiverControl.RiverTextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents txtTranPriceOut As RiverControl.RiverTextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents txtTranCountOut As RiverControl.RiverTextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents lvUncollect As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader50 As ColumnHeader
    Friend WithEvents ColumnHeader51 As ColumnHeader
    Friend WithEvents ColumnHeader52 As ColumnHeader
    Friend WithEvents ColumnHeader53 As ColumnHeader
    Friend WithEvents ColumnHeader54 As ColumnHeader
    Friend WithEvents ColumnHeader55 As ColumnHeader
    Friend WithEvents ColumnHeader233 As ColumnHeader
    Friend WithEvents ColumnHeader234 As ColumnHeader
    Friend WithEvents ColumnHeader235 As ColumnHeader

    Dim intAgentKey As Int32 = 0
    Dim intMemberKey As Int32 = 0
    Dim intMemberDataKey As Int32 = 0

    ''' <summary>
    ''' Field initializers run after the base constructor and before InitializeComponent. These
    ''' tables are still Nothing while frm00ShowDialog's constructor runs, and are never Nothing
    ''' after that.
    ''' </summary>
    Dim dtAgent As New DataTable
    Dim dtData As New DataTable

    ''' <summary>
    ''' The DataSet name becomes the root element name when the set is written with WriteXml.
    ''' </summary>
    Dim dsFormSize As New DataSet("csid")
    ''' <summary>
    ''' The path is built once, when the instance is created. A later change to VARS.VARS_PATH does
    ''' not affect a form that already exists.
    ''' </summary>
    Dim strXmlFileName As String = VARS.VARS_PATH & "\Xml\FormSize.xml"

    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run before anything that reads a control or a handler that fires
    ''' from one. Further setup belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
