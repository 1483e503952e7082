''' <summary>
''' Windows Forms calculator for Ohm's law: from any two of current, resistance and voltage it
''' computes the third and writes it, or an error, to lblVariable1. The key filters limit typing,
''' and the click handler checks the text again before converting.
''' </summary>
Public Class Voltage_Resistance
    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim current As String = txtCurrent.Text
        Dim resistance As String = txtResistance.Text
        Dim voltage As String = txtVoltage.Text
        ' Empty fields pass here. Any non-empty text that is not numeric stops the calculation,
        ' such as "1.2.3", which the key filter still lets through.
        If Not {current, resistance, voltage}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If

        ' A branch runs only when exactly one field is empty; otherwise the label keeps its old
        ' text. Example: V=12, R=4 gives "Current: 3 A".
        If String.IsNullOrEmpty(txtCurrent.Text) AndAlso txtResistance.Text.Length > 0 AndAlso txtVoltage.Text.Length > 0 Then
            Dim r As Double = CDbl(resistance)
            Dim v As Double = CDbl(voltage)

            ' With doubles, dividing by zero yields Infinity or NaN instead of throwing.
            Dim c As Double = v / r

            lblVariable1.Text = String.Format("Current: {0} A", c)
        ElseIf String.IsNullOrEmpty(txtVoltage.Text) AndAlso txtResistance.Text.Length > 0 AndAlso txtCurrent.Text.Length > 0 Then
            Dim r As Double = CDbl(resistance)
            Dim c As Double = CDbl(current)

            Dim v As Double = c * r

            lblVariable1.Text = String.Format("Voltage: {0} V", v)
        ElseIf String.IsNullOrEmpty(txtResistance.Text) AndAlso txtVoltage.Text.Length > 0 AndAlso txtCurrent.Text.Length > 0 Then
            Dim v As Double = CDbl(voltage)
            Dim c As Double = CDbl(current)

            Dim r As Double = v / c

            lblVariable1.Text = String.Format("Resistance: {0} Ω", r)
        End If
    End Sub

    Private Sub txtVoltage_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltage.KeyPress
        ' Setting Handled discards the key. Control characters stay allowed, so Backspace and
        ' Ctrl+V still work, and pasted text is checked only on click.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtResistance_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtResistance.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtCurrent_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCurrent.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub
End Class
