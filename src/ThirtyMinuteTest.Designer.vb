<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThirtyMinuteTest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ThirtyMinuteTest))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.UserNameLoggedInLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.IncorrectAnswers = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TimerTextBox1 = New System.Windows.Forms.TextBox()
        Me.ButtonNext = New System.Windows.Forms.Button()
        Me.StartButton = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CorrectAnswerTextBox = New System.Windows.Forms.TextBox()
        Me.UserAnswerTextBox = New System.Windows.Forms.TextBox()
        Me.IAmScore = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TipLabel = New System.Windows.Forms.Label()
        Me.HighScoresButton = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(11, 146)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 22)
        Me.Button3.TabIndex = 199
        Me.Button3.Text = "Multiplication Home"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(11, 58)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 22)
        Me.Button2.TabIndex = 198
        Me.Button2.Text = "Home"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'UserNameLoggedInLabel
        '
        Me.UserNameLoggedInLabel.AutoSize = True
        Me.UserNameLoggedInLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameLoggedInLabel.ForeColor = System.Drawing.Color.White
        Me.UserNameLoggedInLabel.Location = New System.Drawing.Point(163, 10)
        Me.UserNameLoggedInLabel.Name = "UserNameLoggedInLabel"
        Me.UserNameLoggedInLabel.Size = New System.Drawing.Size(66, 20)
        Me.UserNameLoggedInLabel.TabIndex = 181
        Me.UserNameLoggedInLabel.Text = "Label15"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(133, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 20)
        Me.Label14.TabIndex = 180
        Me.Label14.Text = "Hi"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(11, 86)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 22)
        Me.Button1.TabIndex = 179
        Me.Button1.Text = "Reset"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(829, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 33)
        Me.Label7.TabIndex = 173
        Me.Label7.Text = "Incorrect"
        '
        'IncorrectAnswers
        '
        Me.IncorrectAnswers.AutoSize = True
        Me.IncorrectAnswers.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncorrectAnswers.ForeColor = System.Drawing.Color.Red
        Me.IncorrectAnswers.Location = New System.Drawing.Point(870, 232)
        Me.IncorrectAnswers.Name = "IncorrectAnswers"
        Me.IncorrectAnswers.Size = New System.Drawing.Size(51, 55)
        Me.IncorrectAnswers.TabIndex = 172
        Me.IncorrectAnswers.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(849, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 33)
        Me.Label6.TabIndex = 171
        Me.Label6.Text = "Score"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(323, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(319, 33)
        Me.Label5.TabIndex = 170
        Me.Label5.Text = "Times Tables Up To 12"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(376, 191)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 25)
        Me.Label4.TabIndex = 169
        Me.Label4.Text = "="
        '
        'TimerTextBox1
        '
        Me.TimerTextBox1.Enabled = False
        Me.TimerTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerTextBox1.Location = New System.Drawing.Point(11, 10)
        Me.TimerTextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TimerTextBox1.Name = "TimerTextBox1"
        Me.TimerTextBox1.Size = New System.Drawing.Size(112, 40)
        Me.TimerTextBox1.TabIndex = 168
        Me.TimerTextBox1.Text = "1800"
        Me.TimerTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonNext
        '
        Me.ButtonNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNext.Location = New System.Drawing.Point(653, 176)
        Me.ButtonNext.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.Size = New System.Drawing.Size(122, 49)
        Me.ButtonNext.TabIndex = 167
        Me.ButtonNext.Text = "Next"
        Me.ButtonNext.UseVisualStyleBackColor = True
        '
        'StartButton
        '
        Me.StartButton.Location = New System.Drawing.Point(11, 116)
        Me.StartButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(112, 22)
        Me.StartButton.TabIndex = 166
        Me.StartButton.Text = "StartButton"
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(129, 116)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 22)
        Me.Button4.TabIndex = 204
        Me.Button4.Text = "Pause"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CorrectAnswerTextBox
        '
        Me.CorrectAnswerTextBox.Location = New System.Drawing.Point(11, 205)
        Me.CorrectAnswerTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CorrectAnswerTextBox.Name = "CorrectAnswerTextBox"
        Me.CorrectAnswerTextBox.Size = New System.Drawing.Size(112, 20)
        Me.CorrectAnswerTextBox.TabIndex = 165
        Me.CorrectAnswerTextBox.Visible = False
        '
        'UserAnswerTextBox
        '
        Me.UserAnswerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserAnswerTextBox.Location = New System.Drawing.Point(453, 176)
        Me.UserAnswerTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UserAnswerTextBox.Name = "UserAnswerTextBox"
        Me.UserAnswerTextBox.Size = New System.Drawing.Size(105, 49)
        Me.UserAnswerTextBox.TabIndex = 164
        '
        'IAmScore
        '
        Me.IAmScore.AutoSize = True
        Me.IAmScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IAmScore.ForeColor = System.Drawing.Color.White
        Me.IAmScore.Location = New System.Drawing.Point(872, 79)
        Me.IAmScore.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.IAmScore.Name = "IAmScore"
        Me.IAmScore.Size = New System.Drawing.Size(51, 55)
        Me.IAmScore.TabIndex = 163
        Me.IAmScore.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(288, 176)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 42)
        Me.Label3.TabIndex = 162
        Me.Label3.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(228, 176)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 42)
        Me.Label2.TabIndex = 161
        Me.Label2.Text = "x"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(178, 176)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 42)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "0"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TipLabel
        '
        Me.TipLabel.AutoSize = True
        Me.TipLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipLabel.ForeColor = System.Drawing.Color.White
        Me.TipLabel.Location = New System.Drawing.Point(693, 24)
        Me.TipLabel.Name = "TipLabel"
        Me.TipLabel.Size = New System.Drawing.Size(28, 16)
        Me.TipLabel.TabIndex = 200
        Me.TipLabel.Text = "Tip"
        '
        'HighScoresButton
        '
        Me.HighScoresButton.Enabled = False
        Me.HighScoresButton.Location = New System.Drawing.Point(11, 175)
        Me.HighScoresButton.Name = "HighScoresButton"
        Me.HighScoresButton.Size = New System.Drawing.Size(112, 22)
        Me.HighScoresButton.TabIndex = 202
        Me.HighScoresButton.Text = "high score"
        Me.HighScoresButton.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(642, 371)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(59, 61)
        Me.PictureBox5.TabIndex = 178
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(562, 371)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(60, 61)
        Me.PictureBox4.TabIndex = 177
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(474, 371)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(60, 61)
        Me.PictureBox3.TabIndex = 176
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(392, 371)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(61, 61)
        Me.PictureBox2.TabIndex = 175
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(308, 371)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(59, 61)
        Me.PictureBox1.TabIndex = 174
        Me.PictureBox1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(672, 233)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 203
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'ThirtyMinuteTest
        '
        Me.AcceptButton = Me.ButtonNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(1025, 516)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.HighScoresButton)
        Me.Controls.Add(Me.TipLabel)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.UserNameLoggedInLabel)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.IncorrectAnswers)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TimerTextBox1)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.CorrectAnswerTextBox)
        Me.Controls.Add(Me.UserAnswerTextBox)
        Me.Controls.Add(Me.IAmScore)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ThirtyMinuteTest"
        Me.Text = "30 Minute Test"
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents UserNameLoggedInLabel As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents IncorrectAnswers As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TimerTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNext As System.Windows.Forms.Button
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CorrectAnswerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserAnswerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IAmScore As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TipLabel As System.Windows.Forms.Label
    Friend WithEvents HighScoresButton As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
