<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Menu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCharge = New System.Windows.Forms.Button()
        Me.btnDensity = New System.Windows.Forms.Button()
        Me.btnEnergy = New System.Windows.Forms.Button()
        Me.btnForce = New System.Windows.Forms.Button()
        Me.btnGravitationalPotential = New System.Windows.Forms.Button()
        Me.btnHookesLaw = New System.Windows.Forms.Button()
        Me.btnIdealGasLaw = New System.Windows.Forms.Button()
        Me.btnImpulse = New System.Windows.Forms.Button()
        Me.btnImpulseMomentum = New System.Windows.Forms.Button()
        Me.btnKinematicEquation = New System.Windows.Forms.Button()
        Me.btnMomentum = New System.Windows.Forms.Button()
        Me.btnVoltagePower = New System.Windows.Forms.Button()
        Me.btnVoltageResistance = New System.Windows.Forms.Button()
        Me.btnWork = New System.Windows.Forms.Button()
        Me.pnlCalculator = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'btnCharge
        '
        Me.btnCharge.Location = New System.Drawing.Point(6, 6)
        Me.btnCharge.Name = "btnCharge"
        Me.btnCharge.Size = New System.Drawing.Size(220, 26)
        Me.btnCharge.TabIndex = 0
        Me.btnCharge.Text = "Charge Calculator"
        Me.btnCharge.UseVisualStyleBackColor = True
        '
        'btnDensity
        '
        Me.btnDensity.Location = New System.Drawing.Point(6, 36)
        Me.btnDensity.Name = "btnDensity"
        Me.btnDensity.Size = New System.Drawing.Size(220, 26)
        Me.btnDensity.TabIndex = 1
        Me.btnDensity.Text = "Density Calculator"
        Me.btnDensity.UseVisualStyleBackColor = True
        '
        'btnEnergy
        '
        Me.btnEnergy.Location = New System.Drawing.Point(6, 66)
        Me.btnEnergy.Name = "btnEnergy"
        Me.btnEnergy.Size = New System.Drawing.Size(220, 26)
        Me.btnEnergy.TabIndex = 2
        Me.btnEnergy.Text = "Energy Calculator"
        Me.btnEnergy.UseVisualStyleBackColor = True
        '
        'btnForce
        '
        Me.btnForce.Location = New System.Drawing.Point(6, 96)
        Me.btnForce.Name = "btnForce"
        Me.btnForce.Size = New System.Drawing.Size(220, 26)
        Me.btnForce.TabIndex = 3
        Me.btnForce.Text = "Force Calculator"
        Me.btnForce.UseVisualStyleBackColor = True
        '
        'btnGravitationalPotential
        '
        Me.btnGravitationalPotential.Location = New System.Drawing.Point(6, 126)
        Me.btnGravitationalPotential.Name = "btnGravitationalPotential"
        Me.btnGravitationalPotential.Size = New System.Drawing.Size(220, 26)
        Me.btnGravitationalPotential.TabIndex = 4
        Me.btnGravitationalPotential.Text = "Gravitational Potential Energy"
        Me.btnGravitationalPotential.UseVisualStyleBackColor = True
        '
        'btnHookesLaw
        '
        Me.btnHookesLaw.Location = New System.Drawing.Point(6, 156)
        Me.btnHookesLaw.Name = "btnHookesLaw"
        Me.btnHookesLaw.Size = New System.Drawing.Size(220, 26)
        Me.btnHookesLaw.TabIndex = 5
        Me.btnHookesLaw.Text = "Hooke's Law Calculator"
        Me.btnHookesLaw.UseVisualStyleBackColor = True
        '
        'btnIdealGasLaw
        '
        Me.btnIdealGasLaw.Location = New System.Drawing.Point(6, 186)
        Me.btnIdealGasLaw.Name = "btnIdealGasLaw"
        Me.btnIdealGasLaw.Size = New System.Drawing.Size(220, 26)
        Me.btnIdealGasLaw.TabIndex = 6
        Me.btnIdealGasLaw.Text = "Ideal Gas Law Calculator"
        Me.btnIdealGasLaw.UseVisualStyleBackColor = True
        '
        'btnImpulse
        '
        Me.btnImpulse.Location = New System.Drawing.Point(6, 216)
        Me.btnImpulse.Name = "btnImpulse"
        Me.btnImpulse.Size = New System.Drawing.Size(220, 26)
        Me.btnImpulse.TabIndex = 7
        Me.btnImpulse.Text = "Impulse Calculator"
        Me.btnImpulse.UseVisualStyleBackColor = True
        '
        'btnImpulseMomentum
        '
        Me.btnImpulseMomentum.Location = New System.Drawing.Point(6, 246)
        Me.btnImpulseMomentum.Name = "btnImpulseMomentum"
        Me.btnImpulseMomentum.Size = New System.Drawing.Size(220, 26)
        Me.btnImpulseMomentum.TabIndex = 8
        Me.btnImpulseMomentum.Text = "Impulse-Momentum Calculator"
        Me.btnImpulseMomentum.UseVisualStyleBackColor = True
        '
        'btnKinematicEquation
        '
        Me.btnKinematicEquation.Location = New System.Drawing.Point(6, 276)
        Me.btnKinematicEquation.Name = "btnKinematicEquation"
        Me.btnKinematicEquation.Size = New System.Drawing.Size(220, 26)
        Me.btnKinematicEquation.TabIndex = 9
        Me.btnKinematicEquation.Text = "Kinematic Equation Calculator"
        Me.btnKinematicEquation.UseVisualStyleBackColor = True
        '
        'btnMomentum
        '
        Me.btnMomentum.Location = New System.Drawing.Point(6, 306)
        Me.btnMomentum.Name = "btnMomentum"
        Me.btnMomentum.Size = New System.Drawing.Size(220, 26)
        Me.btnMomentum.TabIndex = 10
        Me.btnMomentum.Text = "Momentum Calculator"
        Me.btnMomentum.UseVisualStyleBackColor = True
        '
        'btnVoltagePower
        '
        Me.btnVoltagePower.Location = New System.Drawing.Point(6, 336)
        Me.btnVoltagePower.Name = "btnVoltagePower"
        Me.btnVoltagePower.Size = New System.Drawing.Size(220, 26)
        Me.btnVoltagePower.TabIndex = 11
        Me.btnVoltagePower.Text = "Voltage-Power Calculator"
        Me.btnVoltagePower.UseVisualStyleBackColor = True
        '
        'btnVoltageResistance
        '
        Me.btnVoltageResistance.Location = New System.Drawing.Point(6, 366)
        Me.btnVoltageResistance.Name = "btnVoltageResistance"
        Me.btnVoltageResistance.Size = New System.Drawing.Size(220, 26)
        Me.btnVoltageResistance.TabIndex = 12
        Me.btnVoltageResistance.Text = "Voltage-Resistance Calculator"
        Me.btnVoltageResistance.UseVisualStyleBackColor = True
        '
        'btnWork
        '
        Me.btnWork.Location = New System.Drawing.Point(6, 396)
        Me.btnWork.Name = "btnWork"
        Me.btnWork.Size = New System.Drawing.Size(220, 26)
        Me.btnWork.TabIndex = 13
        Me.btnWork.Text = "Work Calculator"
        Me.btnWork.UseVisualStyleBackColor = True
        '
        'pnlCalculator
        '
        Me.pnlCalculator.Location = New System.Drawing.Point(232, 0)
        Me.pnlCalculator.Name = "pnlCalculator"
        Me.pnlCalculator.Size = New System.Drawing.Size(732, 432)
        Me.pnlCalculator.TabIndex = 14
        '
        'Main_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(964, 432)
        Me.Controls.Add(Me.pnlCalculator)
        Me.Controls.Add(Me.btnWork)
        Me.Controls.Add(Me.btnVoltageResistance)
        Me.Controls.Add(Me.btnVoltagePower)
        Me.Controls.Add(Me.btnMomentum)
        Me.Controls.Add(Me.btnKinematicEquation)
        Me.Controls.Add(Me.btnImpulseMomentum)
        Me.Controls.Add(Me.btnImpulse)
        Me.Controls.Add(Me.btnIdealGasLaw)
        Me.Controls.Add(Me.btnHookesLaw)
        Me.Controls.Add(Me.btnGravitationalPotential)
        Me.Controls.Add(Me.btnForce)
        Me.Controls.Add(Me.btnEnergy)
        Me.Controls.Add(Me.btnDensity)
        Me.Controls.Add(Me.btnCharge)
        Me.Name = "Main_Menu"
        Me.Text = "Physics Calculator"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCharge As Button
    Friend WithEvents btnDensity As Button
    Friend WithEvents btnEnergy As Button
    Friend WithEvents btnForce As Button
    Friend WithEvents btnGravitationalPotential As Button
    Friend WithEvents btnHookesLaw As Button
    Friend WithEvents btnIdealGasLaw As Button
    Friend WithEvents btnImpulse As Button
    Friend WithEvents btnImpulseMomentum As Button
    Friend WithEvents btnKinematicEquation As Button
    Friend WithEvents btnMomentum As Button
    Friend WithEvents btnVoltagePower As Button
    Friend WithEvents btnVoltageResistance As Button
    Friend WithEvents btnWork As Button
    Friend WithEvents pnlCalculator As Panel
End Class
