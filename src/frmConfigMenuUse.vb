' Presets a set of menu-use checkboxes from the division code given to the constructor, then saves
' the user's final choices for the given user key in one stored-procedure call. Load reads the
' division to pick defaults. The OK handler sends the key, fixed values for some flags and the
' checkbox states for the rest. It sets an OK result only when the save succeeds.
Imports System.Data.SqlClient

Public Class frmConfigMenuUse
    Inherits RenriLia.frm00ShowDialog

    Private intUserKey As Integer = 0
    Private intUserDiv As Integer = 0

    Public Sub New(ByVal UserKey As Integer, ByVal UserDiv As Integer)
        MyBase.New()
        InitializeComponent()
        intUserKey = UserKey
        intUserDiv = UserDiv
    End Sub

    Private Sub frmConfigMenuUse_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Photo starts off and can be switched on by the first or third block, e.g. division 8
        ' turns it on only in the third.
        chkUsePhotoTF.Checked = False

        Select Case intUserDiv
            Case 2, 3, 7, 11, 12, 13, 18, 20, 21, 26  '매장 업종에 따른 메뉴사용여부 제어
                chkUseReserveTF.Checked = True
                chkUsePhotoTF.Checked = True
            Case Else
                chkUseReserveTF.Checked = False
        End Select

        ' Independent of the first block, so divisions 3 and 20 get both reserve and counsel
        ' checked.
        Select Case intUserDiv
            Case 0, 1, 3, 4, 5, 6, 9, 10, 15, 16, 17, 19, 20, 22, 23, 24, 25, 27, 28
                chkUseCounselTF.Checked = True
            Case Else
                chkUseCounselTF.Checked = False
        End Select

        Select Case intUserDiv
            Case 6, 8, 14, 15, 17
                chkUseAttendTF.Checked = True
                chkUseLockerTF.Checked = True
                chkUsePhotoTF.Checked = True
            ' Photo is not reset here, so a true set by the first block survives.
            Case Else
                chkUseAttendTF.Checked = False
                chkUseLockerTF.Checked = False
        End Select
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Company, Payment, Memo, Agree and Cid always go as True and File as False. The other
            ' flags come from the form, and the returned scalar is ignored.
            DBREQ.fnGetServerReqScalar("CS_USER_MENUUSE_UPDATE",
                New SqlParameter("@UserKey", intUserKey),
                New SqlParameter("@UseCompanyTF", True),
                New SqlParameter("@UsePhotoTF", chkUsePhotoTF.Checked),
                New SqlParameter("@UseUnMemberTF", chkUseUnMemberTF.Checked),
                New SqlParameter("@UseLockerTF", chkUseLockerTF.Checked),
                New SqlParameter("@UsePaymentTF", True),
                New SqlParameter("@UseMemoTF", True),
                New SqlParameter("@UseLogisTF", chkUseLogisTF.Checked),
                New SqlParameter("@UseReserveTF", chkUseReserveTF.Checked),
                New SqlParameter("@UseCounselTF", chkUseCounselTF.Checked),
                New SqlParameter("@UseAgreeTF", True),
                New SqlParameter("@UseAttendTF", chkUseAttendTF.Checked),
                New SqlParameter("@UseFileTF", False),
                New SqlParameter("@UseCidTF", True),
                New SqlParameter("@UsePointTF", chkUsePointTF.Checked),
                New SqlParameter("@UseStockTF", chkUseStockTF.Checked),
                New SqlParameter("@UseAgentTF", chkUseAgentTF.Checked),
                New SqlParameter("@UseBizTF", chkUseBizTF.Checked))


            ' Reached only if the call did not throw.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
