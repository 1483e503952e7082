''' <summary>
''' Solves Hooke's law, F = -k·x, for whichever of stretch, spring constant or force is left blank,
''' using the other two boxes. Key filters limit typed characters, and the button handler validates
''' the text before computing. The result is written to lblVariable1. If no box or more than one box
''' is blank, no branch matches and the label keeps its previous text.
''' </summary>
Public Class HookesLaw

    Private Sub HookesLaw_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim stretch As String = txtSpringStretchCompress.Text
        Dim constant As String = txtSpringConstant.Text
        Dim force As String = txtSpringForce.Text
        ' Blank boxes pass this check. IsNumeric still catches typed text such as "1-.-" or pasted
        ' text, which the key filters allow through.
        If Not {stretch, constant, force}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If


        ' Example: force 10 and constant 5 give 10 / -5 = -2 m.
        If String.IsNullOrEmpty(txtSpringStretchCompress.Text) And txtSpringConstant.Text.Length > 0 _
    And txtSpringForce.Text.Length > 0 Then
            Dim nConstant As Double = constant
            Dim nForce As Double = force
            Dim nStretch As Double = nForce / -nConstant

            lblVariable1.Text = $"Spring Compression/Stretch: {nStretch} m"
        ElseIf String.IsNullOrEmpty(txtSpringForce.Text) And txtSpringConstant.Text.Length > 0 _
            And txtSpringStretchCompress.Text.Length > 0 Then
            Dim nConstant As Double = constant
            Dim nStretch As Double = stretch
            ' Example: constant 5 and stretch -2 give -(5 × -2) = 10 N.
            Dim nForce As Double = -(nConstant * nStretch)

            lblVariable1.Text = $"Spring Force: {nForce} N"

        ElseIf String.IsNullOrEmpty(txtSpringConstant.Text) And txtSpringForce.Text.Length > 0 _
            And txtSpringStretchCompress.Text.Length > 0 Then
            Dim nForce As Double = force
            Dim nStretch As Double = stretch
            ' Example: force 10 and stretch -2 give -(10 / -2) = 5 N/m.
            Dim nConstant As Double = -(nForce / nStretch)

            lblVariable1.Text = $"Spring Constant: {nConstant} N/m"
        End If

    End Sub
    Private Sub txtSpringForce_KeyPress(sender As Object, e As KeyPressEventArgs) _
          Handles txtSpringForce.KeyPress
        ' Setting Handled blocks the key. Digits, '.', '-' and control keys such as Backspace get
        ' through, in any position and count.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtSpringConstant_KeyPress(sender As Object, e As KeyPressEventArgs) _
          Handles txtSpringConstant.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtSpringStretchCompress_KeyPress(sender As Object, e As KeyPressEventArgs) _
          Handles txtSpringStretchCompress.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub


End Class
