''' <summary>
''' Each test shows the first sample form and finds its buttons by name. Timer tests poll with
''' WaitFor until a stub default changes, since the form acts only on ticks. The other tests call
''' the buttons' mouse handlers directly and check what the form's handlers leave behind.
''' </summary>
Public Class Features1Tests
    Inherits ShownForm(Of Features_1.Form1)

    <Fact>
    Public Sub ThemeTimerShowsEachNewThemeWithItsName()
        Dim button = Find(form, "scButton")
        ' The caption is the control's name until one is set, so a different caption means the
        ' timer has ticked at least once.
        Assert.True(WaitFor(Function() button.Caption <> "scButton"))
        Assert.Equal(button.ThemeName(), button.Caption)
        ' The enum has 47 themes, numbered 0 to 46.
        Assert.InRange(CInt(button.ButtonTheme), 0, 46)
    End Sub

    <Fact>
    Public Sub PositionTimerMovesCaptionAndIconAndFades()
        Dim caption = Find(form, "AxSonicClickUltra20")
        Dim icon = Find(form, "AxSonicClickUltra15")
        Dim fading = Find(form, "AxSonicClickUltra17")
        ' An icon size above zero shows that the position timer has run, and the ranges below must
        ' hold for whatever values it picked.
        Assert.True(WaitFor(Function() icon.z_IconSize > 0))
        Assert.InRange(caption.z_CaptionPosLeft, 0, 200)
        Assert.InRange(caption.CaptionPosTop, 0, 70)
        Assert.InRange(icon.z_IconSize, 20, 60)
        Assert.InRange(icon.z_IconPosX, 0, CInt(icon.Width / 2))
        Assert.InRange(icon.IconPosY, 0, CInt(icon.Height / 2))
        Assert.InRange(fading.AlphaValue, 0, 255)
    End Sub

    <Fact>
    Public Sub LoadGivesTheUnicodeButtonItsCaptionAndToolTip()
        Dim button = Find(form, "AxSonicClickUltra18")
        Dim text = "Thai ภาษาไทย" & vbCrLf & "Hebrew עברית" & vbCrLf & "Russian Русский" & vbCrLf & "Greek Ελληνικά"
        Assert.Equal(text, button.Caption)
        Assert.Equal(text, button.ToolTip)
    End Sub

    <Fact>
    Public Sub SplitButtonArrowDropsTheMenuThatAnItemOrTheFormCloses()
        Dim split = Find(form, "scSplitButton")
        Dim menu = form.Controls.Find("gpMenu", True)(0)
        Click(split)
        Assert.False(menu.Visible)

        ' A press 2 pixels from the right edge lands in the 16-pixel arrow strip. That raises
        ' ArrowMouseDown rather than pressing the button, so no ClickEvent follows.
        Press(split, split.Width - 2, split.Height \ 2)
        Assert.True(menu.Visible)
        Assert.Equal(split.Right, menu.Right)
        Assert.Equal(split.Bottom, menu.Top)
        Click(Find(form, "mnuItem2"))
        Assert.False(menu.Visible)
        Assert.Equal("Menu Item 2", split.Caption)

        Press(split, split.Width - 2, split.Height \ 2)
        Send(form, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Assert.False(menu.Visible)
    End Sub

    <Fact>
    Public Sub AccessKeyClickShowsItsMessage()
        Dim shown As String = Nothing
        ' Click runs the handler at once, and its message box blocks in a modal loop. This timer
        ' ticks inside that loop, takes the box's text from its private msgbox_text field and
        ' closes it, so that Click can return.
        Using closer As New Timer() With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If box IsNot form Then
                            shown = CStr(box.GetType().GetField("msgbox_text", Hidden).GetValue(box))
                            box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            closer.Start()
            Click(Find(form, "scAccessKey"))
        End Using
        Assert.Equal("Access Key Pressed !", shown)
    End Sub

End Class
