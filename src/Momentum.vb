''' <summary>
''' Solves p = m × v for whichever of the momentum, mass and velocity boxes is left empty, and
''' writes the result to lblVariable1. The key-press handlers limit what can be typed. The button
''' handler then checks the full text before converting it with CDbl.
''' </summary>
Public Class Momentum

    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim momentumValue As String = txtMomentum.Text
        Dim massValue As String = txtMass.Text
        Dim velocityValue As String = txtVelocity.Text
        ' Empty boxes pass this check, so only filled boxes must be numeric; "1.2.3" can be typed
        ' but fails here.
        If Not {momentumValue, massValue, velocityValue}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If
        ' A branch runs only when exactly one box is empty. If none or two are empty, no branch
        ' matches and the label keeps its old text.
        If (String.IsNullOrEmpty(txtMomentum.Text)) AndAlso txtMass.Text.Length > 0 AndAlso txtVelocity.Text.Length > 0 Then

            Dim mass As Double = CDbl(massValue)
            Dim velocity As Double = CDbl(velocityValue)

            ' Mass 2 and velocity 3 show "Momentum: 6 kg⋅m/s".
            Dim momentum As Double = mass * velocity
            lblVariable1.Text = $"Momentum: {momentum} kg⋅m/s"

        ElseIf (String.IsNullOrEmpty(txtVelocity.Text)) AndAlso txtMomentum.Text.Length > 0 AndAlso txtMass.Text.Length > 0 Then

            Dim momentum As Double = CDbl(momentumValue)
            Dim mass As Double = CDbl(massValue)

            ' Double division does not throw. Momentum 10 with mass 0 shows Infinity, and 0 / 0
            ' shows NaN.
            Dim velocity As Double = momentum / mass
            lblVariable1.Text = $"Velocity: {velocity} m/s"

        ElseIf (String.IsNullOrEmpty(txtMass.Text)) AndAlso txtMomentum.Text.Length > 0 AndAlso txtVelocity.Text.Length > 0 Then

            Dim momentum As Double = CDbl(momentumValue)
            Dim velocity As Double = CDbl(velocityValue)

            Dim massCalculated As Double = momentum / velocity
            lblVariable1.Text = $"Mass: {massCalculated} kg"

        End If

    End Sub

    Private Sub Momentum_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtMomentum_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMomentum.KeyPress
        ' Setting Handled drops the key. Control keys stay allowed so Backspace works. Pasted text
        ' is checked only by the button handler.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtMass_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMass.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtVelocity_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVelocity.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

End Class
