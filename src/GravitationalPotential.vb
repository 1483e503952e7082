''' <summary>
''' Rearranges E = m × g × h to find whichever one of four quantities the user leaves blank.
''' Button1_Click first rejects the input if any filled box is not numeric. It then picks the one
''' blank box, computes it from the other three and writes the labelled result to lblVariable1. The
''' KeyPress handlers restrict typed characters in each box, but text that arrives without
''' keystrokes, such as pasted text, reaches only the numeric check.
''' </summary>
Public Class GravitationalPotential
    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim gravFieldStrengthString As String = txtGravFieldStrength.Text
        Dim heightString As String = txtHeight.Text
        Dim massString As String = txtMass.Text
        Dim potentialEnergyString As String = txtPotentialEnergy.Text
        ' Blank boxes pass this check so that the unknown can stay empty; filled text such as a
        ' lone "." or "-" is not numeric and stops here.
        If Not {gravFieldStrengthString, heightString, massString, potentialEnergyString}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If

        Dim height As Double
        Dim mass As Double
        Dim gravFieldStrength As Double
        Dim potentialEnergy As Double

        ' Each branch needs exactly one blank box and three filled ones; with none or several
        ' blank, nothing matches and the label keeps its old text.
        If String.IsNullOrEmpty(txtGravFieldStrength.Text) AndAlso txtHeight.Text.Length > 0 AndAlso txtMass.Text.Length > 0 AndAlso txtPotentialEnergy.Text.Length > 0 Then
            height = CDbl(heightString)
            mass = CDbl(massString)
            potentialEnergy = CDbl(potentialEnergyString)
            ' Example: E = 98.1, h = 10, m = 1 gives g = 98.1 / 10 = 9.81; a zero height or mass
            ' yields Infinity or NaN in Double arithmetic rather than an exception.
            gravFieldStrength = potentialEnergy / (height * mass)
            lblVariable1.Text = String.Format("Gravitational Field Strength: {0} N/kg", gravFieldStrength)
        ElseIf String.IsNullOrEmpty(txtMass.Text) AndAlso txtHeight.Text.Length > 0 AndAlso txtGravFieldStrength.Text.Length > 0 AndAlso txtPotentialEnergy.Text.Length > 0 Then
            height = CDbl(heightString)
            gravFieldStrength = CDbl(gravFieldStrengthString)
            potentialEnergy = CDbl(potentialEnergyString)
            mass = potentialEnergy / (height * gravFieldStrength)
            lblVariable1.Text = String.Format("Mass: {0} kg", mass)
        ElseIf String.IsNullOrEmpty(txtHeight.Text) AndAlso txtMass.Text.Length > 0 AndAlso txtGravFieldStrength.Text.Length > 0 AndAlso txtPotentialEnergy.Text.Length > 0 Then
            mass = CDbl(massString)
            gravFieldStrength = CDbl(gravFieldStrengthString)
            potentialEnergy = CDbl(potentialEnergyString)
            ' Example: E = 98.1, m = 2, g = 9.81 gives h = 98.1 / 19.62 = 5.
            height = potentialEnergy / (mass * gravFieldStrength)
            lblVariable1.Text = String.Format("Height: {0} m", height)
        ElseIf String.IsNullOrEmpty(txtPotentialEnergy.Text) AndAlso txtMass.Text.Length > 0 AndAlso txtGravFieldStrength.Text.Length > 0 AndAlso txtHeight.Text.Length > 0 Then
            mass = CDbl(massString)
            gravFieldStrength = CDbl(gravFieldStrengthString)
            height = CDbl(heightString)
            ' Example: m = 2, g = 9.81, h = 5 gives 98.1 J.
            potentialEnergy = mass * gravFieldStrength * height
            lblVariable1.Text = String.Format("Gravitational Potential Energy: {0} J", potentialEnergy)
        End If
    End Sub

    Private Sub GravitationalPotential_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Setting Handled to True discards the keystroke, so only typed digits, points, minus signs and
    ''' control keys such as Backspace reach the box. The three handlers below apply the same rule.
    ''' </summary>
    Private Sub txtPotentialEnergy_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPotentialEnergy.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtMass_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMass.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtGravFieldStrength_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtGravFieldStrength.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtHeight_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtHeight.KeyPress
        ' A minus sign or point is accepted at any position, so a misplaced one is caught only by
        ' the numeric check in Button1_Click.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub
End Class
