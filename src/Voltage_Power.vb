Public Class Voltage_Power
    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Acts only when exactly one box is empty and the other two are filled; otherwise nothing
    ''' changes and the label keeps its last result.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim currentText As String = txtCurrent.Text
        Dim powerText As String = txtPower.Text
        Dim voltageText As String = txtVoltage.Text
        ' An empty box passes this check, so the branches below decide which box is missing. Text
        ' such as '1.2.3' gets through the key filter but fails here and shows the message.
        If Not {currentText, powerText, voltageText}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If

        Dim current As Double
        Dim power As Double
        Dim voltage As Double

        ' Each branch needs two filled boxes, so at most one can match. With two or three boxes
        ' empty, none matches.
        If String.IsNullOrEmpty(txtCurrent.Text) AndAlso txtPower.Text.Length > 0 AndAlso txtVoltage.Text.Length > 0 Then
            power = CDbl(powerText)
            voltage = CDbl(voltageText)

            ' Double division: a zero voltage shows Infinity or NaN rather than failing. E.g. 60 W
            ' / 12 V = 5 A.
            current = power / voltage

            lblVariable1.Text = $"Current: {current} A"

        ElseIf String.IsNullOrEmpty(txtVoltage.Text) AndAlso txtPower.Text.Length > 0 AndAlso txtCurrent.Text.Length > 0 Then

            power = CDbl(powerText)
            current = CDbl(currentText)

            ' As with current, a zero current gives Infinity or NaN; e.g. 60 W / 5 A = 12 V.
            voltage = power / current

            lblVariable1.Text = $"Voltage: {voltage} V"

        ElseIf String.IsNullOrEmpty(txtPower.Text) AndAlso txtVoltage.Text.Length > 0 AndAlso txtCurrent.Text.Length > 0 Then
            voltage = CDbl(voltageText)
            current = CDbl(currentText)

            ' E.g. 12 V × 5 A = 60 W.
            power = voltage * current

            lblVariable1.Text = $"Power: {power} W"
        End If
    End Sub


    Private Sub Voltage_Power_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtVoltage_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltage.KeyPress
        ' Char.IsControl keeps Backspace working; pasted text is not filtered.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtPower_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPower.KeyPress
        ' Same filter as the voltage box, so all three inputs accept the same characters.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtCurrent_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCurrent.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub
End Class
