<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Impulse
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
        lblVariable1 = New Label()
        Button1 = New Button()
        txtTime = New TextBox()
        txtForce = New TextBox()
        txtImpulse = New TextBox()
        Label3 = New Label()
        Label2 = New Label()
        Label1 = New Label()
        lblTitle = New Label()
        SuspendLayout()
        ' 
        ' lblVariable1
        ' 
        lblVariable1.AutoSize = True
        lblVariable1.Font = New Font("Microsoft Sans Serif", 14F)
        lblVariable1.ImeMode = ImeMode.NoControl
        lblVariable1.Location = New Point(29, 271)
        lblVariable1.Name = "lblVariable1"
        lblVariable1.Size = New Size(0, 29)
        lblVariable1.TabIndex = 51
        ' 
        ' Button1
        ' 
        Button1.Font = New Font("Microsoft Sans Serif", 20F)
        Button1.ImeMode = ImeMode.NoControl
        Button1.Location = New Point(471, 163)
        Button1.Name = "Button1"
        Button1.Size = New Size(191, 61)
        Button1.TabIndex = 50
        Button1.Text = "Calculate"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' txtTime
        ' 
        txtTime.Location = New Point(179, 187)
        txtTime.Name = "txtTime"
        txtTime.Size = New Size(100, 22)
        txtTime.TabIndex = 49
        ' 
        ' txtForce
        ' 
        txtForce.Location = New Point(179, 148)
        txtForce.Name = "txtForce"
        txtForce.Size = New Size(100, 22)
        txtForce.TabIndex = 48
        ' 
        ' txtImpulse
        ' 
        txtImpulse.Location = New Point(179, 107)
        txtImpulse.Name = "txtImpulse"
        txtImpulse.Size = New Size(100, 22)
        txtImpulse.TabIndex = 47
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(15, 192)
        Label3.Name = "Label3"
        Label3.Size = New Size(68, 17)
        Label3.TabIndex = 46
        Label3.Text = "Time (s): "
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(15, 148)
        Label2.Name = "Label2"
        Label2.Size = New Size(76, 17)
        Label2.TabIndex = 45
        Label2.Text = "Force (N): "
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(15, 107)
        Label1.Name = "Label1"
        Label1.Size = New Size(99, 17)
        Label1.TabIndex = 44
        Label1.Text = "Impulse (N⋅s): "
        ' 
        ' lblTitle
        ' 
        lblTitle.AutoSize = True
        lblTitle.BackColor = Color.FromArgb(CByte(112), CByte(144), CByte(112))
        lblTitle.Font = New Font("Microsoft Sans Serif", 25F)
        lblTitle.ImeMode = ImeMode.NoControl
        lblTitle.Location = New Point(0, -2)
        lblTitle.Name = "lblTitle"
        lblTitle.Padding = New Padding(0, 10, 2000, 20)
        lblTitle.Size = New Size(2367, 78)
        lblTitle.TabIndex = 43
        lblTitle.Text = "Impulse Calculator"
        ' 
        ' Impulse
        ' 
        AutoScaleDimensions = New SizeF(8F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(206), CByte(239), CByte(189))
        ClientSize = New Size(732, 432)
        ControlBox = False
        Controls.Add(lblVariable1)
        Controls.Add(Button1)
        Controls.Add(txtTime)
        Controls.Add(txtForce)
        Controls.Add(txtImpulse)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(lblTitle)
        Name = "Impulse"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents lblVariable1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents txtTime As TextBox
    Friend WithEvents txtForce As TextBox
    Friend WithEvents txtImpulse As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblTitle As Label
End Class
