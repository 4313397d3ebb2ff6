' Designer-side partial of a user control that shows reservation statistics. It declares a
' user-reservation chart with a date-range picker and five combo filters, plus a cancellation tab
' with its own chart, date range, three filters and search button. Dispose frees the designer's
' component container before the base cleanup, and the constructor builds the controls through
' InitializeComponent.
Option Explicit On

Imports System.Windows.Forms.DataVisualization.Charting
Imports BarcodeLib
Imports System.Threading.Thread
Imports RiverControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucStatusReserve
    Inherits RenriLia.uc00UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on an explicit Dispose (disposing is True), and only if the
        ' designer created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs on every call, after this class's own resources are released.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other partial files attach directly to these
    ''' controls.
    ''' </summary>
    Friend WithEvents chartStatusUser As DataVisualization.Charting.Chart
    Friend WithEvents dtpReserveUser As rcDateTermSearch
    Friend WithEvents cboReserveUser5 As RiverCombo
    Friend WithEvents cboReserveUser4 As RiverCombo
    Friend WithEvents cboReserveUser3 As RiverCombo
    Friend WithEvents cboReserveUser2 As RiverCombo
    Friend WithEvents cboReserveUser1 As RiverCombo
    Friend WithEvents Label4 As Label
    Friend WithEvents txtStatusDailyD As Label
    ''' <summary>
    ''' The cancellation tab's controls are separate from the user-reservation ones, so each view
    ''' keeps its own filters and chart.
    ''' </summary>
    Friend WithEvents tabStatusCancel As TabPage
    Friend WithEvents RiverPanel6 As RiverControl.RiverPanel
    Friend WithEvents chartStatusCancel As DataVisualization.Charting.Chart
    Friend WithEvents dtpCancelReason As rcDateTermSearch
    Friend WithEvents cboReserveUserNameCancel As RiverCombo
    Friend WithEvents cboReserveRoomCancel As RiverCombo
    Friend WithEvents cboReserveTypeCancel As RiverCombo
    Friend WithEvents btnSearchCancel As RiverButton

    ''' <summary>
    ''' Starts False; nothing in this file sets it to True.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

    End Sub

End Class
