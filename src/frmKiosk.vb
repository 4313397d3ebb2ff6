' Declares the kiosk form's designer-managed controls and the fields that hold one check-in
' session's state: member input, attendance and payment keys, body temperature, and voice prompt
' paths. The constructor builds the control tree with InitializeComponent, and Dispose tears down
' the designer's component container. The WithEvents declarations let event handlers bind to these
' controls through Handles clauses. The MemberAttend event gives other forms a hook into
' attendance.
Imports System.ComponentModel
Imports System.Data.Odbc
Imports AxKTPCBizLib
Imports AxLGUBASEOPENAPILib
Imports Newtonsoft.Json
Imports WMPLib

''' <summary>
''' 셀프 출석체크 화면
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKiosk
    Inherits frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call (disposing = True) releases the designer container, and
        ' only if it was created; finalizer-driven calls skip managed cleanup.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, so the form's own window handle is released even when no
        ' container exists.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are assigned by InitializeComponent; any handler that uses Handles on one of
    ''' them stays attached even if the field is reassigned later.
    ''' </summary>
    Friend WithEvents Label31 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents imgAttSun As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents btnBackToInput As RiverControl.RiverButton
    Friend WithEvents txtAttendMessage As Label
    Friend WithEvents pnlLockerInfo As RiverControl.RiverPanel
    Friend WithEvents txtLockInfo As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents RiverPanel3 As RiverControl.RiverPanel
    Friend WithEvents txtProgramInfo As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents txtProgramName As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents txtMemberName As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents picMemberPhoto As PictureBox
    Friend WithEvents pnlMessage As RiverControl.RiverPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents txtMessage As Label
    Friend WithEvents mnuKioskConfig As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents pnlBodyTemp As Panel
    Friend WithEvents pnlBodyTempActive As Panel
    Friend WithEvents RiverPanel5 As RiverControl.RiverPanel
    Friend WithEvents txtBodyTemp As Label
    Friend WithEvents txtTitleBodyTemp As Label
    Friend WithEvents txtTitleBodyTempDesc As Label
    Friend WithEvents pnlCovid19Check As Panel
    Friend WithEvents btnSave As RiverControl.RiverButton
    Friend WithEvents lblQ2 As Label
    Friend WithEvents lblQ1 As Label
    Friend WithEvents lblQ3 As Label
    Friend WithEvents chkAsk3No As RiverControl.RiverButton
    Friend WithEvents chkAsk3Yes As RiverControl.RiverButton
    Friend WithEvents chkAsk2No As RiverControl.RiverButton
    Friend WithEvents chkAsk2Yes As RiverControl.RiverButton
    Friend WithEvents chkAsk1No As RiverControl.RiverButton
    Friend WithEvents chkAsk1Yes As RiverControl.RiverButton
    Friend WithEvents btnToStart As Label
    Friend WithEvents pnlOneLineNotice As Panel
    Friend WithEvents txtOneLineNotice As Label

    ''' <summary>
    ''' Session state starts at 0, empty or False, except intAuthType, which starts at 1, and
    ''' blnCheckCovid19TF, which starts at True.
    ''' </summary>
    Private intAuthType As Integer = 1
    Private strMemberInputMobile As String = ""
    Private strMemberInputPwd As String = ""
    Private strMemberInputTemp As String = ""
    Private intInputField As Integer = 0
    Private intMemberKey As Integer = 0
    Private strMemberName As String = ""
    Private intAttendKey As Integer = 0
    Private intAttendType As Integer = 0
    Private intPaymentKey As Integer = 0
    Private sngBodyTemp As Single = 0
    Private intMessage As Integer = 0
    Private blnKeypadPwdTF As Boolean = False
    Private blnKeypadHiddenTF As Boolean = False
    Private intActiveBoxColor As Integer = -16711936
    Private blnCheckBodyTempTF As Boolean = False
    Private blnCheckCovid19TF As Boolean = True

    ''' <summary>
    ''' The field initializer creates the player before the constructor body runs, so it already
    ''' exists when InitializeComponent executes; the voice path strings start empty.
    ''' </summary>
    Private player As WindowsMediaPlayer = New WindowsMediaPlayer
    Private strVoiceIn As String = ""
    Private strVoiceOut As String = ""
    Private strVoiceOver As String = ""
    Private strVoiceDelay As String = ""
    Private strVoiceReIn As String = ""
    Private strVoiceNoInput As String = ""
    Private strVoiceNoResult As String = ""
    Private strVoiceSelectMember As String = ""
    Private strVoiceSelectProgram As String = ""
    Private strVoiceSelectTemp As String = ""

    ''' <summary>
    ''' These are the Win32 WM_NCLBUTTONDOWN message and the HTCAPTION hit-test code; sending them
    ''' together makes Windows treat a mouse press as a title-bar drag, which lets a borderless form
    ''' be moved.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTCAPTION As Integer = 2

    Public Event MemberAttend As MemberAttendEventHandler

    ''' <summary>
    ''' InitializeComponent must run before any code touches the controls, because until then every
    ''' WithEvents field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
