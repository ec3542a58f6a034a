''' <summary>
''' Each test shows the second sample form and drives its buttons by name, either waiting for its
''' symbol timer or calling the mouse and wheel handlers directly. Values that the form sets from
''' draw events are read only after Paint, because the z_ setters store without repainting.
''' </summary>
Public Class Features2Tests
    Inherits ShownForm(Of Features_2.Form1)

    <Fact>
    Public Sub SymbolTimerPicksAModeInEachButtonsRange()
        Dim first = Find(form, "AxSonicClickUltra37")
        Dim second = Find(form, "AxSonicClickUltra38")
        ' A ModeValue of 0 means no symbol has been set yet, so a nonzero value shows that the
        ' timer has ticked.
        Assert.True(WaitFor(Function() first.ModeValue <> 0))
        Assert.InRange(first.ModeValue, 1, 30)
        Assert.InRange(second.ModeValue, 31, 80)
    End Sub

    <Fact>
    Public Sub ArrowsCountUpAndBelowZero()
        Dim number = Find(form, "scNo")
        ' Two ups and three downs from zero step through 1, 2, 1, 0, -1.
        For Each name In {"scUp", "scUp", "scDown", "scDown", "scDown"}
            Click(Find(form, name))
        Next
        Assert.Equal("-1", number.Caption)
    End Sub

    <Fact>
    Public Sub WheelStepsTheThemeAndWrapsAndTheCaptionNamesIt()
        Dim button = Find(form, "AxSonicClickUltra41")
        ' A delta above zero steps up and one below zero steps down: 5 goes to 6, 46 wraps to 0,
        ' and 0 wraps back to 46.
        For Each turn In {(Start:=5, Delta:=120, Expected:=6), (Start:=46, Delta:=120, Expected:=0), (Start:=0, Delta:=-120, Expected:=46)}
            button.ButtonTheme = CType(turn.Start, ButtonThemesSC)
            Send(button, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 5, 5, turn.Delta))
            Assert.Equal(turn.Expected, CInt(button.ButtonTheme))
        Next
        ' The paint raises BeforeDraw and DrawAfterFinalRender, so a caption set by either handler
        ' is in place before it is checked.
        Paint(button)
        Assert.Equal(button.ThemeName(46), button.Caption)
    End Sub

    <Fact>
    Public Sub DrawEventsFollowTheMouse()
        Dim colours = Find(form, "AxSonicClickUltra43")
        Send(colours, "OnMouseEnter", EventArgs.Empty)
        Paint(colours)
        Assert.Equal({Color.Blue, Color.Yellow}, {colours.z_CaptionColor, colours.z_BorderColor1})
        Assert.Equal(7, colours.z_ArrowSize)
        Press(colours, colours.Width - 2, 5)
        Paint(colours)
        Assert.Equal({Color.Green, Color.Red}, {colours.z_CaptionColor, colours.z_BorderColor1})
        Send(colours, "OnMouseLeave", EventArgs.Empty)
        Paint(colours)
        Assert.Equal({Color.Red, Color.Black}, {colours.z_CaptionColor, colours.z_BorderColor1})

        Dim icon = Find(form, "AxSonicClickUltra44")
        Send(icon, "OnMouseEnter", EventArgs.Empty)
        Paint(icon)
        Assert.Equal(90, icon.z_IconSize)
        Send(icon, "OnMouseLeave", EventArgs.Empty)
        Paint(icon)
        Assert.Equal(30, icon.z_IconSize)
    End Sub

End Class
