<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Addition16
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Addition16))
        Me.UserNameLoggedInLabel = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.IncorrectAnswers = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TimerTextBox1 = New System.Windows.Forms.TextBox()
        Me.ButtonNext = New System.Windows.Forms.Button()
        Me.StartButton = New System.Windows.Forms.Button()
        Me.CorrectAnswerTextBox = New System.Windows.Forms.TextBox()
        Me.UserAnswerTextBox = New System.Windows.Forms.TextBox()
        Me.IAmScore = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'UserNameLoggedInLabel
        '
        Me.UserNameLoggedInLabel.AutoSize = True
        Me.UserNameLoggedInLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameLoggedInLabel.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.UserNameLoggedInLabel.Location = New System.Drawing.Point(162, 9)
        Me.UserNameLoggedInLabel.Name = "UserNameLoggedInLabel"
        Me.UserNameLoggedInLabel.Size = New System.Drawing.Size(66, 20)
        Me.UserNameLoggedInLabel.TabIndex = 142
        Me.UserNameLoggedInLabel.Text = "Label15"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label16.Location = New System.Drawing.Point(132, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 20)
        Me.Label16.TabIndex = 141
        Me.Label16.Text = "Hi"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 98)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 35)
        Me.Button1.TabIndex = 140
        Me.Button1.Text = "Reset"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label13.Location = New System.Drawing.Point(622, 357)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 55)
        Me.Label13.TabIndex = 139
        Me.Label13.Text = "X"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label12.Location = New System.Drawing.Point(546, 357)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 55)
        Me.Label12.TabIndex = 138
        Me.Label12.Text = "X"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(473, 357)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 55)
        Me.Label11.TabIndex = 137
        Me.Label11.Text = "X"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label10.Location = New System.Drawing.Point(398, 357)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 55)
        Me.Label10.TabIndex = 136
        Me.Label10.Text = "X"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label9.Location = New System.Drawing.Point(322, 357)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 55)
        Me.Label9.TabIndex = 135
        Me.Label9.Text = "X"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(825, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 33)
        Me.Label7.TabIndex = 133
        Me.Label7.Text = "Incorrect"
        '
        'IncorrectAnswers
        '
        Me.IncorrectAnswers.AutoSize = True
        Me.IncorrectAnswers.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncorrectAnswers.ForeColor = System.Drawing.Color.Red
        Me.IncorrectAnswers.Location = New System.Drawing.Point(866, 224)
        Me.IncorrectAnswers.Name = "IncorrectAnswers"
        Me.IncorrectAnswers.Size = New System.Drawing.Size(51, 55)
        Me.IncorrectAnswers.TabIndex = 132
        Me.IncorrectAnswers.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(844, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 33)
        Me.Label6.TabIndex = 131
        Me.Label6.Text = "Score"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(371, 183)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 25)
        Me.Label4.TabIndex = 129
        Me.Label4.Text = "="
        '
        'TimerTextBox1
        '
        Me.TimerTextBox1.Enabled = False
        Me.TimerTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerTextBox1.Location = New System.Drawing.Point(13, 9)
        Me.TimerTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TimerTextBox1.Name = "TimerTextBox1"
        Me.TimerTextBox1.Size = New System.Drawing.Size(112, 40)
        Me.TimerTextBox1.TabIndex = 128
        Me.TimerTextBox1.Text = "180"
        Me.TimerTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonNext
        '
        Me.ButtonNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNext.Location = New System.Drawing.Point(648, 168)
        Me.ButtonNext.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.Size = New System.Drawing.Size(122, 49)
        Me.ButtonNext.TabIndex = 127
        Me.ButtonNext.Text = "Next"
        Me.ButtonNext.UseVisualStyleBackColor = True
        '
        'StartButton
        '
        Me.StartButton.Location = New System.Drawing.Point(13, 141)
        Me.StartButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(112, 35)
        Me.StartButton.TabIndex = 126
        Me.StartButton.Text = "StartButton"
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'CorrectAnswerTextBox
        '
        Me.CorrectAnswerTextBox.Location = New System.Drawing.Point(13, 247)
        Me.CorrectAnswerTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CorrectAnswerTextBox.Name = "CorrectAnswerTextBox"
        Me.CorrectAnswerTextBox.Size = New System.Drawing.Size(112, 20)
        Me.CorrectAnswerTextBox.TabIndex = 125
        Me.CorrectAnswerTextBox.Visible = False
        '
        'UserAnswerTextBox
        '
        Me.UserAnswerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserAnswerTextBox.Location = New System.Drawing.Point(448, 168)
        Me.UserAnswerTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UserAnswerTextBox.Name = "UserAnswerTextBox"
        Me.UserAnswerTextBox.Size = New System.Drawing.Size(105, 49)
        Me.UserAnswerTextBox.TabIndex = 124
        '
        'IAmScore
        '
        Me.IAmScore.AutoSize = True
        Me.IAmScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IAmScore.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.IAmScore.Location = New System.Drawing.Point(867, 71)
        Me.IAmScore.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.IAmScore.Name = "IAmScore"
        Me.IAmScore.Size = New System.Drawing.Size(51, 55)
        Me.IAmScore.TabIndex = 123
        Me.IAmScore.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(283, 168)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 42)
        Me.Label3.TabIndex = 122
        Me.Label3.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(223, 168)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 42)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "+"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(173, 168)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 42)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "0"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label8.Location = New System.Drawing.Point(347, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(206, 15)
        Me.Label8.TabIndex = 144
        Me.Label8.Text = "Score 40 correct answers to proceed"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.Location = New System.Drawing.Point(348, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(205, 37)
        Me.Label5.TabIndex = 143
        Me.Label5.Text = "Addition Test"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 184)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 35)
        Me.Button2.TabIndex = 145
        Me.Button2.Text = "Close All Addition"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(13, 57)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 35)
        Me.Button3.TabIndex = 146
        Me.Button3.Text = "Home"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Addition16
        '
        Me.AcceptButton = Me.ButtonNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(994, 470)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.UserNameLoggedInLabel)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.IncorrectAnswers)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TimerTextBox1)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.CorrectAnswerTextBox)
        Me.Controls.Add(Me.UserAnswerTextBox)
        Me.Controls.Add(Me.IAmScore)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Addition16"
        Me.Text = "No one number will be higher than 15"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UserNameLoggedInLabel As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents IncorrectAnswers As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TimerTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNext As System.Windows.Forms.Button
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents CorrectAnswerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserAnswerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IAmScore As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
