' Declares, as one part of the partial class ucProductList, the control fields for a user control
' that derives from uc00UserControl. The fields cover list view column headers, buttons, combo
' boxes, a text box, status labels, a tab page, a panel and a list view. The DesignerGenerated
' attribute marks this part as belonging to the Windows Forms designer, which may rewrite it, so
' hand-written logic belongs in other parts of the class. Each control is a Friend WithEvents
' field, so any code in the same assembly can reach it, and handlers declared with Handles clauses
' follow whatever instance the field holds.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucProductList
    Inherits uc00UserControl

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The numbered ColumnHeader fields are known to other code only by these names. Renaming or
    ''' deleting one means updating every reference to it in the class.
    ''' </summary>
    Friend WithEvents ColumnHeader79 As ColumnHeader
    Friend WithEvents ColumnHeader80 As ColumnHeader
    Friend WithEvents ColumnHeader81 As ColumnHeader
    Friend WithEvents ColumnHeader82 As ColumnHeader
    Friend WithEvents ColumnHeader83 As ColumnHeader
    Friend WithEvents ColumnHeader84 As ColumnHeader
    Friend WithEvents ColumnHeader85 As ColumnHeader
    Friend WithEvents ColumnHeader86 As ColumnHeader
    Friend WithEvents ColumnHeader87 As ColumnHeader
    Friend WithEvents ColumnHeader88 As ColumnHeader
    Friend WithEvents ColumnHeader89 As ColumnHeader
    Friend WithEvents ColumnHeader90 As ColumnHeader
    Friend WithEvents ColumnHeader91 As ColumnHeader
    Friend WithEvents ColumnHeader92 As ColumnHeader
    Friend WithEvents ColumnHeader93 As ColumnHeader
    Friend WithEvents ColumnHeader94 As ColumnHeader
    Friend WithEvents ColumnHeader95 As ColumnHeader
    Friend WithEvents ColumnHeader96 As ColumnHeader
    Friend WithEvents ColumnHeader97 As ColumnHeader
    Friend WithEvents ColumnHeader98 As ColumnHeader
    Friend WithEvents ColumnHeader99 As ColumnHeader
    Friend WithEvents ColumnHeader100 As ColumnHeader
    Friend WithEvents ColumnHeader101 As ColumnHeader
    Friend WithEvents ColumnHeader102 As ColumnHeader
    Friend WithEvents ColumnHeader103 As ColumnHeader
    Friend WithEvents ColumnHeader104 As ColumnHeader
    Friend WithEvents ColumnHeader105 As ColumnHeader
    Friend WithEvents ColumnHeader106 As ColumnHeader
    Friend WithEvents ColumnHeader107 As ColumnHeader
    Friend WithEvents ColumnHeader108 As ColumnHeader
    Friend WithEvents ColumnHeader109 As ColumnHeader
    Friend WithEvents ColumnHeader110 As ColumnHeader
    Friend WithEvents ColumnHeader111 As ColumnHeader
    Friend WithEvents ColumnHeader112 As ColumnHeader
    Friend WithEvents ColumnHeader113 As ColumnHeader
    Friend WithEvents ColumnHeader114 As ColumnHeader
    Friend WithEvents ColumnHeader115 As ColumnHeader
    Friend WithEvents ColumnHeader116 As ColumnHeader
    Friend WithEvents ColumnHeader117 As ColumnHeader
    Friend WithEvents ColumnHeader118 As ColumnHeader
    Friend WithEvents ColumnHeader119 As ColumnHeader
    Friend WithEvents ColumnHeader120 As ColumnHeader
    Friend WithEvents ColumnHeader121 As ColumnHeader
    Friend WithEvents ColumnHeader122 As ColumnHeader
    Friend WithEvents ColumnHeader123 As ColumnHeader
    Friend WithEvents ColumnHeader124 As ColumnHeader
    Friend WithEvents ColumnHeader125 As ColumnHeader
    Friend WithEvents ColumnHeader126 As ColumnHeader
    Friend WithEvents ColumnHeader127 As ColumnHeader
    Friend WithEvents ColumnHeader128 As ColumnHeader
    ''' <summary>
    ''' The tax button is the only button declared as RiverButtonTop; every other button here is a
    ''' RiverButton.
    ''' </summary>
    Friend WithEvents btnStockTaxPub As RiverControl.RiverButtonTop
    Friend WithEvents btnOptionOrderBottom As RiverControl.RiverButton
    Friend WithEvents btnOptionOrderTop As RiverControl.RiverButton
    Friend WithEvents ColumnHeader51 As ColumnHeader
    ''' <summary>
    ''' A TabPage field that gets a new instance loses Handles-bound handlers on the old instance
    ''' and gains them on the new one, because WithEvents moves event wiring along with the
    ''' assignment.
    ''' </summary>
    Friend WithEvents tabProductModifyAll As TabPage
    Friend WithEvents RiverPanel5 As RiverControl.RiverPanel
    ''' <summary>
    ''' RiverLsitView is the control type's name exactly as it stands, and references must keep that
    ''' spelling.
    ''' </summary>
    Friend WithEvents lvModifyAll As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader52 As ColumnHeader
    Friend WithEvents ColumnHeader53 As ColumnHeader
    Friend WithEvents ColumnHeader54 As ColumnHeader
    Friend WithEvents ColumnHeader55 As ColumnHeader
    Friend WithEvents ColumnHeader56 As ColumnHeader
    Friend WithEvents ColumnHeader57 As ColumnHeader
    Friend WithEvents ColumnHeader58 As ColumnHeader
    Friend WithEvents ColumnHeader59 As ColumnHeader
    Friend WithEvents ColumnHeader60 As ColumnHeader
    Friend WithEvents ColumnHeader61 As ColumnHeader
    Friend WithEvents ColumnHeader62 As ColumnHeader
    ''' <summary>
    ''' stModifyAll and stProduct further down share the rcStatusLabel type and are separate
    ''' instances, so setting one leaves the other unchanged.
    ''' </summary>
    Friend WithEvents stModifyAll As RiverControl.rcStatusLabel
    ''' <summary>
    ''' The four ModifyAll combos and the keyword text box and button below are plain declarations.
    ''' What each one filters is decided by the code that reads them, not by these fields.
    ''' </summary>
    Friend WithEvents cboModifyAllStd As RiverControl.RiverCombo
    Friend WithEvents cboModifyAllBrand As RiverControl.RiverCombo
    Friend WithEvents cboModifyAllProductGroup As RiverControl.RiverCombo
    Friend WithEvents btnModifyAllKeyword As RiverControl.RiverButton
    Friend WithEvents txtModifyAllKeyword As RiverControl.RiverTextBox
    Friend WithEvents cboModifyAllAgent As RiverControl.RiverCombo
    Friend WithEvents ColumnHeader63 As ColumnHeader
    Friend WithEvents ColumnHeader64 As ColumnHeader
    Friend WithEvents ColumnHeader65 As ColumnHeader
    Friend WithEvents ColumnHeader66 As ColumnHeader
    Friend WithEvents ColumnHeader67 As ColumnHeader
    Friend WithEvents ColumnHeader68 As ColumnHeader
    Friend WithEvents btnProductModifyReserve As RiverControl.RiverButton
    Friend WithEvents ColumnHeader69 As ColumnHeader
    Friend WithEvents btnAgentSearch As RiverControl.RiverButton
    Friend WithEvents stProduct As RiverControl.rcStatusLabel
    Friend WithEvents ColumnHeader129 As ColumnHeader
    ''' <summary>
    ''' Both combos are RiverCombo fields like the ModifyAll ones. Their names alone do not
    ''' determine what values they hold.
    ''' </summary>
    Friend WithEvents cboTaxFreeTF As RiverControl.RiverCombo
    Friend WithEvents cboUseTF As RiverControl.RiverCombo
    Friend WithEvents ColumnHeader130 As ColumnHeader
    Friend WithEvents btnProductDetail As RiverControl.RiverButton
    Friend WithEvents btnProductAddSet As RiverControl.RiverButton
    Friend WithEvents ColumnHeader131 As ColumnHeader
    ''' <summary>
    ''' chCount and chSale are the only column headers with descriptive names; the rest are
    ''' numbered.
    ''' </summary>
    Friend WithEvents chCount As ColumnHeader
    Friend WithEvents chSale As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    ''' <summary>
    ''' The module-level variable section under this last control field is empty, so the class part
    ''' declares no state beyond its controls and the components container.
    ''' </summary>
    Friend WithEvents btnPrintLabel As RiverControl.RiverButton

    '##########################################################################################
    '                               모듈 레벨 변수
    '##########################################################################################
End Class
