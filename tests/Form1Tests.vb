''' <summary>
''' Drives Form1, shown as the program shows it, through its own controls and handlers.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Box(name As String) As TextBox
        Return CType(form.Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>
    ''' Raises KeyPress on the box as a typed key does, and tells whether the form let the key through.
    ''' </summary>
    Private Function KeyPassed(name As String, key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Box(name), {e})
        Return Not e.Handled
    End Function

    ''' <summary>
    ''' Focuses the box, replaces its text, then moves focus to another box, so GotFocus and Leave run.
    ''' With clickAgain, the box is clicked once more before focus moves.
    ''' </summary>
    Private Sub Enter(name As String, text As String, leaveTo As String, Optional clickAgain As Boolean = False)
        Box(name).Focus()
        Box(name).Text = text
        If clickAgain Then GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Box(name), {EventArgs.Empty})
        Box(leaveTo).Focus()
    End Sub

    ''' <summary>
    ''' Enters an out-of-range value, leaving once straight away and once after a second click, and
    ''' checks that Leave puts back the value shown before each time.
    ''' </summary>
    Private Sub AssertOutOfRangeIsPutBack(name As String, outOfRange As String, leaveTo As String, shown As String)
        Enter(name, outOfRange, leaveTo)
        Assert.Equal(shown, Box(name).Text)
        Enter(name, outOfRange, leaveTo, clickAgain:=True)
        Assert.Equal(shown, Box(name).Text)
    End Sub

    ''' <summary>
    ''' Checks that every box, on both sides, shows zero in its own format.
    ''' </summary>
    Private Sub AssertAllZeros()
        For Each name In {"txt_R_In", "txt_G_In", "txt_B_In", "txt_R_Out", "txt_G_Out", "txt_B_Out"}
            Assert.Equal("0", Box(name).Text)
        Next
        For Each name In {"txt_KR_In", "txt_KG_In", "txt_KB_In"}
            Assert.Equal("0.000000", Box(name).Text)
        Next
        Assert.Equal("0.000000   0.000000   0.000000   1", Box("txt_KRGB_Out").Text)
    End Sub

    <Fact>
    Public Sub StartFillsTheBoxesWithZeros()
        AssertAllZeros()
    End Sub

    <Fact>
    Public Sub RgbInputUpdatesTheResultLine()
        Box("txt_R_In").Text = "128"
        Assert.Equal("0.501961   0.000000   0.000000   1", Box("txt_KRGB_Out").Text)
        Box("txt_G_In").Text = "51"
        Box("txt_B_In").Text = "255"
        Assert.Equal("0.501961   0.200000   1.000000   1", Box("txt_KRGB_Out").Text)
    End Sub

    <Fact>
    Public Sub RgbBoxesTakeOnlyDigitsAndRevertAbove255()
        Dim names = {"txt_R_In", "txt_G_In", "txt_B_In"}
        For i = 0 To 2
            Assert.True(KeyPassed(names(i), "7"c))
            Assert.True(KeyPassed(names(i), ControlChars.Back))
            Assert.False(KeyPassed(names(i), "a"c))
            Assert.False(KeyPassed(names(i), "."c))
            Enter(names(i), "100", names((i + 1) Mod 3))
            Assert.Equal("100", Box(names(i)).Text)
            AssertOutOfRangeIsPutBack(names(i), "300", names((i + 1) Mod 3), "100")
        Next
        Assert.Equal("0.392157   0.392157   0.392157   1", Box("txt_KRGB_Out").Text)
    End Sub

    <Fact>
    Public Sub KInputUpdatesTheRgbResults()
        Box("txt_KR_In").Text = "0.5"
        Box("txt_KG_In").Text = "0.7"
        Box("txt_KB_In").Text = "1"
        Assert.Equal("128", Box("txt_R_Out").Text)
        Assert.Equal("178", Box("txt_G_Out").Text)
        Assert.Equal("255", Box("txt_B_Out").Text)
    End Sub

    <Fact>
    Public Sub KBoxesTakeDigitsAndPointRevertAbove1AndReformat()
        Dim names = {"txt_KR_In", "txt_KG_In", "txt_KB_In"}
        For i = 0 To 2
            Assert.True(KeyPassed(names(i), "5"c))
            Assert.True(KeyPassed(names(i), "."c))
            Assert.True(KeyPassed(names(i), ControlChars.Back))
            Assert.False(KeyPassed(names(i), "a"c))
            Enter(names(i), "0.25", names((i + 1) Mod 3))
            Assert.Equal("0.250000", Box(names(i)).Text)
            AssertOutOfRangeIsPutBack(names(i), "2.5", names((i + 1) Mod 3), "0.250000")
        Next
        Assert.Equal("64", Box("txt_R_Out").Text)
        Enter("txt_KR_In", "", "txt_KG_In")
        Assert.Equal("0.000000", Box("txt_KR_In").Text)
    End Sub

    <Fact>
    Public Sub ResetZeroesBothSides()
        For Each name In {"txt_R_In", "txt_G_In", "txt_B_In"}
            Box(name).Text = "200"
        Next
        For Each name In {"txt_KR_In", "txt_KG_In", "txt_KB_In"}
            Box(name).Text = "0.8"
        Next
        CType(form.Controls.Find("btn_Reset", True)(0), Button).PerformClick()
        AssertAllZeros()
    End Sub

    <Theory>
    <InlineData("btn_About", "ABOUT --- das RGB, Color Converter", "This app was developed")>
    <InlineData("btn_License", "LICENSE --- das RGB, Color Converter", "This product is licensed")>
    Public Sub ButtonShowsItsMessageBox(button As String, caption As String, textStart As String)
        Dim shown As Form = Nothing
        Dim shownText As String = Nothing
        Dim closer As New Timer With {.Interval = 100}
        ' Ticks inside the message box's own modal loop, so it reads the open box and closes it.
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    shown = Application.OpenForms(Application.OpenForms.Count - 1)
                                    ' Mono's message box draws its text and keeps it in this field.
                                    shownText = CStr(shown.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(shown))
                                    shown.Close()
                                End Sub
        closer.Start()
        CType(form.Controls.Find(button, True)(0), Button).PerformClick()
        closer.Dispose()
        Assert.Equal(caption, shown.Text)
        Assert.StartsWith(textStart, shownText)
        Assert.True(form.Visible)
    End Sub
End Class
