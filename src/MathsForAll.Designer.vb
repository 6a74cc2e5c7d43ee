<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MathsForAll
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UserNameLoggedInLabel = New System.Windows.Forms.Label()
        Me.UsersEmailAddress = New System.Windows.Forms.Label()
        Me.AdditionBtn = New System.Windows.Forms.Button()
        Me.SubtractionBtn = New System.Windows.Forms.Button()
        Me.MultiplicationBtn = New System.Windows.Forms.Button()
        Me.SpellingsBtn = New System.Windows.Forms.Button()
        Me.GermanNumbersBtn = New System.Windows.Forms.Button()
        Me.SpanishNumbersBtn = New System.Windows.Forms.Button()
        Me.CapitalsBtn = New System.Windows.Forms.Button()
        Me.PlanetsBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(30, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Welcome"
        '
        'UserNameLoggedInLabel
        '
        Me.UserNameLoggedInLabel.AutoSize = True
        Me.UserNameLoggedInLabel.ForeColor = System.Drawing.Color.White
        Me.UserNameLoggedInLabel.Location = New System.Drawing.Point(130, 20)
        Me.UserNameLoggedInLabel.Name = "UserNameLoggedInLabel"
        Me.UserNameLoggedInLabel.Text = ""
        '
        'UsersEmailAddress
        '
        Me.UsersEmailAddress.AutoSize = True
        Me.UsersEmailAddress.ForeColor = System.Drawing.Color.White
        Me.UsersEmailAddress.Location = New System.Drawing.Point(300, 20)
        Me.UsersEmailAddress.Name = "UsersEmailAddress"
        Me.UsersEmailAddress.Text = "UsersEmailAddress"
        Me.UsersEmailAddress.Visible = False
        '
        'AdditionBtn
        '
        Me.AdditionBtn.Location = New System.Drawing.Point(100, 60)
        Me.AdditionBtn.Name = "AdditionBtn"
        Me.AdditionBtn.Size = New System.Drawing.Size(200, 30)
        Me.AdditionBtn.TabIndex = 1
        Me.AdditionBtn.Text = "Addition"
        Me.AdditionBtn.UseVisualStyleBackColor = True
        '
        'SubtractionBtn
        '
        Me.SubtractionBtn.Location = New System.Drawing.Point(100, 100)
        Me.SubtractionBtn.Name = "SubtractionBtn"
        Me.SubtractionBtn.Size = New System.Drawing.Size(200, 30)
        Me.SubtractionBtn.TabIndex = 2
        Me.SubtractionBtn.Text = "Subtraction"
        Me.SubtractionBtn.UseVisualStyleBackColor = True
        '
        'MultiplicationBtn
        '
        Me.MultiplicationBtn.Location = New System.Drawing.Point(100, 140)
        Me.MultiplicationBtn.Name = "MultiplicationBtn"
        Me.MultiplicationBtn.Size = New System.Drawing.Size(200, 30)
        Me.MultiplicationBtn.TabIndex = 3
        Me.MultiplicationBtn.Text = "Multiplication"
        Me.MultiplicationBtn.UseVisualStyleBackColor = True
        '
        'SpellingsBtn
        '
        Me.SpellingsBtn.Location = New System.Drawing.Point(100, 180)
        Me.SpellingsBtn.Name = "SpellingsBtn"
        Me.SpellingsBtn.Size = New System.Drawing.Size(200, 30)
        Me.SpellingsBtn.TabIndex = 4
        Me.SpellingsBtn.Text = "Spellings"
        Me.SpellingsBtn.UseVisualStyleBackColor = True
        '
        'GermanNumbersBtn
        '
        Me.GermanNumbersBtn.Location = New System.Drawing.Point(100, 220)
        Me.GermanNumbersBtn.Name = "GermanNumbersBtn"
        Me.GermanNumbersBtn.Size = New System.Drawing.Size(200, 30)
        Me.GermanNumbersBtn.TabIndex = 5
        Me.GermanNumbersBtn.Text = "German numbers"
        Me.GermanNumbersBtn.UseVisualStyleBackColor = True
        '
        'SpanishNumbersBtn
        '
        Me.SpanishNumbersBtn.Location = New System.Drawing.Point(100, 260)
        Me.SpanishNumbersBtn.Name = "SpanishNumbersBtn"
        Me.SpanishNumbersBtn.Size = New System.Drawing.Size(200, 30)
        Me.SpanishNumbersBtn.TabIndex = 6
        Me.SpanishNumbersBtn.Text = "Spanish numbers"
        Me.SpanishNumbersBtn.UseVisualStyleBackColor = True
        '
        'CapitalsBtn
        '
        Me.CapitalsBtn.Location = New System.Drawing.Point(100, 300)
        Me.CapitalsBtn.Name = "CapitalsBtn"
        Me.CapitalsBtn.Size = New System.Drawing.Size(200, 30)
        Me.CapitalsBtn.TabIndex = 7
        Me.CapitalsBtn.Text = "Capitals of the world"
        Me.CapitalsBtn.UseVisualStyleBackColor = True
        '
        'PlanetsBtn
        '
        Me.PlanetsBtn.Location = New System.Drawing.Point(100, 340)
        Me.PlanetsBtn.Name = "PlanetsBtn"
        Me.PlanetsBtn.Size = New System.Drawing.Size(200, 30)
        Me.PlanetsBtn.TabIndex = 8
        Me.PlanetsBtn.Text = "Planets"
        Me.PlanetsBtn.UseVisualStyleBackColor = True
        '
        'MathsForAll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(400, 420)
        Me.Controls.Add(Me.PlanetsBtn)
        Me.Controls.Add(Me.CapitalsBtn)
        Me.Controls.Add(Me.SpanishNumbersBtn)
        Me.Controls.Add(Me.GermanNumbersBtn)
        Me.Controls.Add(Me.SpellingsBtn)
        Me.Controls.Add(Me.MultiplicationBtn)
        Me.Controls.Add(Me.SubtractionBtn)
        Me.Controls.Add(Me.AdditionBtn)
        Me.Controls.Add(Me.UsersEmailAddress)
        Me.Controls.Add(Me.UserNameLoggedInLabel)
        Me.Controls.Add(Me.Label1)
        Me.Name = "MathsForAll"
        Me.Text = "Maths for all"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UserNameLoggedInLabel As System.Windows.Forms.Label
    Friend WithEvents UsersEmailAddress As System.Windows.Forms.Label
    Friend WithEvents AdditionBtn As System.Windows.Forms.Button
    Friend WithEvents SubtractionBtn As System.Windows.Forms.Button
    Friend WithEvents MultiplicationBtn As System.Windows.Forms.Button
    Friend WithEvents SpellingsBtn As System.Windows.Forms.Button
    Friend WithEvents GermanNumbersBtn As System.Windows.Forms.Button
    Friend WithEvents SpanishNumbersBtn As System.Windows.Forms.Button
    Friend WithEvents CapitalsBtn As System.Windows.Forms.Button
    Friend WithEvents PlanetsBtn As System.Windows.Forms.Button
End Class
