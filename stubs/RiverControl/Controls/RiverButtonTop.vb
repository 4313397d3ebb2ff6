' Stands in for RiverButtonTop of the maker's RiverControl library (not served anywhere), written
' from its callers in src/: the toolbar button of the list screens. It is a RiverButton with the
' toolbar settings the designers set (style, help mark, right padding, soft face).
Namespace RiverControl
    Public Class RiverButtonTop
        Inherits RiverButton

        ' The designers name these styles; a style is kept and read back, and does not change
        ' the painting.
        Public Enum ButtonStyle
            [AddStyle]
            [Basic]
            [BasicButton]
            [BlackSoft]
            [Blue]
            [BottomAndTop]
            [BS0]
            [BS1]
            [BS2]
            [BS3]
            [button_del]
            [button_print]
            [ButtonIconModify]
            [ButtonImage]
            [ButtonINS]
            [ButtonNML]
            [ButtonNMLL]
            [ButtonNMLR]
            [ButtonRectangle]
            [ButtonRectangle_Modify]
            [ButtonRightRectangle1]
            [ButtonStyle3]
            [CalendarList]
            [Call]
            [Center]
            [correct]
            [Cross]
            [Custom]
            [Default]
            [Default_Icon]
            [Default_Text]
            [Delete]
            [DepotUP]
            [Devide]
            [Document]
            [Edit]
            [END]
            [EtcA]
            [EtcB]
            [Excel]
            [ExcelStyle]
            [Export]
            [favorite]
            [FocusMode]
            [Forward]
            [FunctionStyle]
            [GoWindow]
            [Gradation]
            [Green_Wide_Icon]
            [GreenButton]
            [GuideReserve]
            [Icon]
            [Image]
            [ImageAndText]
            [ImageAndText_Line]
            [ImageCenter]
            [ImageImageTextLeft]
            [ImageOnly]
            [ImageOnlyButton]
            [ImageTextCenter]
            [ImageTextLeft]
            [Info]
            [info_popup]
            [Large_Buttons]
            [LastItem]
            [Left]
            [LeftButton]
            [Mail]
            [Main]
            [MainGray]
            [MainRed]
            [Medium_Image]
            [Medium_Small]
            [Medium_Tiny]
            [member_info]
            [MenuButtonImage]
            [MiddleButton]
            [Modify]
            [noLine]
            [None]
            [None_Left]
            [None_Left_Right]
            [None_None]
            [NORMAL]
            [NormalButton]
            [osNone]
            [osOne]
            [osThree]
            [osTwo]
            [phone]
            [POPUP]
            [Print]
            [Red]
            [RedButton]
            [Refresh]
            [RefreshButton]
            [RefreshStyle]
            [Reservation]
            [Right]
            [RightButton]
            [ROUND]
            [SalesStyle]
            [Save]
            [sbsDark]
            [sbsImageOnly]
            [sbsLight]
            [Search]
            [Shield]
            [Sign]
            [Soft]
            [SoftButton]
            [Sprite]
            [Standalone]
            [START]
            [STATUS]
            [STOP]
            [Style0]
            [Style1]
            [Style2]
            [Style3]
            [Style_Default]
            [Style_Mini]
            [Style_MiniIcon]
            [Style_MiniImage]
            [Sub]
            [SubBlue]
            [SubPopup]
            [System]
            [TextButton]
            [TextOnly]
            [Top]
            [TransparentButton]
            [WhidteImage]
            [Window]
            [굴림]
            [내고딕]
            [맑은고딕]
            [이미지]
        End Enum

        Private mStyle As ButtonStyle
        Private mHelpButton As Boolean
        Private mRightPadding As Integer
        Private mSoftButton As Boolean = True

        Public Property fnButtonStyle As ButtonStyle
            Get
                Return mStyle
            End Get
            Set(value As ButtonStyle)
                mStyle = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Kept for the designers; no help mark is drawn.</summary>
        Public Property fnHelpButton As Boolean
            Get
                Return mHelpButton
            End Get
            Set(value As Boolean)
                mHelpButton = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Space kept free at the right of the text, in pixels.</summary>
        Public Property fnRightPadding As Integer
            Get
                Return mRightPadding
            End Get
            Set(value As Integer)
                mRightPadding = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Kept for the designers; every toolbar button is drawn flat.</summary>
        Public Property fnSoftButton As Boolean
            Get
                Return mSoftButton
            End Get
            Set(value As Boolean)
                mSoftButton = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub DrawButtonText(g As Graphics, strText As String, rc As Rectangle, fore As Color)
            rc.Width -= mRightPadding
            MyBase.DrawButtonText(g, strText, rc, fore)
        End Sub
    End Class
End Namespace
