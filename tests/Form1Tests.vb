''' <summary>
''' Drives a shown Form1 as its user does: buttons are clicked, and keys are raised on LogoPic, where
''' the form's Handles LogoPic.KeyDown takes them.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the test class for each Fact, so every test starts with a
    ''' fresh form and an empty display.
    ''' </summary>
    ReadOnly form As New GardaVan.Form1()

    Public Sub New()
        ' The form is shown because PerformClick raises Click only when the button can be
        ' selected, which needs a visible control.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' The clicks run in the given order, and the display text is read once, after the last one.
    ''' </summary>
    Function Click(ParamArray buttonNames As String()) As String
        For Each buttonName In buttonNames
            CType(form.Controls(buttonName), Button).PerformClick()
        Next
        Return form.Controls("AnswerBox").Text
    End Function

    Function Press(ParamArray keyCodes As Keys()) As String
        ' OnKeyDown is protected, so reflection finds it. Invoking it on LogoPic raises that
        ' control's KeyDown event, which is what the form handles.
        Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each keyCode In keyCodes
            onKeyDown.Invoke(form.Controls("LogoPic"), {New KeyEventArgs(keyCode)})
        Next
        Return form.Controls("AnswerBox").Text
    End Function

    <Fact>
    Sub StartShowsTheDisplayTheButtonsAndTheLogo()
        Assert.Equal("GardaVan", form.Text)
        Assert.Equal("", form.Controls("AnswerBox").Text)
        ' Controls holds only the form's direct children, so this counts the top-level buttons.
        Assert.Equal(21, form.Controls.OfType(Of Button)().Count())
        Assert.NotNull(CType(form.Controls("LogoPic"), PictureBox).Image)
    End Sub

    <Fact>
    Sub DigitsAndDotAppendToTheDisplay()
        Assert.Equal("1234567890.", Click("Button1", "Button2", "Button3", "Button4", "Button5", "Button6", "Button7", "Button8", "Button9", "Button0", "ButtonDot"))
    End Sub

    <Fact>
    Sub OperatorsThenEqualsShowTheResult()
        Assert.Equal("15", Click("Button1", "Button2", "ButtonAdd", "Button3", "ButtonEquals"))
        ' Calculator state carries over between Click calls, so ButtonC clears the previous result
        ' before each new sum.
        Assert.Equal("3", Click("ButtonC", "Button1", "Button2", "ButtonDiv", "Button4", "ButtonEquals"))
        Assert.Equal("6.5", Click("ButtonC", "Button9", "ButtonSub", "Button2", "ButtonDot", "Button5", "ButtonEquals"))
        Assert.Equal("42", Click("ButtonC", "Button6", "ButtonTimes", "Button7", "ButtonEquals"))
    End Sub

    <Fact>
    Sub DivisionByZeroAndAnOperatorOnAnEmptyDisplayShowError()
        Assert.Equal("Error", Click("Button8", "ButtonDiv", "Button0", "ButtonEquals"))
        Assert.Equal("Error", Click("ButtonC", "ButtonAdd"))
    End Sub

    <Fact>
    Sub RootAndSquare()
        Assert.Equal("3", Click("Button9", "ButtonRoot"))
        ' Square acts on the 3 left in the display by the root, giving 9.
        Assert.Equal("9", Click("ButtonSquare"))
        Assert.Equal("Error", Click("ButtonC", "ButtonRoot"))
    End Sub

    <Fact>
    Sub ClearEmptiesTheDisplayAndDropsThePendingOperator()
        Assert.Equal("", Click("Button5", "ButtonAdd", "Button1", "ButtonC"))
        ' The Add pending before ButtonC is gone, so Equals shows 3 rather than 5 + 3.
        Assert.Equal("3", Click("Button3", "ButtonEquals"))
    End Sub

    <Fact>
    Sub UnderlayDispatchedGivesRollsAndLinearMetresCutToOneDecimal()
        Assert.Equal("2 Rolls, 7.1 Lin Metres", Click("Button4", "Button0", "ButtonUnderlayOut"))
        Assert.Equal("0 Rolls, 10.2 Lin Metres", Click("ButtonC", "Button1", "Button4", "ButtonUnderlayOut"))
        ' 45.21 for three rolls is 15.07 each, and 165.77 is 11 × 15.07, which leaves a remainder
        ' of 0.0. The remainder keeps one decimal even when it is zero.
        Assert.Equal("11 Rolls, 0.0 Lin Metres", Click("ButtonC", "Button1", "Button6", "Button5", "ButtonDot", "Button7", "Button7", "ButtonUnderlayOut"))
    End Sub

    <Fact>
    Sub UnderlayDispatchedShowsErrorForNoAreaOrTooManyRolls()
        ' After ButtonC the display is empty, so the second dispatch has no area.
        Assert.Equal("Error", Click("Button4", "Button0", "ButtonUnderlayOut", "ButtonC", "ButtonUnderlayOut"))
        Assert.Equal("Error", Click("ButtonC", "Button9", "Button9", "Button9", "Button9", "Button9", "Button9", "Button9", "Button9", "Button9", "Button9", "Button9", "ButtonUnderlayOut"))
    End Sub

    <Fact>
    Sub UnderlayDeliveredGivesTheAreaOfTheRolls()
        Assert.Equal("45.21m²", Click("Button3", "ButtonUnderlayIn"))
        Assert.Equal("Error", Click("ButtonC", "ButtonUnderlayIn"))
    End Sub

    <Fact>
    Sub NumpadKeysDoWhatTheButtonsDo()
        Assert.Equal("1234567890.", Press(Keys.NumPad1, Keys.NumPad2, Keys.NumPad3, Keys.NumPad4, Keys.NumPad5, Keys.NumPad6, Keys.NumPad7, Keys.NumPad8, Keys.NumPad9, Keys.NumPad0, Keys.Decimal))
        ' Enter shows each result, and the next operator uses it as the left operand: 12 + 3 = 15,
        ' 15 − 3 = 12, 12 × 2 = 24, 24 ÷ 8 = 3.
        Assert.Equal("3", Press(Keys.C, Keys.NumPad1, Keys.NumPad2, Keys.Add, Keys.NumPad3, Keys.Enter, Keys.Subtract, Keys.NumPad3, Keys.Enter,
                                Keys.Multiply, Keys.NumPad2, Keys.Enter, Keys.Divide, Keys.NumPad8, Keys.Enter))
        ' U does what ButtonUnderlayOut does, and R below does what ButtonUnderlayIn does.
        Assert.Equal("2 Rolls, 7.1 Lin Metres", Press(Keys.C, Keys.NumPad4, Keys.NumPad0, Keys.U))
        Assert.Equal("45.21m²", Press(Keys.C, Keys.NumPad3, Keys.R))
    End Sub
End Class
