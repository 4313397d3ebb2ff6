Partial Class frmConfigAttend
    Inherits RenriLia.frm00ShowDialog

End Class
