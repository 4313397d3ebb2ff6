' Saves and restores this form's position, size and maximized state through an XML file under
' VARS.VARS_PATH that holds one FormSize row per form name and one MaxForm row. Load reads the
' file, clamps the saved position to the combined working area of all screens, then applies it;
' Closing reloads the file, replaces this form's rows and the MaxForm row, and writes everything
' back. When the file is missing, either handler writes a seed file instead. Because the MaxForm
' row is not keyed by form name, Load reads the maximized flag that the most recently closed form
' wrote.
Imports RiverControl
Imports System.Windows.Forms

Public Class frmInstallSalePay


    ''' <summary>
    ''' One DataSet serves both handlers and is cleared before each ReadXml, so rows from an earlier
    ''' read do not pile up.
    ''' </summary>
    Private dsFormSize As New DataSet("csid")
    Dim strXmlFileName As String = VARS.VARS_PATH + "\Xml\FormSize.xml"

    Private Sub frmMemberInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        initWindowForm()

        UcInstallSalePay1.Dock = DockStyle.Fill

    End Sub

    Private Sub initWindowForm()
        ' Stops the designer from reading the file or clamping against real screens.
        If Me.DesignMode = True Then Exit Sub

        Try
            If System.IO.File.Exists(strXmlFileName) Then
                'FormSize.xml 이 있는 경우
                'LOAD
                Me.dsFormSize.Clear()
                Me.dsFormSize.ReadXml(strXmlFileName)

                Dim nX As Integer = 0
                Dim nY As Integer = 0
                Dim nW As Integer = 0
                Dim nH As Integer = 0
                Dim xx As Integer = 0
                Dim yy As Integer = 0
                Dim tw As Integer = 0
                Dim th As Integer = 0
                ' xx and yy stay at 0 or below, while tw adds up every screen's working-area width
                ' and th takes the lowest working-area bottom (for screens side by side or stacked) to
                ' give the extent that saved positions are clamped to.
                For Each s As Screen In Screen.AllScreens() '전체 모니터 반복.
                    xx = Math.Min(xx, s.WorkingArea.X) '제일왼쪽 모니터 left값.
                    yy = Math.Min(yy, s.WorkingArea.Y) '제일위쪽 모니터 top값.
                    tw += (s).WorkingArea.Width '전체 넓이.
                    th = Math.Max(th, (s).WorkingArea.Bottom) '제일 아래쪽 모니터 bottom값.
                Next
                ' With a single screen at 0,0 and a working area of 1920x1040, xx and yy stay 0,
                ' tw is 1920 and th is 1040.
                tw -= xx     '전체 넓이에서 화면 left값 빼기.
                th -= yy     '전체 높이에서 화면 top값 빼기.

                ' The filter is built from Me.Name, and each matching row is applied in turn, so
                ' the last one wins. With no match, the form keeps its designer geometry.
                Dim drsFormSize() As DataRow = dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'")
                For Each dr As DataRow In drsFormSize
                    nX = CInt(dr("LocationX"))
                    nY = CInt(dr("LocationY"))
                    nW = CInt(dr("SizeWidth"))
                    nH = CInt(dr("SizeHeight"))

                    ' A zero width or height keeps the current size but still uses the saved
                    ' location.
                    If nW = 0 Or nH = 0 Then
                        nW = Me.Size.Width
                        nH = Me.Size.Height
                    End If

                    If xx > nX Then
                        nX = xx
                    End If
                    If yy > nY Then
                        nY = yy
                    End If

                    ' The left and top clamps run first, so a form wider than tw ends with nX = tw
                    ' - nW. With tw=1920, nW=800 and nX=1500, nX becomes 1120.
                    If tw - nW < nX Then
                        nX = tw - nW
                    End If
                    If th - nH < nY Then
                        nY = th - nH
                    End If

                    Me.Location = New Point(nX, nY)
                    Me.Size = New Size(nW, nH)
                Next

                ' This needs a MaxForm table with at least one row. If it is missing, Catch sets
                ' the fallback geometry below.
                If dsFormSize.Tables("MaxForm").Rows(0).Item("Value") = 1 Then
                    Me.WindowState = FormWindowState.Maximized
                End If
            Else
                'FormSize.xml 이 없는 경우

                sbNewListViewColumnSize()
            End If
        Catch ex As Exception

            Me.Location = New Point(10, 10)
            Me.Size = New Size(1024, 800)

            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    Private Sub frmMemberInfo_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If System.IO.File.Exists(strXmlFileName) Then
                'FormSize.xml 이 있는 경우
                Me.dsFormSize.Clear()
                Me.dsFormSize.ReadXml(strXmlFileName)

                Dim i As Integer = 0

                Dim drFormSize As DataRow

                Dim X As Integer = Me.Location.X
                Dim Y As Integer = Me.Location.Y
                Dim W As Integer = Me.Size.Width
                Dim H As Integer = Me.Size.Height

                ' A maximized form stores 1024x800 as its size, but it keeps the location it had
                ' while maximized.
                If Me.WindowState = FormWindowState.Maximized Then
                    W = 1024
                    H = 800
                End If

                ' Select returns only current rows, so each pass of the FormName loops finds one
                ' fewer match and the descending index stays in range.
                For i = dsFormSize.Tables("MaxForm").Rows.Count - 1 To 0 Step -1
                    dsFormSize.Tables("MaxForm").Rows.Item(i).Delete()
                Next
                ' This removes the blank row left by sbNewListViewColumnSize.
                For i = dsFormSize.Tables("FormSize").Select("FormName=''").Length - 1 To 0 Step -1
                    dsFormSize.Tables("FormSize").Select("FormName=''")(i).Delete()
                Next
                For i = dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'").Length - 1 To 0 Step -1
                    dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'")(i).Delete()
                Next

                ' MaxForm is rebuilt with exactly one row.
                drFormSize = dsFormSize.Tables("MaxForm").NewRow
                If Me.WindowState = FormWindowState.Maximized Then
                    drFormSize("Value") = 1
                Else
                    drFormSize("Value") = 0
                End If
                dsFormSize.Tables("MaxForm").Rows.Add(drFormSize)

                drFormSize = dsFormSize.Tables("FormSize").NewRow
                drFormSize("FormName") = Me.Name
                drFormSize("LocationX") = X
                drFormSize("LocationY") = Y
                drFormSize("SizeWidth") = W
                drFormSize("SizeHeight") = H
                dsFormSize.Tables("FormSize").Rows.Add(drFormSize)

                ' The whole DataSet is written back, so other forms' rows are kept.
                dsFormSize.WriteXml(strXmlFileName)
            Else
                'FormSize.xml 이 없는 경우

                sbNewListViewColumnSize()
            End If
        Catch ex As Exception
            ' After reporting the error, the file is deleted and reseeded so the next load starts
            ' clean; any errors during that are ignored.
            fnErrorReport(Me.Text, ex)

            Try
                System.IO.File.Delete(strXmlFileName)
                sbNewListViewColumnSize()

            Catch e2 As Exception

            End Try

        End Try
    End Sub

    ''' <summary>
    ''' The columns are untyped, so values go in as strings and Load reads them back through CInt.
    ''' The blank row is removed on the first Closing.
    ''' </summary>
    Private Sub sbNewListViewColumnSize()
        Try
            'FormSize.xml 파일 생성....
            Dim dtTable As DataTable
            Dim drNew As DataRow

            dtTable = New DataTable("MaxForm", "MaxForm")

            dtTable.Columns.Add("Value")

            drNew = dtTable.NewRow()
            drNew.Item("Value") = "0"
            dtTable.Rows.Add(drNew)

            dsFormSize.Tables.Add(dtTable)

            dtTable = New DataTable("FormSize", "FormSize")

            dtTable.Columns.Add("FormName")
            dtTable.Columns.Add("LocationX")
            dtTable.Columns.Add("LocationY")
            dtTable.Columns.Add("SizeWidth")
            dtTable.Columns.Add("SizeHeight")

            drNew = dtTable.NewRow()
            drNew.Item("FormName") = ""
            drNew.Item("LocationX") = ""
            drNew.Item("LocationY") = ""
            drNew.Item("SizeWidth") = ""
            drNew.Item("SizeHeight") = ""

            dtTable.Rows.Add(drNew)

            dsFormSize.Tables.Add(dtTable)

            ' Write failures are swallowed, so the form opens without a saved layout.
            dsFormSize.WriteXml(strXmlFileName)
        Catch ex As Exception

        End Try
    End Sub
End Class
