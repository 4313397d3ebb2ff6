''' <summary>
''' Sets how a plan or booking repeats. The caller sets dtpSeedDate, saves that date itself and
''' then saves each date of fnGetDateList, which holds the repeats after the seed up to the end
''' date, each at the seed's time of day.
''' </summary>
Public Class frmPlanLoopSet
    Public dtpSeedDate As Date = Now

    Private Sub frmPlanLoopSet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboLoopType.Items.AddRange(New Object() {"매일", "매주", "매월", "매년"})
        cboLoopType.SelectedIndex = 1
        dtpStartDate.Value = dtpSeedDate
        dtpEndDate.Value = dtpSeedDate.AddMonths(1)
    End Sub

    Public Function fnGetDateList() As List(Of Date)
        Dim lst As New List(Of Date)
        Dim intInterval As Integer = CInt(numInterval.Value)
        Dim dtpEnd As Date = dtpEndDate.Value.Date
        Dim i As Integer = 1
        Do
            Dim dtpNext As Date
            Select Case cboLoopType.SelectedIndex
                Case 0 : dtpNext = dtpSeedDate.AddDays(i * intInterval)
                Case 1 : dtpNext = dtpSeedDate.AddDays(i * intInterval * 7)
                Case 2 : dtpNext = dtpSeedDate.AddMonths(i * intInterval)
                Case Else : dtpNext = dtpSeedDate.AddYears(i * intInterval)
            End Select
            If dtpNext.Date > dtpEnd Then Exit Do
            lst.Add(dtpNext)
            i += 1
        Loop
        Return lst
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnGetDateList().Count = 0 Then
            FUNC_MSGBOX.ShowMsg("종료일까지 반복되는 날짜가 없습니다. 종료일을 확인하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
