' Designer-side half of a dialog form derived from frm00ShowDialog. It declares the form's child
' controls and lets Dispose release the designer's component container. The controls are two list
' views with their column headers, labels, a panel, and buttons for adding, removing, modifying
' and moving entries in the image list. They are declared WithEvents, so event handlers in other
' parts of this partial class can bind to them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmConfigMessage
    Inherits frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Component cleanup only runs on an explicit Dispose call, not from finalization. It is
        ' skipped when the designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base form still releases its controls and window handle.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lvSenderNum As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader27 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader28 As ColumnHeader
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents pnlKakaoImage As RiverControl.RiverPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnKakaoImageDown As RiverControl.RiverButton
    Friend WithEvents btnKakaoImageUp As RiverControl.RiverButton
    Friend WithEvents lvKakaoImage As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents btnKakaoImageRemove As RiverControl.RiverButton
    Friend WithEvents btnKakaoImageAdd As RiverControl.RiverButton
    Friend WithEvents btnKakaoImageModify As RiverControl.RiverButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents btnSenderCoPhoneAdd As RiverControl.RiverButton

End Class
