' Designer-generated declarations for a dialog form derived from frm00ShowDialog: it holds the
' form's controls as WithEvents fields and releases the designer component container on disposal.
Imports RiverControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMemberPaymentAddSimple
    Inherits frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container exists only if the designer added non-visual components. Disposing is
        ' False on the finalizer path, where managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so controls and the window handle are released even
        ' when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, Handles clauses rebind automatically whenever one of these fields is
    ''' reassigned.
    ''' </summary>
    Friend WithEvents btnNum5 As RiverControl.RiverButton
    Friend WithEvents btnNum4 As RiverControl.RiverButton
    Friend WithEvents btnNum3 As RiverControl.RiverButton
    Friend WithEvents btnNum2 As RiverControl.RiverButton
    Friend WithEvents btnNum1 As RiverControl.RiverButton
    Friend WithEvents txtSumPrice As RiverControl.RiverTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtProductTitle As RiverControl.RiverTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtUnPayPrice As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents txtSalePrice As RiverControl.RiverTextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents btnPayAddSimple As RiverControl.RiverButton
    Friend WithEvents pnlProcessing As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents lblPosModeStatus As Label
    Friend WithEvents cboShopKey As RiverControl.RiverCombo
    Friend WithEvents lblShopKey As Label
    Friend WithEvents Label16 As Label

    ''' <summary>
    ''' Plain Dim at class level makes this Private; it stays Nothing until assigned.
    ''' </summary>
    Dim ksnet As KsNetPrint

End Class
