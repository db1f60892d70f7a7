''' <summary>
''' Implements a calculator form that also converts between a room area and a count of underlay
''' rolls. Digit and dot input is appended to AnswerBox as text. An operator routine converts that
''' text into num1, records an operator code in sign and clears the box. Equals then reads num2 from
''' the box and applies the stored operator. Keypad keys reach the same routines through the LogoPic
''' KeyDown handler, so each routine ends by selecting LogoPic to keep keyboard focus there.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Operator code: A, S, T or D. It is written only by the four operator routines and read by
    ''' Equals.
    ''' </summary>
    Dim sign As Char
    ''' <summary>
    ''' num1 is the first operand, num2 the second and total the result. All three persist between
    ''' presses, which lets Equals be repeated.
    ''' </summary>
    Dim num1 As Decimal
    Dim num2 As Decimal
    Dim total As Decimal
    ''' <summary>
    ''' Area of one roll. UnderlayOut divides by this field, while UnderlayIn multiplies by the same
    ''' number written as a literal.
    ''' </summary>
    Dim RollArea As Single = 15.07
    ''' <summary>
    ''' RoomArea, RoomExtra, NoOfRolls and NoOfExtra are used only by UnderlayOut.
    ''' </summary>
    Dim RoomArea As Single
    Dim RoomExtra As Single
    Dim NoOfRolls As Integer
    Dim NoOfExtra As Single

    ''' <summary>
    ''' Each button handler only delegates, so a click and its matching keypad key run identical
    ''' code.
    ''' </summary>
    Private Sub Button0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click
        Zero()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        One()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Two()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Three()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Four()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Five()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Six()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Seven()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Eight()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Nine()
    End Sub

    Private Sub ButtonDot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDot.Click
        Dot()
    End Sub

    Private Sub ButtonTimes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTimes.Click
        Multiply()
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        Add()
    End Sub

    Private Sub ButtonDiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDiv.Click
        Divide()
    End Sub

    Private Sub ButtonSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSub.Click
        Subtract()
    End Sub

    Private Sub ButtonEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEquals.Click
        [Equals]()
    End Sub

    Private Sub ButtonC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC.Click
        Clear()
    End Sub

    Private Sub ButtonRoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRoot.Click
        Root()
    End Sub

    Private Sub ButtonSquare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSquare.Click
        Square()
    End Sub

    Private Sub ButtonUnderlayOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUnderlayOut.Click
        UnderlayOut()
    End Sub

    Private Sub ButtonUnderlayIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUnderlayIn.Click
        UnderlayIn()
    End Sub

    ''' <summary>
    ''' Handled on LogoPic, so keys are seen only while LogoPic has focus. The letter keys U, R and
    ''' C select the underlay and clear routines.
    ''' </summary>
    Private Sub LogoPic_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LogoPic.KeyDown
        If e.KeyCode = Keys.NumPad0 Then
            Zero()
        ElseIf e.KeyCode = Keys.NumPad1 Then
            One()
        ElseIf e.KeyCode = Keys.NumPad2 Then
            Two()
        ElseIf e.KeyCode = Keys.NumPad3 Then
            Three()
        ElseIf e.KeyCode = Keys.NumPad4 Then
            Four()
        ElseIf e.KeyCode = Keys.NumPad5 Then
            Five()
        ElseIf e.KeyCode = Keys.NumPad6 Then
            Six()
        ElseIf e.KeyCode = Keys.NumPad7 Then
            Seven()
        ElseIf e.KeyCode = Keys.NumPad8 Then
            Eight()
        ElseIf e.KeyCode = Keys.NumPad9 Then
            Nine()
        ElseIf e.KeyCode = Keys.Decimal Then
            Dot()
        ElseIf e.KeyCode = Keys.U Then
            UnderlayOut()
        ElseIf e.KeyCode = Keys.R Then
            UnderlayIn()
        ElseIf e.KeyCode = Keys.C Then
            Clear()
        ElseIf e.KeyCode = Keys.Add Then
            Add()
        ElseIf e.KeyCode = Keys.Multiply Then
            Multiply()
        ElseIf e.KeyCode = Keys.Subtract Then
            Subtract()
        ElseIf e.KeyCode = Keys.Divide Then
            Divide()
        ElseIf e.KeyCode = Keys.Enter Then
            [Equals]()
        End If
    End Sub

    ''' <summary>
    ''' Appending the Integer with &amp; converts it to its digit text, so the box holds a growing
    ''' numeric string.
    ''' </summary>
    Sub Zero()
        AnswerBox.Text = AnswerBox.Text & 0
        LogoPic.Select()
    End Sub

    Sub One()
        AnswerBox.Text = AnswerBox.Text & 1
        LogoPic.Select()
    End Sub

    Sub Two()
        AnswerBox.Text = AnswerBox.Text & 2
        LogoPic.Select()
    End Sub

    Sub Three()
        AnswerBox.Text = AnswerBox.Text & 3
        LogoPic.Select()
    End Sub

    Sub Four()
        AnswerBox.Text = AnswerBox.Text & 4
        LogoPic.Select()
    End Sub

    Sub Five()
        AnswerBox.Text = AnswerBox.Text & 5
        LogoPic.Select()
    End Sub

    Sub Six()
        AnswerBox.Text = AnswerBox.Text & 6
        LogoPic.Select()
    End Sub

    Sub Seven()
        AnswerBox.Text = AnswerBox.Text & 7
        LogoPic.Select()
    End Sub

    Sub Eight()
        AnswerBox.Text = AnswerBox.Text & 8
        LogoPic.Select()
    End Sub

    Sub Nine()
        AnswerBox.Text = AnswerBox.Text & 9
        LogoPic.Select()
    End Sub

    ''' <summary>
    ''' The dot is appended even if one is already present. Text such as "1.2.3" then fails the
    ''' later Decimal conversion, and the catching routine shows "Error".
    ''' </summary>
    Sub Dot()
        AnswerBox.Text = AnswerBox.Text & "."
        LogoPic.Select()
    End Sub

    Sub Add()
        Try
            ' Implicit String-to-Decimal conversion throws on empty or non-numeric text, including
            ' "Error". The Catch then leaves sign and num1 as they were.
            num1 = AnswerBox.Text
            AnswerBox.Text = ""
            sign = "A"
            AnswerBox.Select()
        Catch
            AnswerBox.Text = "Error"
        End Try
        LogoPic.Select()
    End Sub

    Sub Subtract()
        Try
            num1 = AnswerBox.Text
            AnswerBox.Text = ""
            sign = "S"
            AnswerBox.Select()
        Catch
            AnswerBox.Text = "Error"
        End Try
        LogoPic.Select()
    End Sub

    Sub Multiply()
        Try
            num1 = AnswerBox.Text
            AnswerBox.Text = ""
            sign = "T"
            AnswerBox.Select()
        Catch
            AnswerBox.Text = "Error"
        End Try
        LogoPic.Select()
    End Sub

    Sub Divide()
        Try
            num1 = AnswerBox.Text
            AnswerBox.Text = ""
            sign = "D"
            AnswerBox.Select()
        Catch
            AnswerBox.Text = "Error"
        End Try
        LogoPic.Select()
    End Sub

    ''' <summary>
    ''' The text is converted to Double for Math.Sqrt, so "16" becomes "4". Non-numeric text throws
    ''' and shows "Error".
    ''' </summary>
    Sub Root()
        Try
            AnswerBox.Text = Math.Sqrt(AnswerBox.Text)
        Catch
            AnswerBox.Text = "Error"
        End Try
        LogoPic.Select()
    End Sub

    Sub Square()
        Try
            ' Both operands are the same text, each converted implicitly to a number: "4" gives
            ' 16, and empty text throws.
            AnswerBox.Text = AnswerBox.Text * AnswerBox.Text
        Catch
            AnswerBox.Text = "Error"
        End Try
        LogoPic.Select()
    End Sub

    ''' <summary>
    ''' Applies sign to num1 and the displayed value. sign is not reset, so pressing again repeats
    ''' the operator using the new result: 12 + 3 = shows 15, and = again gives 12 + 15 = 27. With
    ''' no operator chosen, no branch matches and the box is left unchanged.
    ''' </summary>
    Sub [Equals]()
        Try
            num2 = AnswerBox.Text
            If sign = "T" Then
                total = num1 * num2
                AnswerBox.Text = total
            ElseIf sign = "A" Then
                total = num1 + num2
                AnswerBox.Text = total
            ElseIf sign = "D" Then
                ' A zero divisor is reported before dividing, so Decimal division never sees zero
                ' here.
                If num2 = 0 Then
                    AnswerBox.Text = "Error"
                Else
                    total = num1 / num2
                    AnswerBox.Text = total
                End If
            ElseIf sign = "S" Then
                total = num1 - num2
                AnswerBox.Text = total
            End If
        Catch
            AnswerBox.Text = "Error"
        End Try
        LogoPic.Select()
    End Sub

    Sub Clear()
        num1 = (num2 = total)
        sign = ""
        ' Emptying the box means the next digit starts a fresh number.
        AnswerBox.Text = ""
        LogoPic.Select()
    End Sub

    ''' <summary>
    ''' Treats the entry as a number of rolls: 3 becomes 45.21m². The appended unit makes the result
    ''' non-numeric for any following operation.
    ''' </summary>
    Sub UnderlayIn()
        Try
            AnswerBox.Text = AnswerBox.Text * 15.07
            AnswerBox.Text &= "m²"
        Catch
            AnswerBox.Text = "Error"
        End Try
        LogoPic.Select()
    End Sub

    Sub UnderlayOut()

        Try
            ' Entry is read as Single, so non-numeric text leaves early with "Error".
            RoomArea = AnswerBox.Text
        Catch
            AnswerBox.Text = "Error"
            LogoPic.Select()
            Exit Sub
        End Try

        Try
            ' Whole rolls are rounded down, and the remainder is expressed separately. For an area
            ' of 40: 40 / 15.07 ≈ 2.65, giving 2 rolls. RoomExtra is 40 − 30.14 = 9.86, and
            ' NoOfExtra is 9.86 / 1.37 ≈ 7.197.
            NoOfRolls = Math.Floor(RoomArea / RollArea)
            RoomExtra = RoomArea - NoOfRolls * RollArea
            NoOfExtra = RoomExtra / 1.37
        Catch
            AnswerBox.Text = "Error"
            LogoPic.Select()
            Exit Sub
        End Try

        AnswerBox.Text = "Rolls: " & NoOfRolls & ", Lin Metres: "

        ' Keeps one decimal place by truncating the text. When the third character is the dot (two
        ' integer digits, such as "10.53"), four characters are taken to give "10.5". Otherwise
        ' three are taken, so "7.197…" gives "7.1".
        If (Mid(CDec(NoOfExtra).ToString, 3, 1) = ".") Then
            AnswerBox.Text = NoOfRolls & " Rolls, " & Mid(CDec(NoOfExtra).ToString, 1, 4) & " Lin Metres"
        Else
            AnswerBox.Text = NoOfRolls & " Rolls, " & Mid(CDec(NoOfExtra).ToString, 1, 3) & " Lin Metres"
        End If

        LogoPic.Select()
    End Sub

    ''' <summary>
    ''' Gives LogoPic focus at start-up so keypad input works before any button is clicked.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LogoPic.Select()
    End Sub
End Class
