' Stand-in for RcCombo of the maker's RiverControl library (not served anywhere), written from its
' callers in src/: fills combo boxes with fixed lists (years, months, days, banks, regions,
' couriers, fonts, serial ports) as RcCode items. Like the program's own FUNC_COMBO, a non-empty
' header text adds a first item carrying the header value, and the first item is selected.
Imports System.IO.Ports

Namespace RiverControl
    Public Module RcCombo

        Private Sub fnFill(cbo As ComboBox, strHeaderText As String, objHeaderValue As Object, items As IEnumerable(Of RcCode))
            cbo.BeginUpdate()
            Try
                cbo.Items.Clear()
                If Not String.IsNullOrEmpty(strHeaderText) Then cbo.Items.Add(New RcCode(strHeaderText, New Object() {objHeaderValue}))
                For Each item As RcCode In items
                    cbo.Items.Add(item)
                Next
                If cbo.Items.Count > 0 Then cbo.SelectedIndex = 0
            Finally
                cbo.EndUpdate()
            End Try
        End Sub

        ''' <summary>Years from this year back 100 years ("1990년", value 1990).</summary>
        Public Sub fnSetComboYear(cbo As ComboBox, strHeaderText As String, Optional strHeaderValue As String = "0")
            Dim intYear As Integer = Date.Today.Year
            fnFill(cbo, strHeaderText, strHeaderValue, Enumerable.Range(0, 101).Select(Function(i) New RcCode((intYear - i).ToString & "년", New Object() {intYear - i})))
        End Sub

        ''' <summary>Months 1 to 12 ("1월", value 1).</summary>
        Public Sub fnSetComboMonth(cbo As ComboBox, strHeaderText As String, Optional strHeaderValue As String = "0")
            fnFill(cbo, strHeaderText, strHeaderValue, Enumerable.Range(1, 12).Select(Function(i) New RcCode(i.ToString & "월", New Object() {i})))
        End Sub

        ''' <summary>Days 1 to 31 ("1일", value 1).</summary>
        Public Sub fnSetComboDay(cbo As ComboBox, strHeaderText As String, Optional strHeaderValue As String = "0")
            fnFill(cbo, strHeaderText, strHeaderValue, Enumerable.Range(1, 31).Select(Function(i) New RcCode(i.ToString & "일", New Object() {i})))
        End Sub

        ' Name and the bank's code in Korea's interbank network.
        Private ReadOnly arrBanks As String(,) = {
            {"KB국민은행", "004"}, {"신한은행", "088"}, {"우리은행", "020"}, {"하나은행", "081"},
            {"NH농협은행", "011"}, {"IBK기업은행", "003"}, {"KDB산업은행", "002"}, {"SC제일은행", "023"},
            {"한국씨티은행", "027"}, {"수협은행", "007"}, {"대구은행", "031"}, {"부산은행", "032"},
            {"광주은행", "034"}, {"제주은행", "035"}, {"전북은행", "037"}, {"경남은행", "039"},
            {"새마을금고", "045"}, {"신협", "048"}, {"저축은행", "050"}, {"우체국", "071"},
            {"케이뱅크", "089"}, {"카카오뱅크", "090"}, {"토스뱅크", "092"}}

        ''' <summary>
        ''' The banks: each item's values are its name, its bank code and the code again for
        ''' refunds (fnCode(0), fnCode(1), fnCode(2)); the header carries "0".
        ''' </summary>
        Public Sub fnSetComboBank(cbo As ComboBox, strHeaderText As String)
            Dim items As New List(Of RcCode)
            For i As Integer = 0 To arrBanks.GetLength(0) - 1
                items.Add(New RcCode(arrBanks(i, 0), New Object() {arrBanks(i, 0), arrBanks(i, 1), arrBanks(i, 1)}))
            Next
            fnFill(cbo, strHeaderText, "0", items)
        End Sub

        ''' <summary>The bank's name for its code, "" when the code is unknown.</summary>
        Friend Function fnGetBankNameByCode(strCode As String) As String
            For i As Integer = 0 To arrBanks.GetLength(0) - 1
                If arrBanks(i, 1) = strCode Then Return arrBanks(i, 0)
            Next
            Return ""
        End Function

        Private ReadOnly arrAreas As String() = {"서울", "부산", "대구", "인천", "광주", "대전", "울산", "세종",
            "경기", "강원", "충북", "충남", "전북", "전남", "경북", "경남", "제주"}

        ''' <summary>The regions (value 1, 2, ... in this order: 0 and -1 are no region to the program); the header carries -1.</summary>
        Public Sub fnSetComboWeatherArea(cbo As ComboBox, strHeaderText As String)
            fnFill(cbo, strHeaderText, -1, arrAreas.Select(Function(s, i) New RcCode(s, New Object() {i + 1})))
        End Sub

        Private ReadOnly arrLogis As String() = {"CJ대한통운", "우체국택배", "한진택배", "롯데택배", "로젠택배",
            "경동택배", "대신택배", "일양로지스", "합동택배", "천일택배", "건영택배", "CU편의점택배", "GS편의점택배"}

        ''' <summary>The courier companies (value = name).</summary>
        Public Sub fnSetComboLogis(cbo As ComboBox, strHeaderText As String)
            fnFill(cbo, strHeaderText, "", arrLogis.Select(Function(s) New RcCode(s, New Object() {s})))
        End Sub

        ''' <summary>The font families installed here (value = name).</summary>
        Public Sub fnSetComboFont(cbo As ComboBox, strHeaderText As String)
            Dim names As New List(Of String)
            Using fonts As New Drawing.Text.InstalledFontCollection
                names.AddRange(fonts.Families.Select(Function(f) f.Name))
            End Using
            fnFill(cbo, strHeaderText, "", names.Select(Function(s) New RcCode(s, New Object() {s})))
        End Sub

        ''' <summary>The serial ports of this machine (value = port name); with blnNoneTF a first "사용 안함" item (value "").</summary>
        Public Sub fnSetComboSerialPort(cbo As ComboBox, Optional blnNoneTF As Boolean = True)
            Dim ports As String() = {}
            Try
                ports = SerialPort.GetPortNames()
            Catch ex As Exception
            End Try
            fnFill(cbo, If(blnNoneTF, "사용 안함", ""), "", ports.OrderBy(Function(s) s).Select(Function(s) New RcCode(s, New Object() {s})))
        End Sub

    End Module
End Namespace
