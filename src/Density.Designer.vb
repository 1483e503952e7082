<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Density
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
        Me.txtVolume = New System.Windows.Forms.TextBox()
        Me.txtMass = New System.Windows.Forms.TextBox()
        Me.txtDensity = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblVariable1
        '
        Me.lblVariable1.AutoSize = True
        Me.lblVariable1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.lblVariable1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblVariable1.Location = New System.Drawing.Point(27, 270)
        Me.lblVariable1.Name = "lblVariable1"
        Me.lblVariable1.Size = New System.Drawing.Size(0, 29)
        Me.lblVariable1.TabIndex = 42
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(469, 162)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(191, 61)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtVolume
        '
        Me.txtVolume.Location = New System.Drawing.Point(177, 186)
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(100, 22)
        Me.txtVolume.TabIndex = 40
        '
        'txtMass
        '
        Me.txtMass.Location = New System.Drawing.Point(177, 147)
        Me.txtMass.Name = "txtMass"
        Me.txtMass.Size = New System.Drawing.Size(100, 22)
        Me.txtMass.TabIndex = 39
        '
        'txtDensity
        '
        Me.txtDensity.Location = New System.Drawing.Point(177, 106)
        Me.txtDensity.Name = "txtDensity"
        Me.txtDensity.Size = New System.Drawing.Size(100, 22)
        Me.txtDensity.TabIndex = 38
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 191)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 17)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Volume (m³): "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 17)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Mass (kg): "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 17)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Density (kg/m³): "
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        Me.lblTitle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle.Location = New System.Drawing.Point(-2, -3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 10, 2000, 20)
        Me.lblTitle.Size = New System.Drawing.Size(2360, 78)
        Me.lblTitle.TabIndex = 34
        Me.lblTitle.Text = "Density Calculator"
        '
        'Density
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(732, 432)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblVariable1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtVolume)
        Me.Controls.Add(Me.txtMass)
        Me.Controls.Add(Me.txtDensity)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "Density"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblVariable1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents txtVolume As TextBox
    Friend WithEvents txtMass As TextBox
    Friend WithEvents txtDensity As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblTitle As Label
End Class
