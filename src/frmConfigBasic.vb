' Partial dialog form derived from frm00ShowDialog that declares three event-bound buttons, some
' integer and string state fields, a constructor that builds the designer controls, and a Dispose
' override that releases the component container before base cleanup.
Imports RiverControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfigBasic
    Inherits frm00ShowDialog

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these buttons' events.
    ''' </summary>
    Friend WithEvents btnRegReasonInsert As RiverControl.RiverButton
    Friend WithEvents btnAdverChannelInsert As RiverControl.RiverButton
    Friend WithEvents btnGroupInsert As RiverControl.RiverButton

    Dim strCurrentMenuIndex As String = ""
    Dim intDisplayIndex As Integer = 0

    Dim intKey As Integer = 0
    Dim intGroupKey As Integer = -1
    Dim intQuesKey As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container may be Nothing, so it is checked before being disposed.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

End Class
