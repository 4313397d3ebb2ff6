' Fills the secede list view from a stored procedure queried by the year and month of the date
' picker's start date, reporting progress through BackgroundWorker1 as each row is added. The
' result lands in the shared dt field, each row becomes a list item that keeps its source row in
' Tag, and the status strip then shows the row count.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucStatusMember
    Inherits uc00UserControl

    '리스트업
    Private Sub UpdateList_MemberSecede()

        Try
            Cursor = Cursors.WaitCursor

            ' Year and month both come from the same start date, so only one month is queried.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_SECEDE3",
        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
        New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
        New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
        New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
        New SqlParameter("@EndDateYear", CDate(dtpSecedeDate.fnGetStartDate).Year),
        New SqlParameter("@EndDateMonth", CDate(dtpSecedeDate.fnGetStartDate).Month)
    )


            ' Repainting stays suspended during the bulk add; the matching EndUpdate sits in
            ' Finally so it runs even when the query or a row throws.
            lvStatusMemberSecede.BeginUpdate()
            lvStatusMemberSecede.Items.Clear()
            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows
                    intWork += 1
                    ' For example, with 4 rows the first row gives 25 and the last gives 100.
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    ' Progress is only reported when the whole-number percent differs from the bar
                    ' or on the final row, so the last update always reaches the bar.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' The image index follows the same Gender codes as the gender column below: 10
                    ' for 1, 9 for 0, 0 for anything else.
                    With lvStatusMemberSecede.Items.Add("",
                    IIf(dr("Gender") = 1,
                    10,
                    IIf(dr("Gender") = 0, 9, 0)
                    ))
                        ' Without this, the per-cell ForeColor and BackColor set below would be
                        ' ignored in favour of the item style.
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        .Text = dr("MemberNo").ToString

                        ' An empty name skips fnGetName and shows a light gray placeholder
                        ' instead.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(fnGetName(dr("MemberKey"), dr("MemberName")))
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        ' GroupBackColor is read as an ARGB integer.
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
                        Select Case CInt(dr("Gender"))
                            Case 1
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case 0
                                .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case Else
                                .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select
                        .SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                        ' Only the two mobile numbers pass the masking flag; phone and fax are
                        ' formatted without it.
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("TelNum").ToString))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("FaxNum").ToString))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatBirthday(dr("BirthYear"), dr("BirthMonth"), dr("BirthDay"), False))
                        .SubItems.Add(dr("EtcInfo1").ToString)
                        .SubItems.Add(dr("EtcInfo2").ToString)
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("MemberPoint")))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dr("EndDate")))

                    End With

                Next
            End If

            stStatusMemberSecede.fnClear()
            ' The count is shown even when no rows came back.
            stStatusMemberSecede.fnSetText1(dt.Rows.Count & "명")


        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        Finally
            lvStatusMemberSecede.EndUpdate()
            Cursor = Cursors.Default
        End Try


    End Sub

End Class
