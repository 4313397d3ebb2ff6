Partial Public Class frmConfigReserve
	Inherits frm00ShowDialog

End Class
