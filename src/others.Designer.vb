<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class others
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
        Me.optimizebox = New System.Windows.Forms.CheckBox()
        Me.increasemaxbox = New System.Windows.Forms.CheckBox()
        Me.enablesecuritybox = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'optimizebox
        '
        Me.optimizebox.AutoSize = True
        Me.optimizebox.BackColor = System.Drawing.Color.Transparent
        Me.optimizebox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optimizebox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optimizebox.Location = New System.Drawing.Point(12, 62)
        Me.optimizebox.Name = "optimizebox"
        Me.optimizebox.Size = New System.Drawing.Size(420, 22)
        Me.optimizebox.TabIndex = 49
        Me.optimizebox.Text = "Optimize Windows 7 For Best Performance (Disable visual effects)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.optimizebox.UseVisualStyleBackColor = False
        Me.optimizebox.Visible = False
        '
        'increasemaxbox
        '
        Me.increasemaxbox.AutoSize = True
        Me.increasemaxbox.BackColor = System.Drawing.Color.Transparent
        Me.increasemaxbox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.increasemaxbox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.increasemaxbox.Location = New System.Drawing.Point(10, 118)
        Me.increasemaxbox.Name = "increasemaxbox"
        Me.increasemaxbox.Size = New System.Drawing.Size(269, 22)
        Me.increasemaxbox.TabIndex = 48
        Me.increasemaxbox.Text = "Increase Max Connections in Windows 7"
        Me.increasemaxbox.UseVisualStyleBackColor = False
        Me.increasemaxbox.Visible = False
        '
        'enablesecuritybox
        '
        Me.enablesecuritybox.AutoSize = True
        Me.enablesecuritybox.BackColor = System.Drawing.Color.Transparent
        Me.enablesecuritybox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.enablesecuritybox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.enablesecuritybox.Location = New System.Drawing.Point(10, 90)
        Me.enablesecuritybox.Name = "enablesecuritybox"
        Me.enablesecuritybox.Size = New System.Drawing.Size(307, 22)
        Me.enablesecuritybox.TabIndex = 47
        Me.enablesecuritybox.Text = "Enable Windows 7 Security Center Completely"
        Me.enablesecuritybox.UseVisualStyleBackColor = False
        Me.enablesecuritybox.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(48, 185)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(48, 160)
        Me.ProgressBar1.Maximum = 40
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(311, 10)
        Me.ProgressBar1.TabIndex = 51
        '
        'others
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 273)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.optimizebox)
        Me.Controls.Add(Me.increasemaxbox)
        Me.Controls.Add(Me.enablesecuritybox)
        Me.Name = "others"
        Me.Text = "others"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents optimizebox As System.Windows.Forms.CheckBox
    Friend WithEvents increasemaxbox As System.Windows.Forms.CheckBox
    Friend WithEvents enablesecuritybox As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
