<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PracticeMakesPerfect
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
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.HomeBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'MessageLabel
        '
        Me.MessageLabel.ForeColor = System.Drawing.Color.White
        Me.MessageLabel.Location = New System.Drawing.Point(20, 20)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(360, 100)
        Me.MessageLabel.Text = "Five wrong answers this time. Practice makes perfect: every go makes you better, so have another try!"
        '
        'HomeBtn
        '
        Me.HomeBtn.Location = New System.Drawing.Point(100, 140)
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.Size = New System.Drawing.Size(200, 30)
        Me.HomeBtn.TabIndex = 3
        Me.HomeBtn.Text = "Back to the menu"
        Me.HomeBtn.UseVisualStyleBackColor = True
        '
        'PracticeMakesPerfect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(400, 190)
        Me.Controls.Add(Me.HomeBtn)
        Me.Controls.Add(Me.MessageLabel)
        Me.Name = "PracticeMakesPerfect"
        Me.Text = "Practice makes perfect"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents HomeBtn As System.Windows.Forms.Button
End Class
