' Sets up a base dialog form when it loads: it turns on double-buffered painting and maximizes the
' window when it would not fit a small working area. Unless switched off, it then puts the tab
' stops in across-first order. It hooks every nested NumericUpDown so typed text is committed when
' focus leaves it, and logs the opening through fnAddWorking.
Option Strict Off
Option Explicit On

Imports RiverControl
Imports SMcMaster

Public Class frm00ShowDialog
    Public dt As New DataTable
    Public Property AutoTabReOrderTF As Boolean = True
    '-------------------------------------------------------------------------------
    ' 화면 Load
    '-------------------------------------------------------------------------------
    Private Sub frm00ShowDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' UpdateStyles makes the style bits set above take effect on the already created window.
        Me.UpdateStyles()

        ' And binds tighter than Or, so one dimension alone is enough: a 900-high form on a
        ' 768-high working area maximizes whatever its width.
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

        ' Mono takes a number typed into a NumericUpDown into its Value only on Enter (Windows' Value
        ' takes it at once): taken when the box is left, before the button that reads it is clicked.
        Dim fnNumbers As Func(Of Control, IEnumerable(Of NumericUpDown)) = Nothing
        ' fnNumbers is declared as Nothing first so the lambda can call itself, which lets it
        ' collect NumericUpDowns at any depth.
        fnNumbers = Function(c) c.Controls.OfType(Of NumericUpDown)().Concat(c.Controls.Cast(Of Control)().SelectMany(fnNumbers))
        For Each nud As NumericUpDown In fnNumbers(Me)
            AddHandler nud.Leave, Sub()
                                      Dim decTyped As Decimal
                                      ' Unparsable text leaves Value unchanged, and a typed 150
                                      ' with Maximum 100 is clamped to 100.
                                      If Decimal.TryParse(nud.Text, decTyped) Then nud.Value = Math.Min(nud.Maximum, Math.Max(nud.Minimum, decTyped))
                                  End Sub
        Next

        fnAddWorking(WORK_WINDOW, "[" & Me.Text & "] 실행", 0, 0, 0, 0, False)
    End Sub

End Class
