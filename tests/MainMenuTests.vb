Imports System.Reflection

' The forms share one display, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The main window, and the rules that every calculator it shows rests on.
''' </summary>
Public Class MainMenuTests
    ''' <summary>
    ''' Clicks each of the main window's buttons in turn and yields the calculator it shows.
    ''' </summary>
    Private Shared Iterator Function EachCalculator(menu As Main_Menu) As IEnumerable(Of Form)
        ' The menu must be shown for its buttons' PerformClick to take effect.
        menu.Show()
        ' Takes only the buttons placed directly on the menu, in Controls order, and counts on
        ' each of them opening a calculator.
        For Each button In menu.Controls.OfType(Of Button)()
            button.PerformClick()
            ' The iterator is lazy: the next MoveNext clicks another button, which closes this
            ' calculator, so callers must be done with it before asking for the next.
            Yield CType(menu.pnlCalculator.Controls(0), Form)
        Next
    End Function

    <Fact>
    Public Sub A_button_shows_its_calculator_alone_in_the_panel_and_it_computes()
        Using menu As New Main_Menu()
            menu.Show()
            menu.btnCharge.PerformClick()
            menu.btnVoltagePower.PerformClick()
            ' Single checks that the calculator from the first click has left the panel.
            Dim shown = Assert.IsType(Of Voltage_Power)(Assert.Single(menu.pnlCalculator.Controls.Cast(Of Control)()))
            Assert.True(shown.Visible)
            ' txtCurrent is left empty, as on a new form, so current is solved: 60 / 12 = 5.
            Assert.Equal("Current: 5 A", CalculatorTests.Calculate(shown, {shown.txtPower, shown.txtVoltage}, "60", "12"))
        End Using
    End Sub

    <Fact>
    Public Sub Calculate_leaves_the_result_as_it_was_with_no_box_empty_or_too_many_empty()
        Using menu As New Main_Menu()
            For Each calculator In EachCalculator(menu)
                Dim boxes = calculator.Controls.OfType(Of TextBox)().ToArray()
                Dim calculate = CType(calculator.Controls("Button1"), Button)
                Dim result = calculator.Controls("lblVariable1")
                ' A sentinel that any write to the label would replace.
                result.Text = "as it was"
                For Each box In boxes
                    box.Text = "1"
                Next
                calculate.PerformClick()
                Assert.True(result.Text = "as it was", calculator.Name & " with no box empty")
                ' With only the first box filled, every form has more empty boxes than it solves
                ' for: two of three, three of four, four of five.
                For Each box In boxes.Skip(1)
                    box.Text = ""
                Next
                calculate.PerformClick()
                Assert.True(result.Text = "as it was", calculator.Name & " with only one box filled")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Calculate_reports_a_filled_box_that_is_not_a_number_instead_of_throwing()
        Using menu As New Main_Menu()
            For Each calculator In EachCalculator(menu)
                Dim boxes = calculator.Controls.OfType(Of TextBox)().ToArray()
                ' The kinematic form solves for two empty boxes, the others for one: those after the bad one.
                Dim empties = If(boxes.Length = 5, 2, 1)
                Dim second = calculator.Controls("lblVariable2")
                For bad = 0 To boxes.Length - 1
                    For i = 0 To boxes.Length - 1
                        ' after is each box's cyclic distance past the bad one. With three boxes
                        ' and bad = 2, box 2 gets "-", box 0 (distance 1) is empty and box 1 gets
                        ' "1", so the count of empties is right and only the bad text can stop the
                        ' solve.
                        Dim after = (i - bad + boxes.Length) Mod boxes.Length
                        boxes(i).Text = If(after = 0, "-", If(after <= empties, "", "1"))
                    Next
                    ' A leftover second result must be cleared when input is rejected.
                    If second IsNot Nothing Then second.Text = "a stale result"
                    CType(calculator.Controls("Button1"), Button).PerformClick()
                    Assert.True(calculator.Controls("lblVariable1").Text = "Not a valid number", calculator.Name & " box " & bad)
                    Assert.True(second Is Nothing OrElse second.Text = "", calculator.Name & " keeps a stale second result")
                Next
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("a"c, True)>
    <InlineData("7"c, False)>
    <InlineData("."c, False)>
    <InlineData("-"c, False)>
    <InlineData(ControlChars.Back, False)>
    Public Sub Every_box_drops_letters_and_passes_digits_points_minus_signs_and_Backspace(key As Char, dropped As Boolean)
        ' OnKeyPress is protected, so reflection calls it to raise each box's KeyPress handlers
        ' without a real keystroke; Invoke dispatches to any override.
        Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        Using menu As New Main_Menu()
            For Each calculator In EachCalculator(menu)
                For Each box In calculator.Controls.OfType(Of TextBox)()
                    ' Fresh args for each box, so one box's Handled cannot carry into the next.
                    Dim args As New KeyPressEventArgs(key)
                    onKeyPress.Invoke(box, {args})
                    Assert.True(args.Handled = dropped, calculator.Name & "." & box.Name)
                Next
            Next
        End Using
    End Sub
End Class
