' Declares the designer-generated partial part of a form derived from RenriLia.frm00ShowDialog,
' holding its components container and four private fields.
Option Explicit On
Imports Newtonsoft.Json
Imports RiverControl
Imports RenriLia.RiverConst

Imports Microsoft.Win32

Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfigReserve
    Inherits RenriLia.frm00ShowDialog

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private strCurrentMenuIndex As String
    Private intDisplayIndex As Integer
    Private strSeedMenu As String

    Private intKey As Integer

End Class
