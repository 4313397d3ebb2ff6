' Stands in for RiverButton of the maker's RiverControl library (not served anywhere), written from
' its callers in src/: a Button painted flat, with the style, colour, on/off, rounding and gap
' settings that the designers set and the code reads back.
Imports System.Drawing.Drawing2D

Namespace RiverControl
    Public Class RiverButton
        Inherits Button

        ' The designers name these styles; a style is kept and read back, and does not change
        ' the painting.
        Public Enum ButtonColorStyle
            [_style_04_Basic]
            [action]
            [All2]
            [AlongWithForm]
            [APPLY]
            [B_GreenGradation2]
            [BarOutlineRed]
            [Basic]
            [BasicWhite]
            [bcs06]
            [Black]
            [black_line]
            [BlackStyle]
            [Blue]
            [Blue_2]
            [Blue_Flat]
            [Blue_GrayFont]
            [blue_line]
            [Blue_Style]
            [BlueMonoToneSquare]
            [BlueSquare]
            [Bluish]
            [Bootstrap_Info]
            [Border_circle]
            [Border_light]
            [BrownButton]
            [bsCheckButton]
            [bsRoundedCorner]
            [BT_KTPC]
            [btn_black]
            [btn_default]
            [btn_lbsq_normal]
            [btn_lbsq_whitered]
            [btn_WhiteBlue]
            [btnNormalGradientWhite]
            [BtnStyle_FlatColor]
            [BtnStyleBlue]
            [Button3]
            [BUTTON_SKYBLUE]
            [ButtonCancel]
            [ButtonColorOnlyBorder]
            [ButtonColorStyle_Cyan]
            [ButtonColorStyle_OutlineLight]
            [ButtonType6_Out_Skyblue]
            [Center]
            [Change]
            [Classic]
            [COK]
            [Color7]
            [ColorBlack]
            [ColorBlue1]
            [ColorClick]
            [ColorDefault]
            [Colorful_Mini]
            [ColorGray]
            [ColorNestle]
            [ColorOnOff]
            [Colors_style2]
            [Colors_style6]
            [ColorStyle6]
            [common]
            [ConfirmNoIcon]
            [Custom]
            [Custom2]
            [Custom_1]
            [CUSTOM_COLOR]
            [Default]
            [Default_Button]
            [Default_Icon]
            [Default_Search]
            [Default_SkyBlue_Round]
            [Default_Text]
            [DefaultWhite]
            [DotNet]
            [eFlatColor]
            [Empty_Gray_Dark]
            [ETC]
            [FaceBook]
            [FillBlue1]
            [Find]
            [FLAT]
            [Flat_Design]
            [Flat_Gray_Small]
            [Flat_Hover_Border]
            [Flat_Mini]
            [Flat_Normal_GrayOutline_DarkGray]
            [Flat_Rounding]
            [Flat_Rounding_ColumnLeft]
            [FlatColor]
            [FlatColor_Square]
            [FlatColorB]
            [FlatFamaliy]
            [FlatGlossy]
            [FlatHrBtnColor]
            [FlatMode]
            [FocusMarkMode6]
            [font_2dot]
            [Form]
            [GlassBlue]
            [GlassWhite]
            [Gray]
            [Gray_Stream2]
            [GrayBlack]
            [GrayON]
            [GrayScale]
            [GrayStyle]
            [GrayStyle2]
            [GrayWhite]
            [Green]
            [Green1]
            [GreyButton]
            [IconText24_Gray3]
            [ImageButton]
            [ImageTextCenterTop]
            [Img_And_Txt]
            [Input]
            [Inside]
            [iOS]
            [Legacy]
            [LGFlat]
            [Light]
            [Line]
            [MemberMap]
            [MetroEngine]
            [Microsoft]
            [Mode_01]
            [MonoRight]
            [Navy]
            [NeonBold]
            [NewSearch]
            [NM_Style]
            [NoFrame]
            [NomalColor]
            [NonColor]
            [None]
            [NonImageTextCenter]
            [Normal]
            [NormalBlackSearchButton]
            [Orange]
            [Original]
            [osBtnId00]
            [osBtnId06]
            [OutLine_DarkGray]
            [OutLineGrayEx]
            [Popup]
            [PrimaryButton]
            [Printing]
            [PS_Normal]
            [Purple_3]
            [Raised_Ckeck_Change_Back]
            [rbCustom]
            [rbNone]
            [Red]
            [RedMonoToneSquare]
            [RenriLia]
            [Reverse]
            [RibbonOrange]
            [River]
            [River1]
            [River6]
            [River_Both]
            [River_GrayFlat]
            [RiverBlue]
            [RiverColor_01]
            [RiverLight_01]
            [riverstyle_Micro_HotColor]
            [ROUND_STYLE_LEFT]
            [RoundMarkBlue]
            [Royal]
            [Search]
            [Search25]
            [SearchMemberNo]
            [Silkblue]
            [Silver]
            [Sky]
            [sky_line]
            [Skyblue]
            [SoftButton]
            [SoftGradientButton]
            [SoftGray]
            [SpecialIvory]
            [Standard]
            [StandardColor2]
            [StandardStyle]
            [StripeGray]
            [Style0]
            [style08]
            [Style09]
            [Style0Normal]
            [Style2]
            [Style6]
            [Style6Search]
            [Style6Start]
            [Style7]
            [Style_2]
            [Style_6]
            [Style_B1]
            [style_FatFlatHighlighter]
            [Style_Gray]
            [Style_White_LightSteelBlue]
            [StyleFlatPink_03]
            [styleJelly]
            [SubText]
            [T04_Black]
            [TemaA]
            [TemaB]
            [Tool]
            [trGreen]
            [TypeA]
            [TypeA3]
            [Ubuntu]
            [UserCoustomColor]
            [Violet_Blue_Round]
            [Water]
            [White]
            [WhiteBlackGray]
            [WhiteGray]
            [Write]
            [Yellow]
            [YellowDark]
            [钮幵_음영]
            [钮幵_음영II]
            [색상반전]
        End Enum

        Private mButtonStyle As ButtonColorStyle
        Private mFlatColorNormal As Color = Color.FromArgb(42, 42, 42)
        Private mFlatColorOver As Color = Color.FromArgb(70, 146, 216)
        Private mFlatColorClick As Color = Color.FromArgb(29, 99, 164)
        Private mFlatColorOutline As Color = Color.FromArgb(204, 204, 204)
        Private mFocusMark As Boolean = True
        Private mLeftRounding As Boolean = True
        Private mRightRounding As Boolean = True
        Private mOnOff As Boolean = True
        Private mSubTextMode As Boolean
        Private mXGap, mYGap, mImageXGap, mImageYGap As Integer
        Private mMouseOver, mMouseDown As Boolean
        Private mFlatFace As Boolean

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or
                     ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property SetButtonStyle As ButtonColorStyle
            Get
                Return mButtonStyle
            End Get
            Set(value As ButtonColorStyle)
                mButtonStyle = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Face colour of a flat button. The face takes the flat colours (normal, over, click) once
        ''' the program chooses one: a colour other than the one held, or any colour set while the
        ''' button's form is up (see GetFaceColor for the face before that).
        ''' </summary>
        Public Property SetFlatColorNormal As Color
            Get
                Return mFlatColorNormal
            End Get
            Set(value As Color)
                Dim frm As Form = FindForm()
                If value <> mFlatColorNormal OrElse (frm IsNot Nothing AndAlso frm.IsHandleCreated) Then mFlatFace = True
                mFlatColorNormal = value
                Invalidate()
            End Set
        End Property

        Public Property SetFlatColorOver As Color
            Get
                Return mFlatColorOver
            End Get
            Set(value As Color)
                mFlatColorOver = value
                Invalidate()
            End Set
        End Property

        Public Property SetFlatColorClick As Color
            Get
                Return mFlatColorClick
            End Get
            Set(value As Color)
                mFlatColorClick = value
                Invalidate()
            End Set
        End Property

        Public Property SetFlatColorOutline As Color
            Get
                Return mFlatColorOutline
            End Get
            Set(value As Color)
                mFlatColorOutline = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Draws a dotted mark inside the button while it has the focus.</summary>
        Public Property SetFocusMark As Boolean
            Get
                Return mFocusMark
            End Get
            Set(value As Boolean)
                mFocusMark = value
                Invalidate()
            End Set
        End Property

        Public Property SetLeftRounding As Boolean
            Get
                Return mLeftRounding
            End Get
            Set(value As Boolean)
                mLeftRounding = value
                Invalidate()
            End Set
        End Property

        Public Property SetRightRounding As Boolean
            Get
                Return mRightRounding
            End Get
            Set(value As Boolean)
                mRightRounding = value
                Invalidate()
            End Set
        End Property

        ''' <summary>On/off state of a button used as a toggle; an "off" button is drawn dimmed.</summary>
        Public Property SetOnOff As Boolean
            Get
                Return mOnOff
            End Get
            Set(value As Boolean)
                mOnOff = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Kept for the designers; the text is drawn the same either way.</summary>
        Public Property SetSubTextMode As Boolean
            Get
                Return mSubTextMode
            End Get
            Set(value As Boolean)
                mSubTextMode = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Shift of the text from its aligned place, in pixels.</summary>
        Public Property SetXGap As Integer
            Get
                Return mXGap
            End Get
            Set(value As Integer)
                mXGap = value
                Invalidate()
            End Set
        End Property

        Public Property SetYGap As Integer
            Get
                Return mYGap
            End Get
            Set(value As Integer)
                mYGap = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Shift of the image from its aligned place, in pixels.</summary>
        Public Property SetImageXGap As Integer
            Get
                Return mImageXGap
            End Get
            Set(value As Integer)
                mImageXGap = value
                Invalidate()
            End Set
        End Property

        Public Property SetImageYGap As Integer
            Get
                Return mImageYGap
            End Get
            Set(value As Integer)
                mImageYGap = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            mMouseOver = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            mMouseOver = False
            mMouseDown = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then mMouseDown = True
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            mMouseDown = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            Invalidate()
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            Invalidate()
            MyBase.OnLostFocus(e)
        End Sub

        ''' <summary>
        ''' The face: the flat colours once the program has chosen one; else BackColor (the system face
        ''' while UseVisualStyleBackColor is True). As the style names are not read, a light text on a
        ''' light or clear face takes the flat colours too, so that the text stays readable.
        ''' </summary>
        Protected Overridable Function GetFaceColor() As Color
            Dim face As Color = If(UseVisualStyleBackColor, SystemColors.Control, BackColor)
            If mFlatFace OrElse (ForeColor.GetBrightness() > 0.6F AndAlso (face.A < 128 OrElse face.GetBrightness() > 0.6F)) Then
                If mMouseDown Then Return mFlatColorClick
                If mMouseOver Then Return mFlatColorOver
                Return mFlatColorNormal
            End If
            Return face
        End Function

        Private Function GetFacePath(rc As Rectangle) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d As Integer = Math.Min(8, Math.Min(rc.Width, rc.Height))
            If d < 2 OrElse (Not mLeftRounding AndAlso Not mRightRounding) Then
                path.AddRectangle(rc)
                Return path
            End If
            If mLeftRounding Then
                path.AddArc(rc.Left, rc.Bottom - d, d, d, 90, 90)
                path.AddArc(rc.Left, rc.Top, d, d, 180, 90)
            Else
                path.AddLine(rc.Left, rc.Bottom, rc.Left, rc.Top)
            End If
            If mRightRounding Then
                path.AddArc(rc.Right - d, rc.Top, d, d, 270, 90)
                path.AddArc(rc.Right - d, rc.Bottom - d, d, d, 0, 90)
            Else
                path.AddLine(rc.Right, rc.Top, rc.Right, rc.Bottom)
            End If
            path.CloseFigure()
            Return path
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            MyBase.OnPaintBackground(e)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim rc As New Rectangle(0, 0, Width - 1, Height - 1)
            Dim face As Color = GetFaceColor()
            If Not mOnOff Then face = Blend(face, SystemColors.Control)
            Using path As GraphicsPath = GetFacePath(rc)
                If face.A > 0 Then
                    Using br As New SolidBrush(face)
                        g.FillPath(br, path)
                    End Using
                End If
                Dim outline As Color = If(mMouseOver, mFlatColorOver, mFlatColorOutline)
                If face.A > 0 OrElse mMouseOver Then
                    Using pen As New Pen(outline)
                        g.DrawPath(pen, path)
                    End Using
                End If
            End Using
            g.SmoothingMode = SmoothingMode.Default

            If Image IsNot Nothing Then
                Dim pt As Point = AlignIn(ClientRectangle, Image.Size, ImageAlign)
                pt.Offset(mImageXGap, mImageYGap)
                If Enabled AndAlso mOnOff Then
                    g.DrawImage(Image, New Rectangle(pt, Image.Size))
                Else
                    ControlPaint.DrawImageDisabled(g, Image, pt.X, pt.Y, face)
                End If
            End If

            Dim fore As Color = If(Enabled AndAlso mOnOff, ForeColor, SystemColors.GrayText)
            Dim rcText As Rectangle = Rectangle.Inflate(ClientRectangle, -Padding.Horizontal \ 2 - 2, -Padding.Vertical \ 2)
            rcText.Offset(mXGap, mYGap)
            DrawButtonText(g, Text, rcText, fore)

            If mFocusMark AndAlso Focused AndAlso ShowFocusCues Then
                ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(ClientRectangle, -3, -3))
            End If
        End Sub

        Protected Overridable Sub DrawButtonText(g As Graphics, strText As String, rc As Rectangle, fore As Color)
            TextRenderer.DrawText(g, strText, Font, rc, fore, ToTextFlags(TextAlign) Or TextFormatFlags.WordBreak)
        End Sub

        Friend Shared Function Blend(c1 As Color, c2 As Color) As Color
            Return Color.FromArgb(c1.A, (CInt(c1.R) + c2.R) \ 2, (CInt(c1.G) + c2.G) \ 2, (CInt(c1.B) + c2.B) \ 2)
        End Function

        Friend Shared Function AlignIn(rc As Rectangle, sz As Size, align As ContentAlignment) As Point
            Dim x As Integer = rc.Left + (rc.Width - sz.Width) \ 2
            Dim y As Integer = rc.Top + (rc.Height - sz.Height) \ 2
            Select Case align
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                    x = rc.Left + 2
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    x = rc.Right - sz.Width - 2
            End Select
            Select Case align
                Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                    y = rc.Top + 2
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                    y = rc.Bottom - sz.Height - 2
            End Select
            Return New Point(x, y)
        End Function

        Friend Shared Function ToTextFlags(align As ContentAlignment) As TextFormatFlags
            Dim flags As TextFormatFlags = TextFormatFlags.NoPrefix
            Select Case align
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                    flags = flags Or TextFormatFlags.Left
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    flags = flags Or TextFormatFlags.Right
                Case Else
                    flags = flags Or TextFormatFlags.HorizontalCenter
            End Select
            Select Case align
                Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                    flags = flags Or TextFormatFlags.Top
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                    flags = flags Or TextFormatFlags.Bottom
                Case Else
                    flags = flags Or TextFormatFlags.VerticalCenter
            End Select
            Return flags
        End Function
    End Class
End Namespace
