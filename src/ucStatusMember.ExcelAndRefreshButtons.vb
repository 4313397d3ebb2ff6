' Declares WithEvents fields for the user control: Excel and Refresh button pairs for four named
' groups, with the panels and labels listed between them.
Option Explicit On

Imports RiverSchedule.ClientOptions
Imports RiverControl
Imports RiverControl.riverCurrency

Partial Public Class ucStatusMember
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a different control to one moves any
    ''' Handles-bound handlers from the old control to the new one.
    ''' </summary>
    Public WithEvents btnSecedeExcel As RiverControl.RiverButtonTop
    Public WithEvents btnSecedeRefresh As RiverControl.RiverButtonTop
    Public WithEvents Panel8 As Panel
    Public WithEvents Panel11 As Panel
    Public WithEvents Label4 As Label
    Public WithEvents btnMonthlyExcel As RiverControl.RiverButtonTop
    Public WithEvents btnMonthlyRefresh As RiverControl.RiverButtonTop
    Public WithEvents Panel3 As Panel
    Public WithEvents Panel12 As Panel
    Public WithEvents Label5 As Label
    Public WithEvents btnRegReasonExcel As RiverControl.RiverButtonTop
    Public WithEvents btnRegReasonRefresh As RiverControl.RiverButtonTop
    Public WithEvents Panel1 As Panel
    Public WithEvents Panel2 As Panel
    Public WithEvents Label1 As Label
    ''' <summary>
    ''' Unlike the first three pairs, this last pair is not followed by panels or a label.
    ''' </summary>
    Public WithEvents btnAdverChannelExcel As RiverControl.RiverButtonTop
    Public WithEvents btnAdverChannelRefresh As RiverControl.RiverButtonTop
End Class
