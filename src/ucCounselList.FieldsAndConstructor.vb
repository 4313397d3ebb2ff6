' Keeps the counsel list control's member, counsel and load state in private fields, builds the
' designer components in the constructor, and releases them on disposal.
Partial Public Class ucCounselList
 Inherits uc00UserControl

 'Windows Form 디자이너에 필요합니다.

 ' 회원
 Private dtMember As New DataTable
 Private intMemberKey As Integer = 0
 Private strMemberName As String = ""
 Private strMemberMobile As String = ""
 Private strMemberFax As String = ""

 ' 상담
 Private intCounselKey As Integer = 0
 Private strSelectedCounsel As String = ""

 ' 예약
 Private strReserveText As String = ""

 Private FORM_LOAD_COMPLETE_TF As Boolean = False
 Private blnReloadPending As Boolean = False

 ''' <summary>
 ''' Starts ten minutes earlier than the moment the control is created.
 ''' </summary>
 Private dtpLastCheckNewData As Date = Now.AddMinutes(-10)

 Public Sub New()
  InitializeComponent()
 End Sub

 'UserControl은 Dispose 메서드를 재정의하여 구성 요소 목록을 정리합니다.
 <System.Diagnostics.DebuggerNonUserCode()>
 Protected Overrides Sub Dispose(ByVal disposing As Boolean)
  Try
   If disposing AndAlso components IsNot Nothing Then
    components.Dispose()
   End If
  Finally
   ' Sits in Finally so the base cleanup still runs if disposing the components throws.
   MyBase.Dispose(disposing)
  End Try
 End Sub

End Class
