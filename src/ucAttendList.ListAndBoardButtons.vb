' Declares the control fields for two button groups of this user control; WithEvents lets handlers
' elsewhere in the class bind to them with Handles clauses.
Imports System.ComponentModel
Imports RiverControl

Partial Public Class ucAttendList
    Inherits uc00UserControl

    ''' <summary>
    ''' First group: two panels, the remove, list Excel and list refresh buttons, and a label.
    ''' </summary>
    Public WithEvents Panel1 As Panel
    Public WithEvents Panel2 As Panel
    Public WithEvents btnAttendRemove As RiverControl.RiverButtonTop
    Public WithEvents btnAttendListExcel As RiverControl.RiverButtonTop
    Public WithEvents btnAttendListRefresh As RiverControl.RiverButtonTop
    Public WithEvents Label1 As Label
    ''' <summary>
    ''' Second group, laid out the same way: two panels, the add, board Excel and refresh buttons,
    ''' and a label.
    ''' </summary>
    Public WithEvents Panel5 As Panel
    Public WithEvents Panel6 As Panel
    Public WithEvents btnMemberAttendAdd As RiverControl.RiverButtonTop
    Public WithEvents btnAttendBoardExcel As RiverControl.RiverButtonTop
    Public WithEvents btnAttendRefresh As RiverControl.RiverButtonTop
    Public WithEvents Label3 As Label
End Class
