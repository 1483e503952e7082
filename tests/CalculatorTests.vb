''' <summary>
''' One test per calculator: each row leaves a different box empty, so each row is one of its formulas.
''' </summary>
Public Class CalculatorTests
    ''' <summary>
    ''' Shows the calculator, fills its boxes in order, clicks Calculate and returns the result label's text.
    ''' </summary>
    Friend Shared Function Calculate(form As Form, boxes As TextBox(), ParamArray values As String()) As String
        ' The form must be shown first, because PerformClick does nothing on a button that cannot
        ' be selected, and a button on a hidden form is not visible.
        form.Show()
        ' Boxes and values pair by index, so values needs at least as many entries as boxes. A box
        ' not listed keeps its text, which is empty on a new form.
        For i = 0 To boxes.Length - 1
            boxes(i).Text = values(i)
        Next
        ' Looks up the button and the label by name among the form's direct children only; a
        ' missing name gives Nothing and the call then fails with a null reference.
        CType(form.Controls("Button1"), Button).PerformClick()
        ' Only the first result label is returned; the kinematic test reads lblVariable2 itself.
        Return form.Controls("lblVariable1").Text
    End Function

    ''' <summary>
    ''' Charge is time times current: 3 × 2 = 6, and each inverse row divides it back, 6 / 3 = 2 and
    ''' 6 / 2 = 3.
    ''' </summary>
    <Theory>
    <InlineData("", "3", "2", "Charge: 6 C")>
    <InlineData("6", "", "2", "Time: 3 s")>
    <InlineData("6", "3", "", "Current: 2 A")>
    Public Sub Charge(charge As String, time As String, current As String, expected As String)
        ' Using disposes each row's form, so shown windows do not pile up across rows.
        Using form As New Charge()
            Assert.Equal(expected, Calculate(form, {form.txtCharge, form.txtTime, form.txtCurrent}, charge, time, current))
        End Using
    End Sub

    ''' <summary>
    ''' Density is mass over volume: 10 / 2 = 5, then 5 × 2 = 10 and 10 / 5 = 2.
    ''' </summary>
    <Theory>
    <InlineData("", "10", "2", "Density: 5 kg/m³")>
    <InlineData("5", "", "2", "Mass: 10 kg")>
    <InlineData("5", "10", "", "Volume: 2 m³")>
    Public Sub Density(density As String, mass As String, volume As String, expected As String)
        Using form As New Density()
            Assert.Equal(expected, Calculate(form, {form.txtDensity, form.txtMass, form.txtVolume}, density, mass, volume))
        End Using
    End Sub

    ''' <summary>
    ''' Energy is voltage times charge: 12 × 3 = 36.
    ''' </summary>
    <Theory>
    <InlineData("", "12", "3", "Energy: 36 J")>
    <InlineData("36", "", "3", "Voltage: 12 V")>
    <InlineData("36", "12", "", "Charge: 3 C")>
    Public Sub Energy(energy As String, voltage As String, charge As String, expected As String)
        Using form As New Energy()
            Assert.Equal(expected, Calculate(form, {form.txtEnergy, form.txtVoltage, form.txtCharge}, energy, voltage, charge))
        End Using
    End Sub

    ''' <summary>
    ''' Force is mass times acceleration: 2 × 3 = 6.
    ''' </summary>
    <Theory>
    <InlineData("", "2", "3", "Force: 6 N")>
    <InlineData("6", "", "3", "Mass: 2 kg")>
    <InlineData("6", "2", "", "Acceleration: 3 m/s²")>
    Public Sub Force(force As String, mass As String, acceleration As String, expected As String)
        Using form As New Force_Calculator()
            Assert.Equal(expected, Calculate(form, {form.txtForce, form.txtMass, form.txtAcceleration}, force, mass, acceleration))
        End Using
    End Sub

    ''' <summary>
    ''' Energy is mass × field strength × height: 2 × 9.8 × 5 = 98, and 98 / (2 × 5) = 9.8 shows
    ''' that fractional results keep their decimals.
    ''' </summary>
    <Theory>
    <InlineData("", "2", "9.8", "5", "Gravitational Potential Energy: 98 J")>
    <InlineData("98", "", "9.8", "5", "Mass: 2 kg")>
    <InlineData("98", "2", "", "5", "Gravitational Field Strength: 9.8 N/kg")>
    <InlineData("98", "2", "9.8", "", "Height: 5 m")>
    Public Sub GravitationalPotential(energy As String, mass As String, field As String, height As String, expected As String)
        Using form As New GravitationalPotential()
            Assert.Equal(expected, Calculate(form, {form.txtPotentialEnergy, form.txtMass, form.txtGravFieldStrength, form.txtHeight}, energy, mass, field, height))
        End Using
    End Sub

    ''' <summary>
    ''' The rows follow F = −kx: −5 × −2 = 10 gives a positive force for a negative stretch, and x =
    ''' −10 / 5 = −2 keeps the sign on the way back.
    ''' </summary>
    <Theory>
    <InlineData("", "5", "-2", "Spring Force: 10 N")>
    <InlineData("10", "", "-2", "Spring Constant: 5 N/m")>
    <InlineData("10", "5", "", "Spring Compression/Stretch: -2 m")>
    Public Sub HookesLaw(force As String, constant As String, stretch As String, expected As String)
        Using form As New HookesLaw()
            Assert.Equal(expected, Calculate(form, {form.txtSpringForce, form.txtSpringConstant, form.txtSpringStretchCompress}, force, constant, stretch))
        End Using
    End Sub

    ''' <summary>
    ''' The rows follow PV = nRT: with V = 2, n = 2 and T = 100 the pressure shows as 831.43, and
    ''' the inverse rows feed that figure back to recover 2, 2 and 100.
    ''' </summary>
    <Theory>
    <InlineData("", "2", "2", "100", "Pressure: 831.43 Pa")>
    <InlineData("831.43", "", "2", "100", "Volume: 2 m³")>
    <InlineData("831.43", "2", "", "100", "Moles of Element: 2 mol")>
    <InlineData("831.43", "2", "2", "", "Temperature: 100 K")>
    Public Sub IdealGasLaw(pressure As String, volume As String, moles As String, temperature As String, expected As String)
        Using form As New IdealGasLaw()
            Assert.Equal(expected, Calculate(form, {form.txtPressure, form.txtVolume, form.txtMoles, form.txtTemperature}, pressure, volume, moles, temperature))
        End Using
    End Sub

    ''' <summary>
    ''' Impulse is force times time: 5 × 2 = 10.
    ''' </summary>
    <Theory>
    <InlineData("", "5", "2", "Impulse: 10 N⋅s")>
    <InlineData("10", "", "2", "Force: 5 N")>
    <InlineData("10", "5", "", "Time: 2 s")>
    Public Sub Impulse(impulse As String, force As String, time As String, expected As String)
        Using form As New Impulse()
            Assert.Equal(expected, Calculate(form, {form.txtImpulse, form.txtForce, form.txtTime}, impulse, force, time))
        End Using
    End Sub

    ''' <summary>
    ''' Force × time equals mass × velocity change: 10 × 2 = 4 × 5 = 20, so time = 4 × 5 / 10 = 2.
    ''' The box order here starts with force.
    ''' </summary>
    <Theory>
    <InlineData("10", "", "4", "5", "Time Elapsed: 2 s")>
    <InlineData("10", "2", "", "5", "Mass: 4 kg")>
    <InlineData("", "2", "4", "5", "Force: 10 N")>
    <InlineData("10", "2", "4", "", "Velocity Change: 5 m/s")>
    Public Sub ImpulseMomentum(force As String, time As String, mass As String, velocityChange As String, expected As String)
        Using form As New Impulse_Momentum()
            Assert.Equal(expected, Calculate(form, {form.txtForce, form.txtTime, form.txtMass, form.txtVelocityChange}, force, time, mass, velocityChange))
        End Using
    End Sub

    ''' <summary>
    ''' Each row fills three of the five boxes, one row for each of the ten pairs of empty ones, all
    ''' built from u = 2, a = 3 and t = 4: v = u + at = 14 and s = ut + ½at² = 8 + 24 = 32. Solving
    ''' for time from s, u and a takes the positive root of 1.5t² + 2t − 32 = 0, which is (−2 + 14)
    ''' / 3 = 4. Results appear in the order each row names them.
    ''' </summary>
    <Theory>
    <InlineData("", "2", "", "3", "4", "Final Velocity: 14 m/s", "Displacement: 32 m")>
    <InlineData("", "", "14", "3", "4", "Initial Velocity: 2 m/s", "Displacement: 32 m")>
    <InlineData("32", "2", "", "3", "", "Time: 4 s", "Final Velocity: 14 m/s")>
    <InlineData("", "2", "14", "", "4", "Displacement: 32 m", "Acceleration: 3 m/s²")>
    <InlineData("32", "", "", "3", "4", "Initial Velocity: 2 m/s", "Final Velocity: 14 m/s")>
    <InlineData("32", "2", "", "", "4", "Acceleration: 3 m/s²", "Final Velocity: 14 m/s")>
    <InlineData("32", "2", "14", "", "", "Time: 4 s", "Acceleration: 3 m/s²")>
    <InlineData("32", "", "14", "", "4", "Initial Velocity: 2 m/s", "Acceleration: 3 m/s²")>
    <InlineData("32", "", "14", "3", "", "Initial Velocity: 2 m/s", "Time: 4 s")>
    <InlineData("", "2", "14", "3", "", "Displacement: 32 m", "Time: 4 s")>
    Public Sub KinematicEquations(displacement As String, initialVelocity As String, finalVelocity As String, acceleration As String, time As String, expected1 As String, expected2 As String)
        Using form As New Kinematic_Equation_Calculator()
            Assert.Equal(expected1, Calculate(form, {form.txtDisplacement, form.txtInitialVelocity, form.txtFinalVelocity, form.txtAcceleration, form.txtTime}, displacement, initialVelocity, finalVelocity, acceleration, time))
            ' The second unknown lands in lblVariable2, which Calculate does not return.
            Assert.Equal(expected2, form.lblVariable2.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("", "2", "3", "Momentum: 6 kg⋅m/s")>
    <InlineData("6", "", "3", "Mass: 2 kg")>
    <InlineData("6", "2", "", "Velocity: 3 m/s")>
    Public Sub Momentum(momentum As String, mass As String, velocity As String, expected As String)
        Using form As New Momentum()
            Assert.Equal(expected, Calculate(form, {form.txtMomentum, form.txtMass, form.txtVelocity}, momentum, mass, velocity))
        End Using
    End Sub

    ''' <summary>
    ''' Power is voltage times current: 12 × 5 = 60, and 60 / 12 = 5.
    ''' </summary>
    <Theory>
    <InlineData("60", "12", "", "Current: 5 A")>
    <InlineData("60", "", "5", "Voltage: 12 V")>
    <InlineData("", "12", "5", "Power: 60 W")>
    Public Sub VoltagePower(power As String, voltage As String, current As String, expected As String)
        Using form As New Voltage_Power()
            Assert.Equal(expected, Calculate(form, {form.txtPower, form.txtVoltage, form.txtCurrent}, power, voltage, current))
        End Using
    End Sub

    ''' <summary>
    ''' Voltage is current times resistance: 3 × 4 = 12.
    ''' </summary>
    <Theory>
    <InlineData("12", "4", "", "Current: 3 A")>
    <InlineData("", "4", "3", "Voltage: 12 V")>
    <InlineData("12", "", "3", "Resistance: 4 Ω")>
    Public Sub VoltageResistance(voltage As String, resistance As String, current As String, expected As String)
        Using form As New Voltage_Resistance()
            Assert.Equal(expected, Calculate(form, {form.txtVoltage, form.txtResistance, form.txtCurrent}, voltage, resistance, current))
        End Using
    End Sub

    ''' <summary>
    ''' Work is force times displacement: 5 × 2 = 10.
    ''' </summary>
    <Theory>
    <InlineData("", "5", "2", "Work: 10 J")>
    <InlineData("10", "", "2", "Force: 5 N")>
    <InlineData("10", "5", "", "Displacement: 2 m")>
    Public Sub Work(work As String, force As String, displacement As String, expected As String)
        Using form As New Work()
            Assert.Equal(expected, Calculate(form, {form.txtWork, form.txtForce, form.txtDisplacement}, work, force, displacement))
        End Using
    End Sub

    <Fact>
    Public Sub A_zero_divisor_shows_Infinity_instead_of_throwing()
        ' Dividing mass 10 by volume 0 as Double gives positive infinity rather than an exception,
        ' which Decimal division would raise. The row pins the label text for that case.
        Using form As New Density()
            Assert.Equal("Density: Infinity kg/m³", Calculate(form, {form.txtDensity, form.txtMass, form.txtVolume}, "", "10", "0"))
        End Using
    End Sub
End Class
