<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpaceQuiz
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SpaceQuiz))
        Me.Q1 = New System.Windows.Forms.Button()
        Me.IAmScore = New System.Windows.Forms.Label()
        Me.IncorrectAnswers = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerTextBox1 = New System.Windows.Forms.TextBox()
        Me.q2a = New System.Windows.Forms.Button()
        Me.q2 = New System.Windows.Forms.Button()
        Me.Q1A = New System.Windows.Forms.Button()
        Me.q3 = New System.Windows.Forms.Button()
        Me.q3a = New System.Windows.Forms.Button()
        Me.q4 = New System.Windows.Forms.Button()
        Me.q4a = New System.Windows.Forms.Button()
        Me.q5 = New System.Windows.Forms.Button()
        Me.q5a = New System.Windows.Forms.Button()
        Me.q6 = New System.Windows.Forms.Button()
        Me.q6a = New System.Windows.Forms.Button()
        Me.q7 = New System.Windows.Forms.Button()
        Me.q7a = New System.Windows.Forms.Button()
        Me.q8 = New System.Windows.Forms.Button()
        Me.q8a = New System.Windows.Forms.Button()
        Me.q9 = New System.Windows.Forms.Button()
        Me.q9a = New System.Windows.Forms.Button()
        Me.q10 = New System.Windows.Forms.Button()
        Me.q10a = New System.Windows.Forms.Button()
        Me.q11 = New System.Windows.Forms.Button()
        Me.q11a = New System.Windows.Forms.Button()
        Me.q12 = New System.Windows.Forms.Button()
        Me.q12a = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.q13 = New System.Windows.Forms.Button()
        Me.q13a = New System.Windows.Forms.Button()
        Me.q14 = New System.Windows.Forms.Button()
        Me.q14a = New System.Windows.Forms.Button()
        Me.q15 = New System.Windows.Forms.Button()
        Me.q15a = New System.Windows.Forms.Button()
        Me.q16 = New System.Windows.Forms.Button()
        Me.q16a = New System.Windows.Forms.Button()
        Me.q17 = New System.Windows.Forms.Button()
        Me.q17a = New System.Windows.Forms.Button()
        Me.q18 = New System.Windows.Forms.Button()
        Me.q18a = New System.Windows.Forms.Button()
        Me.q19 = New System.Windows.Forms.Button()
        Me.q19a = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.q20 = New System.Windows.Forms.Button()
        Me.q20a = New System.Windows.Forms.Button()
        Me.q21 = New System.Windows.Forms.Button()
        Me.q21a = New System.Windows.Forms.Button()
        Me.q22 = New System.Windows.Forms.Button()
        Me.q22a = New System.Windows.Forms.Button()
        Me.q23 = New System.Windows.Forms.Button()
        Me.q23a = New System.Windows.Forms.Button()
        Me.q24 = New System.Windows.Forms.Button()
        Me.q24a = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Q1
        '
        Me.Q1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Q1.Location = New System.Drawing.Point(312, 387)
        Me.Q1.Name = "Q1"
        Me.Q1.Size = New System.Drawing.Size(223, 66)
        Me.Q1.TabIndex = 0
        Me.Q1.Text = "The Sun has surface temperatures of approximately 10 million degrees"
        Me.Q1.UseVisualStyleBackColor = True
        '
        'IAmScore
        '
        Me.IAmScore.AutoSize = True
        Me.IAmScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IAmScore.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.IAmScore.Location = New System.Drawing.Point(917, 77)
        Me.IAmScore.Name = "IAmScore"
        Me.IAmScore.Size = New System.Drawing.Size(26, 29)
        Me.IAmScore.TabIndex = 2
        Me.IAmScore.Text = "0"
        '
        'IncorrectAnswers
        '
        Me.IncorrectAnswers.AutoSize = True
        Me.IncorrectAnswers.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncorrectAnswers.ForeColor = System.Drawing.Color.Red
        Me.IncorrectAnswers.Location = New System.Drawing.Point(917, 186)
        Me.IncorrectAnswers.Name = "IncorrectAnswers"
        Me.IncorrectAnswers.Size = New System.Drawing.Size(26, 29)
        Me.IncorrectAnswers.TabIndex = 3
        Me.IncorrectAnswers.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(902, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Correct"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(902, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 18)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Incorrect"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5.Location = New System.Drawing.Point(479, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(182, 37)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Space Quiz"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TimerTextBox1
        '
        Me.TimerTextBox1.Enabled = False
        Me.TimerTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerTextBox1.Location = New System.Drawing.Point(12, 70)
        Me.TimerTextBox1.Multiline = True
        Me.TimerTextBox1.Name = "TimerTextBox1"
        Me.TimerTextBox1.Size = New System.Drawing.Size(75, 42)
        Me.TimerTextBox1.TabIndex = 9
        Me.TimerTextBox1.Text = "0"
        Me.TimerTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TimerTextBox1.Visible = False
        '
        'q2a
        '
        Me.q2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q2a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q2a.Location = New System.Drawing.Point(541, 387)
        Me.q2a.Name = "q2a"
        Me.q2a.Size = New System.Drawing.Size(223, 66)
        Me.q2a.TabIndex = 16
        Me.q2a.Text = "Pluto is approximately 4.67 billion miles from the Sun"
        Me.q2a.UseVisualStyleBackColor = True
        Me.q2a.Visible = False
        '
        'q2
        '
        Me.q2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q2.Location = New System.Drawing.Point(312, 388)
        Me.q2.Name = "q2"
        Me.q2.Size = New System.Drawing.Size(223, 66)
        Me.q2.TabIndex = 15
        Me.q2.Text = "Pluto is approximately 3.67 billion miles from the Sun"
        Me.q2.UseVisualStyleBackColor = True
        Me.q2.Visible = False
        '
        'Q1A
        '
        Me.Q1A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q1A.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Q1A.Location = New System.Drawing.Point(541, 388)
        Me.Q1A.Name = "Q1A"
        Me.Q1A.Size = New System.Drawing.Size(223, 66)
        Me.Q1A.TabIndex = 17
        Me.Q1A.Text = "The Sun has surface temperatures of approximately 20 million degrees"
        Me.Q1A.UseVisualStyleBackColor = True
        '
        'q3
        '
        Me.q3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q3.Location = New System.Drawing.Point(312, 388)
        Me.q3.Name = "q3"
        Me.q3.Size = New System.Drawing.Size(223, 66)
        Me.q3.TabIndex = 18
        Me.q3.Text = "Uranus was discovered by an American astronomer"
        Me.q3.UseVisualStyleBackColor = True
        Me.q3.Visible = False
        '
        'q3a
        '
        Me.q3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q3a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q3a.Location = New System.Drawing.Point(541, 387)
        Me.q3a.Name = "q3a"
        Me.q3a.Size = New System.Drawing.Size(223, 66)
        Me.q3a.TabIndex = 19
        Me.q3a.Text = "Uranus was discovered by a British astronomer"
        Me.q3a.UseVisualStyleBackColor = True
        Me.q3a.Visible = False
        '
        'q4
        '
        Me.q4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q4.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q4.Location = New System.Drawing.Point(312, 387)
        Me.q4.Name = "q4"
        Me.q4.Size = New System.Drawing.Size(223, 66)
        Me.q4.TabIndex = 20
        Me.q4.Text = "Venus is named after the God of war"
        Me.q4.UseVisualStyleBackColor = True
        Me.q4.Visible = False
        '
        'q4a
        '
        Me.q4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q4a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q4a.Location = New System.Drawing.Point(541, 387)
        Me.q4a.Name = "q4a"
        Me.q4a.Size = New System.Drawing.Size(223, 66)
        Me.q4a.TabIndex = 21
        Me.q4a.Text = "Venus is named after the God of love and beauty"
        Me.q4a.UseVisualStyleBackColor = True
        Me.q4a.Visible = False
        '
        'q5
        '
        Me.q5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q5.Location = New System.Drawing.Point(312, 387)
        Me.q5.Name = "q5"
        Me.q5.Size = New System.Drawing.Size(223, 66)
        Me.q5.TabIndex = 22
        Me.q5.Text = "The core temperature of the Sun is approximately 40 million degrees"
        Me.q5.UseVisualStyleBackColor = True
        Me.q5.Visible = False
        '
        'q5a
        '
        Me.q5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q5a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q5a.Location = New System.Drawing.Point(541, 388)
        Me.q5a.Name = "q5a"
        Me.q5a.Size = New System.Drawing.Size(223, 66)
        Me.q5a.TabIndex = 23
        Me.q5a.Text = "The core temperature of the Sun is approximately 27 million degrees."
        Me.q5a.UseVisualStyleBackColor = True
        Me.q5a.Visible = False
        '
        'q6
        '
        Me.q6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q6.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q6.Location = New System.Drawing.Point(312, 388)
        Me.q6.Name = "q6"
        Me.q6.Size = New System.Drawing.Size(223, 66)
        Me.q6.TabIndex = 24
        Me.q6.Text = "Jupiter is known to have 5 rings"
        Me.q6.UseVisualStyleBackColor = True
        Me.q6.Visible = False
        '
        'q6a
        '
        Me.q6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q6a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q6a.Location = New System.Drawing.Point(541, 388)
        Me.q6a.Name = "q6a"
        Me.q6a.Size = New System.Drawing.Size(223, 66)
        Me.q6a.TabIndex = 25
        Me.q6a.Text = "Jupiter is known to have 4 rings"
        Me.q6a.UseVisualStyleBackColor = True
        Me.q6a.Visible = False
        '
        'q7
        '
        Me.q7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q7.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q7.Location = New System.Drawing.Point(312, 387)
        Me.q7.Name = "q7"
        Me.q7.Size = New System.Drawing.Size(223, 66)
        Me.q7.TabIndex = 26
        Me.q7.Text = "Neptune is the 9th planet from the Sun"
        Me.q7.UseVisualStyleBackColor = True
        Me.q7.Visible = False
        '
        'q7a
        '
        Me.q7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q7a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q7a.Location = New System.Drawing.Point(541, 388)
        Me.q7a.Name = "q7a"
        Me.q7a.Size = New System.Drawing.Size(223, 66)
        Me.q7a.TabIndex = 27
        Me.q7a.Text = "Neptune is the 8th planet from the Sun"
        Me.q7a.UseVisualStyleBackColor = True
        Me.q7a.Visible = False
        '
        'q8
        '
        Me.q8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q8.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q8.Location = New System.Drawing.Point(312, 387)
        Me.q8.Name = "q8"
        Me.q8.Size = New System.Drawing.Size(223, 66)
        Me.q8.TabIndex = 28
        Me.q8.Text = "Mars is rich in iron"
        Me.q8.UseVisualStyleBackColor = True
        Me.q8.Visible = False
        '
        'q8a
        '
        Me.q8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q8a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q8a.Location = New System.Drawing.Point(541, 387)
        Me.q8a.Name = "q8a"
        Me.q8a.Size = New System.Drawing.Size(223, 66)
        Me.q8a.TabIndex = 29
        Me.q8a.Text = "Mars is rich in oxygen"
        Me.q8a.UseVisualStyleBackColor = True
        Me.q8a.Visible = False
        '
        'q9
        '
        Me.q9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q9.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q9.Location = New System.Drawing.Point(312, 387)
        Me.q9.Name = "q9"
        Me.q9.Size = New System.Drawing.Size(223, 66)
        Me.q9.TabIndex = 30
        Me.q9.Text = "The planet Mercury get's hotter than 900 degrees"
        Me.q9.UseVisualStyleBackColor = True
        Me.q9.Visible = False
        '
        'q9a
        '
        Me.q9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q9a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q9a.Location = New System.Drawing.Point(541, 388)
        Me.q9a.Name = "q9a"
        Me.q9a.Size = New System.Drawing.Size(223, 66)
        Me.q9a.TabIndex = 31
        Me.q9a.Text = "The planet Mercury get's hotter than 400 degrees"
        Me.q9a.UseVisualStyleBackColor = True
        Me.q9a.Visible = False
        '
        'q10
        '
        Me.q10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q10.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q10.Location = New System.Drawing.Point(312, 387)
        Me.q10.Name = "q10"
        Me.q10.Size = New System.Drawing.Size(223, 66)
        Me.q10.TabIndex = 32
        Me.q10.Text = "Saturn has 95 times the earths mass"
        Me.q10.UseVisualStyleBackColor = True
        Me.q10.Visible = False
        '
        'q10a
        '
        Me.q10a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q10a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q10a.Location = New System.Drawing.Point(541, 388)
        Me.q10a.Name = "q10a"
        Me.q10a.Size = New System.Drawing.Size(223, 66)
        Me.q10a.TabIndex = 33
        Me.q10a.Text = "Saturn has 200 times the earths mass"
        Me.q10a.UseVisualStyleBackColor = True
        Me.q10a.Visible = False
        '
        'q11
        '
        Me.q11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q11.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q11.Location = New System.Drawing.Point(312, 387)
        Me.q11.Name = "q11"
        Me.q11.Size = New System.Drawing.Size(223, 66)
        Me.q11.TabIndex = 34
        Me.q11.Text = "Mars is known as the red planet"
        Me.q11.UseVisualStyleBackColor = True
        Me.q11.Visible = False
        '
        'q11a
        '
        Me.q11a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q11a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q11a.Location = New System.Drawing.Point(541, 388)
        Me.q11a.Name = "q11a"
        Me.q11a.Size = New System.Drawing.Size(223, 66)
        Me.q11a.TabIndex = 35
        Me.q11a.Text = "Mars is known as the blue planet"
        Me.q11a.UseVisualStyleBackColor = True
        Me.q11a.Visible = False
        '
        'q12
        '
        Me.q12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q12.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q12.Location = New System.Drawing.Point(312, 387)
        Me.q12.Name = "q12"
        Me.q12.Size = New System.Drawing.Size(223, 66)
        Me.q12.TabIndex = 36
        Me.q12.Text = "The Juno mission was launched on the 5th of August 2010"
        Me.q12.UseVisualStyleBackColor = True
        Me.q12.Visible = False
        '
        'q12a
        '
        Me.q12a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q12a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q12a.Location = New System.Drawing.Point(541, 388)
        Me.q12a.Name = "q12a"
        Me.q12a.Size = New System.Drawing.Size(223, 66)
        Me.q12a.TabIndex = 37
        Me.q12a.Text = "The Juno mission was launched on the 5th August 2011"
        Me.q12a.UseVisualStyleBackColor = True
        Me.q12a.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 38
        Me.Button1.Text = "Home"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'q13
        '
        Me.q13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q13.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q13.Location = New System.Drawing.Point(312, 388)
        Me.q13.Name = "q13"
        Me.q13.Size = New System.Drawing.Size(223, 66)
        Me.q13.TabIndex = 39
        Me.q13.Text = "Jupiter is a dwarf planet"
        Me.q13.UseVisualStyleBackColor = True
        Me.q13.Visible = False
        '
        'q13a
        '
        Me.q13a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q13a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q13a.Location = New System.Drawing.Point(541, 388)
        Me.q13a.Name = "q13a"
        Me.q13a.Size = New System.Drawing.Size(223, 66)
        Me.q13a.TabIndex = 40
        Me.q13a.Text = "Pluto is a dwarf planet"
        Me.q13a.UseVisualStyleBackColor = True
        Me.q13a.Visible = False
        '
        'q14
        '
        Me.q14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q14.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q14.Location = New System.Drawing.Point(312, 387)
        Me.q14.Name = "q14"
        Me.q14.Size = New System.Drawing.Size(223, 66)
        Me.q14.TabIndex = 41
        Me.q14.Text = "We will see Halley's comit in the year 2061"
        Me.q14.UseVisualStyleBackColor = True
        Me.q14.Visible = False
        '
        'q14a
        '
        Me.q14a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q14a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q14a.Location = New System.Drawing.Point(541, 388)
        Me.q14a.Name = "q14a"
        Me.q14a.Size = New System.Drawing.Size(223, 66)
        Me.q14a.TabIndex = 42
        Me.q14a.Text = "Halley's comit will not be visible from earth ever again"
        Me.q14a.UseVisualStyleBackColor = True
        Me.q14a.Visible = False
        '
        'q15
        '
        Me.q15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q15.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q15.Location = New System.Drawing.Point(312, 387)
        Me.q15.Name = "q15"
        Me.q15.Size = New System.Drawing.Size(223, 66)
        Me.q15.TabIndex = 43
        Me.q15.Text = "The Americans sent the first man made object in to space"
        Me.q15.UseVisualStyleBackColor = True
        Me.q15.Visible = False
        '
        'q15a
        '
        Me.q15a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q15a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q15a.Location = New System.Drawing.Point(541, 388)
        Me.q15a.Name = "q15a"
        Me.q15a.Size = New System.Drawing.Size(223, 66)
        Me.q15a.TabIndex = 44
        Me.q15a.Text = "The Russians sent the first man made object in to space"
        Me.q15a.UseVisualStyleBackColor = True
        Me.q15a.Visible = False
        '
        'q16
        '
        Me.q16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q16.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q16.Location = New System.Drawing.Point(312, 388)
        Me.q16.Name = "q16"
        Me.q16.Size = New System.Drawing.Size(223, 66)
        Me.q16.TabIndex = 45
        Me.q16.Text = "Halley's comet is named after Edmond Halley"
        Me.q16.UseVisualStyleBackColor = True
        Me.q16.Visible = False
        '
        'q16a
        '
        Me.q16a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q16a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q16a.Location = New System.Drawing.Point(541, 387)
        Me.q16a.Name = "q16a"
        Me.q16a.Size = New System.Drawing.Size(223, 66)
        Me.q16a.TabIndex = 46
        Me.q16a.Text = "Halley's comet is named after Joshuah Halley"
        Me.q16a.UseVisualStyleBackColor = True
        Me.q16a.Visible = False
        '
        'q17
        '
        Me.q17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q17.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q17.Location = New System.Drawing.Point(312, 387)
        Me.q17.Name = "q17"
        Me.q17.Size = New System.Drawing.Size(223, 66)
        Me.q17.TabIndex = 47
        Me.q17.Text = "The solar system is more than 4.5 billion years old"
        Me.q17.UseVisualStyleBackColor = True
        Me.q17.Visible = False
        '
        'q17a
        '
        Me.q17a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q17a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q17a.Location = New System.Drawing.Point(541, 388)
        Me.q17a.Name = "q17a"
        Me.q17a.Size = New System.Drawing.Size(223, 66)
        Me.q17a.TabIndex = 48
        Me.q17a.Text = "The solar system is only 400 million years old"
        Me.q17a.UseVisualStyleBackColor = True
        Me.q17a.Visible = False
        '
        'q18
        '
        Me.q18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q18.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q18.Location = New System.Drawing.Point(312, 387)
        Me.q18.Name = "q18"
        Me.q18.Size = New System.Drawing.Size(223, 66)
        Me.q18.TabIndex = 49
        Me.q18.Text = "A light year in mph travels at 186,000 miles per second"
        Me.q18.UseVisualStyleBackColor = True
        Me.q18.Visible = False
        '
        'q18a
        '
        Me.q18a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q18a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q18a.Location = New System.Drawing.Point(541, 388)
        Me.q18a.Name = "q18a"
        Me.q18a.Size = New System.Drawing.Size(223, 66)
        Me.q18a.TabIndex = 50
        Me.q18a.Text = "A light year in mph travels at 50,000 miles per second"
        Me.q18a.UseVisualStyleBackColor = True
        Me.q18a.Visible = False
        '
        'q19
        '
        Me.q19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q19.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q19.Location = New System.Drawing.Point(312, 388)
        Me.q19.Name = "q19"
        Me.q19.Size = New System.Drawing.Size(223, 66)
        Me.q19.TabIndex = 51
        Me.q19.Text = "The Sun is about 147 - 152 million kilometers away from Earth"
        Me.q19.UseVisualStyleBackColor = True
        Me.q19.Visible = False
        '
        'q19a
        '
        Me.q19a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q19a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q19a.Location = New System.Drawing.Point(541, 387)
        Me.q19a.Name = "q19a"
        Me.q19a.Size = New System.Drawing.Size(223, 66)
        Me.q19a.TabIndex = 52
        Me.q19a.Text = "The Sun is about 300 million kilometers away from Earth"
        Me.q19a.UseVisualStyleBackColor = True
        Me.q19a.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 41)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 53
        Me.Button2.Text = "Reset"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'q20
        '
        Me.q20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q20.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q20.Location = New System.Drawing.Point(312, 388)
        Me.q20.Name = "q20"
        Me.q20.Size = New System.Drawing.Size(223, 66)
        Me.q20.TabIndex = 65
        Me.q20.Text = "Light can travel about 5.87 trillion miles in one year"
        Me.q20.UseVisualStyleBackColor = True
        Me.q20.Visible = False
        '
        'q20a
        '
        Me.q20a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q20a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q20a.Location = New System.Drawing.Point(541, 387)
        Me.q20a.Name = "q20a"
        Me.q20a.Size = New System.Drawing.Size(223, 66)
        Me.q20a.TabIndex = 66
        Me.q20a.Text = "Light can travel about 5 billion miles in one year"
        Me.q20a.UseVisualStyleBackColor = True
        Me.q20a.Visible = False
        '
        'q21
        '
        Me.q21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q21.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q21.Location = New System.Drawing.Point(312, 387)
        Me.q21.Name = "q21"
        Me.q21.Size = New System.Drawing.Size(223, 66)
        Me.q21.TabIndex = 67
        Me.q21.Text = "The width of the Milky Way is around 100,000 light years"
        Me.q21.UseVisualStyleBackColor = True
        Me.q21.Visible = False
        '
        'q21a
        '
        Me.q21a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q21a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q21a.Location = New System.Drawing.Point(541, 388)
        Me.q21a.Name = "q21a"
        Me.q21a.Size = New System.Drawing.Size(223, 66)
        Me.q21a.TabIndex = 68
        Me.q21a.Text = "The width of the Milky Way is around 200,000 light years"
        Me.q21a.UseVisualStyleBackColor = True
        Me.q21a.Visible = False
        '
        'q22
        '
        Me.q22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q22.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q22.Location = New System.Drawing.Point(312, 388)
        Me.q22.Name = "q22"
        Me.q22.Size = New System.Drawing.Size(223, 66)
        Me.q22.TabIndex = 69
        Me.q22.Text = "light takes 8.3 minutes to travel from the Sun the Earth"
        Me.q22.UseVisualStyleBackColor = True
        Me.q22.Visible = False
        '
        'q22a
        '
        Me.q22a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q22a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q22a.Location = New System.Drawing.Point(541, 388)
        Me.q22a.Name = "q22a"
        Me.q22a.Size = New System.Drawing.Size(223, 66)
        Me.q22a.TabIndex = 70
        Me.q22a.Text = "light takes 9.3 minutes to travel from the Sun the Earth."
        Me.q22a.UseVisualStyleBackColor = True
        Me.q22a.Visible = False
        '
        'q23
        '
        Me.q23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q23.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q23.Location = New System.Drawing.Point(312, 388)
        Me.q23.Name = "q23"
        Me.q23.Size = New System.Drawing.Size(223, 66)
        Me.q23.TabIndex = 71
        Me.q23.Text = "The 2nd man to walk on the Moon was Buzz Aldrin"
        Me.q23.UseVisualStyleBackColor = True
        Me.q23.Visible = False
        '
        'q23a
        '
        Me.q23a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q23a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q23a.Location = New System.Drawing.Point(541, 387)
        Me.q23a.Name = "q23a"
        Me.q23a.Size = New System.Drawing.Size(223, 66)
        Me.q23a.TabIndex = 72
        Me.q23a.Text = "The 2nd man to walk on the Moon was Neil Armstrong"
        Me.q23a.UseVisualStyleBackColor = True
        Me.q23a.Visible = False
        '
        'q24
        '
        Me.q24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q24.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q24.Location = New System.Drawing.Point(312, 388)
        Me.q24.Name = "q24"
        Me.q24.Size = New System.Drawing.Size(223, 66)
        Me.q24.TabIndex = 73
        Me.q24.Text = "The centre of a comet is called an apex"
        Me.q24.UseVisualStyleBackColor = True
        Me.q24.Visible = False
        '
        'q24a
        '
        Me.q24a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q24a.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.q24a.Location = New System.Drawing.Point(541, 388)
        Me.q24a.Name = "q24a"
        Me.q24a.Size = New System.Drawing.Size(223, 66)
        Me.q24a.TabIndex = 74
        Me.q24a.Text = "The centre of a comet is called a nucleus"
        Me.q24a.UseVisualStyleBackColor = True
        Me.q24a.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(93, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(342, 191)
        Me.PictureBox1.TabIndex = 75
        Me.PictureBox1.TabStop = False
        '
        'SpaceQuiz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1030, 466)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.q24a)
        Me.Controls.Add(Me.q24)
        Me.Controls.Add(Me.q23a)
        Me.Controls.Add(Me.q23)
        Me.Controls.Add(Me.q22a)
        Me.Controls.Add(Me.q22)
        Me.Controls.Add(Me.q21a)
        Me.Controls.Add(Me.q21)
        Me.Controls.Add(Me.q20a)
        Me.Controls.Add(Me.q20)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.q19a)
        Me.Controls.Add(Me.q19)
        Me.Controls.Add(Me.q18a)
        Me.Controls.Add(Me.q18)
        Me.Controls.Add(Me.q17a)
        Me.Controls.Add(Me.q17)
        Me.Controls.Add(Me.q16a)
        Me.Controls.Add(Me.q16)
        Me.Controls.Add(Me.q15a)
        Me.Controls.Add(Me.q15)
        Me.Controls.Add(Me.q14a)
        Me.Controls.Add(Me.q14)
        Me.Controls.Add(Me.q13a)
        Me.Controls.Add(Me.q13)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.q12a)
        Me.Controls.Add(Me.q12)
        Me.Controls.Add(Me.q11a)
        Me.Controls.Add(Me.q11)
        Me.Controls.Add(Me.q10a)
        Me.Controls.Add(Me.q10)
        Me.Controls.Add(Me.q9a)
        Me.Controls.Add(Me.q9)
        Me.Controls.Add(Me.q8a)
        Me.Controls.Add(Me.q8)
        Me.Controls.Add(Me.q7a)
        Me.Controls.Add(Me.q7)
        Me.Controls.Add(Me.q6a)
        Me.Controls.Add(Me.q6)
        Me.Controls.Add(Me.q5a)
        Me.Controls.Add(Me.q5)
        Me.Controls.Add(Me.q4a)
        Me.Controls.Add(Me.q4)
        Me.Controls.Add(Me.q3a)
        Me.Controls.Add(Me.q3)
        Me.Controls.Add(Me.Q1A)
        Me.Controls.Add(Me.q2a)
        Me.Controls.Add(Me.q2)
        Me.Controls.Add(Me.TimerTextBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.IncorrectAnswers)
        Me.Controls.Add(Me.IAmScore)
        Me.Controls.Add(Me.Q1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SpaceQuiz"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Q1 As System.Windows.Forms.Button
    Friend WithEvents IAmScore As System.Windows.Forms.Label
    Friend WithEvents IncorrectAnswers As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents TimerTextBox1 As TextBox
    Friend WithEvents q2a As Button
    Friend WithEvents q2 As Button
    Friend WithEvents Q1A As Button
    Friend WithEvents q3 As Button
    Friend WithEvents q3a As Button
    Friend WithEvents q4 As Button
    Friend WithEvents q4a As Button
    Friend WithEvents q5 As Button
    Friend WithEvents q5a As Button
    Friend WithEvents q6 As Button
    Friend WithEvents q6a As Button
    Friend WithEvents q7 As Button
    Friend WithEvents q7a As Button
    Friend WithEvents q8 As Button
    Friend WithEvents q8a As Button
    Friend WithEvents q9 As Button
    Friend WithEvents q9a As Button
    Friend WithEvents q10 As Button
    Friend WithEvents q10a As Button
    Friend WithEvents q11 As Button
    Friend WithEvents q11a As Button
    Friend WithEvents q12 As Button
    Friend WithEvents q12a As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents q13 As Button
    Friend WithEvents q13a As Button
    Friend WithEvents q14 As Button
    Friend WithEvents q14a As Button
    Friend WithEvents q15 As Button
    Friend WithEvents q15a As Button
    Friend WithEvents q16 As Button
    Friend WithEvents q16a As Button
    Friend WithEvents q17 As Button
    Friend WithEvents q17a As Button
    Friend WithEvents q18 As Button
    Friend WithEvents q18a As Button
    Friend WithEvents q19 As Button
    Friend WithEvents q19a As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents q20 As Button
    Friend WithEvents q20a As Button
    Friend WithEvents q21 As Button
    Friend WithEvents q21a As Button
    Friend WithEvents q22 As Button
    Friend WithEvents q22a As Button
    Friend WithEvents q23 As Button
    Friend WithEvents q23a As Button
    Friend WithEvents q24 As Button
    Friend WithEvents q24a As Button
    Friend WithEvents PictureBox1 As PictureBox
End Class
