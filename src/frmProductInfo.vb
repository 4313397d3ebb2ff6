' Designer half of a dialog form derived from frm00ShowDialog, holding its control fields, the
' container released in Dispose, and per-instance state such as integer keys, data tables and
' flags, all set to defaults before the constructor builds the controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProductInfo
    Inherits frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose, and it can be Nothing when no
        ' designer components were created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is cleaned up after this form's own container.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColumnHeader27 As ColumnHeader
    Friend WithEvents ColumnHeader28 As ColumnHeader
    Friend WithEvents ColumnHeader30 As ColumnHeader
    Friend WithEvents ColumnHeader31 As ColumnHeader
    Friend WithEvents stStockList As RiverControl.rcStatusLabel
    Friend WithEvents btnStockListKeyword As RiverControl.RiverButton
    Friend WithEvents txtStockListKeyword As RiverControl.RiverTextBox
    Friend WithEvents btnStockListPrint As RiverControl.RiverButton
    Friend WithEvents btnStockListExcel As RiverControl.RiverButton
    Friend WithEvents dtpStockList As RiverControl.rcDateTermSearch
    Friend WithEvents btnStockListModify As RiverControl.RiverButton
    Friend WithEvents btnMemberInfo As RiverControl.RiverButton
    Friend WithEvents tabMemberGraph As TabPage
    Friend WithEvents RiverPanel4 As RiverControl.RiverPanel
    Friend WithEvents chartMemberGraph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents dtpMemberChart As RiverControl.rcDateTermSearch

    Private intProductKey As Integer = 0
    Private intMemberKey As Integer = 0
    Private intMemberDataKey As Integer = 0
    Private intTranDiv As Integer = 0
    Private dtMember As New DataTable
    Private dtData As New DataTable
    Private dsFormSize As New DataSet("csid")
    ''' <summary>
    ''' The path is built when the instance is created, so VARS.VARS_PATH is read at that moment.
    ''' </summary>
    Private strXmlFileName As String = VARS.VARS_PATH + "\Xml\FormSize.xml"
    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    Private blnReloadPending As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run here so the WithEvents controls exist before any handler or
    ''' code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
