' Declares the controls of a tabbed payment-status view as WithEvents fields of a partial user
' control derived from uc00UserControl. The fields include a tab control, three tab pages, charts,
' list views with their column headers, splitters, panels, date-range search controls, combos, a
' switch and a background worker. Because every field is WithEvents, methods in the class can bind
' to their events with Handles clauses, and assigning a new instance to a field moves those
' handlers to it. Each field stays Nothing until it is assigned.
Imports RiverControl
Imports KTPCBizLib
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class ucStatusPayment
    Inherits uc00UserControl

    ''' <summary>
    ''' BackgroundWorker raises DoWork on a thread-pool thread, so a DoWork handler must not touch
    ''' the controls declared here directly; it should report through ProgressChanged or
    ''' RunWorkerCompleted instead.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' The three TabPage fields that follow are declared after this control, in group, user and
    ''' weather order.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabPayGroup As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel10 As RiverControl.RiverPanel
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    ''' <summary>
    ''' A Chart draws only the series and chart areas it is given, so this field carries no data on
    ''' its own.
    ''' </summary>
    Friend WithEvents chartGroup As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lvPayGraphGroup As RiverControl.RiverLsitView
    ''' <summary>
    ''' A ListView matches item subitems to ColumnHeaders by position, so adding, removing or
    ''' reordering a header shifts which value shows under each column.
    ''' </summary>
    Friend WithEvents chMemberGroupGroup As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader159 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader160 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader161 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader162 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader163 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader164 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader165 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader166 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader167 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader168 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader169 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader170 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader133 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' Unlike most neighbouring fields this panel is Public rather than Friend, so code outside the
    ''' assembly can also reach it.
    ''' </summary>
    Public WithEvents Panel18 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This field and the combo below have counterparts in dtpPayGraphUser and cboChartDivUser, and
    ''' changes to one set likely need matching changes to the other.
    ''' </summary>
    Friend WithEvents dtpPayGraphGroup As RiverControl.rcDateTermSearch
    Friend WithEvents cboChartDivGroup As RiverControl.RiverCombo
    Friend WithEvents tabPayUser As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel11 As RiverControl.RiverPanel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents chartUser As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lvPayGraphUser As RiverControl.RiverLsitView
    Friend WithEvents chUserNameUser As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader135 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader136 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader137 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader138 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader139 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader140 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader141 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader142 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader143 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader144 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader145 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader146 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader147 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' This is also Public, matching Panel18.
    ''' </summary>
    Public WithEvents Panel19 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This switch has no counterpart among the group-tab fields.
    ''' </summary>
    Friend WithEvents rsPayUserTF As RiverControl.rcSwitch
    Friend WithEvents dtpPayGraphUser As RiverControl.rcDateTermSearch
    Friend WithEvents cboChartDivUser As RiverControl.RiverCombo
    Friend WithEvents tabPayWeather As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel12 As RiverControl.RiverPanel
    ''' <summary>
    ''' A TableLayoutPanel places each child in a row-and-column cell, so the three list views that
    ''' follow depend on its cell layout for their positions.
    ''' </summary>
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Each of the three list views declared after the table layout has its own ColumnHeader
    ''' fields, listed directly below it.
    ''' </summary>
    Friend WithEvents lvPaymentWeather As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader152 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader154 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader153 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader157 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvPaymentTempHigh As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader150 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader155 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader151 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader171 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvPaymentTempLow As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader148 As System.Windows.Forms.ColumnHeader

End Class
