' Designer-generated partial declaration of a receipt-settings dialog derived from
' frm00ShowDialog, holding check boxes, labels, a list view with a panel and several buttons. Its
' Dispose override releases the designer component container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfigReceipt
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing when the designer created no components, and disposing is
        ' False on finalizer calls, so it is released only on explicit disposal.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs in every case, so the inherited form still releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and reassigning a field
    ''' moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents chkPrintItemAddrTF As RiverControl.rcCheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents chkeReceiptDetailListTF As RiverControl.rcCheckBox
    Friend WithEvents chkReceiptDetailListTF As RiverControl.rcCheckBox
    Friend WithEvents pnlLabel As RiverControl.RiverPanel
    Friend WithEvents btnLabelAddShare As RiverControl.RiverButton
    Friend WithEvents btnLabelDetail As RiverControl.RiverButton
    Friend WithEvents btnLabelDown As RiverControl.RiverButton
    Friend WithEvents btnLabelUp As RiverControl.RiverButton
    Friend WithEvents btnLabelRemove As RiverControl.RiverButton
    Friend WithEvents btnLabelModify As RiverControl.RiverButton
    Friend WithEvents lvLabel As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnLabelAdd As RiverControl.RiverButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label

End Class
