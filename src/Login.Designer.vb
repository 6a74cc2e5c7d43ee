<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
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
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Email = New System.Windows.Forms.TextBox()
        Me.UsersKey = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TrialVersion = New System.Windows.Forms.CheckBox()
        Me.ActivatedCopy = New System.Windows.Forms.CheckBox()
        Me.SchoolCheckbox = New System.Windows.Forms.CheckBox()
        Me.SignInBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(150, 30)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(200, 20)
        Me.txtUserName.TabIndex = 0
        '
        'Email
        '
        Me.Email.Location = New System.Drawing.Point(150, 65)
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(200, 20)
        Me.Email.TabIndex = 1
        '
        'UsersKey
        '
        Me.UsersKey.Location = New System.Drawing.Point(150, 100)
        Me.UsersKey.Name = "UsersKey"
        Me.UsersKey.PasswordChar = Global.Microsoft.VisualBasic.ChrW(120)
        Me.UsersKey.Size = New System.Drawing.Size(200, 20)
        Me.UsersKey.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(40, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "User name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(40, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Email"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(40, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Serial Key"
        '
        'TrialVersion
        '
        Me.TrialVersion.AutoCheck = False
        Me.TrialVersion.AutoSize = True
        Me.TrialVersion.ForeColor = System.Drawing.Color.White
        Me.TrialVersion.Location = New System.Drawing.Point(150, 135)
        Me.TrialVersion.Name = "TrialVersion"
        Me.TrialVersion.TabStop = False
        Me.TrialVersion.Text = "Trial version"
        '
        'ActivatedCopy
        '
        Me.ActivatedCopy.AutoCheck = False
        Me.ActivatedCopy.AutoSize = True
        Me.ActivatedCopy.ForeColor = System.Drawing.Color.White
        Me.ActivatedCopy.Location = New System.Drawing.Point(260, 135)
        Me.ActivatedCopy.Name = "ActivatedCopy"
        Me.ActivatedCopy.TabStop = False
        Me.ActivatedCopy.Text = "Activated copy"
        '
        'SchoolCheckbox
        '
        Me.SchoolCheckbox.AutoSize = True
        Me.SchoolCheckbox.ForeColor = System.Drawing.Color.White
        Me.SchoolCheckbox.Location = New System.Drawing.Point(150, 160)
        Me.SchoolCheckbox.Name = "SchoolCheckbox"
        Me.SchoolCheckbox.TabIndex = 3
        Me.SchoolCheckbox.Text = "School"
        '
        'SignInBtn
        '
        Me.SignInBtn.Location = New System.Drawing.Point(380, 98)
        Me.SignInBtn.Name = "SignInBtn"
        Me.SignInBtn.Size = New System.Drawing.Size(88, 23)
        Me.SignInBtn.TabIndex = 4
        Me.SignInBtn.Text = "Sign in"
        Me.SignInBtn.UseVisualStyleBackColor = True
        '
        'Login
        '
        Me.AcceptButton = Me.SignInBtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(500, 200)
        Me.Controls.Add(Me.SignInBtn)
        Me.Controls.Add(Me.SchoolCheckbox)
        Me.Controls.Add(Me.ActivatedCopy)
        Me.Controls.Add(Me.TrialVersion)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UsersKey)
        Me.Controls.Add(Me.Email)
        Me.Controls.Add(Me.txtUserName)
        Me.Name = "Login"
        Me.Text = "Login"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents Email As System.Windows.Forms.TextBox
    Friend WithEvents UsersKey As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TrialVersion As System.Windows.Forms.CheckBox
    Friend WithEvents ActivatedCopy As System.Windows.Forms.CheckBox
    Friend WithEvents SchoolCheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents SignInBtn As System.Windows.Forms.Button
End Class
