' Stands in for rcDateTermSearch of the maker's RiverControl library (not served anywhere), written
' from its callers in src/: a "from ~ to" pair of date pickers. The program reads the two dates as
' text (yyyy-MM-dd) and as a printable term, sets them, and reloads its lists on DateValueChanged.
Namespace RiverControl
    Public Class rcDateTermSearch
        Inherits UserControl

        ' The designers name these view modes; a mode is kept and read back, and both dates are
        ' shown in every mode; the one-period views (year, month, week, day) also set the term.
        Public Enum ViewMode
            [All]
            [AllYear]
            [Basic]
            [Basic_Mode]
            [ClearLine]
            [Daily]
            [DateAndTime]
            [DateOnly]
            [DateSearch]
            [DateTerm]
            [DATETIME]
            [DateTimeView]
            [DateViewMode]
            [Day]
            [Day_Term]
            [DayMode]
            [Days]
            [DayView]
            [FromToDate]
            [Full]
            [Long]
            [Month]
            [Monthly]
            [Months]
            [Normal]
            [One_Input]
            [PERIOD_VIEW]
            [RangeView_Month]
            [rcFastTermMode]
            [rcTermMode]
            [TermDay]
            [TermMonth]
            [TermSearch]
            [TermType]
            [TermYear]
            [ThisMonth]
            [TOP]
            [View_DateOnly]
            [View_MonthOnly]
            [View_WeekOnly]
            [ViewNomal]
            [VM_NORMAL01]
            [vmDaily]
            [vmDate]
            [vmMonthly]
            [vmYearly]
            [vwDate]
            [vwMonth]
            [vwYear]
            [Week]
            [Weeks]
            [YearMonth]
            [YearMonthDay]
            [YearOnly]
            [Years]
            [Ymd]
            [월]
        End Enum

        ''' <summary>Raised when the start or the end date changes.</summary>
        Public Event DateValueChanged(sender As Object, e As EventArgs)

        Private ReadOnly dtpStart As New DateTimePicker()
        Private ReadOnly dtpEnd As New DateTimePicker()
        Private ReadOnly lblTilde As New Label()
        Private mViewMode As ViewMode
        Private mFastDateView As Boolean
        Private mSuspend As Boolean

        Public Sub New()
            For Each dtp As DateTimePicker In {dtpStart, dtpEnd}
                dtp.Format = DateTimePickerFormat.Custom
                dtp.CustomFormat = "yyyy-MM-dd"
                dtp.Value = Date.Today
                AddHandler dtp.ValueChanged, AddressOf Picker_ValueChanged
            Next
            lblTilde.Text = "~"
            lblTilde.TextAlign = ContentAlignment.MiddleCenter
            lblTilde.AutoSize = False
            Controls.AddRange(New Control() {dtpStart, lblTilde, dtpEnd})
            LayoutParts()
        End Sub

        Public Property fnSetViewMode As ViewMode
            Get
                Return mViewMode
            End Get
            Set(value As ViewMode)
                mViewMode = value
                ' A one-period view starts on this year, month, week (Sunday to Saturday) or day,
                ' as fnSetDateThisMonth does (One_Input: the month the reservation calendar shows).
                Dim dteStart As Date = Date.Today
                Select Case value
                    Case ViewMode.Years
                        dteStart = New Date(dteStart.Year, 1, 1)
                        SetTerm(dteStart, dteStart.AddYears(1).AddDays(-1))
                    Case ViewMode.View_MonthOnly, ViewMode.Months, ViewMode.One_Input
                        dteStart = dteStart.AddDays(1 - dteStart.Day)
                        SetTerm(dteStart, dteStart.AddMonths(1).AddDays(-1))
                    Case ViewMode.View_WeekOnly
                        dteStart = dteStart.AddDays(-CInt(dteStart.DayOfWeek))
                        SetTerm(dteStart, dteStart.AddDays(6))
                    Case ViewMode.View_DateOnly, ViewMode.Days
                        SetTerm(dteStart, dteStart)
                    Case ViewMode.Day, ViewMode.Month, ViewMode.Week
                        ' The same periods when a screen picks them at run time (a period choice);
                        ' as a designer's first setting Day and Week leave the term on today and
                        ' Month sets this month (a month's calendar).
                        If IsHandleCreated OrElse value = ViewMode.Month Then fnSetViewMode = {ViewMode.Days, ViewMode.Months, ViewMode.View_WeekOnly}(Array.IndexOf({ViewMode.Day, ViewMode.Month, ViewMode.Week}, value))
                        mViewMode = value
                End Select
            End Set
        End Property

        ''' <summary>Kept for the designers; no quick-term buttons are shown.</summary>
        Public Property fnSetFastDateView As Boolean
            Get
                Return mFastDateView
            End Get
            Set(value As Boolean)
                mFastDateView = value
            End Set
        End Property

        Public Property fnSetStartDate As Date
            Get
                Return dtpStart.Value.Date
            End Get
            Set(value As Date)
                dtpStart.Value = value
            End Set
        End Property

        Public Property fnSetEndDate As Date
            Get
                Return dtpEnd.Value.Date
            End Get
            Set(value As Date)
                dtpEnd.Value = value
            End Set
        End Property

        Public Function fnGetStartDate() As String
            Return dtpStart.Value.ToString("yyyy-MM-dd")
        End Function

        Public Function fnGetEndDate() As String
            Return dtpEnd.Value.ToString("yyyy-MM-dd")
        End Function

        ''' <summary>The term for a printout: "start ~ end".</summary>
        Public Function fnGetPrintDate() As String
            Return fnGetStartDate() & " ~ " & fnGetEndDate()
        End Function

        ''' <summary>Sets the term to the first and the last day of this month (one DateValueChanged).</summary>
        Public Sub fnSetDateThisMonth()
            Dim dteFirst As New Date(Date.Today.Year, Date.Today.Month, 1)
            SetTerm(dteFirst, dteFirst.AddMonths(1).AddDays(-1))
        End Sub

        Private Sub SetTerm(dteStart As Date, dteEnd As Date)
            Dim blnChanged As Boolean = dtpStart.Value.Date <> dteStart.Date OrElse dtpEnd.Value.Date <> dteEnd.Date
            mSuspend = True
            Try
                dtpStart.Value = dteStart
                dtpEnd.Value = dteEnd
            Finally
                mSuspend = False
            End Try
            If blnChanged Then RaiseEvent DateValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub Picker_ValueChanged(sender As Object, e As EventArgs)
            If Not mSuspend Then RaiseEvent DateValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub LayoutParts()
            Dim w As Integer = Math.Max(0, (ClientSize.Width - 16) \ 2)
            Dim h As Integer = ClientSize.Height
            dtpStart.SetBounds(0, 0, w, h)
            lblTilde.SetBounds(w, 0, 16, h)
            dtpEnd.SetBounds(w + 16, 0, w, h)
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            LayoutParts()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            LayoutParts()
        End Sub
    End Class
End Namespace
