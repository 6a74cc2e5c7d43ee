<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Subtraction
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
        Me.Level6Btn = New System.Windows.Forms.Button()
        Me.Level10Btn = New System.Windows.Forms.Button()
        Me.SpeedTestBtn = New System.Windows.Forms.Button()
        Me.HomeBtn = New System.Windows.Forms.Button()
        Me.UsersEmailAddress = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Level6Btn
        '
        Me.Level6Btn.Location = New System.Drawing.Point(100, 20)
        Me.Level6Btn.Name = "Level6Btn"
        Me.Level6Btn.Size = New System.Drawing.Size(200, 30)
        Me.Level6Btn.TabIndex = 0
        Me.Level6Btn.Text = "40 questions: level 6"
        Me.Level6Btn.UseVisualStyleBackColor = True
        '
        'Level10Btn
        '
        Me.Level10Btn.Location = New System.Drawing.Point(100, 60)
        Me.Level10Btn.Name = "Level10Btn"
        Me.Level10Btn.Size = New System.Drawing.Size(200, 30)
        Me.Level10Btn.TabIndex = 1
        Me.Level10Btn.Text = "20 questions: level 10"
        Me.Level10Btn.UseVisualStyleBackColor = True
        '
        'SpeedTestBtn
        '
        Me.SpeedTestBtn.Location = New System.Drawing.Point(100, 100)
        Me.SpeedTestBtn.Name = "SpeedTestBtn"
        Me.SpeedTestBtn.Size = New System.Drawing.Size(200, 30)
        Me.SpeedTestBtn.TabIndex = 2
        Me.SpeedTestBtn.Text = "Speed test"
        Me.SpeedTestBtn.UseVisualStyleBackColor = True
        '
        'HomeBtn
        '
        Me.HomeBtn.Location = New System.Drawing.Point(100, 140)
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.Size = New System.Drawing.Size(200, 30)
        Me.HomeBtn.TabIndex = 3
        Me.HomeBtn.Text = "Home"
        Me.HomeBtn.UseVisualStyleBackColor = True
        '
        'UsersEmailAddress
        '
        Me.UsersEmailAddress.AutoSize = True
        Me.UsersEmailAddress.ForeColor = System.Drawing.Color.White
        Me.UsersEmailAddress.Location = New System.Drawing.Point(100, 180)
        Me.UsersEmailAddress.Name = "UsersEmailAddress"
        Me.UsersEmailAddress.Text = "UsersEmailAddress"
        Me.UsersEmailAddress.Visible = False
        '
        'Subtraction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(400, 260)
        Me.Controls.Add(Me.UsersEmailAddress)
        Me.Controls.Add(Me.HomeBtn)
        Me.Controls.Add(Me.SpeedTestBtn)
        Me.Controls.Add(Me.Level10Btn)
        Me.Controls.Add(Me.Level6Btn)
        Me.Name = "Subtraction"
        Me.Text = "Subtraction"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Level6Btn As System.Windows.Forms.Button
    Friend WithEvents Level10Btn As System.Windows.Forms.Button
    Friend WithEvents SpeedTestBtn As System.Windows.Forms.Button
    Friend WithEvents HomeBtn As System.Windows.Forms.Button
    Friend WithEvents UsersEmailAddress As System.Windows.Forms.Label
End Class
