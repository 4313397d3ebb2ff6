' Sets up a base user control when it loads: it turns on double-buffered painting and, outside the
' designer, puts the tab stops in across-first order. Its two public call methods have empty
' bodies.
Option Strict Off
Option Explicit On

Imports RiverControl
Imports SMcMaster

Public Class uc00UserControl
    Public dt As New DataTable
    Public intWork As Integer = 0
    Public intWorkRate As Single = 0
    Public intWorkMax As Integer = 0

    '-------------------------------------------------------------------------------
    ' 화면 Load
    '-------------------------------------------------------------------------------
    Private Sub uc00UserControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()

        '-------------------------------------------------------------------------------
        'Frm의 Tab순서를 바르게 한다.
        '-------------------------------------------------------------------------------
        If Me.DesignMode = False Then
            Dim _TabOrderManager = New TabOrderManager(Me)
            _TabOrderManager.SetTabOrder(TabOrderManager.TabScheme.AcrossFirst)
        End If

    End Sub

    ''' <summary>
    ''' The body holds only a comment, so a call does nothing.
    ''' </summary>
    Public Sub fnCallRefresh()
        '갱신
    End Sub

    ''' <summary>
    ''' The body is empty, so no popup is shown.
    ''' </summary>
    Public Sub fnCallMemberInfoPopup()
        '회원 정보 팝업
    End Sub

End Class
