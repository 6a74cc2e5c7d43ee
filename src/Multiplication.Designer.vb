<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Multiplication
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
        Me.TimesTables3Btn = New System.Windows.Forms.Button()
        Me.TimesTables16Btn = New System.Windows.Forms.Button()
        Me.SpeedTestBtn = New System.Windows.Forms.Button()
        Me.ThirtyMinuteTestBtn = New System.Windows.Forms.Button()
        Me.HomeBtn = New System.Windows.Forms.Button()
        Me.UsersEmailAddress = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TimesTables3Btn
        '
        Me.TimesTables3Btn.Location = New System.Drawing.Point(100, 20)
        Me.TimesTables3Btn.Name = "TimesTables3Btn"
        Me.TimesTables3Btn.Size = New System.Drawing.Size(200, 30)
        Me.TimesTables3Btn.TabIndex = 0
        Me.TimesTables3Btn.Text = "Times tables from 3"
        Me.TimesTables3Btn.UseVisualStyleBackColor = True
        '
        'TimesTables16Btn
        '
        Me.TimesTables16Btn.Location = New System.Drawing.Point(100, 60)
        Me.TimesTables16Btn.Name = "TimesTables16Btn"
        Me.TimesTables16Btn.Size = New System.Drawing.Size(200, 30)
        Me.TimesTables16Btn.TabIndex = 1
        Me.TimesTables16Btn.Text = "Times tables from 16"
        Me.TimesTables16Btn.UseVisualStyleBackColor = True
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
        'ThirtyMinuteTestBtn
        '
        Me.ThirtyMinuteTestBtn.Location = New System.Drawing.Point(100, 140)
        Me.ThirtyMinuteTestBtn.Name = "ThirtyMinuteTestBtn"
        Me.ThirtyMinuteTestBtn.Size = New System.Drawing.Size(200, 30)
        Me.ThirtyMinuteTestBtn.TabIndex = 3
        Me.ThirtyMinuteTestBtn.Text = "30 minute test"
        Me.ThirtyMinuteTestBtn.UseVisualStyleBackColor = True
        '
        'HomeBtn
        '
        Me.HomeBtn.Location = New System.Drawing.Point(100, 180)
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.Size = New System.Drawing.Size(200, 30)
        Me.HomeBtn.TabIndex = 4
        Me.HomeBtn.Text = "Home"
        Me.HomeBtn.UseVisualStyleBackColor = True
        '
        'UsersEmailAddress
        '
        Me.UsersEmailAddress.AutoSize = True
        Me.UsersEmailAddress.ForeColor = System.Drawing.Color.White
        Me.UsersEmailAddress.Location = New System.Drawing.Point(100, 220)
        Me.UsersEmailAddress.Name = "UsersEmailAddress"
        Me.UsersEmailAddress.Text = "UsersEmailAddress"
        Me.UsersEmailAddress.Visible = False
        '
        'Multiplication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Controls.Add(Me.UsersEmailAddress)
        Me.Controls.Add(Me.HomeBtn)
        Me.Controls.Add(Me.ThirtyMinuteTestBtn)
        Me.Controls.Add(Me.SpeedTestBtn)
        Me.Controls.Add(Me.TimesTables16Btn)
        Me.Controls.Add(Me.TimesTables3Btn)
        Me.Name = "Multiplication"
        Me.Text = "Multiplication"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TimesTables3Btn As System.Windows.Forms.Button
    Friend WithEvents TimesTables16Btn As System.Windows.Forms.Button
    Friend WithEvents SpeedTestBtn As System.Windows.Forms.Button
    Friend WithEvents ThirtyMinuteTestBtn As System.Windows.Forms.Button
    Friend WithEvents HomeBtn As System.Windows.Forms.Button
    Friend WithEvents UsersEmailAddress As System.Windows.Forms.Label
End Class
