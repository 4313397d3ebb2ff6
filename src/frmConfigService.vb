' Declares the controls of a dialog form that derives from frm00ShowDialog (labels, text boxes,
' buttons, panels, dotted lines and an image list), plus a few private per-instance state fields.
' Each control field is Friend and WithEvents, so other parts of the partial class can reach it
' and bind its events with Handles clauses. Every field holds Nothing, zero or False until it is
' assigned.
Imports RiverControl
Imports RiverSchedule
Imports System.Net.Http

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfigService
    Inherits frm00ShowDialog

    'Windows 폼 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields detaches Handles-based
    ''' handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Label85 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents pnlBaroErp As RiverControl.RiverPanel
    Friend WithEvents lblBanner As Label
    Friend WithEvents RcCommentLabel24 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel18 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel17 As RiverControl.rcCommentLabel
    Friend WithEvents txtBaroErpPwd As RiverControl.RiverTextBox
    Friend WithEvents txtBaroErpId As RiverControl.RiverTextBox
    Friend WithEvents Label105 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents btnBaroErpHelp As RiverControl.RiverButton
    Friend WithEvents Label100 As Label
    Friend WithEvents Label101 As Label
    ''' <summary>
    ''' An ImageList is a component rather than a control, so it is not drawn by itself; other
    ''' controls show its images by index or key.
    ''' </summary>
    Friend WithEvents imgConfigType As ImageList
    Friend WithEvents btnCopy As RiverControl.RiverButton
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents Label9 As Label
    Friend WithEvents RiverTextBox4 As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents RiverTextBox3 As RiverControl.RiverTextBox
    Friend WithEvents txtNotiUrl As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents txtKsVatEmail As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents pnlIcReader As RiverControl.RiverPanel
    Friend WithEvents Label28 As Label
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents Label31 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents btnKsCatDownload As RiverControl.RiverButton
    Friend WithEvents Label13 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents btnKsCatManual As RiverControl.RiverButton
    Friend WithEvents Label18 As Label
    ''' <summary>
    ''' Declared as a Label, so the user cannot edit the text it shows, unlike the RiverTextBox
    ''' fields.
    ''' </summary>
    Friend WithEvents txtKaCatModel As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents txtEmailSender As RiverControl.RiverTextBox
    Friend WithEvents RcCommentLabel5 As RiverControl.rcCommentLabel

    ''' <summary>
    ''' Dim at class level makes these private instance fields; the strings start as Nothing and the
    ''' integers as zero.
    ''' </summary>
    Dim strCurrentMenuIndex As String
    Dim intDisplayIndex As Integer
    Dim strSeedMenu As String

    Dim intKey As Integer
    Dim intGroupKey As Integer

    ''' <summary>
    ''' Starts as False for each new form instance.
    ''' </summary>
    Dim blnKtTestLoginTF As Boolean

End Class
