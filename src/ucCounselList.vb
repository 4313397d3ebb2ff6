' Holds the designer-declared parts of a user control built on RenriLia.uc00UserControl: one
' RiverControl list view, many column headers, and a public MemberPhoneCall event. Because the
' fields are declared WithEvents, any method of this class with a Handles clause on them is hooked
' up automatically whenever the field is assigned.
Imports RiverControl
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports Microsoft.Win32
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucCounselList
    Inherits RenriLia.uc00UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so assigning a new list view to this field unhooks Handles-bound
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents lvCounselMemberQues As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoQuesList As ColumnHeader
    Friend WithEvents chMemberNameQuesList As ColumnHeader
    Friend WithEvents chNickNameQuesList As ColumnHeader
    Friend WithEvents chMobile1QuesList As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader22 As ColumnHeader
    Friend WithEvents ColumnHeader26 As ColumnHeader
    Friend WithEvents ColumnHeader31 As ColumnHeader
    Friend WithEvents ColumnHeader37 As ColumnHeader
    Friend WithEvents chUserNameQuesList As ColumnHeader
    Friend WithEvents ColumnHeader24 As ColumnHeader
    Friend WithEvents ColumnHeader25 As ColumnHeader
    ''' <summary>
    ''' The same four-column pattern of call name, member group, numbered header and age range
    ''' recurs with the suffixes Counseling, Monthly, QuesList, Ques and none.
    ''' </summary>
    Friend WithEvents chCallNameCounseling As ColumnHeader
    Friend WithEvents chMemberGroupCounseling As ColumnHeader
    Friend WithEvents ColumnHeader29 As ColumnHeader
    Friend WithEvents chAgeRangeCounseling As ColumnHeader
    Friend WithEvents chCallName As ColumnHeader
    Friend WithEvents chMemberGroup As ColumnHeader
    Friend WithEvents ColumnHeader39 As ColumnHeader
    Friend WithEvents chAgeRange As ColumnHeader
    Friend WithEvents chCallNameMonthly As ColumnHeader
    Friend WithEvents chMemberGroupMonthly As ColumnHeader
    Friend WithEvents ColumnHeader43 As ColumnHeader
    Friend WithEvents chAgeRangeMonthly As ColumnHeader
    Friend WithEvents chCallNameQuesList As ColumnHeader
    Friend WithEvents chMemberGroupQuesList As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents chAgeRangeQuesList As ColumnHeader
    Friend WithEvents chCallNameQues As ColumnHeader
    Friend WithEvents chMemberGroupQues As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents chAgeRangeQues As ColumnHeader

    ''' <summary>
    ''' Handlers must match the MemberPhoneCallEventHandler delegate signature, and raising this
    ''' event with no subscribers does nothing.
    ''' </summary>
    Public Event MemberPhoneCall As MemberPhoneCallEventHandler
End Class
