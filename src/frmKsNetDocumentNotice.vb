''' <summary>
''' Notice shown once before the first document is attached in frmConfigSenderNumDocAdd. OK is
''' hidden, so Cancel ("확인") closes it.
''' </summary>
Public Class frmKsNetDocumentNotice
    Inherits frm00ShowDialog
End Class
