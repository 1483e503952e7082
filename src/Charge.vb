''' <summary>
''' Solves Q = I × t for whichever of charge, current or time the user leaves blank, writing the
''' result or an error message into lblVariable1 when Button1 is clicked. Each box's KeyPress
''' handler limits typing to number-like characters. The click handler then rechecks every box with
''' IsNumeric before converting, since the key filter alone does not guarantee a parsable number.
''' The three branch tests exclude one another, so their order does not matter.
''' </summary>
Public Class Charge


    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Works only when exactly one box is empty; otherwise the label keeps its old text.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim current As String = txtCurrent.Text()
        Dim time As String = txtTime.Text()
        Dim charge As String = txtCharge.Text()
        ' Empty boxes pass this check so the branches below can decide which value to solve for.
        ' Text such as 1.2.3 gets past the key filter but fails IsNumeric here.
        If Not {current, time, charge}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If


        If String.IsNullOrEmpty(txtCharge.Text) AndAlso txtCurrent.Text.Length > 0 AndAlso txtTime.Text.Length > 0 Then
            ' These assignments convert the strings to Double implicitly, and the IsNumeric check
            ' above guards them from throwing.
            Dim t As Double = time
            Dim i As Double = current
            Dim Charge1 As Double
            ' For example, 2 A for 3 s gives 6 C.
            Charge1 = (i * t)
            lblVariable1.Text = String.Format("Charge: {0} C", Charge1)
        ElseIf String.IsNullOrEmpty(txtTime.Text) AndAlso txtCharge.Text.Length > 0 AndAlso txtCurrent.Text.Length > 0 Then
            ' For example, 6 C at 2 A gives 3 s.
            Dim Charge1 As Double = charge
            Dim i As Double = current
            Dim t As Double
            ' Dividing by zero yields Infinity or NaN, shown as is.
            t = (Charge1 / i)
            lblVariable1.Text = String.Format("Time: {0} s", t)
        ElseIf String.IsNullOrEmpty(txtCurrent.Text) AndAlso txtTime.Text.Length > 0 AndAlso txtCharge.Text.Length > 0 Then
            Dim Charge1 As Double = charge
            Dim t As Double = time
            Dim i As Double
            ' For example, 6 C over 3 s gives 2 A; a time of 0 likewise gives Infinity or NaN.
            i = (Charge1 / t)
            lblVariable1.Text = String.Format("Current: {0} A", i)
        End If
    End Sub

    Private Sub Charge_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtCharge_KeyPress(sender As Object, e As Windows.Forms.KeyPressEventArgs) Handles txtCharge.KeyPress
        ' Suppresses any character that is not a digit, '.', '-' or a control character such as
        ' Backspace, so letters never appear in the box.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtTime_KeyPress(sender As Object, e As Windows.Forms.KeyPressEventArgs) Handles txtTime.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtCurrent_KeyPress(sender As Object, e As Windows.Forms.KeyPressEventArgs) Handles txtCurrent.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub
End Class
