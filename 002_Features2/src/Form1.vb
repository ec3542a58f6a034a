''' <summary>
''' Demonstrates the button control's features by reacting to its events on one form. A timer sets
''' random mode values on two buttons. Two buttons step a counter that a third shows as its caption.
''' The mouse wheel cycles one button's theme, and draw events restyle other buttons according to
''' their button state. The counter No is the only state the handlers share.
''' </summary>
Public Class Form1

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

	Private Sub tmrSymbol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSymbol.Tick
		' Reseeds on every tick, using a value drawn from the current random sequence as the seed.
		Randomize(Rnd)

        ' Int(Rnd() * 30) yields 0 to 29, so this button gets 1 to 30; the next line gives the
        ' other button 31 to 80.
        AxSonicClickUltra37.ModeValue = 1 + Int(Rnd() * 30)
        AxSonicClickUltra38.ModeValue = 31 + Int(Rnd() * 50)
	End Sub

	''' <summary>
	''' Starts at 0 and has no bounds, so the down button can take it below zero.
	''' </summary>
	Private No As Long

    Private Sub scUp_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scUp.ClickEvent
        No = No + 1
        scNo.Caption = No
    End Sub

    Private Sub scDown_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scDown.ClickEvent
        No = No - 1
        scNo.Caption = No
    End Sub

    Private Sub AxSonicClickUltra41_MouseWheelEvent(ByVal sender As Object, ByVal e As AxSonicClickUltraButton.__SonicClickUltra_MouseWheelEvent) Handles AxSonicClickUltra41.MouseWheelEvent
        If e.wheelUp = True Then
            AxSonicClickUltra41.ButtonTheme = CType(AxSonicClickUltra41.z_ButtonTheme + 1, SonicClickUltraButton.ButtonThemesSC)
        Else
            AxSonicClickUltra41.ButtonTheme = CType(AxSonicClickUltra41.z_ButtonTheme - 1, SonicClickUltraButton.ButtonThemesSC)
        End If
        ' Wraps the theme within 0 to 46. Wheel up from 46 gives 47, which resets to 0; wheel down
        ' from 0 gives -1, which becomes 46.
        If AxSonicClickUltra41.z_ButtonTheme < 0 Then AxSonicClickUltra41.ButtonTheme = CType(46, SonicClickUltraButton.ButtonThemesSC)
        If AxSonicClickUltra41.z_ButtonTheme > 46 Then AxSonicClickUltra41.ButtonTheme = 0
    End Sub

    Private Sub AxSonicClickUltra41_BeforeDraw(ByVal sender As Object, ByVal e As AxSonicClickUltraButton.__SonicClickUltra_BeforeDrawEvent) Handles AxSonicClickUltra41.BeforeDraw
        ' Runs before each draw, so the caption always names the theme chosen by the wheel
        ' handler.
        AxSonicClickUltra41.z_Caption = AxSonicClickUltra41.ThemeName()
    End Sub

    Private Sub AxSonicClickUltra44_DrawAfterFinalRender(ByVal sender As Object, ByVal e As AxSonicClickUltraButton.__SonicClickUltra_DrawAfterFinalRenderEvent) Handles AxSonicClickUltra44.DrawAfterFinalRender
        If e.buttonState = CType(1, SonicClickUltraButton.ButtonStatesSC) Then
            AxSonicClickUltra44.z_IconSize = 90
        Else
            AxSonicClickUltra44.z_IconSize = 30
        End If
    End Sub

    Private Sub AxSonicClickUltra43_BeforeDraw(ByVal sender As Object, ByVal e As AxSonicClickUltraButton.__SonicClickUltra_BeforeDrawEvent) Handles AxSonicClickUltra43.BeforeDraw
        ' Any state other than 0, 1 or 2 keeps the colors that were last set.
        If e.buttonState = CType(0, SonicClickUltraButton.ButtonStatesSC) Then
            AxSonicClickUltra43.z_CaptionColor = Color.Red
            AxSonicClickUltra43.z_BorderColor1 = Color.Black
        End If
        If e.buttonState = CType(1, SonicClickUltraButton.ButtonStatesSC) Then
            AxSonicClickUltra43.z_CaptionColor = Color.Blue
            AxSonicClickUltra43.z_BorderColor1 = Color.Yellow
        End If
        If e.buttonState = CType(2, SonicClickUltraButton.ButtonStatesSC) Then
            AxSonicClickUltra43.z_CaptionColor = Color.Green
            AxSonicClickUltra43.z_BorderColor1 = Color.Red
        End If
        AxSonicClickUltra43.z_ArrowSize = 7
    End Sub
End Class
