' Designer-managed part of a member-information user control: it declares the list-view column
' headers, labels, search text box, button and timer the control holds, plus three private state
' fields. Its Dispose override releases the designer's component container before base disposal.
Imports System.Threading
Imports RiverControl
Imports System.Media
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucMemberInfo
    Inherits System.Windows.Forms.UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws.
        Try
            ' The container is disposed only on an explicit Dispose call, not during finalization,
            ' and stays Nothing when no component needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class bind to these controls'
    ''' events.
    ''' </summary>
    Friend WithEvents chRegReason As System.Windows.Forms.ColumnHeader
    Friend WithEvents chAdverChannel As System.Windows.Forms.ColumnHeader
    Friend WithEvents chEndDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents chReserveInfo As System.Windows.Forms.ColumnHeader
    Friend WithEvents chCallName As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtMemberExcelAdd As System.Windows.Forms.Label
    Friend WithEvents btnMemberExcelAdd As System.Windows.Forms.Label
    Friend WithEvents txtListColumnModify As System.Windows.Forms.Label
    Friend WithEvents txtSearchKeywordName As RiverControl.RiverTextBox
    Friend WithEvents chEmail As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnExpand As System.Windows.Forms.Label
    Friend WithEvents chMemberAddr As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUserName As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnMemberSearchDetailAll As RiverControl.RiverButton
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so handlers may touch controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' These start as False and 0 until the class assigns them.
    ''' </summary>
    Private blnKeyPressTF As Boolean
    Private intSelectedTime As Integer
    Private intDelay As Integer

End Class
