''' <summary>
''' Solves the ideal gas law PV = nRT for whichever one of four inputs (moles, volume, pressure,
''' temperature) is left blank, and writes the answer to lblVariable1. Button1_Click checks the
''' inputs, picks the formula by which text box is empty, and formats the result with SI units. The
''' KeyPress handlers limit typing in the four boxes to characters that can form a number.
''' </summary>
Public Class IdealGasLaw
    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Code for Ideal Gas Law calculator
        'Get user inputs
        Dim moles As String = txtMoles.Text
        Dim volume As String = txtVolume.Text
        Dim pressure As String = txtPressure.Text
        Dim temp As String = txtTemperature.Text
        ' An empty box passes this check because it marks the unknown to solve for, so only boxes
        ' that contain non-numeric text stop the calculation.
        If Not {moles, volume, pressure, temp}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If

        ' R is assigned only inside a branch. A branch runs only when exactly one box is empty, so
        ' with no blanks or with two or more blanks, nothing is computed and the label keeps its
        ' old text.
        Dim pressureNum, volumeNum, moleNum, tempNum, R As Double

        'Calculations to output
        If String.IsNullOrEmpty(txtMoles.Text) AndAlso txtVolume.Text.Length > 0 AndAlso txtPressure.Text.Length > 0 AndAlso txtTemperature.Text.Length > 0 Then
            'if moles content is empty, do pressure*volume/R*temp = moles
            volumeNum = CDbl(volume)
            pressureNum = CDbl(pressure)
            tempNum = CDbl(temp)
            R = 8.3143 'ideal gas constant
            ' For example, P = 101325, V = 0.0224 and T = 273.15 give 2269.68 / 2271.05, about
            ' 0.9994 mol.
            moleNum = pressureNum * volumeNum / (R * tempNum)
            lblVariable1.Text = $"Moles of Element: {moleNum} mol"
        ElseIf String.IsNullOrEmpty(txtPressure.Text) AndAlso txtVolume.Text.Length > 0 AndAlso txtMoles.Text.Length > 0 AndAlso txtTemperature.Text.Length > 0 Then
            'if pressure is empty, do moles*R*temp/volume = pressure
            volumeNum = CDbl(volume)
            moleNum = CDbl(moles)
            tempNum = CDbl(temp)
            R = 8.3143
            ' With Double division, a zero divisor does not throw. It yields Infinity, or NaN if
            ' the numerator is also zero, and that text is shown in the label.
            pressureNum = moleNum * R * tempNum / volumeNum
            lblVariable1.Text = $"Pressure: {pressureNum} Pa"
        ElseIf String.IsNullOrEmpty(txtVolume.Text) AndAlso txtPressure.Text.Length > 0 AndAlso txtMoles.Text.Length > 0 AndAlso txtTemperature.Text.Length > 0 Then
            'if volume is empty, do moles*R*temp/pressure = volume
            pressureNum = CDbl(pressure)
            moleNum = CDbl(moles)
            tempNum = CDbl(temp)
            R = 8.3143
            volumeNum = moleNum * R * tempNum / pressureNum
            lblVariable1.Text = $"Volume: {volumeNum} m³"
        ElseIf String.IsNullOrEmpty(txtTemperature.Text) AndAlso txtPressure.Text.Length > 0 AndAlso txtMoles.Text.Length > 0 AndAlso txtVolume.Text.Length > 0 Then
            'if temperature is empty, do pressure*volume/moles*R = temp
            pressureNum = CDbl(pressure)
            moleNum = CDbl(moles)
            volumeNum = CDbl(volume)
            R = 8.3143
            ' The parentheses make both moles and R divide the product, so the formula is P·V /
            ' (n·R), not P·V / n · R.
            tempNum = pressureNum * volumeNum / (moleNum * R)
            lblVariable1.Text = $"Temperature: {tempNum} K"
        End If

    End Sub

    Private Sub IdealGasLaw_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Only keystrokes are filtered, so pasted text or a misplaced "-" or second "." still reaches
    ''' Button1_Click, which shows "Not a valid number" for it.
    ''' </summary>
    Private Sub txtPressure_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPressure.KeyPress
        ' Setting Handled to True drops the keystroke. Digits, '.', '-' and control keys such as
        ' Backspace still reach the box.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtVolume_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVolume.KeyPress
        ' Uses the same keystroke filter as txtPressure.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtMoles_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMoles.KeyPress
        ' Uses the same keystroke filter as txtPressure.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtTemperature_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTemperature.KeyPress
        ' Uses the same keystroke filter as txtPressure.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub
End Class
