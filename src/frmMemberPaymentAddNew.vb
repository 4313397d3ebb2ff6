' Designer-generated partial half of a dialog form built on frm00ShowDialog. It declares the
' controls for an InnoPay processing panel (message labels, URL button, progress bar, polling
' timer) and for transaction, print and shop-key controls. Alongside them sit column-index
' constants for a product grid and fields for a product table, a payment-method form, a KsNetPrint
' and InnoPay objects.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMemberPaymentAddNew
    Inherits frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on explicit disposal, and only if the designer created
        ' one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblProcessMessage As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents lblPosModeStatus As Label
    Friend WithEvents pnlProcessingInnoPay As Panel
    Friend WithEvents btnInnoPayUrl As RiverControl.RiverButton
    Friend WithEvents lblPayExpDate As Label
    Friend WithEvents lblInnoPayMessage As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers may update these labels
    ''' and the progress bar directly.
    ''' </summary>
    Friend WithEvents TimerInnoPay As System.Windows.Forms.Timer
    Friend WithEvents txtInnoPayProduct As Label
    Friend WithEvents btnTranProcess As RiverControl.RiverButton
    Friend WithEvents btnTranCancelReq As RiverControl.RiverButton
    Friend WithEvents chkSetProductTF As RiverControl.rcCheckBox
    Friend WithEvents cboShopKey As RiverControl.RiverCombo
    Friend WithEvents btnPrint As RiverControl.RiverButton
    Friend WithEvents Label8 As Label

    ''' <summary>
    ''' These nine consecutive indexes, 0 through 8, address grid columns by position, so reordering
    ''' the columns means renumbering them.
    ''' </summary>
    Private Const COLUMN_RCCODE As Integer = 0
    Private Const COLUMN_NAME As Integer = 1
    Private Const COLUMN_OPTION As Integer = 2
    Private Const COLUMN_COUNT As Integer = 3
    Private Const COLUMN_PRICE As Integer = 4
    Private Const COLUMN_SALE As Integer = 5
    Private Const COLUMN_UNCOLLECT As Integer = 6
    Private Const COLUMN_POINT As Integer = 7
    Private Const COLUMN_OPTION_COUNT As Integer = 8

    Private dtProduct As DataTable

    Private frmPayMethod As frmMemberPaymentAddMethod


    Private ksnet As KsNetPrint


    Private inno As RiverControl.InnoPay
    Private innoRes As RiverControl.InnoResult


End Class
