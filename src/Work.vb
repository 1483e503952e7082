''' <summary>
''' Solves work = force × displacement for whichever one of the three text boxes is left blank, and
''' writes the result or an error message into lblVariable1. Each box's KeyPress handler limits
''' typing to digits, '.', '-' and control keys. Button1_Click then checks and parses the texts and
''' picks the formula from which box is empty.
''' </summary>
Public Class Work

    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim workText As String = txtWork.Text
        Dim forceText As String = txtForce.Text
        Dim displacementText As String = txtDisplacement.Text
        ' The key filter still lets through text such as "1.2.3" or "--", so every non-empty box
        ' is checked with IsNumeric before any CDbl call could throw.
        If Not {workText, forceText, displacementText}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If

        Dim workValue, forceValue, displacementValue As Double

        ' A branch runs only when exactly one box is empty. With no boxes or two or more boxes
        ' empty, no branch matches and the label keeps its old text.
        If String.IsNullOrEmpty(txtWork.Text) AndAlso txtForce.Text.Length > 0 AndAlso txtDisplacement.Text.Length > 0 Then
            ' Calculate for work
            forceValue = CDbl(forceText)
            displacementValue = CDbl(displacementText)
            ' Force 5 and displacement 2 give "Work: 10 J".
            workValue = forceValue * displacementValue
            lblVariable1.Text = $"Work: {workValue} J"

        ElseIf String.IsNullOrEmpty(txtDisplacement.Text) AndAlso txtWork.Text.Length > 0 AndAlso txtForce.Text.Length > 0 Then
            ' Calculate for displacement
            workValue = CDbl(workText)
            forceValue = CDbl(forceText)
            ' Double division does not throw: a force of 0 gives Infinity, or NaN when work is
            ' also 0, and the label shows that value.
            displacementValue = workValue / forceValue
            lblVariable1.Text = $"Displacement: {displacementValue} m"

        ElseIf String.IsNullOrEmpty(txtForce.Text) AndAlso txtWork.Text.Length > 0 AndAlso txtDisplacement.Text.Length > 0 Then
            ' Calculate for force
            workValue = CDbl(workText)
            displacementValue = CDbl(displacementText)
            forceValue = workValue / displacementValue
            lblVariable1.Text = $"Force: {forceValue} N"
        End If
    End Sub

    Private Sub Work_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtWork_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtWork.KeyPress
        ' Setting Handled to True discards the key. Control characters such as Backspace still
        ' pass, so editing keeps working.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtDisplacement_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDisplacement.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtForce_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtForce.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub
End Class
