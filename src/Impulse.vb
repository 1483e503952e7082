''' <summary>
''' Windows form that solves impulse = force × time for whichever of the three text boxes is left
''' blank. Button1_Click checks that every filled box holds a number, computes the empty quantity
''' from the other two and writes the result or an error to lblVariable1. The KeyPress handlers
''' filter typed characters before that. If no box, or more than one box, is empty, no branch runs
''' and the label is left unchanged.
''' </summary>
Public Class Impulse
    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim timeText, forceText, impulseText As String

        Dim time, force, impulse, result As Double

        timeText = txtTime.Text
        forceText = txtForce.Text
        impulseText = txtImpulse.Text
        ' Empty strings pass here so the unknown can stay blank, and IsNumeric rejects text the
        ' key filter still allows, such as "1-2" or pasted text.
        If Not {timeText, forceText, impulseText}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            Return
        End If

        ' Each branch requires exactly one empty box. For example, force 10 and time 2 give
        ' "Impulse: 20 N⋅s".
        If String.IsNullOrEmpty(txtImpulse.Text) AndAlso txtForce.Text.Length > 0 AndAlso txtTime.Text.Length > 0 Then
            force = CType(forceText, Double)
            time = CType(timeText, Double)

            result = force * time

            lblVariable1.Text = String.Format("Impulse: {0} N⋅s", result)
        ElseIf String.IsNullOrEmpty(txtForce.Text) AndAlso txtImpulse.Text.Length > 0 AndAlso txtTime.Text.Length > 0 Then
            impulse = CType(impulseText, Double)
            time = CType(timeText, Double)

            ' Double division does not throw: a time of 0 shows Infinity, or NaN when the impulse
            ' is also 0.
            result = impulse / time

            lblVariable1.Text = String.Format("Force: {0} N", result)
        ElseIf String.IsNullOrEmpty(txtTime.Text) AndAlso txtImpulse.Text.Length > 0 AndAlso txtForce.Text.Length > 0 Then
            impulse = CType(impulseText, Double)
            force = CType(forceText, Double)

            ' For example, impulse 20 and force 4 give "Time: 5 s".
            result = impulse / force

            lblVariable1.Text = String.Format("Time: {0} s", result)
        End If
    End Sub

    Private Sub Impulse_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Setting Handled to True drops the key, so only digits, '.', '-' and control keys pass.
    ''' </summary>
    Private Sub txtImpulse_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtImpulse.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) _
                  Or e.KeyChar = "." _
                  Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    ''' <summary>
    ''' Applies the same filter as txtImpulse_KeyPress. It does not limit how many '.' or '-'
    ''' characters are typed or where they go, so that is left to the IsNumeric check.
    ''' </summary>
    Private Sub txtForce_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtForce.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) _
                  Or e.KeyChar = "." _
                  Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub

    Private Sub txtTime_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTime.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) _
                  Or e.KeyChar = "." _
                  Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))
    End Sub
End Class
