' Declares a dialog form derived from frm00ShowDialog, split across partial class files. Its
' fields hold the River control widgets, labels and panels the form shows, plus a little
' form-level state: a menu index string, a display index, two integer keys and a theme color kept
' both as an ARGB integer and as hex RGB strings. The constructor builds the controls through
' InitializeComponent, and Dispose frees the component container before handing off to the base
' form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmConfigCounsel
    Inherits RenriLia.frm00ShowDialog

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach these controls, and WithEvents moves any
    ''' Handles-bound event handlers to each newly assigned instance.
    ''' </summary>
    Friend WithEvents btnApiKeyPublish As RiverControl.RiverButton
    Friend WithEvents txtApiKey As RiverControl.RiverTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents btnApiManual As RiverControl.RiverButton
    Friend WithEvents rsOutCounselType As RiverControl.rcSwitch
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents txtCounselTypeDesc As Label
    Friend WithEvents btnThemeColor7 As RiverControl.RiverButton
    Friend WithEvents btnThemeColor8 As RiverControl.RiverButton
    Friend WithEvents pnlOutDetail As RiverControl.RiverPanel
    Friend WithEvents Label20 As Label
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents txtOutUseUserName As RiverControl.RiverTextBox
    Friend WithEvents txtOutUseDivName As RiverControl.RiverTextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents chkOutUseUserTF As RiverControl.rcCheckBox
    Friend WithEvents Label12 As Label
    Friend WithEvents chkOutUseDivTF As RiverControl.rcCheckBox
    Friend WithEvents btnCounselDivDown As RiverControl.RiverButton
    Friend WithEvents btnCounselDivUp As RiverControl.RiverButton
    Friend WithEvents pnlCounselChart As RiverControl.RiverPanel
    Friend WithEvents btnCounselChartDown As RiverControl.RiverButton
    Friend WithEvents btnCounselChartUp As RiverControl.RiverButton
    Friend WithEvents btnCounselChartRemove As RiverControl.RiverButton
    Friend WithEvents btnCounselChartModify As RiverControl.RiverButton
    Friend WithEvents lvCounselChart As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents btnCounselChartAdd As RiverControl.RiverButton
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents pnlCounselInfo As RiverControl.RiverPanel
    Friend WithEvents Label13 As Label
    Friend WithEvents RcCommentLabel12 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel10 As RiverControl.rcCommentLabel
    Friend WithEvents chkCounselReservePopupTF As RiverControl.rcCheckBox
    Friend WithEvents Label123 As Label
    Friend WithEvents chkCounselReserveTF As RiverControl.rcCheckBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents Label14 As Label
    Friend WithEvents txtCounselReserveDay As RiverControl.RiverTextBox
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents chkCounselAutoCompleteTF As RiverControl.rcCheckBox
    Friend WithEvents Label18 As Label
    Friend WithEvents RcCommentLabel6 As RiverControl.rcCommentLabel
    Friend WithEvents chkCounselReservePopupMemberDivTF As RiverControl.rcSwitch
    Friend WithEvents Label19 As Label
    Friend WithEvents RcCommentLabel7 As RiverControl.rcCommentLabel
    Friend WithEvents chkCounselUserChangeTF As RiverControl.rcCheckBox
    Friend WithEvents Label23 As Label
    Friend WithEvents chkMemRegNotifyAlarmTF As RiverControl.rcCheckBox

    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so comparisons on it need no Nothing check
    ''' before first assignment.
    ''' </summary>
    Dim strCurrentMenuIndex As String = ""

    Dim intDisplayIndex As Integer = 0

    Dim intKey As Integer = 0

    '문항키
    Dim intQuesKey As Integer = 0

    ''' <summary>
    ''' The hex literal puts an alpha byte of FF (fully opaque) ahead of the RGB value 295397 held
    ''' in strThemeColorRGB. With the high bit set, it fits an Integer only as a negative value, the
    ''' same form Color.ToArgb returns.
    ''' </summary>
    Dim intThemeColor As Integer = &HFF295397
    Dim strThemeColorRGB As String = "295397"
    ''' <summary>
    ''' Each channel is roughly 80% of the base color: 0x29 (41) becomes 0x20 (32), 0x53 (83)
    ''' becomes 0x42 (66), and 0x97 (151) becomes 0x78 (120).
    ''' </summary>
    Dim strThemeColorRGBDark As String = "204278"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from the finalizer, where managed objects must
        ' be left alone. components may be Nothing, so it is checked before use.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not disposing is set, so the base dialog releases its own resources in
        ' both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
