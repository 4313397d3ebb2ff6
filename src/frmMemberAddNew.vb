' Declares, as the designer-generated part of a partial class that derives from frm00ShowDialog,
' the controls of a member-entry form. These include text boxes for names, dates, car and company
' details, consent check boxes, two switches, an OK button with a context menu of follow-up
' choices, and a BackgroundWorker. Every field is WithEvents, so handlers can attach through
' Handles clauses. Dispose releases the components container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMemberAddNew
    Inherits frm00ShowDialog

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkCounselTF As RiverControl.rcCheckBox
    Friend WithEvents Label38 As Label
    Friend WithEvents chkEmailTF As RiverControl.rcCheckBox
    Friend WithEvents chkSmsTF As RiverControl.rcCheckBox
    Friend WithEvents Label18 As Label
    Friend WithEvents txtCarNumber As RiverControl.RiverTextBox
    Friend WithEvents lblCarNumber As Label
    Friend WithEvents pnlCompanyInfo As Panel
    Friend WithEvents txtCompanyTel As RiverControl.RiverTextBox
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtCompanyFax As RiverControl.RiverTextBox
    Friend WithEvents txtCompanyAddr As RiverControl.RiverTextBox
    Friend WithEvents txtJobPart As RiverControl.RiverTextBox
    Friend WithEvents txtJobPosition As RiverControl.RiverTextBox
    Friend WithEvents txtJobName As RiverControl.RiverTextBox
    Friend WithEvents txtCompanyTitle As RiverControl.RiverTextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents rsInputMode As RiverControl.rcSwitch
    Friend WithEvents Label28 As Label
    Friend WithEvents txtCallName As RiverControl.RiverTextBox
    Friend WithEvents lblCallName As Label
    ''' <summary>
    ''' The OK button sits beside a context menu whose items are fields of their own, so each can
    ''' take its own Click handler. munOkReserve keeps that spelling, and any Handles clause must
    ''' match it exactly.
    ''' </summary>
    Friend WithEvents btnOkAfterMenu As RiverControl.RiverButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents mnuOk As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents mnuOkPayment As ToolStripMenuItem
    Friend WithEvents munOkReserve As ToolStripMenuItem
    Friend WithEvents mnuOkCounsel As ToolStripMenuItem
    Friend WithEvents Label41 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents chkLunarTF As RiverControl.rcCheckBox
    Friend WithEvents txtMajorTask As RiverControl.RiverTextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents chkMarketingTF As RiverControl.rcCheckBox
    Friend WithEvents btnTagSet As RiverControl.RiverButton
    Friend WithEvents Label43 As Label
    Friend WithEvents chkPushTF As RiverControl.rcCheckBox
    Friend WithEvents chkMarketingPushTF As RiverControl.rcCheckBox
    Friend WithEvents chkMarketingEmailTF As RiverControl.rcCheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtCompanyOwner As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtCompanyNum As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents btnDupliCheckName As RiverControl.RiverButton
    Friend WithEvents btnBankConfirm As RiverControl.RiverButton
    Friend WithEvents rsGender As RiverControl.rcSwitch
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so code there must not touch these controls directly.
    ''' ProgressChanged and RunWorkerCompleted are raised back on the UI thread when the worker is
    ''' started from it.
    ''' </summary>
    Friend WithEvents BackgroundWorkerMemberInfo As System.ComponentModel.BackgroundWorker
    Friend WithEvents txtWeddingYear As RiverControl.RiverTextBox
    Friend WithEvents txtBirthYear As RiverControl.RiverTextBox
    Friend WithEvents chkMarketingFaxTF As RiverControl.rcCheckBox
    Friend WithEvents txtWeddingDay As RiverControl.RiverTextBox
    Friend WithEvents txtBirthDay As RiverControl.RiverTextBox

    ''' <summary>
    ''' Under Just My Code, the debugger steps over this method by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when called from a finalizer, where managed objects must not be
        ' touched. components stays Nothing when no container-owned component was added.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's handle and child controls are released
        ' even without a components container.
        MyBase.Dispose(disposing)
    End Sub

End Class
