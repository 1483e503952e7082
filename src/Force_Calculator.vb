''' <summary>
''' A form that solves F = m·a for the missing one of force, mass and acceleration when the button
''' is clicked. The result, or an error, goes into one label. The three KeyPress handlers drop most
''' non-numeric keystrokes as they are typed. The click handler then checks the whole text of each
''' box again before converting it.
''' </summary>
Public Class Force_Calculator
    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Solves F = m·a for whichever single box is empty, e.g. mass 2 and acceleration 3 give 6. If
    ''' no box or more than one box is empty, the result label stays unchanged.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim force As String = txtForce.Text
        Dim mass As String = txtMass.Text
        Dim accel As String = txtAcceleration.Text
        ' An empty box passes this check through its length test. Text such as "1.2.3" gets past
        ' the key filters but fails IsNumeric and is caught here.
        If Not {force, mass, accel}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            ' Returning before any branch runs keeps the implicit String-to-Double conversions
            ' below from meeting text they cannot convert.
            lblVariable1.Text = "Not a valid number"
            Return
        End If

        Dim forceValue, massValue, accelerationValue As Double

        ' A box holding only spaces counts as filled.
        If String.IsNullOrEmpty(txtForce.Text) AndAlso txtMass.Text.Length > 0 AndAlso txtAcceleration.Text.Length > 0 Then
            ' Text converts to Double by the current culture.
            accelerationValue = accel
            massValue = mass

            forceValue = massValue * accelerationValue

            lblVariable1.Text = String.Format("Force: {0} N", forceValue)
        ElseIf String.IsNullOrEmpty(txtMass.Text) AndAlso txtForce.Text.Length > 0 AndAlso txtAcceleration.Text.Length > 0 Then
            forceValue = force
            accelerationValue = accel

            ' Double division by zero gives Infinity or NaN rather than an exception.
            massValue = forceValue / accelerationValue

            lblVariable1.Text = String.Format("Mass: {0} kg", massValue)
        ElseIf String.IsNullOrEmpty(txtAcceleration.Text) AndAlso txtForce.Text.Length > 0 AndAlso txtMass.Text.Length > 0 Then
            forceValue = force
            massValue = mass

            ' For example, force 10 and mass 4 give 2.5.
            accelerationValue = forceValue / massValue

            lblVariable1.Text = String.Format("Acceleration: {0} m/s²", accelerationValue)

        End If

    End Sub

    Private Sub Force_Calculator_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtForce_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtForce.KeyPress
        ' Setting Handled to True discards the key. Control characters such as Backspace still
        ' pass, so editing works. Pasted text is not filtered here.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtMass_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMass.KeyPress
        ' This is the same filter as the force box uses.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))

    End Sub

    Private Sub txtAcceleration_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAcceleration.KeyPress
        ' This is the same filter as the force box uses.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))

    End Sub

    Private Sub txtForce_TextChanged(sender As Object, e As EventArgs) Handles txtForce.TextChanged

    End Sub

    Private Sub txtMass_TextChanged(sender As Object, e As EventArgs) Handles txtMass.TextChanged

    End Sub

    Private Sub txtAcceleration_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
