' Stand-in for the ActiveX button control and its two interop assemblies (namespaces
' AxSonicClickUltraButton and SonicClickUltraButton). There is no COM here, so this is a plain
' Windows Forms control with only the members that the two sample forms use. Its saved state
' (OcxState) can't be read, so every button starts from the defaults below. Each theme paints
' its face in the colour it is named after.

Namespace SonicClickUltraButton

    Public Enum ButtonThemesSC
        Silver
        SteelBlue
        Gold
        Orange
        Tomato
        Crimson
        ForestGreen
        SeaGreen
        Teal
        Navy
        RoyalBlue
        SkyBlue
        Turquoise
        Plum
        Orchid
        Purple
        Indigo
        SlateGray
        DimGray
        Khaki
        Tan
        Chocolate
        Sienna
        Maroon
        Olive
        YellowGreen
        LimeGreen
        MediumAquamarine
        CadetBlue
        DodgerBlue
        CornflowerBlue
        MediumPurple
        HotPink
        DeepPink
        Salmon
        Coral
        Goldenrod
        DarkKhaki
        PaleGreen
        LightSeaGreen
        DarkCyan
        SlateBlue
        DarkOrchid
        Firebrick
        IndianRed
        Peru
        Wheat
    End Enum

    Public Enum ButtonStatesSC
        Normal
        MouseOver
        Pressed
    End Enum

End Namespace

