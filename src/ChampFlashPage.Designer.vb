<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChampFlashPage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChampFlashPage))
        Me.HomeButton = New System.Windows.Forms.Button()
        Me.AreaLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelScore1 = New System.Windows.Forms.Label()
        Me.LabelScore3 = New System.Windows.Forms.Label()
        Me.LabelScore2 = New System.Windows.Forms.Label()
        Me.LabelScore4 = New System.Windows.Forms.Label()
        Me.UserNameLoggedinLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HomeButton
        '
        Me.HomeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Location = New System.Drawing.Point(187, 440)
        Me.HomeButton.Name = "HomeButton"
        Me.HomeButton.Size = New System.Drawing.Size(299, 32)
        Me.HomeButton.TabIndex = 27
        Me.HomeButton.Text = "No internet connection ? Click here to go back home"
        Me.HomeButton.UseVisualStyleBackColor = True
        '
        'AreaLabel
        '
        Me.AreaLabel.AutoSize = True
        Me.AreaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AreaLabel.ForeColor = System.Drawing.Color.Yellow
        Me.AreaLabel.Location = New System.Drawing.Point(771, 321)
        Me.AreaLabel.Name = "AreaLabel"
        Me.AreaLabel.Size = New System.Drawing.Size(42, 16)
        Me.AreaLabel.TabIndex = 26
        Me.AreaLabel.Text = "score"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(683, 349)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(241, 42)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "is on the map"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(214, 349)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(243, 42)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "personal best"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(204, 404)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(262, 20)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Click here to see top internet scores"
        '
        'LabelScore1
        '
        Me.LabelScore1.AutoSize = True
        Me.LabelScore1.ForeColor = System.Drawing.Color.Yellow
        Me.LabelScore1.Location = New System.Drawing.Point(90, 107)
        Me.LabelScore1.Name = "LabelScore1"
        Me.LabelScore1.Size = New System.Drawing.Size(33, 13)
        Me.LabelScore1.TabIndex = 21
        Me.LabelScore1.Text = "score"
        '
        'LabelScore3
        '
        Me.LabelScore3.AutoSize = True
        Me.LabelScore3.ForeColor = System.Drawing.Color.Yellow
        Me.LabelScore3.Location = New System.Drawing.Point(727, 133)
        Me.LabelScore3.Name = "LabelScore3"
        Me.LabelScore3.Size = New System.Drawing.Size(33, 13)
        Me.LabelScore3.TabIndex = 20
        Me.LabelScore3.Text = "score"
        '
        'LabelScore2
        '
        Me.LabelScore2.AutoSize = True
        Me.LabelScore2.ForeColor = System.Drawing.Color.Yellow
        Me.LabelScore2.Location = New System.Drawing.Point(550, 85)
        Me.LabelScore2.Name = "LabelScore2"
        Me.LabelScore2.Size = New System.Drawing.Size(33, 13)
        Me.LabelScore2.TabIndex = 19
        Me.LabelScore2.Text = "score"
        '
        'LabelScore4
        '
        Me.LabelScore4.AutoSize = True
        Me.LabelScore4.ForeColor = System.Drawing.Color.Yellow
        Me.LabelScore4.Location = New System.Drawing.Point(968, 137)
        Me.LabelScore4.Name = "LabelScore4"
        Me.LabelScore4.Size = New System.Drawing.Size(33, 13)
        Me.LabelScore4.TabIndex = 18
        Me.LabelScore4.Text = "score"
        '
        'UserNameLoggedinLabel
        '
        Me.UserNameLoggedinLabel.AutoSize = True
        Me.UserNameLoggedinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameLoggedinLabel.ForeColor = System.Drawing.Color.Red
        Me.UserNameLoggedinLabel.Location = New System.Drawing.Point(264, 117)
        Me.UserNameLoggedinLabel.Name = "UserNameLoggedinLabel"
        Me.UserNameLoggedinLabel.Size = New System.Drawing.Size(109, 33)
        Me.UserNameLoggedinLabel.TabIndex = 17
        Me.UserNameLoggedinLabel.Text = "Champ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(37, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(556, 42)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Congratulations you are the new"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(231, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 42)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Champion"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label1.Location = New System.Drawing.Point(748, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 29)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Multiplication Winner"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(65, 165)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(500, 172)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'ChampFlashPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(1039, 478)
        Me.Controls.Add(Me.HomeButton)
        Me.Controls.Add(Me.AreaLabel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelScore1)
        Me.Controls.Add(Me.LabelScore3)
        Me.Controls.Add(Me.LabelScore2)
        Me.Controls.Add(Me.LabelScore4)
        Me.Controls.Add(Me.UserNameLoggedinLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ChampFlashPage"
        Me.Text = "ChampFlashPage"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HomeButton As System.Windows.Forms.Button
    Friend WithEvents AreaLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelScore1 As System.Windows.Forms.Label
    Friend WithEvents LabelScore3 As System.Windows.Forms.Label
    Friend WithEvents LabelScore2 As System.Windows.Forms.Label
    Friend WithEvents LabelScore4 As System.Windows.Forms.Label
    Friend WithEvents UserNameLoggedinLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
