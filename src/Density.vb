''' <summary>
''' Solves mass = density × volume for whichever one of the three text boxes is left blank. A click
''' on Button1 reads all three boxes and stops if any filled box is not numeric. It then finds the
''' single blank box, computes that value from the other two, and writes it to lblVariable1. The
''' three KeyPress handlers limit typing in those boxes to digits, '.', '-' and control keys.
''' </summary>
Public Class Density
    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim vol As String
        Dim ms As String
        Dim den As String
        Dim densityResult As Double
        Dim massResult As Double
        Dim volumeResult As Double
        vol = txtVolume.Text
        ms = txtMass.Text
        den = txtDensity.Text
        ' A blank box passes this check, but a filled box that IsNumeric rejects, such as "1.2.3",
        ' ends the click before any conversion runs.
        If Not {vol, ms, den}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If
        ' Each branch needs exactly one blank box, so with none or two or more blank, no branch
        ' runs and the label keeps its previous text.
        If String.IsNullOrEmpty(txtDensity.Text) AndAlso txtMass.Text.Length > 0 AndAlso txtVolume.Text.Length > 0 Then
            ' Each filled field converts to Double under the current culture.
            volumeResult = CType(vol, Double)
            massResult = CType(ms, Double)
            ' For example, mass 10 and volume 2 give density 5.
            densityResult = massResult / volumeResult
            lblVariable1.Text = String.Format("Density: {0} kg/m³", densityResult)
        ElseIf String.IsNullOrEmpty(txtMass.Text) AndAlso txtDensity.Text.Length > 0 AndAlso txtVolume.Text.Length > 0 Then
            densityResult = CType(den, Double)
            volumeResult = CType(vol, Double)
            massResult = densityResult * volumeResult
            lblVariable1.Text = String.Format("Mass: {0} kg", massResult)
        ElseIf String.IsNullOrEmpty(txtVolume.Text) AndAlso txtDensity.Text.Length > 0 AndAlso txtMass.Text.Length > 0 Then
            densityResult = CType(den, Double)
            massResult = CType(ms, Double)
            ' For example, mass 10 and density 5 give volume 2.
            volumeResult = massResult / densityResult
            lblVariable1.Text = String.Format("Volume: {0} m³", volumeResult)
        End If
    End Sub

    Private Sub txtVolume_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtVolume.KeyPress
        ' Setting Handled to True discards the key. '.' and '-' may still repeat, which is why
        ' Button1 checks IsNumeric again.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtMass_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMass.KeyPress
        ' Same filter as the volume box.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtDensity_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDensity.KeyPress
        ' Same filter as the volume box.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub lblVariable1_Click(sender As Object, e As EventArgs) Handles lblVariable1.Click

    End Sub

    Private Sub Density_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