Namespace AxSonicClickUltraButton

    Public Class __SonicClickUltra_ArrowMouseDownEvent
    End Class

    Public Class __SonicClickUltra_MouseWheelEvent
        Public wheelUp As Boolean

        Public Sub New(ByVal wheelUp As Boolean)
            Me.wheelUp = wheelUp
        End Sub
    End Class

    Public Class __SonicClickUltra_BeforeDrawEvent
        Public buttonState As SonicClickUltraButton.ButtonStatesSC

        Public Sub New(ByVal buttonState As SonicClickUltraButton.ButtonStatesSC)
            Me.buttonState = buttonState
        End Sub
    End Class

    Public Class __SonicClickUltra_DrawAfterFinalRenderEvent
        Public buttonState As SonicClickUltraButton.ButtonStatesSC

        Public Sub New(ByVal buttonState As SonicClickUltraButton.ButtonStatesSC)
            Me.buttonState = buttonState
        End Sub
    End Class

    ''' <summary>
    ''' A plain property and its z_ twin are one value: the plain one repaints the button, the z_ one
    ''' only stores the value for the next paint.
    ''' </summary>
    Public Class AxSonicClickUltra
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        ' Width of the arrow part at the right edge, and the arrow glyph's size until one is set.
        Private Const ArrowStrip As Integer = 16
        Private Const DefaultArrowSize As Integer = 4

        Private mCaption As String
        Private mToolTip As String
        Private mTip As ToolTip
        Private mTheme As SonicClickUltraButton.ButtonThemesSC
        Private mCaptionPosSet As Boolean
        Private mCaptionLeft, mCaptionTop As Integer
        Private mIconSize, mIconPosX, mIconPosY As Integer
        Private mAlpha As Integer = 255
        Private mCaptionColor As Color = Color.Black
        Private mBorderColor As Color = Color.Black
        Private mArrowSize As Integer
        Private mModeValue As Integer
        Private mState As SonicClickUltraButton.ButtonStatesSC
        Private mPressed As Boolean
        Private mChanged As Boolean

        Public Event ClickEvent As EventHandler
        Public Event ArrowMouseDown(ByVal sender As Object, ByVal e As __SonicClickUltra_ArrowMouseDownEvent)
        Public Event MouseWheelEvent(ByVal sender As Object, ByVal e As __SonicClickUltra_MouseWheelEvent)
        Public Event BeforeDraw(ByVal sender As Object, ByVal e As __SonicClickUltra_BeforeDrawEvent)
        Public Event DrawAfterFinalRender(ByVal sender As Object, ByVal e As __SonicClickUltra_DrawAfterFinalRenderEvent)

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property OcxState As AxHost.State
        Public Property ContainingControl As ContainerControl

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, whereas AxHost's EndInit does real work
        ''' to finish setting up the hosted ActiveX control.
        ''' </summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>The control's Name until a caption is set.</summary>
        Public Property Caption() As String
            Get
                Return If(mCaption, Name)
            End Get
            Set(ByVal value As String)
                z_Caption = value
                Invalidate()
            End Set
        End Property

        Public Property z_Caption() As String
            Get
                Return Caption
            End Get
            Set(ByVal value As String)
                Store(mCaption, value)
            End Set
        End Property

        Public Property ToolTip() As String
            Get
                Return mToolTip
            End Get
            Set(ByVal value As String)
                mToolTip = value
                If mTip Is Nothing Then mTip = New ToolTip() With {.ShowAlways = True}
                mTip.SetToolTip(Me, value)
            End Set
        End Property

        Public Property ButtonTheme() As SonicClickUltraButton.ButtonThemesSC
            Get
                Return mTheme
            End Get
            Set(ByVal value As SonicClickUltraButton.ButtonThemesSC)
                z_ButtonTheme = value
                Invalidate()
            End Set
        End Property

        Public Property z_ButtonTheme() As SonicClickUltraButton.ButtonThemesSC
            Get
                Return mTheme
            End Get
            Set(ByVal value As SonicClickUltraButton.ButtonThemesSC)
                Store(mTheme, value)
            End Set
        End Property

        ''' <summary>The name of the given theme, or of the current one when none is given.</summary>
        Public ReadOnly Property ThemeName(Optional ByVal theme As Object = Nothing) As String
            Get
                If theme Is Nothing Then theme = mTheme
                Return CType(theme, SonicClickUltraButton.ButtonThemesSC).ToString()
            End Get
        End Property

        ''' <summary>The caption is centred until a caption position is set.</summary>
        Public Property z_CaptionPosLeft() As Integer
            Get
                Return mCaptionLeft
            End Get
            Set(ByVal value As Integer)
                Store(mCaptionLeft, value)
                mCaptionPosSet = True
            End Set
        End Property

        Public Property CaptionPosTop() As Integer
            Get
                Return mCaptionTop
            End Get
            Set(ByVal value As Integer)
                Store(mCaptionTop, value)
                mCaptionPosSet = True
                Invalidate()
            End Set
        End Property

        ''' <summary>No icon is drawn until an icon size is set.</summary>
        Public Property z_IconSize() As Integer
            Get
                Return mIconSize
            End Get
            Set(ByVal value As Integer)
                Store(mIconSize, value)
            End Set
        End Property

        Public Property z_IconPosX() As Integer
            Get
                Return mIconPosX
            End Get
            Set(ByVal value As Integer)
                Store(mIconPosX, value)
            End Set
        End Property

        Public Property IconPosY() As Integer
            Get
                Return mIconPosY
            End Get
            Set(ByVal value As Integer)
                Store(mIconPosY, value)
                Invalidate()
            End Set
        End Property

        ''' <summary>The face's opacity, 0 to 255.</summary>
        Public Property AlphaValue() As Integer
            Get
                Return mAlpha
            End Get
            Set(ByVal value As Integer)
                Store(mAlpha, value)
                Invalidate()
            End Set
        End Property

        Public Property z_CaptionColor() As Color
            Get
                Return mCaptionColor
            End Get
            Set(ByVal value As Color)
                Store(mCaptionColor, value)
            End Set
        End Property

        Public Property z_BorderColor1() As Color
            Get
                Return mBorderColor
            End Get
            Set(ByVal value As Color)
                Store(mBorderColor, value)
            End Set
        End Property

        Public Property z_ArrowSize() As Integer
            Get
                Return mArrowSize
            End Get
            Set(ByVal value As Integer)
                Store(mArrowSize, value)
            End Set
        End Property

        ''' <summary>The mode symbol, drawn as its number once set.</summary>
        Public Property ModeValue() As Integer
            Get
                Return mModeValue
            End Get
            Set(ByVal value As Integer)
                Store(mModeValue, value)
                Invalidate()
            End Set
        End Property

        ' Notes a change, so that a value set while DrawAfterFinalRender runs is painted too.
        Private Sub Store(Of T)(ByRef field As T, ByVal value As T)
            If Not Equals(field, value) Then mChanged = True
            field = value
        End Sub

        ' The arrow part shows once ArrowMouseDown has a handler or an arrow size is set.
        Private ReadOnly Property HasArrow() As Boolean
            Get
                Return ArrowMouseDownEvent IsNot Nothing OrElse mArrowSize > 0
            End Get
        End Property

        Private Sub SetState(ByVal state As SonicClickUltraButton.ButtonStatesSC)
            If state <> mState Then
                mState = state
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            MyBase.OnMouseEnter(e)
            SetState(If(mPressed, SonicClickUltraButton.ButtonStatesSC.Pressed, SonicClickUltraButton.ButtonStatesSC.MouseOver))
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            MyBase.OnMouseLeave(e)
            SetState(SonicClickUltraButton.ButtonStatesSC.Normal)
        End Sub

        ' Mono hands the wheel to the focused control, so a click gives the button the focus. A press
        ' on the arrow part goes to ArrowMouseDown while it has a handler, and else presses the button.
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            If e.Button <> MouseButtons.Left Then Return
            If ArrowMouseDownEvent IsNot Nothing AndAlso e.X >= Width - ArrowStrip Then
                RaiseEvent ArrowMouseDown(Me, New __SonicClickUltra_ArrowMouseDownEvent())
            Else
                mPressed = True
                SetState(SonicClickUltraButton.ButtonStatesSC.Pressed)
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Not mPressed Then Return
            mPressed = False
            Dim inside As Boolean = ClientRectangle.Contains(e.Location)
            SetState(If(inside, SonicClickUltraButton.ButtonStatesSC.MouseOver, SonicClickUltraButton.ButtonStatesSC.Normal))
            If inside Then RaiseEvent ClickEvent(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            RaiseEvent MouseWheelEvent(Me, New __SonicClickUltra_MouseWheelEvent(e.Delta > 0))
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            RaiseEvent BeforeDraw(Me, New __SonicClickUltra_BeforeDrawEvent(mState))
            Dim g As Graphics = e.Graphics
            Using face As New SolidBrush(Color.FromArgb(mAlpha, Color.FromName(ThemeName())))
                g.FillRectangle(face, ClientRectangle)
            End Using
            If mIconSize > 0 Then
                g.FillRectangle(Brushes.White, mIconPosX, mIconPosY, mIconSize, mIconSize)
                g.DrawRectangle(Pens.Gray, mIconPosX, mIconPosY, mIconSize, mIconSize)
            End If
            Using text As New SolidBrush(mCaptionColor), pen As New Pen(mBorderColor)
                If mCaptionPosSet Then
                    g.DrawString(Caption, Font, text, mCaptionLeft, mCaptionTop)
                Else
                    Using centred As New StringFormat()
                        centred.Alignment = StringAlignment.Center
                        centred.LineAlignment = StringAlignment.Center
                        g.DrawString(Caption, Font, text, ClientRectangle, centred)
                    End Using
                End If
                If mModeValue <> 0 Then g.DrawString(CStr(mModeValue), Font, text, 2, 2)
                If HasArrow Then
                    Dim x As Integer = Width - ArrowStrip
                    Dim s As Integer = If(mArrowSize > 0, mArrowSize, DefaultArrowSize)
                    Dim cx As Integer = x + ArrowStrip \ 2, cy As Integer = Height \ 2
                    g.DrawLine(pen, x, 0, x, Height)
                    g.FillPolygon(text, New Point() {New Point(cx - s, cy - s \ 2), New Point(cx + s, cy - s \ 2), New Point(cx, cy + s \ 2)})
                End If
                g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
            End Using
            mChanged = False
            RaiseEvent DrawAfterFinalRender(Me, New __SonicClickUltra_DrawAfterFinalRenderEvent(mState))
            If mChanged Then Invalidate()
        End Sub

    End Class

End Namespace
