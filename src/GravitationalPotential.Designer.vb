<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GravitationalPotential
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
        Me.lblVariable1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtGravFieldStrength = New System.Windows.Forms.TextBox()
        Me.txtMass = New System.Windows.Forms.TextBox()
        Me.txtPotentialEnergy = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblVariable1
        '
        Me.lblVariable1.AutoSize = True
        Me.lblVariable1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.lblVariable1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVariable1.Location = New System.Drawing.Point(23, 268)
        Me.lblVariable1.Name = "lblVariable1"
        Me.lblVariable1.Size = New System.Drawing.Size(0, 29)
        Me.lblVariable1.TabIndex = 42
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(465, 160)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(191, 61)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtGravFieldStrength
        '
        Me.txtGravFieldStrength.Location = New System.Drawing.Point(243, 184)
        Me.txtGravFieldStrength.Name = "txtGravFieldStrength"
        Me.txtGravFieldStrength.Size = New System.Drawing.Size(100, 22)
        Me.txtGravFieldStrength.TabIndex = 40
        '
        'txtMass
        '
        Me.txtMass.Location = New System.Drawing.Point(243, 145)
        Me.txtMass.Name = "txtMass"
        Me.txtMass.Size = New System.Drawing.Size(100, 22)
        Me.txtMass.TabIndex = 39
        '
        'txtPotentialEnergy
        '
        Me.txtPotentialEnergy.Location = New System.Drawing.Point(243, 104)
        Me.txtPotentialEnergy.Name = "txtPotentialEnergy"
        Me.txtPotentialEnergy.Size = New System.Drawing.Size(100, 22)
        Me.txtPotentialEnergy.TabIndex = 38
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(231, 17)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Gravitational Field Strength (N/kg): "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 145)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 17)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Mass (kg): "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 17)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Potential Energy (J): "
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        Me.lblTitle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle.Location = New System.Drawing.Point(-6, -5)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 10, 2000, 20)
        Me.lblTitle.Size = New System.Drawing.Size(2575, 78)
        Me.lblTitle.TabIndex = 34
        Me.lblTitle.Text = "Gravitational Potential Energy"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 17)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Height (m): "
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(243, 222)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(100, 22)
        Me.txtHeight.TabIndex = 44
        '
        'GravitationalPotential
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(732, 403)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtHeight)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblVariable1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtGravFieldStrength)
        Me.Controls.Add(Me.txtMass)
        Me.Controls.Add(Me.txtPotentialEnergy)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "GravitationalPotential"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblVariable1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents txtGravFieldStrength As TextBox
    Friend WithEvents txtMass As TextBox
    Friend WithEvents txtPotentialEnergy As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblTitle As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtHeight As TextBox
End Class
