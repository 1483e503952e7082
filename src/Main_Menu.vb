''' <summary>
''' Main window that hosts one calculator form at a time inside pnlCalculator. Every button handler
''' builds a new calculator and hands it to ShowCalculator. ShowCalculator closes the one shown
''' before, remembers the new one in currentCalculator and embeds it as a child that fills the
''' panel. Since each click makes a fresh instance, values typed into a calculator are lost when any
''' button is clicked again, including its own.
''' </summary>
Public Class Main_Menu
    ''' <summary>
    ''' The calculator now embedded in the panel; Nothing until the first button is clicked.
    ''' </summary>
    Private currentCalculator As Form

    ''' <summary>
    ''' Closes the calculator now in the panel, if any, and shows the chosen one in its place.
    ''' </summary>
    Private Sub ShowCalculator(calculator As Form)
        ' Closing a modeless form disposes it, which also takes it out of the panel's Controls, so
        ' the panel holds a single calculator.
        If currentCalculator IsNot Nothing Then currentCalculator.Close()
        currentCalculator = calculator
        ' A form must stop being top-level before it can be added to another control's Controls,
        ' or the add throws.
        calculator.TopLevel = False
        calculator.Dock = DockStyle.Fill
        pnlCalculator.Controls.Add(calculator)
        ' An embedded form stays hidden until it is shown.
        calculator.Show()
    End Sub

    Private Sub btnCharge_Click(sender As Object, e As EventArgs) Handles btnCharge.Click
        ShowCalculator(New Charge())
    End Sub

    Private Sub btnDensity_Click(sender As Object, e As EventArgs) Handles btnDensity.Click
        ShowCalculator(New Density())
    End Sub

    Private Sub btnEnergy_Click(sender As Object, e As EventArgs) Handles btnEnergy.Click
        ShowCalculator(New Energy())
    End Sub

    Private Sub btnForce_Click(sender As Object, e As EventArgs) Handles btnForce.Click
        ShowCalculator(New Force_Calculator())
    End Sub

    Private Sub btnGravitationalPotential_Click(sender As Object, e As EventArgs) Handles btnGravitationalPotential.Click
        ShowCalculator(New GravitationalPotential())
    End Sub

    Private Sub btnHookesLaw_Click(sender As Object, e As EventArgs) Handles btnHookesLaw.Click
        ShowCalculator(New HookesLaw())
    End Sub

    Private Sub btnIdealGasLaw_Click(sender As Object, e As EventArgs) Handles btnIdealGasLaw.Click
        ShowCalculator(New IdealGasLaw())
    End Sub

    Private Sub btnImpulse_Click(sender As Object, e As EventArgs) Handles btnImpulse.Click
        ShowCalculator(New Impulse())
    End Sub

    Private Sub btnImpulseMomentum_Click(sender As Object, e As EventArgs) Handles btnImpulseMomentum.Click
        ShowCalculator(New Impulse_Momentum())
    End Sub

    Private Sub btnKinematicEquation_Click(sender As Object, e As EventArgs) Handles btnKinematicEquation.Click
        ShowCalculator(New Kinematic_Equation_Calculator())
    End Sub

    Private Sub btnMomentum_Click(sender As Object, e As EventArgs) Handles btnMomentum.Click
        ShowCalculator(New Momentum())
    End Sub

    Private Sub btnVoltagePower_Click(sender As Object, e As EventArgs) Handles btnVoltagePower.Click
        ShowCalculator(New Voltage_Power())
    End Sub

    Private Sub btnVoltageResistance_Click(sender As Object, e As EventArgs) Handles btnVoltageResistance.Click
        ShowCalculator(New Voltage_Resistance())
    End Sub

    Private Sub btnWork_Click(sender As Object, e As EventArgs) Handles btnWork.Click
        ShowCalculator(New Work())
    End Sub
End Class
