''' <summary>
''' Each of the four routines fills a combo box through fnSetAutoCombo from its own login-user
''' lookup procedure, passing the header text and zeros for the last two arguments.
''' </summary>
Module FUNC_COMBO_STAFF

    Public Sub fnSetAutoComboLoginGroup(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_LOGINUSER_LOGINGROUP_SELECT", cboTarget, strHeaderText, 0, 0)
    End Sub

    Public Sub fnSetAutoComboLoginGrade(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_LOGINUSER_LOGINGRADE_SELECT", cboTarget, strHeaderText, 0, 0)
    End Sub

    Public Sub fnSetAutoComboLoginPosition(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_LOGINUSER_LOGINPOSITION_SELECT", cboTarget, strHeaderText, 0, 0)
    End Sub

    Public Sub fnSetAutoComboWorkType(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_LOGINUSER_WORKTYPE_SELECT", cboTarget, strHeaderText, 0, 0)
    End Sub

End Module
