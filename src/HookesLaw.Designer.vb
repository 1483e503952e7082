<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class HookesLaw
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblVariable1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtSpringStretchCompress = New System.Windows.Forms.TextBox()
        Me.txtSpringConstant = New System.Windows.Forms.TextBox()
        Me.txtSpringForce = New System.Windows.Forms.TextBox()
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
        Me.lblVariable1.Location = New System.Drawing.Point(28, 271)
        Me.lblVariable1.Name = "lblVariable1"
        Me.lblVariable1.Size = New System.Drawing.Size(0, 29)
        Me.lblVariable1.TabIndex = 42
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(470, 163)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(191, 61)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtSpringStretchCompress
        '
        Me.txtSpringStretchCompress.Location = New System.Drawing.Point(234, 187)
        Me.txtSpringStretchCompress.Name = "txtSpringStretchCompress"
        Me.txtSpringStretchCompress.Size = New System.Drawing.Size(100, 22)
        Me.txtSpringStretchCompress.TabIndex = 40
        '
        'txtSpringConstant
        '
        Me.txtSpringConstant.Location = New System.Drawing.Point(234, 148)
        Me.txtSpringConstant.Name = "txtSpringConstant"
        Me.txtSpringConstant.Size = New System.Drawing.Size(100, 22)
        Me.txtSpringConstant.TabIndex = 39
        '
        'txtSpringForce
        '
        Me.txtSpringForce.Location = New System.Drawing.Point(234, 107)
        Me.txtSpringForce.Name = "txtSpringForce"
        Me.txtSpringForce.Size = New System.Drawing.Size(100, 22)
        Me.txtSpringForce.TabIndex = 38
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(217, 17)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Spring Stretch/Compression (m): "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 17)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Spring Constant (N/m): "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 107)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 17)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Spring Force (N): "
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        Me.lblTitle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle.Location = New System.Drawing.Point(-1, -2)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(0, 10, 2000, 20)
        Me.lblTitle.Size = New System.Drawing.Size(2456, 78)
        Me.lblTitle.TabIndex = 34
        Me.lblTitle.Text = "Hooke's Law Calculator"
        '
        'HookesLaw
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(732, 432)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblVariable1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtSpringStretchCompress)
        Me.Controls.Add(Me.txtSpringConstant)
        Me.Controls.Add(Me.txtSpringForce)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "HookesLaw"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblVariable1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents txtSpringStretchCompress As TextBox
    Friend WithEvents txtSpringConstant As TextBox
    Friend WithEvents txtSpringForce As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblTitle As Label
End Class
