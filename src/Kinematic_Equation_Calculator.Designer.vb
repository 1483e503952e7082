<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kinematic_Equation_Calculator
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
        Me.lblVariable2 = New System.Windows.Forms.Label()
        Me.lblVariable1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.txtAcceleration = New System.Windows.Forms.TextBox()
        Me.txtFinalVelocity = New System.Windows.Forms.TextBox()
        Me.txtInitialVelocity = New System.Windows.Forms.TextBox()
        Me.txtDisplacement = New System.Windows.Forms.TextBox()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblAcceleration = New System.Windows.Forms.Label()
        Me.lblFinalVelocity = New System.Windows.Forms.Label()
        Me.lblInitialVelocity = New System.Windows.Forms.Label()
        Me.lblDisplacement = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblVariable2
        '
        Me.lblVariable2.AutoSize = True
        Me.lblVariable2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.lblVariable2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVariable2.Location = New System.Drawing.Point(21, 375)
        Me.lblVariable2.Name = "lblVariable2"
        Me.lblVariable2.Size = New System.Drawing.Size(0, 29)
        Me.lblVariable2.TabIndex = 27
        '
        'lblVariable1
        '
        Me.lblVariable1.AutoSize = True
        Me.lblVariable1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.lblVariable1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVariable1.Location = New System.Drawing.Point(21, 318)
        Me.lblVariable1.Name = "lblVariable1"
        Me.lblVariable1.Size = New System.Drawing.Size(0, 29)
        Me.lblVariable1.TabIndex = 26
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(463, 150)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(191, 61)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        Me.lblTitle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle.Location = New System.Drawing.Point(-3, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 10, 2000, 20)
        Me.lblTitle.Size = New System.Drawing.Size(2581, 78)
        Me.lblTitle.TabIndex = 24
        Me.lblTitle.Text = "Kinematic Equation Calculator"
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(158, 260)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(150, 22)
        Me.txtTime.TabIndex = 23
        '
        'txtAcceleration
        '
        Me.txtAcceleration.Location = New System.Drawing.Point(158, 219)
        Me.txtAcceleration.Name = "txtAcceleration"
        Me.txtAcceleration.Size = New System.Drawing.Size(150, 22)
        Me.txtAcceleration.TabIndex = 22
        '
        'txtFinalVelocity
        '
        Me.txtFinalVelocity.Location = New System.Drawing.Point(158, 176)
        Me.txtFinalVelocity.Name = "txtFinalVelocity"
        Me.txtFinalVelocity.Size = New System.Drawing.Size(150, 22)
        Me.txtFinalVelocity.TabIndex = 21
        '
        'txtInitialVelocity
        '
        Me.txtInitialVelocity.Location = New System.Drawing.Point(158, 130)
        Me.txtInitialVelocity.Name = "txtInitialVelocity"
        Me.txtInitialVelocity.Size = New System.Drawing.Size(150, 22)
        Me.txtInitialVelocity.TabIndex = 20
        '
        'txtDisplacement
        '
        Me.txtDisplacement.Location = New System.Drawing.Point(158, 93)
        Me.txtDisplacement.Name = "txtDisplacement"
        Me.txtDisplacement.Size = New System.Drawing.Size(150, 22)
        Me.txtDisplacement.TabIndex = 19
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTime.Location = New System.Drawing.Point(12, 263)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(64, 17)
        Me.lblTime.TabIndex = 18
        Me.lblTime.Text = "Time (s):"
        '
        'lblAcceleration
        '
        Me.lblAcceleration.AutoSize = True
        Me.lblAcceleration.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAcceleration.Location = New System.Drawing.Point(11, 219)
        Me.lblAcceleration.Name = "lblAcceleration"
        Me.lblAcceleration.Size = New System.Drawing.Size(127, 17)
        Me.lblAcceleration.TabIndex = 17
        Me.lblAcceleration.Text = "Acceleration (m/s²)"
        '
        'lblFinalVelocity
        '
        Me.lblFinalVelocity.AutoSize = True
        Me.lblFinalVelocity.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblFinalVelocity.Location = New System.Drawing.Point(12, 179)
        Me.lblFinalVelocity.Name = "lblFinalVelocity"
        Me.lblFinalVelocity.Size = New System.Drawing.Size(131, 17)
        Me.lblFinalVelocity.TabIndex = 16
        Me.lblFinalVelocity.Text = "Final Velocity (m/s):"
        '
        'lblInitialVelocity
        '
        Me.lblInitialVelocity.AutoSize = True
        Me.lblInitialVelocity.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInitialVelocity.Location = New System.Drawing.Point(12, 133)
        Me.lblInitialVelocity.Name = "lblInitialVelocity"
        Me.lblInitialVelocity.Size = New System.Drawing.Size(133, 17)
        Me.lblInitialVelocity.TabIndex = 15
        Me.lblInitialVelocity.Text = "Initial Velocity (m/s):"
        '
        'lblDisplacement
        '
        Me.lblDisplacement.AutoSize = True
        Me.lblDisplacement.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDisplacement.Location = New System.Drawing.Point(12, 96)
        Me.lblDisplacement.Name = "lblDisplacement"
        Me.lblDisplacement.Size = New System.Drawing.Size(126, 17)
        Me.lblDisplacement.TabIndex = 14
        Me.lblDisplacement.Text = "Displacement (m): "
        '
        'Kinematic_Equation_Calculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(732, 432)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblVariable2)
        Me.Controls.Add(Me.lblVariable1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.txtAcceleration)
        Me.Controls.Add(Me.txtFinalVelocity)
        Me.Controls.Add(Me.txtInitialVelocity)
        Me.Controls.Add(Me.txtDisplacement)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblAcceleration)
        Me.Controls.Add(Me.lblFinalVelocity)
        Me.Controls.Add(Me.lblInitialVelocity)
        Me.Controls.Add(Me.lblDisplacement)
        Me.Name = "Kinematic_Equation_Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblVariable2 As Label
    Friend WithEvents lblVariable1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents lblTitle As Label
    Friend WithEvents txtTime As TextBox
    Friend WithEvents txtAcceleration As TextBox
    Friend WithEvents txtFinalVelocity As TextBox
    Friend WithEvents txtInitialVelocity As TextBox
    Friend WithEvents txtDisplacement As TextBox
    Friend WithEvents lblTime As Label
    Friend WithEvents lblAcceleration As Label
    Friend WithEvents lblFinalVelocity As Label
    Friend WithEvents lblInitialVelocity As Label
    Friend WithEvents lblDisplacement As Label
End Class
