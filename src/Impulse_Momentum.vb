''' <summary>
''' Solves the impulse–momentum relation F·t = m·Δv for whichever one of four text boxes is left
''' blank. Button1_Click checks that each field is blank or numeric. It then picks the unknown by
''' finding the single empty field, computes it from the other three, and writes the result to
''' lblVariable1. The KeyPress handlers limit typing to digits, '.', '-' and control keys.
''' </summary>
Public Class Impulse_Momentum
    Private Sub Impulse_Momentum_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim time As String = txtTime.Text
        Dim force As String = txtForce.Text
        Dim mass As String = txtMass.Text
        Dim velocityChange As String = txtVelocityChange.Text
        ' Blank fields pass this check so that one can mark the unknown; text such as "1-2", which
        ' the key filter still allows, fails IsNumeric and stops here before any CDbl call.
        If Not {time, force, mass, velocityChange}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If
        Dim f As Double
        Dim t As Double
        Dim m As Double
        Dim v As Double

        ' Each branch needs one particular field empty and the other three filled, so with two or
        ' more blanks, or none, no branch runs and the label keeps its old text.
        If String.IsNullOrEmpty(txtTime.Text) AndAlso txtForce.Text.Length > 0 AndAlso txtMass.Text.Length > 0 AndAlso txtVelocityChange.Text.Length > 0 Then
            f = CDbl(force)
            m = CDbl(mass)
            v = CDbl(velocityChange)

            ' From F·t = m·Δv, e.g. m=2, Δv=3, F=6 gives t=1 s; a zero divisor yields Infinity or
            ' NaN in Double arithmetic, and that value is displayed.
            t = (m * v) / f

            lblVariable1.Text = String.Format("Time Elapsed: {0} s", t)
        ElseIf String.IsNullOrEmpty(txtMass.Text) AndAlso txtForce.Text.Length > 0 AndAlso txtTime.Text.Length > 0 AndAlso txtVelocityChange.Text.Length > 0 Then
            f = CDbl(force)
            t = CDbl(time)
            v = CDbl(velocityChange)

            ' e.g. F=10, t=2, Δv=4 gives m=5 kg.
            m = (f * t) / v

            lblVariable1.Text = String.Format("Mass: {0} kg", m)
        ElseIf String.IsNullOrEmpty(txtForce.Text) AndAlso txtMass.Text.Length > 0 AndAlso txtTime.Text.Length > 0 AndAlso txtVelocityChange.Text.Length > 0 Then
            m = CDbl(mass)
            t = CDbl(time)
            v = CDbl(velocityChange)

            ' e.g. m=2, Δv=3, t=0.5 gives F=12 N.
            f = (m * v) / t

            lblVariable1.Text = String.Format("Force: {0} N", f)
        ElseIf String.IsNullOrEmpty(txtVelocityChange.Text) AndAlso txtMass.Text.Length > 0 AndAlso txtTime.Text.Length > 0 AndAlso txtForce.Text.Length > 0 Then
            m = CDbl(mass)
            t = CDbl(time)
            f = CDbl(force)

            ' e.g. F=12, t=0.5, m=2 gives Δv=3 m/s.
            v = (f * t) / m
            lblVariable1.Text = String.Format("Velocity Change: {0} m/s", v)

        End If

    End Sub

    ''' <summary>
    ''' Setting Handled drops the keystroke, and control characters pass so Backspace and Ctrl
    ''' shortcuts keep working.
    ''' </summary>
    Private Sub txtForce_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtForce.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    ''' <summary>
    ''' Uses the same filter as txtForce, which allows '.' and '-' at any position and more than
    ''' once, so malformed text is rejected only by the IsNumeric check in Button1_Click.
    ''' </summary>
    Private Sub txtTime_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTime.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))

    End Sub

    Private Sub txtMass_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMass.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtVelocityChange_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVelocityChange.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub
End Class
