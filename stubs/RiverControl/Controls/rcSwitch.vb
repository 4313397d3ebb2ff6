' Stands in for rcSwitch of the maker's RiverControl library (not served anywhere), written from its
' callers in src/: a two- or three-way switch (On | 3rd | Off), each side with its own text and
' value. Checked is True while the On side is selected; the program reads the selected side's
' value and text, selects a side by value, and reacts to CheckedChanged.
Namespace RiverControl
    Public Class rcSwitch
        Inherits Control

        ''' <summary>The sides of the switch, as Selected holds them.</summary>
        Public Enum OnOff
            [On] = 0
            [Third] = 1
            [Off] = 2
        End Enum

        ' Other names the designers give to a side of the switch (same numbers as OnOff).
        Public Enum enSwitchStatus
            [TypeOn] = 0
        End Enum

        Public Enum SWITCH_STATUS
            [OFF] = 2
        End Enum

        Public Enum enSelect
            [OnStatus] = 0
        End Enum

        Public Enum SwitchStatus
            [On] = 0
        End Enum

        Public Enum StatusEnum
            [On] = 0
        End Enum

        Public Enum SelectMode
            [이전] = 0
        End Enum

        Public Enum OnOffSelect
            [ON] = 0
        End Enum

        Public Enum kSelectType
            [kSelectType0] = 0
        End Enum

        Public Enum Selection
            [is1stSelect] = 0
        End Enum

        ''' <summary>Raised when the selected side changes.</summary>
        Public Event CheckedChanged(sender As Object, e As EventArgs)

        Private mSelected As OnOff = OnOff.On
        ' No side is set until the first setting (the designer's), which raises CheckedChanged.
        Private mSet As Boolean
        Private m3rdStatus As Boolean
        Private mOnText As String = ""
        Private mOffText As String = ""
        Private m3rdText As String = ""
        Private mOnValue As String = "0"
        Private m3rdValue As String = "1"
        Private mOffValue As String = "2"

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property Selected As OnOff
            Get
                Return mSelected
            End Get
            Set(value As OnOff)
                If value = OnOff.Third AndAlso Not m3rdStatus Then value = OnOff.Off
                If value = mSelected AndAlso mSet Then Return
                mSet = True
                mSelected = value
                Invalidate()
                OnCheckedChanged(EventArgs.Empty)
            End Set
        End Property

        Public Property fnSelected As OnOff
            Get
                Return Selected
            End Get
            Set(value As OnOff)
                Selected = value
            End Set
        End Property

        ''' <summary>True while the On side is selected; setting False selects the Off side.</summary>
        Public Property Checked As Boolean
            Get
                Return mSelected = OnOff.On
            End Get
            Set(value As Boolean)
                Selected = If(value, OnOff.On, OnOff.Off)
            End Set
        End Property

        Public Property fnChecked As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        ''' <summary>Shows the third side between On and Off.</summary>
        Public Property fn3rdStatus As Boolean
            Get
                Return m3rdStatus
            End Get
            Set(value As Boolean)
                m3rdStatus = value
                If Not value AndAlso mSelected = OnOff.Third Then Selected = OnOff.Off
                Invalidate()
            End Set
        End Property

        Public Property fnSetOnText As String
            Get
                Return mOnText
            End Get
            Set(value As String)
                mOnText = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property fnSetOffText As String
            Get
                Return mOffText
            End Get
            Set(value As String)
                mOffText = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property fnSet3rdText As String
            Get
                Return m3rdText
            End Get
            Set(value As String)
                m3rdText = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property fnSetOnValue As String
            Get
                Return mOnValue
            End Get
            Set(value As String)
                mOnValue = If(value, "")
            End Set
        End Property

        Public Property fnSetOffValue As String
            Get
                Return mOffValue
            End Get
            Set(value As String)
                mOffValue = If(value, "")
            End Set
        End Property

        Public Property fnSet3rdValue As String
            Get
                Return m3rdValue
            End Get
            Set(value As String)
                m3rdValue = If(value, "")
            End Set
        End Property

        ''' <summary>The value of the selected side.</summary>
        Public ReadOnly Property fnGetValue As String
            Get
                Select Case mSelected
                    Case OnOff.On : Return mOnValue
                    Case OnOff.Third : Return m3rdValue
                    Case Else : Return mOffValue
                End Select
            End Get
        End Property

        ''' <summary>The text of the selected side.</summary>
        Public ReadOnly Property fnGetText As String
            Get
                Select Case mSelected
                    Case OnOff.On : Return mOnText
                    Case OnOff.Third : Return m3rdText
                    Case Else : Return mOffText
                End Select
            End Get
        End Property

        ''' <summary>Selects the side whose value is the one set; no side matching leaves the switch as it is.</summary>
        Public WriteOnly Property fnSetValue As Object
            Set(value As Object)
                Dim strValue As String = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString)
                If strValue = mOnValue Then
                    Selected = OnOff.On
                ElseIf m3rdStatus AndAlso strValue = m3rdValue Then
                    Selected = OnOff.Third
                ElseIf strValue = mOffValue Then
                    Selected = OnOff.Off
                End If
            End Set
        End Property

        Protected Overridable Sub OnCheckedChanged(e As EventArgs)
            RaiseEvent CheckedChanged(Me, e)
        End Sub

        Private Function Sides() As OnOff()
            If m3rdStatus Then Return {OnOff.On, OnOff.Third, OnOff.Off}
            Return {OnOff.On, OnOff.Off}
        End Function

        Private Function SideBounds(idx As Integer, intCount As Integer) As Rectangle
            Dim w As Integer = Width \ intCount
            Dim x As Integer = idx * w
            If idx = intCount - 1 Then w = Width - x
            Return New Rectangle(x, 0, w, Height)
        End Function

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If Not Enabled OrElse e.Button <> MouseButtons.Left Then Return
            Dim arr As OnOff() = Sides()
            For i As Integer = 0 To arr.Length - 1
                If SideBounds(i, arr.Length).Contains(e.Location) Then
                    Selected = arr(i)
                    Exit For
                End If
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim arr As OnOff() = Sides()
            For i As Integer = 0 To arr.Length - 1
                Dim rc As Rectangle = SideBounds(i, arr.Length)
                Dim blnSel As Boolean = arr(i) = mSelected
                Dim strText As String
                Select Case arr(i)
                    Case OnOff.On : strText = mOnText
                    Case OnOff.Third : strText = m3rdText
                    Case Else : strText = mOffText
                End Select
                If blnSel Then
                    Using br As New SolidBrush(If(Enabled, SystemColors.Highlight, SystemColors.ControlDark))
                        g.FillRectangle(br, rc)
                    End Using
                End If
                Dim fore As Color = If(blnSel, SystemColors.HighlightText, If(Enabled, ForeColor, SystemColors.GrayText))
                TextRenderer.DrawText(g, strText, Font, rc, fore,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis)
            Next
            ControlPaint.DrawBorder(g, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub
    End Class

    ' Names the designers give to a side of an rcSwitch (same numbers as rcSwitch.OnOff).
    Public Enum rcSwitchState
        [On] = 0
    End Enum

    Public Enum rcSwitchValues
        [On] = 0
    End Enum

    Public Enum rcSwitchSelected
        [fix] = 0
    End Enum

    ''' <summary>Holds a name the designers give to a side of an rcSwitch.</summary>
    Public NotInheritable Class rsStatusToggleDefault
        Private Sub New()
        End Sub

        Public Enum ValueMode
            [On] = 0
        End Enum
    End Class

    ''' <summary>Holds a name the designers give to a side of an rcSwitch.</summary>
    Public NotInheritable Class rcRadioToggle
        Private Sub New()
        End Sub

        Public Enum SelectPosition
            [OFF] = 2
        End Enum
    End Class
End Namespace
