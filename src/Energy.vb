''' <summary>
''' Solves E = VQ for whichever of the three text fields is left blank and writes the result to one
''' label. Each box's KeyPress filter limits typing to digits, '.', '-' and control keys, and the
''' button handler checks every non-empty field with IsNumeric before choosing which quantity to
''' compute.
''' </summary>
Public Class Energy
    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim strEnergy As String = txtEnergy.Text
        Dim strVoltage As String = txtVoltage.Text
        Dim strCharge As String = txtCharge.Text
        ' Empty fields pass this check so that one can be the unknown. The KeyPress filters still
        ' allow text such as "-" or "1.2.3", and pasting goes around them, so this guard is what
        ' keeps CDbl from throwing.
        If Not {strEnergy, strVoltage, strCharge}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If

        ' Initialize variables
        Dim energy As Double
        Dim voltage As Double
        Dim charge As Double

        ' Only a single blank field selects a branch. With no blank field, or more than one, no
        ' branch runs and the label keeps its previous text. For example, voltage 12, charge 2 and
        ' energy blank gives "Energy: 24 J".
        If String.IsNullOrEmpty(txtEnergy.Text) AndAlso txtVoltage.Text.Length > 0 AndAlso txtCharge.Text.Length > 0 Then

            ' Energy calculation (E = VQ)
            voltage = CDbl(strVoltage)
            charge = CDbl(strCharge)
            energy = voltage * charge
            lblVariable1.Text = String.Format("Energy: {0} J", energy)

        ElseIf String.IsNullOrEmpty(txtVoltage.Text) AndAlso txtCharge.Text.Length > 0 AndAlso txtEnergy.Text.Length > 0 Then

            ' Voltage calculation (V = E/Q)
            charge = CDbl(strCharge)
            energy = CDbl(strEnergy)
            ' A charge of 0 does not throw, because Double division gives Infinity, or NaN for
            ' 0/0, and that value is shown as text.
            voltage = energy / charge
            lblVariable1.Text = String.Format("Voltage: {0} V", voltage)

        ElseIf String.IsNullOrEmpty(txtCharge.Text) AndAlso txtEnergy.Text.Length > 0 AndAlso txtVoltage.Text.Length > 0 Then

            ' Charge calculation (Q = E/V)
            energy = CDbl(strEnergy)
            voltage = CDbl(strVoltage)
            ' A voltage of 0 likewise gives Infinity or NaN rather than an exception.
            charge = energy / voltage
            lblVariable1.Text = String.Format("Charge: {0} C", charge)

        End If
    End Sub

    Private Sub Energy_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtEnergy_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEnergy.KeyPress
        ' Setting Handled to True discards the key. Control characters pass, so Backspace and
        ' Ctrl+V still work, but '.' and '-' are accepted in any position or number.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtVoltage_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVoltage.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtCharge_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCharge.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub
End Class
