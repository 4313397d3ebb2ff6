''' <summary>
''' Fills the given combo box from CS_APP_DEF_APPDIV_SELECT through fnSetAutoCombo, with header text
''' and two zeros.
''' </summary>
Module FUNC_COMBO_APP

#Region " S.app"

    Public Sub fnSetAutoComboAppDiv(cboTarget As ComboBox, strHeaderText As String, Optional blnAllUserTF As Boolean = False)
        fnSetAutoCombo("CS_APP_DEF_APPDIV_SELECT", cboTarget, strHeaderText, 0, 0)
    End Sub

#End Region

End Module
