<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Confirmation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Confirmation))
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.UsersTypedSerial = New System.Windows.Forms.TextBox()
        Me.Serial = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.UsersTypedEmail = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TrialVersion = New System.Windows.Forms.CheckBox()
        Me.ActivatedCopy = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(466, 73)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(122, 23)
        Me.btnUpdate.TabIndex = 0
        Me.btnUpdate.Text = "Save && Continue"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'UsersTypedSerial
        '
        Me.UsersTypedSerial.Enabled = False
        Me.UsersTypedSerial.Location = New System.Drawing.Point(233, 100)
        Me.UsersTypedSerial.Name = "UsersTypedSerial"
        Me.UsersTypedSerial.PasswordChar = Global.Microsoft.VisualBasic.ChrW(120)
        Me.UsersTypedSerial.Size = New System.Drawing.Size(202, 20)
        Me.UsersTypedSerial.TabIndex = 138
        '
        'Serial
        '
        Me.Serial.AutoSize = True
        Me.Serial.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serial.ForeColor = System.Drawing.Color.White
        Me.Serial.Location = New System.Drawing.Point(125, 101)
        Me.Serial.Name = "Serial"
        Me.Serial.Size = New System.Drawing.Size(79, 20)
        Me.Serial.TabIndex = 137
        Me.Serial.Text = "Serial Key"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(144, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 20)
        Me.Label6.TabIndex = 136
        Me.Label6.Text = "Email"
        '
        'UsersTypedEmail
        '
        Me.UsersTypedEmail.Enabled = False
        Me.UsersTypedEmail.Location = New System.Drawing.Point(233, 56)
        Me.UsersTypedEmail.Name = "UsersTypedEmail"
        Me.UsersTypedEmail.Size = New System.Drawing.Size(202, 20)
        Me.UsersTypedEmail.TabIndex = 135
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(309, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 139
        Me.Label1.Text = "SaveYour Data"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(233, 198)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(202, 20)
        Me.TextBox1.TabIndex = 141
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(233, 224)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(202, 20)
        Me.TextBox2.TabIndex = 140
        Me.TextBox2.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(220, 263)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(230, 20)
        Me.LinkLabel1.TabIndex = 142
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Click here to buy the full version"
        '
        'TrialVersion
        '
        Me.TrialVersion.AutoSize = True
        Me.TrialVersion.ForeColor = System.Drawing.Color.White
        Me.TrialVersion.Location = New System.Drawing.Point(47, 21)
        Me.TrialVersion.Name = "TrialVersion"
        Me.TrialVersion.Size = New System.Drawing.Size(46, 17)
        Me.TrialVersion.TabIndex = 143
        Me.TrialVersion.Text = "Trial"
        Me.TrialVersion.UseVisualStyleBackColor = True
        Me.TrialVersion.Visible = False
        '
        'ActivatedCopy
        '
        Me.ActivatedCopy.AutoSize = True
        Me.ActivatedCopy.ForeColor = System.Drawing.Color.White
        Me.ActivatedCopy.Location = New System.Drawing.Point(654, 25)
        Me.ActivatedCopy.Name = "ActivatedCopy"
        Me.ActivatedCopy.Size = New System.Drawing.Size(71, 17)
        Me.ActivatedCopy.TabIndex = 144
        Me.ActivatedCopy.Text = "Activated"
        Me.ActivatedCopy.UseVisualStyleBackColor = True
        Me.ActivatedCopy.Visible = False
        '
        'Confirmation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(762, 335)
        Me.Controls.Add(Me.ActivatedCopy)
        Me.Controls.Add(Me.TrialVersion)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UsersTypedSerial)
        Me.Controls.Add(Me.Serial)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.UsersTypedEmail)
        Me.Controls.Add(Me.btnUpdate)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Confirmation"
        Me.Text = "Save your personal data on this computer "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents UsersTypedSerial As System.Windows.Forms.TextBox
    Friend WithEvents Serial As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UsersTypedEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TrialVersion As System.Windows.Forms.CheckBox
    Friend WithEvents ActivatedCopy As System.Windows.Forms.CheckBox
End Class
