<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ucStatusPayment
    Inherits RenriLia.uc00UserControl

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

End Class
