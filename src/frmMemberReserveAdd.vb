' Designer-side half of a dialog form derived from frm00ShowDialog, declaring its controls and
' releasing its component container when the form is disposed.
Imports System.ComponentModel
Imports BarcodeLib
Imports KTPCBizLib
Imports LGUBASEOPENAPILib
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports RiverControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMemberReserveAdd
    Inherits frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit dispose, and only if it was
        ' created, since it stays Nothing when no such components exist.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets this class bind event handlers with Handles clauses on these fields.
    ''' </summary>
    Friend WithEvents btnDate3 As RiverControl.RiverButton
    Friend WithEvents btnTransactionDetail As RiverControl.RiverButton
    Friend WithEvents txtReserveTransaction As RiverControl.RiverTextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents UcMemberAdd1 As ucMemberAdd
    Friend WithEvents cboShopKey As RiverControl.RiverCombo
    Friend WithEvents lblShopKey As Label
    Friend WithEvents btnWorkLog As RiverControl.RiverButton
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents chUserName As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents btnShowAgreement As RiverControl.RiverButton
    Friend WithEvents Label4 As Label
    Friend WithEvents btnSaveLoop As RiverControl.RiverButton

    ' 수정

    Dim fProduct As frmMemberReserveProductSelect

End Class
