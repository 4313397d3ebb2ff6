Partial Public Class frmConfigAttend
End Class
