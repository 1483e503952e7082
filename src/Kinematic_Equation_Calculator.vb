''' <summary>
''' A form that solves constant-acceleration motion problems over five quantities: displacement,
''' initial velocity, final velocity, acceleration and time. The user fills exactly three text boxes
''' and leaves two blank. Button1_Click first checks that every non-blank box is numeric. It then
''' picks the one branch whose blank pair matches and fills lblVariable1 and lblVariable2 with the
''' two missing values. The KeyPress handlers restrict typing to digits, ".", "-" and control keys,
''' and the many empty Click and Load handlers run no code.
''' </summary>
Public Class Kinematic_Equation_Calculator

    Private Sub lblDisplacement_Click(sender As Object, e As EventArgs) Handles lblDisplacement.Click

    End Sub

    Private Sub lblInitialVelocity_Click(sender As Object, e As EventArgs) Handles lblInitialVelocity.Click

    End Sub

    Private Sub lblFinalVelocity_Click(sender As Object, e As EventArgs) Handles lblFinalVelocity.Click

    End Sub

    ''' <summary>
    ''' This and the four other Me.Load handlers have empty bodies, so loading the form runs no code
    ''' from this class.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub lblTime_Click(sender As Object, e As EventArgs) Handles lblTime.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Each text box is read once into a string here, but the branch tests below read the same
        ' Text properties again, which hold the same values during this handler.
        Dim displacementStr = txtDisplacement.Text
        Dim InitialVelocityStr = txtInitialVelocity.Text
        Dim FinalVelocityStr = txtFinalVelocity.Text
        Dim accelerationStr = txtAcceleration.Text
        Dim timeStr = txtTime.Text
        ' Blank boxes pass this test and are told apart later. Text the key filter allows but
        ' IsNumeric rejects, such as "-" alone or "1.2.3", stops the handler here with an error
        ' message and a cleared second label.
        If Not {displacementStr, InitialVelocityStr, FinalVelocityStr, accelerationStr, timeStr}.All(Function(s) s.Length = 0 OrElse IsNumeric(s)) Then
            lblVariable1.Text = "Not a valid number"
            lblVariable2.Text = ""
            Return
        End If

        ' All five start at 0, and each branch assigns the three it reads and the two it computes.
        Dim displacement As Double, initialVelocity As Double, finalVelocity As Double, acceleration As Double, time As Double

        ' 1st Combination: Final Velocity & Displacement
        If String.IsNullOrEmpty(txtDisplacement.Text) AndAlso
       String.IsNullOrEmpty(txtFinalVelocity.Text) AndAlso
       txtInitialVelocity.Text.Length > 0 AndAlso
       txtAcceleration.Text.Length > 0 AndAlso
       txtTime.Text.Length > 0 Then

            ' Each branch requires its two named boxes to be blank and the other three filled, so
            ' at most one branch matches. The ten branches cover every possible pair of blanks.
            ' With any other count of blanks no branch runs and both labels keep their earlier
            ' text.
            initialVelocity = CDbl(InitialVelocityStr)
            acceleration = CDbl(accelerationStr)
            time = CDbl(timeStr)

            ' Calculate Final Velocity and Displacement
            finalVelocity = initialVelocity + (acceleration * time)
            ' Displacement is the average of the two velocities times time. Example: u=2, a=3, t=4
            ' gives v=2+12=14, then s=0.5*(14+2)*4=32.
            displacement = 0.5 * (finalVelocity + initialVelocity) * time

            ' Values are shown with Double's default formatting, so long decimals are not rounded.
            lblVariable1.Text = $"Final Velocity: {finalVelocity} m/s"
            lblVariable2.Text = $"Displacement: {displacement} m"

            ' 2nd Combination: Initial Velocity & Displacement
        ElseIf String.IsNullOrEmpty(txtDisplacement.Text) AndAlso
               String.IsNullOrEmpty(txtInitialVelocity.Text) AndAlso
               txtFinalVelocity.Text.Length > 0 AndAlso
               txtAcceleration.Text.Length > 0 AndAlso
               txtTime.Text.Length > 0 Then

            finalVelocity = CDbl(FinalVelocityStr)
            acceleration = CDbl(accelerationStr)
            time = CDbl(timeStr)

            ' This is v=u+at solved for u. Example: v=14, a=3, t=4 gives u=14-12=2, and then s=32
            ' as in the first branch.
            initialVelocity = finalVelocity - (acceleration * time)
            displacement = 0.5 * (finalVelocity + initialVelocity) * time

            lblVariable1.Text = $"Initial Velocity: {initialVelocity} m/s"
            lblVariable2.Text = $"Displacement: {displacement} m"

            ' 3rd Combination: Time & Final Velocity
        ElseIf String.IsNullOrEmpty(txtTime.Text) AndAlso
                String.IsNullOrEmpty(txtFinalVelocity.Text) AndAlso
                txtInitialVelocity.Text.Length > 0 AndAlso
                txtAcceleration.Text.Length > 0 AndAlso
                txtDisplacement.Text.Length > 0 Then

            displacement = CDbl(displacementStr)
            initialVelocity = CDbl(InitialVelocityStr)
            acceleration = CDbl(accelerationStr)

            ' Uses v²=u²+2as and always takes the non-negative root, even when the motion would
            ' end with a negative velocity. Example: u=2, a=3, s=32 gives sqrt(4+192)=14. A
            ' negative radicand makes Math.Sqrt return NaN, which is then displayed.
            finalVelocity = Math.Sqrt((initialVelocity ^ 2) + (2 * (acceleration * displacement)))

            ' Example: (14-2)/3=4. When acceleration is 0, Double division does not throw; it
            ' yields Infinity, or NaN if the velocities are equal.
            time = (finalVelocity - initialVelocity) / acceleration

            lblVariable1.Text = $"Time: {time} s"
            lblVariable2.Text = $"Final Velocity: {finalVelocity} m/s"

            ' 4th Combination: Displacement & Acceleration
        ElseIf String.IsNullOrEmpty(txtDisplacement.Text) AndAlso
               String.IsNullOrEmpty(txtAcceleration.Text) AndAlso
               txtInitialVelocity.Text.Length > 0 AndAlso
               txtFinalVelocity.Text.Length > 0 AndAlso
               txtTime.Text.Length > 0 Then

            initialVelocity = CDbl(InitialVelocityStr)
            finalVelocity = CDbl(FinalVelocityStr)
            time = CDbl(timeStr)

            ' Displacement is computed first because the acceleration formula on the next line
            ' needs it.
            displacement = 0.5 * (finalVelocity + initialVelocity) * time

            ' This is s=ut+½at² solved for a. Example: u=2, v=14, t=4 gives s=32, then
            ' a=2*(32-8)/16=3. A time of 0 gives 0/0, which is NaN.
            acceleration = 2 * ((displacement - (initialVelocity * time)) / (time ^ 2))

            lblVariable1.Text = $"Displacement: {displacement} m"
            lblVariable2.Text = $"Acceleration: {acceleration} m/s²"

            ' 5th Combination: Initial Velocity & Final Velocity
        ElseIf String.IsNullOrEmpty(txtInitialVelocity.Text) AndAlso
              String.IsNullOrEmpty(txtFinalVelocity.Text) AndAlso
              txtDisplacement.Text.Length > 0 AndAlso
              txtAcceleration.Text.Length > 0 AndAlso
              txtTime.Text.Length > 0 Then

            ' Example: s=32, a=3, t=4 gives u=(32-0.5*3*16)/4=(32-24)/4=2, then v=2+12=14.
            displacement = CDbl(displacementStr)
            acceleration = CDbl(accelerationStr)
            time = CDbl(timeStr)

            ' Initial Velocity Equation
            initialVelocity = (displacement - (0.5 * (acceleration * time ^ 2))) / time

            ' Final Velocity 
            finalVelocity = initialVelocity + (acceleration * time)

            lblVariable1.Text = $"Initial Velocity: {initialVelocity} m/s"
            lblVariable2.Text = $"Final Velocity: {finalVelocity} m/s"

            ' 6th Combination: Acceleration & Final Velocity
        ElseIf String.IsNullOrEmpty(txtAcceleration.Text) AndAlso
         String.IsNullOrEmpty(txtFinalVelocity.Text) AndAlso
         txtInitialVelocity.Text.Length > 0 AndAlso
         txtDisplacement.Text.Length > 0 AndAlso
         txtTime.Text.Length > 0 Then

            ' Example: s=32, u=2, t=4 gives a=2*(32-8)/16=3, then v=2+3*4=14.
            displacement = CDbl(displacementStr)
            initialVelocity = CDbl(InitialVelocityStr)
            time = CDbl(timeStr)

            ' Acceleration Equation
            acceleration = 2 * ((displacement - (initialVelocity * time)) / (time ^ 2))


            finalVelocity = initialVelocity + (acceleration * time)

            lblVariable1.Text = $"Acceleration: {acceleration} m/s²"
            lblVariable2.Text = $"Final Velocity: {finalVelocity} m/s"

            ' 7th Combination: Time & Acceleration Values
        ElseIf String.IsNullOrEmpty(txtTime.Text) AndAlso
         String.IsNullOrEmpty(txtAcceleration.Text) AndAlso
         txtInitialVelocity.Text.Length > 0 AndAlso
         txtFinalVelocity.Text.Length > 0 AndAlso
         txtDisplacement.Text.Length > 0 Then

            ' Time comes from s=½(u+v)t and is then fed into the same acceleration formula used in
            ' the other branches. Example: s=32, u=2, v=14 gives t=64/16=4 and a=3. If u+v is 0
            ' the division yields Infinity or NaN.
            displacement = CDbl(displacementStr)
            initialVelocity = CDbl(InitialVelocityStr)
            finalVelocity = CDbl(FinalVelocityStr)

            ' 2 * displacement / (final velo + initial velo)
            time = (2 * displacement) / (finalVelocity + initialVelocity)

            ' 2 * ((displacement - (initial velo * time)) / (time^2))
            acceleration = 2 * ((displacement - (initialVelocity * time)) / (time ^ 2))

            lblVariable1.Text = $"Time: {time} s"
            lblVariable2.Text = $"Acceleration: {acceleration} m/s²"

            ' 8th Combination: Initial Velocity & Acceleration 
        ElseIf String.IsNullOrEmpty(txtInitialVelocity.Text) AndAlso
         String.IsNullOrEmpty(txtAcceleration.Text) AndAlso
         txtDisplacement.Text.Length > 0 AndAlso
         txtFinalVelocity.Text.Length > 0 AndAlso
         txtTime.Text.Length > 0 Then

            ' This is s=½(u+v)t solved for u. Example: s=32, v=14, t=4 gives u=64/4-14=2, then
            ' a=2*(32-8)/16=3.
            displacement = CDbl(displacementStr)
            finalVelocity = CDbl(FinalVelocityStr)
            time = CDbl(timeStr)

            ' Initial Velocity Equation: ( (2 * displacement) / time ) - final velo 
            initialVelocity = ((2 * displacement) / time) - finalVelocity

            ' Acceleration Equation: 2 * ((displacement - (initial velo * time)) / (time^2))
            acceleration = 2 * ((displacement - (initialVelocity * time)) / (time ^ 2))

            lblVariable1.Text = $"Initial Velocity: {initialVelocity} m/s"
            lblVariable2.Text = $"Acceleration: {acceleration} m/s²"

            ' 9th Combination: Initial Velocity & Time
        ElseIf String.IsNullOrEmpty(txtInitialVelocity.Text) AndAlso
       String.IsNullOrEmpty(txtTime.Text) AndAlso
       txtDisplacement.Text.Length > 0 AndAlso
       txtAcceleration.Text.Length > 0 AndAlso
       txtFinalVelocity.Text.Length > 0 Then

            ' Like the third branch, the square root keeps only the non-negative initial velocity.
            ' Example: s=32, v=14, a=3 gives u=sqrt(196-192)=2, then t=(14-2)/3=4. If 2as exceeds
            ' v², the result is NaN.
            displacement = CDbl(displacementStr)
            finalVelocity = CDbl(FinalVelocityStr)
            acceleration = CDbl(accelerationStr)

            ' Initial Velocity Equation: Sqrt((final velo^2) - (2(acceleration * displacement)))
            initialVelocity = Math.Sqrt((finalVelocity ^ 2) - (2 * (acceleration * displacement)))

            ' Time Equation: (final velo - initial velo )/ acceleration
            time = (finalVelocity - initialVelocity) / acceleration

            lblVariable1.Text = $"Initial Velocity: {initialVelocity} m/s"
            lblVariable2.Text = $"Time: {time} s"

            ' 10th Combination: Displacement & Time
        ElseIf String.IsNullOrEmpty(txtDisplacement.Text) AndAlso
        String.IsNullOrEmpty(txtTime.Text) AndAlso
        txtInitialVelocity.Text.Length > 0 AndAlso
        txtAcceleration.Text.Length > 0 AndAlso
        txtFinalVelocity.Text.Length > 0 Then

            ' Example: u=2, v=14, a=3 gives t=4, then s=0.5*16*4=32. An acceleration of 0 makes
            ' both results Infinity or NaN.
            initialVelocity = CDbl(InitialVelocityStr)
            finalVelocity = CDbl(FinalVelocityStr)
            acceleration = CDbl(accelerationStr)

            ' Time Equation: (final velo - initial velo )/ acceleration
            time = (finalVelocity - initialVelocity) / acceleration

            ' Displacement Equation: 0.5 * (final velo + initial velo) * time
            displacement = 0.5 * (finalVelocity + initialVelocity) * time

            lblVariable1.Text = $"Displacement: {displacement} m"
            lblVariable2.Text = $"Time: {time} s"

        End If
    End Sub

    Private Sub Form1_Load_1(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub lblTitle_Click(sender As Object, e As EventArgs) Handles lblTitle.Click

    End Sub

    Private Sub lblAcceleration_Click(sender As Object, e As EventArgs) Handles lblAcceleration.Click

    End Sub

    Private Sub Form1_Load_2(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Kinematic_Equation_Calculator_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Kinematic_Equation_Calculator_Load_1(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub txtDisplacement_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDisplacement.KeyPress
        ' Setting Handled drops the key. Control characters pass so Backspace and clipboard
        ' shortcuts still work. Each key is checked alone, so the count and position of "." and
        ' "-" are not limited, and pasted text is not filtered.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))

    End Sub

    ''' <summary>
    ''' Uses the same key filter as the displacement box. Text it lets through is still checked by
    ''' IsNumeric in Button1_Click before any conversion.
    ''' </summary>
    Private Sub txtInitialVelocity_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtInitialVelocity.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))

    End Sub

    Private Sub txtFinalVelocity_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFinalVelocity.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))

    End Sub

    Private Sub txtAcceleration_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAcceleration.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))

    End Sub

    ''' <summary>
    ''' Because "-" is allowed, a negative or zero time can be typed. The formulas use it as given,
    ''' and zero time gives NaN or Infinity in branches that divide by it.
    ''' </summary>
    Private Sub txtTime_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTime.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or Char.IsControl(e.KeyChar))

    End Sub


End Class
