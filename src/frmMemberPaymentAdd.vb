' Declares designer-managed control fields for a member payment dialog built on frm00ShowDialog,
' and releases its component container when disposed. Each control is declared WithEvents, so
' event handlers elsewhere in the partial class can bind to it with a Handles clause.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMemberPaymentAdd
    Inherits frm00ShowDialog

    'Component은 Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these controls directly, and
    ''' WithEvents rewires any Handles-bound handlers whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents Label4 As Label
    Friend WithEvents txtChargePrice As Label
    ''' <summary>
    ''' The RiverControl check boxes, combos, buttons and panels come from a separate control
    ''' library and sit beside the standard WinForms Label, Panel and ColumnHeader types.
    ''' </summary>
    Friend WithEvents chkPrintTF As RiverControl.rcCheckBox
    Friend WithEvents UcSideMemberInfo1 As ucSideMemberInfo
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents chkTaxReceiptTF As RiverControl.rcCheckBox
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents dtpSellDate As DateTimePicker
    Friend WithEvents Label18 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents txtModalMsg As RiverControl.rcCommentLabel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents pnlProduct As RiverControl.RiverPanel
    Friend WithEvents btnBarCodeSearch As RiverControl.RiverButton
    Friend WithEvents chProductStock As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents chkOptionViewTF As RiverControl.rcCheckBox
    Friend WithEvents chkPointReqTF As RiverControl.rcCheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents cboCreditInstall As RiverControl.RiverCombo
    Friend WithEvents btnPayMethod4 As RiverControl.RiverButton
    Friend WithEvents btnPayMethod3 As RiverControl.RiverButton
    Friend WithEvents btnPayMethod2 As RiverControl.RiverButton
    Friend WithEvents btnPayMethod1 As RiverControl.RiverButton
    Friend WithEvents cboCashReceiptConsumer As RiverControl.RiverCombo
    Friend WithEvents btnConfigProductAdd As RiverControl.RiverButton
    Friend WithEvents btnCountPlus As RiverControl.RiverButton
    Friend WithEvents btnCountMinus As RiverControl.RiverButton
    Friend WithEvents chkSameSellDateTF As RiverControl.rcCheckBox
    Friend WithEvents btnPayAddSimple As RiverControl.RiverButton
    Friend WithEvents chkSoldOutTF As RiverControl.rcCheckBox
    Friend WithEvents pnlProcessing As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblPosModeStatus As Label
    Friend WithEvents cboShopKey As RiverControl.RiverCombo

    '회원키

    'KSNET 카드결재시 
    Private ksnet As KsNetPrint

    'Core 진입 완료 여부

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed cleanup runs only when disposing is True, meaning Dispose was called explicitly
        ' rather than from finalization. The Nothing check covers a form whose designer never
        ' created a components container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs on both paths, so frm00ShowDialog can release its own resources
        ' whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
