<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Additionvb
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
        Me.UpTo6Btn = New System.Windows.Forms.Button()
        Me.Adding3NumbersBtn = New System.Windows.Forms.Button()
        Me.AddingGameBtn = New System.Windows.Forms.Button()
        Me.HomeBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'UpTo6Btn
        '
        Me.UpTo6Btn.Location = New System.Drawing.Point(100, 20)
        Me.UpTo6Btn.Name = "UpTo6Btn"
        Me.UpTo6Btn.Size = New System.Drawing.Size(200, 30)
        Me.UpTo6Btn.TabIndex = 0
        Me.UpTo6Btn.Text = "40 questions: adding up to 6"
        Me.UpTo6Btn.UseVisualStyleBackColor = True
        '
        'Adding3NumbersBtn
        '
        Me.Adding3NumbersBtn.Location = New System.Drawing.Point(100, 60)
        Me.Adding3NumbersBtn.Name = "Adding3NumbersBtn"
        Me.Adding3NumbersBtn.Size = New System.Drawing.Size(200, 30)
        Me.Adding3NumbersBtn.TabIndex = 1
        Me.Adding3NumbersBtn.Text = "Adding three numbers"
        Me.Adding3NumbersBtn.UseVisualStyleBackColor = True
        '
        'AddingGameBtn
        '
        Me.AddingGameBtn.Location = New System.Drawing.Point(100, 100)
        Me.AddingGameBtn.Name = "AddingGameBtn"
        Me.AddingGameBtn.Size = New System.Drawing.Size(200, 30)
        Me.AddingGameBtn.TabIndex = 2
        Me.AddingGameBtn.Text = "Addition game"
        Me.AddingGameBtn.UseVisualStyleBackColor = True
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
        'Additionvb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(400, 260)
        Me.Controls.Add(Me.HomeBtn)
        Me.Controls.Add(Me.AddingGameBtn)
        Me.Controls.Add(Me.Adding3NumbersBtn)
        Me.Controls.Add(Me.UpTo6Btn)
        Me.Name = "Additionvb"
        Me.Text = "Addition"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UpTo6Btn As System.Windows.Forms.Button
    Friend WithEvents Adding3NumbersBtn As System.Windows.Forms.Button
    Friend WithEvents AddingGameBtn As System.Windows.Forms.Button
    Friend WithEvents HomeBtn As System.Windows.Forms.Button
End Class
