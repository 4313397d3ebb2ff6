' Builds the member dialog's startup state. The constructors store a member key and an optional
' seed phone. Load runs its setup steps in a fixed order and sets a completion flag last. The
' getter functions return the stored key, the current name text and the after-work type.
Imports RiverControl

Partial Public Class frmMemberAddNew
    Inherits frm00ShowDialog

    Private dtMember As DataTable = New DataTable
    Private intMemberKey As Integer = 0
    Private strSeedPhone As String = ""
    Private strMemberName As String = ""
    Private strMobile1 As String = ""
    Private strMobile2 As String = ""
    Private intOkAfterWorkType As Integer = 0
    Private blnEndTF As Boolean = False
    Private dtEndDate As Date = Now

    Public Sub New()
        MyBase.New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Stores the key and optional seed phone; the parameterless constructor leaves the key at 0.
    ''' </summary>
    Public Sub New(ByVal MemberKey As Integer, Optional SeedPhone As String = "")
        MyBase.New()
        InitializeComponent()

        intMemberKey = MemberKey
        strSeedPhone = SeedPhone
    End Sub

    Public Function fnGetMemberKey() As Integer
        Return intMemberKey
    End Function

    Public Function fnGetMemberName() As String
        ' Reads the text box at call time, so it returns the current text rather than
        ' strMemberName.
        Return txtMemberName.Text
    End Function

    Public Function fnGetAfterWork() As Integer
        Return intOkAfterWorkType
    End Function

    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    Private Sub frmMemberAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbInitCustomName()
        sbInitCombo()
        ' Called directly so the month and bank combos are filled before the form is first
        ' activated.
        frmMemberAddNew_Activated(Me, EventArgs.Empty)
        sbInitPermit()

        ' Set only after all four setup steps return, so the flag reads False while they run.
        FORM_LOAD_COMPLETE_TF = True
    End Sub

    Private Sub frmMemberAddNew_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires every time the form regains focus. The empty-list check fills these
        ' combos once: Load calls this before the member's values load into them.
        If cboBirthMonth.Items.Count = 0 Then
            Call RcCombo.fnSetComboMonth(cboBirthMonth, "월", "")
            cboBirthMonth.SelectedIndex = 0
            Call RcCombo.fnSetComboMonth(cboWeddingMonth, "월", "")
            cboWeddingMonth.SelectedIndex = 0
            Call RcCombo.fnSetComboBank(cboBankName, "은행 선택")
        End If
    End Sub

End Class
