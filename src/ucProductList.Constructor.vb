' Builds the control through the designer's InitializeComponent, keeps its starting key values and
' flags, and on an explicit Dispose frees the designer components before handing disposal to the
' base user control.
Partial Public Class ucProductList
    Inherits RenriLia.uc00UserControl

    Private intGroupKey As Integer = -1
    Private intProductKey As Integer = 0
    Private intProductType As Integer = 0
    Private intOptionKey As Integer = 0
    Private intAgentKey As Integer = 0
    Private intStockKey As Integer = 0
    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    Private blnReloadPending As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not from the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base control is still disposed if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.

End Class
