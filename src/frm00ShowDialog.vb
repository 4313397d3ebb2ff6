Option Strict Off
Option Explicit On

Imports RiverControl
Imports SMcMaster

Public Class frm00ShowDialog
    Public dt As New DataTable
    ''' <summary>
    ''' Set to False before Load to keep the designer's tab order.
    ''' </summary>
    Public Property AutoTabReOrderTF As Boolean = True
    '-------------------------------------------------------------------------------
    ' 화면 Load
    '-------------------------------------------------------------------------------
    Private Sub frm00ShowDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()

        ' And binds tighter than Or, so this maximizes when the form is taller than 768 on a
        ' working area at most 768 high, or wider than 1024 on one at most 1024 wide.
        If Me.Size.Height > 768 And My.Computer.Screen.WorkingArea.Height <= 768 Or _
           Me.Size.Width > 1024 And My.Computer.Screen.WorkingArea.Width <= 1024 Then
            Me.WindowState = FormWindowState.Maximized
        End If
        '-------------------------------------------------------------------------------
        'Frm의 Tab순서를 바르게 한다.
        '-------------------------------------------------------------------------------
        If Me.DesignMode = False And AutoTabReOrderTF = True Then
            Dim _TabOrderManager = New TabOrderManager(Me)
            _TabOrderManager.SetTabOrder(TabOrderManager.TabScheme.AcrossFirst)
        End If

        fnAddWorking(WORK_WINDOW, "[" & Me.Text & "] 실행", 0, 0, 0, 0, False)
    End Sub

End Class
