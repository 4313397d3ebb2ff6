' Declares part of a user control: a combo-box field whose events can be handled, and a public
' MemberPhoneCall event that subscribers can listen to.
Imports RiverControl
Imports RiverSchedule.GlobalSchedule
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucStaffList
    Inherits RenriLia.uc00UserControl

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to this combo's events through Handles clauses, and assigning
    ''' a new combo to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents cboLoginAbleDiv As RiverControl.RiverCombo

    '전화걸때 이벤트 로깅했을때
    Public Event MemberPhoneCall As MemberPhoneCallEventHandler

End Class
