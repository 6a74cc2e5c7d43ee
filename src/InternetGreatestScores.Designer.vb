Partial Class InternetGreatestScores
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InternetGreatestScores))
        Me.UserName9 = New System.Windows.Forms.TextBox()
        Me.UserName8 = New System.Windows.Forms.TextBox()
        Me.UserName7 = New System.Windows.Forms.TextBox()
        Me.UserName6 = New System.Windows.Forms.TextBox()
        Me.UserName5 = New System.Windows.Forms.TextBox()
        Me.UserName4 = New System.Windows.Forms.TextBox()
        Me.UserName3 = New System.Windows.Forms.TextBox()
        Me.UserName2 = New System.Windows.Forms.TextBox()
        Me.UserName1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UserName = New System.Windows.Forms.TextBox()
        Me.Userlocation9 = New System.Windows.Forms.TextBox()
        Me.Userlocation8 = New System.Windows.Forms.TextBox()
        Me.Userlocation7 = New System.Windows.Forms.TextBox()
        Me.Userlocation6 = New System.Windows.Forms.TextBox()
        Me.Userlocation5 = New System.Windows.Forms.TextBox()
        Me.Userlocation4 = New System.Windows.Forms.TextBox()
        Me.Userlocation3 = New System.Windows.Forms.TextBox()
        Me.Userlocation2 = New System.Windows.Forms.TextBox()
        Me.Userlocation1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Userlocation = New System.Windows.Forms.TextBox()
        Me.UserScore9 = New System.Windows.Forms.TextBox()
        Me.UserScore8 = New System.Windows.Forms.TextBox()
        Me.UserScore7 = New System.Windows.Forms.TextBox()
        Me.UserScore6 = New System.Windows.Forms.TextBox()
        Me.UserScore5 = New System.Windows.Forms.TextBox()
        Me.UserScore4 = New System.Windows.Forms.TextBox()
        Me.UserScore3 = New System.Windows.Forms.TextBox()
        Me.UserScore2 = New System.Windows.Forms.TextBox()
        Me.UserScore1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.UserScore = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UserNameLoggedinLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SUserScore9 = New System.Windows.Forms.TextBox()
        Me.SUserScore8 = New System.Windows.Forms.TextBox()
        Me.SUserScore7 = New System.Windows.Forms.TextBox()
        Me.SUserScore6 = New System.Windows.Forms.TextBox()
        Me.SUserScore5 = New System.Windows.Forms.TextBox()
        Me.SUserScore4 = New System.Windows.Forms.TextBox()
        Me.SUserScore3 = New System.Windows.Forms.TextBox()
        Me.SUserScore2 = New System.Windows.Forms.TextBox()
        Me.SUserScore1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.UserScoreSub = New System.Windows.Forms.TextBox()
        Me.SUserLocation9 = New System.Windows.Forms.TextBox()
        Me.SUserLocation8 = New System.Windows.Forms.TextBox()
        Me.SUserLocation7 = New System.Windows.Forms.TextBox()
        Me.SUserLocation6 = New System.Windows.Forms.TextBox()
        Me.SUserLocation5 = New System.Windows.Forms.TextBox()
        Me.SUserLocation4 = New System.Windows.Forms.TextBox()
        Me.SUserLocation3 = New System.Windows.Forms.TextBox()
        Me.SUserLocation2 = New System.Windows.Forms.TextBox()
        Me.SUserLocation1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.UserLocationSub = New System.Windows.Forms.TextBox()
        Me.SUserName9 = New System.Windows.Forms.TextBox()
        Me.SUserName8 = New System.Windows.Forms.TextBox()
        Me.SUserName7 = New System.Windows.Forms.TextBox()
        Me.SUserName6 = New System.Windows.Forms.TextBox()
        Me.SUserName5 = New System.Windows.Forms.TextBox()
        Me.SUserName4 = New System.Windows.Forms.TextBox()
        Me.SUserName3 = New System.Windows.Forms.TextBox()
        Me.SUserName2 = New System.Windows.Forms.TextBox()
        Me.SUserName1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.UserNameSub = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UserScoreMC10 = New System.Windows.Forms.TextBox()
        Me.UserScoreMC9 = New System.Windows.Forms.TextBox()
        Me.UserScoreMC8 = New System.Windows.Forms.TextBox()
        Me.UserScoreMC7 = New System.Windows.Forms.TextBox()
        Me.UserScoreMC6 = New System.Windows.Forms.TextBox()
        Me.UserScoreMC5 = New System.Windows.Forms.TextBox()
        Me.UserScoreMC4 = New System.Windows.Forms.TextBox()
        Me.UserScoreMC3 = New System.Windows.Forms.TextBox()
        Me.UserScoreMC2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.UserScoreMC1 = New System.Windows.Forms.TextBox()
        Me.UserLocationMC10 = New System.Windows.Forms.TextBox()
        Me.UserLocationMC9 = New System.Windows.Forms.TextBox()
        Me.UserLocationMC8 = New System.Windows.Forms.TextBox()
        Me.UserLocationMC7 = New System.Windows.Forms.TextBox()
        Me.UserLocationMC6 = New System.Windows.Forms.TextBox()
        Me.UserLocationMC5 = New System.Windows.Forms.TextBox()
        Me.UserLocationMC4 = New System.Windows.Forms.TextBox()
        Me.UserLocationMC3 = New System.Windows.Forms.TextBox()
        Me.UserLocationMC2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.UserLocationMC1 = New System.Windows.Forms.TextBox()
        Me.MultChUser10 = New System.Windows.Forms.TextBox()
        Me.MultChUser9 = New System.Windows.Forms.TextBox()
        Me.MultChUser8 = New System.Windows.Forms.TextBox()
        Me.MultChUser7 = New System.Windows.Forms.TextBox()
        Me.MultChUser6 = New System.Windows.Forms.TextBox()
        Me.MultChUser5 = New System.Windows.Forms.TextBox()
        Me.MultChUser4 = New System.Windows.Forms.TextBox()
        Me.MultChUser3 = New System.Windows.Forms.TextBox()
        Me.MultChUser2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.MultChUser1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.refreshBtn = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TimesTablesSc9 = New System.Windows.Forms.TextBox()
        Me.TimesTablesSc8 = New System.Windows.Forms.TextBox()
        Me.TimesTablesSc7 = New System.Windows.Forms.TextBox()
        Me.TimesTablesSc6 = New System.Windows.Forms.TextBox()
        Me.TimesTablesSc5 = New System.Windows.Forms.TextBox()
        Me.TimesTablesSc4 = New System.Windows.Forms.TextBox()
        Me.TimesTablesSc3 = New System.Windows.Forms.TextBox()
        Me.TimesTablesSc2 = New System.Windows.Forms.TextBox()
        Me.TimesTablesSc1 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TimesTablesSc = New System.Windows.Forms.TextBox()
        Me.TimesTablesLoc9 = New System.Windows.Forms.TextBox()
        Me.TimesTablesLoc8 = New System.Windows.Forms.TextBox()
        Me.TimesTablesLoc7 = New System.Windows.Forms.TextBox()
        Me.TimesTablesLoc6 = New System.Windows.Forms.TextBox()
        Me.TimesTablesLoc5 = New System.Windows.Forms.TextBox()
        Me.TimesTablesLoc4 = New System.Windows.Forms.TextBox()
        Me.TimesTablesLoc3 = New System.Windows.Forms.TextBox()
        Me.TimesTablesLoc2 = New System.Windows.Forms.TextBox()
        Me.TimesTablesLoc1 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TimesTablesLoc = New System.Windows.Forms.TextBox()
        Me.TimesTablesUserName9 = New System.Windows.Forms.TextBox()
        Me.TimesTablesUserName8 = New System.Windows.Forms.TextBox()
        Me.TimesTablesUserName7 = New System.Windows.Forms.TextBox()
        Me.TimesTablesUserName6 = New System.Windows.Forms.TextBox()
        Me.TimesTablesUserName5 = New System.Windows.Forms.TextBox()
        Me.TimesTablesUserName4 = New System.Windows.Forms.TextBox()
        Me.TimesTablesUserName3 = New System.Windows.Forms.TextBox()
        Me.TimesTablesUserName2 = New System.Windows.Forms.TextBox()
        Me.TimesTablesUserName1 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TimesTablesUserName = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.MCMultipL1Sc9 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Sc8 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Sc7 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Sc6 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Sc5 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Sc4 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Sc3 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Sc2 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Sc1 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.MCMultipL1Sc = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Loc9 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Loc8 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Loc7 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Loc6 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Loc5 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Loc4 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Loc3 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Loc2 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1Loc1 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.MCMultipL1Loc = New System.Windows.Forms.TextBox()
        Me.MCMultipL1UserName9 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1UserName8 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1UserName7 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1UserName6 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1UserName5 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1UserName4 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1UserName3 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1UserName2 = New System.Windows.Forms.TextBox()
        Me.MCMultipL1UserName1 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.MCMultipL1UserName = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'UserName9
        '
        Me.UserName9.Location = New System.Drawing.Point(100, 326)
        Me.UserName9.Name = "UserName9"
        Me.UserName9.Size = New System.Drawing.Size(100, 20)
        Me.UserName9.TabIndex = 53
        '
        'UserName8
        '
        Me.UserName8.Location = New System.Drawing.Point(100, 302)
        Me.UserName8.Name = "UserName8"
        Me.UserName8.Size = New System.Drawing.Size(100, 20)
        Me.UserName8.TabIndex = 52
        '
        'UserName7
        '
        Me.UserName7.Location = New System.Drawing.Point(100, 276)
        Me.UserName7.Name = "UserName7"
        Me.UserName7.Size = New System.Drawing.Size(100, 20)
        Me.UserName7.TabIndex = 51
        '
        'UserName6
        '
        Me.UserName6.Location = New System.Drawing.Point(100, 250)
        Me.UserName6.Name = "UserName6"
        Me.UserName6.Size = New System.Drawing.Size(100, 20)
        Me.UserName6.TabIndex = 50
        '
        'UserName5
        '
        Me.UserName5.Location = New System.Drawing.Point(100, 224)
        Me.UserName5.Name = "UserName5"
        Me.UserName5.Size = New System.Drawing.Size(100, 20)
        Me.UserName5.TabIndex = 49
        '
        'UserName4
        '
        Me.UserName4.Location = New System.Drawing.Point(100, 198)
        Me.UserName4.Name = "UserName4"
        Me.UserName4.Size = New System.Drawing.Size(100, 20)
        Me.UserName4.TabIndex = 48
        '
        'UserName3
        '
        Me.UserName3.Location = New System.Drawing.Point(100, 172)
        Me.UserName3.Name = "UserName3"
        Me.UserName3.Size = New System.Drawing.Size(100, 20)
        Me.UserName3.TabIndex = 47
        '
        'UserName2
        '
        Me.UserName2.Location = New System.Drawing.Point(100, 146)
        Me.UserName2.Name = "UserName2"
        Me.UserName2.Size = New System.Drawing.Size(100, 20)
        Me.UserName2.TabIndex = 46
        '
        'UserName1
        '
        Me.UserName1.Location = New System.Drawing.Point(100, 120)
        Me.UserName1.Name = "UserName1"
        Me.UserName1.Size = New System.Drawing.Size(100, 20)
        Me.UserName1.TabIndex = 45
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(120, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 15)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Username"
        '
        'UserName
        '
        Me.UserName.Location = New System.Drawing.Point(100, 94)
        Me.UserName.Name = "UserName"
        Me.UserName.Size = New System.Drawing.Size(100, 20)
        Me.UserName.TabIndex = 43
        '
        'Userlocation9
        '
        Me.Userlocation9.Location = New System.Drawing.Point(206, 326)
        Me.Userlocation9.Name = "Userlocation9"
        Me.Userlocation9.Size = New System.Drawing.Size(100, 20)
        Me.Userlocation9.TabIndex = 64
        '
        'Userlocation8
        '
        Me.Userlocation8.Location = New System.Drawing.Point(206, 302)
        Me.Userlocation8.Name = "Userlocation8"
        Me.Userlocation8.Size = New System.Drawing.Size(100, 20)
        Me.Userlocation8.TabIndex = 63
        '
        'Userlocation7
        '
        Me.Userlocation7.Location = New System.Drawing.Point(206, 276)
        Me.Userlocation7.Name = "Userlocation7"
        Me.Userlocation7.Size = New System.Drawing.Size(100, 20)
        Me.Userlocation7.TabIndex = 62
        '
        'Userlocation6
        '
        Me.Userlocation6.Location = New System.Drawing.Point(206, 250)
        Me.Userlocation6.Name = "Userlocation6"
        Me.Userlocation6.Size = New System.Drawing.Size(100, 20)
        Me.Userlocation6.TabIndex = 61
        '
        'Userlocation5
        '
        Me.Userlocation5.Location = New System.Drawing.Point(206, 224)
        Me.Userlocation5.Name = "Userlocation5"
        Me.Userlocation5.Size = New System.Drawing.Size(100, 20)
        Me.Userlocation5.TabIndex = 60
        '
        'Userlocation4
        '
        Me.Userlocation4.Location = New System.Drawing.Point(206, 198)
        Me.Userlocation4.Name = "Userlocation4"
        Me.Userlocation4.Size = New System.Drawing.Size(100, 20)
        Me.Userlocation4.TabIndex = 59
        '
        'Userlocation3
        '
        Me.Userlocation3.Location = New System.Drawing.Point(206, 172)
        Me.Userlocation3.Name = "Userlocation3"
        Me.Userlocation3.Size = New System.Drawing.Size(100, 20)
        Me.Userlocation3.TabIndex = 58
        '
        'Userlocation2
        '
        Me.Userlocation2.Location = New System.Drawing.Point(206, 146)
        Me.Userlocation2.Name = "Userlocation2"
        Me.Userlocation2.Size = New System.Drawing.Size(100, 20)
        Me.Userlocation2.TabIndex = 57
        '
        'Userlocation1
        '
        Me.Userlocation1.Location = New System.Drawing.Point(206, 120)
        Me.Userlocation1.Name = "Userlocation1"
        Me.Userlocation1.Size = New System.Drawing.Size(100, 20)
        Me.Userlocation1.TabIndex = 56
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(231, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 15)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "location"
        '
        'Userlocation
        '
        Me.Userlocation.Location = New System.Drawing.Point(206, 94)
        Me.Userlocation.Name = "Userlocation"
        Me.Userlocation.Size = New System.Drawing.Size(100, 20)
        Me.Userlocation.TabIndex = 54
        '
        'UserScore9
        '
        Me.UserScore9.Location = New System.Drawing.Point(312, 326)
        Me.UserScore9.Name = "UserScore9"
        Me.UserScore9.Size = New System.Drawing.Size(49, 20)
        Me.UserScore9.TabIndex = 75
        '
        'UserScore8
        '
        Me.UserScore8.Location = New System.Drawing.Point(312, 302)
        Me.UserScore8.Name = "UserScore8"
        Me.UserScore8.Size = New System.Drawing.Size(49, 20)
        Me.UserScore8.TabIndex = 74
        '
        'UserScore7
        '
        Me.UserScore7.Location = New System.Drawing.Point(312, 276)
        Me.UserScore7.Name = "UserScore7"
        Me.UserScore7.Size = New System.Drawing.Size(49, 20)
        Me.UserScore7.TabIndex = 73
        '
        'UserScore6
        '
        Me.UserScore6.Location = New System.Drawing.Point(312, 250)
        Me.UserScore6.Name = "UserScore6"
        Me.UserScore6.Size = New System.Drawing.Size(49, 20)
        Me.UserScore6.TabIndex = 72
        '
        'UserScore5
        '
        Me.UserScore5.Location = New System.Drawing.Point(312, 224)
        Me.UserScore5.Name = "UserScore5"
        Me.UserScore5.Size = New System.Drawing.Size(49, 20)
        Me.UserScore5.TabIndex = 71
        '
        'UserScore4
        '
        Me.UserScore4.Location = New System.Drawing.Point(312, 198)
        Me.UserScore4.Name = "UserScore4"
        Me.UserScore4.Size = New System.Drawing.Size(49, 20)
        Me.UserScore4.TabIndex = 70
        '
        'UserScore3
        '
        Me.UserScore3.Location = New System.Drawing.Point(312, 172)
        Me.UserScore3.Name = "UserScore3"
        Me.UserScore3.Size = New System.Drawing.Size(49, 20)
        Me.UserScore3.TabIndex = 69
        '
        'UserScore2
        '
        Me.UserScore2.Location = New System.Drawing.Point(312, 146)
        Me.UserScore2.Name = "UserScore2"
        Me.UserScore2.Size = New System.Drawing.Size(49, 20)
        Me.UserScore2.TabIndex = 68
        '
        'UserScore1
        '
        Me.UserScore1.Location = New System.Drawing.Point(312, 120)
        Me.UserScore1.Name = "UserScore1"
        Me.UserScore1.Size = New System.Drawing.Size(49, 20)
        Me.UserScore1.TabIndex = 67
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(309, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 15)
        Me.Label4.TabIndex = 66
        Me.Label4.Text = "Score"
        '
        'UserScore
        '
        Me.UserScore.Location = New System.Drawing.Point(312, 94)
        Me.UserScore.Name = "UserScore"
        Me.UserScore.Size = New System.Drawing.Size(49, 20)
        Me.UserScore.TabIndex = 65
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(93, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 16)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Hi "
        '
        'UserNameLoggedinLabel
        '
        Me.UserNameLoggedinLabel.AutoSize = True
        Me.UserNameLoggedinLabel.BackColor = System.Drawing.Color.Transparent
        Me.UserNameLoggedinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameLoggedinLabel.ForeColor = System.Drawing.Color.White
        Me.UserNameLoggedinLabel.Location = New System.Drawing.Point(120, 9)
        Me.UserNameLoggedinLabel.Name = "UserNameLoggedinLabel"
        Me.UserNameLoggedinLabel.Size = New System.Drawing.Size(90, 16)
        Me.UserNameLoggedinLabel.TabIndex = 77
        Me.UserNameLoggedinLabel.Text = "UsersName"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(409, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(284, 29)
        Me.Label6.TabIndex = 80
        Me.Label6.Text = "Internets Greatest Scores"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(141, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(184, 16)
        Me.Label7.TabIndex = 81
        Me.Label7.Text = "Multiplication Speed Test"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(459, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(171, 16)
        Me.Label8.TabIndex = 115
        Me.Label8.Text = "Subtraction Speed Test"
        '
        'SUserScore9
        '
        Me.SUserScore9.Location = New System.Drawing.Point(619, 326)
        Me.SUserScore9.Name = "SUserScore9"
        Me.SUserScore9.Size = New System.Drawing.Size(49, 20)
        Me.SUserScore9.TabIndex = 114
        '
        'SUserScore8
        '
        Me.SUserScore8.Location = New System.Drawing.Point(619, 302)
        Me.SUserScore8.Name = "SUserScore8"
        Me.SUserScore8.Size = New System.Drawing.Size(49, 20)
        Me.SUserScore8.TabIndex = 113
        '
        'SUserScore7
        '
        Me.SUserScore7.Location = New System.Drawing.Point(619, 276)
        Me.SUserScore7.Name = "SUserScore7"
        Me.SUserScore7.Size = New System.Drawing.Size(49, 20)
        Me.SUserScore7.TabIndex = 112
        '
        'SUserScore6
        '
        Me.SUserScore6.Location = New System.Drawing.Point(619, 250)
        Me.SUserScore6.Name = "SUserScore6"
        Me.SUserScore6.Size = New System.Drawing.Size(49, 20)
        Me.SUserScore6.TabIndex = 111
        '
        'SUserScore5
        '
        Me.SUserScore5.Location = New System.Drawing.Point(619, 224)
        Me.SUserScore5.Name = "SUserScore5"
        Me.SUserScore5.Size = New System.Drawing.Size(49, 20)
        Me.SUserScore5.TabIndex = 110
        '
        'SUserScore4
        '
        Me.SUserScore4.Location = New System.Drawing.Point(619, 198)
        Me.SUserScore4.Name = "SUserScore4"
        Me.SUserScore4.Size = New System.Drawing.Size(49, 20)
        Me.SUserScore4.TabIndex = 109
        '
        'SUserScore3
        '
        Me.SUserScore3.Location = New System.Drawing.Point(619, 172)
        Me.SUserScore3.Name = "SUserScore3"
        Me.SUserScore3.Size = New System.Drawing.Size(49, 20)
        Me.SUserScore3.TabIndex = 108
        '
        'SUserScore2
        '
        Me.SUserScore2.Location = New System.Drawing.Point(619, 146)
        Me.SUserScore2.Name = "SUserScore2"
        Me.SUserScore2.Size = New System.Drawing.Size(49, 20)
        Me.SUserScore2.TabIndex = 107
        '
        'SUserScore1
        '
        Me.SUserScore1.Location = New System.Drawing.Point(619, 120)
        Me.SUserScore1.Name = "SUserScore1"
        Me.SUserScore1.Size = New System.Drawing.Size(49, 20)
        Me.SUserScore1.TabIndex = 106
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(616, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 15)
        Me.Label9.TabIndex = 105
        Me.Label9.Text = "Score"
        '
        'UserScoreSub
        '
        Me.UserScoreSub.Location = New System.Drawing.Point(619, 94)
        Me.UserScoreSub.Name = "UserScoreSub"
        Me.UserScoreSub.Size = New System.Drawing.Size(49, 20)
        Me.UserScoreSub.TabIndex = 104
        '
        'SUserLocation9
        '
        Me.SUserLocation9.Location = New System.Drawing.Point(513, 326)
        Me.SUserLocation9.Name = "SUserLocation9"
        Me.SUserLocation9.Size = New System.Drawing.Size(100, 20)
        Me.SUserLocation9.TabIndex = 103
        '
        'SUserLocation8
        '
        Me.SUserLocation8.Location = New System.Drawing.Point(513, 302)
        Me.SUserLocation8.Name = "SUserLocation8"
        Me.SUserLocation8.Size = New System.Drawing.Size(100, 20)
        Me.SUserLocation8.TabIndex = 102
        '
        'SUserLocation7
        '
        Me.SUserLocation7.Location = New System.Drawing.Point(513, 276)
        Me.SUserLocation7.Name = "SUserLocation7"
        Me.SUserLocation7.Size = New System.Drawing.Size(100, 20)
        Me.SUserLocation7.TabIndex = 101
        '
        'SUserLocation6
        '
        Me.SUserLocation6.Location = New System.Drawing.Point(513, 250)
        Me.SUserLocation6.Name = "SUserLocation6"
        Me.SUserLocation6.Size = New System.Drawing.Size(100, 20)
        Me.SUserLocation6.TabIndex = 100
        '
        'SUserLocation5
        '
        Me.SUserLocation5.Location = New System.Drawing.Point(513, 224)
        Me.SUserLocation5.Name = "SUserLocation5"
        Me.SUserLocation5.Size = New System.Drawing.Size(100, 20)
        Me.SUserLocation5.TabIndex = 99
        '
        'SUserLocation4
        '
        Me.SUserLocation4.Location = New System.Drawing.Point(513, 198)
        Me.SUserLocation4.Name = "SUserLocation4"
        Me.SUserLocation4.Size = New System.Drawing.Size(100, 20)
        Me.SUserLocation4.TabIndex = 98
        '
        'SUserLocation3
        '
        Me.SUserLocation3.Location = New System.Drawing.Point(513, 172)
        Me.SUserLocation3.Name = "SUserLocation3"
        Me.SUserLocation3.Size = New System.Drawing.Size(100, 20)
        Me.SUserLocation3.TabIndex = 97
        '
        'SUserLocation2
        '
        Me.SUserLocation2.Location = New System.Drawing.Point(513, 146)
        Me.SUserLocation2.Name = "SUserLocation2"
        Me.SUserLocation2.Size = New System.Drawing.Size(100, 20)
        Me.SUserLocation2.TabIndex = 96
        '
        'SUserLocation1
        '
        Me.SUserLocation1.Location = New System.Drawing.Point(513, 120)
        Me.SUserLocation1.Name = "SUserLocation1"
        Me.SUserLocation1.Size = New System.Drawing.Size(100, 20)
        Me.SUserLocation1.TabIndex = 95
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(535, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 15)
        Me.Label10.TabIndex = 94
        Me.Label10.Text = "location"
        '
        'UserLocationSub
        '
        Me.UserLocationSub.Location = New System.Drawing.Point(513, 94)
        Me.UserLocationSub.Name = "UserLocationSub"
        Me.UserLocationSub.Size = New System.Drawing.Size(100, 20)
        Me.UserLocationSub.TabIndex = 93
        '
        'SUserName9
        '
        Me.SUserName9.Location = New System.Drawing.Point(407, 326)
        Me.SUserName9.Name = "SUserName9"
        Me.SUserName9.Size = New System.Drawing.Size(100, 20)
        Me.SUserName9.TabIndex = 92
        '
        'SUserName8
        '
        Me.SUserName8.Location = New System.Drawing.Point(407, 302)
        Me.SUserName8.Name = "SUserName8"
        Me.SUserName8.Size = New System.Drawing.Size(100, 20)
        Me.SUserName8.TabIndex = 91
        '
        'SUserName7
        '
        Me.SUserName7.Location = New System.Drawing.Point(407, 276)
        Me.SUserName7.Name = "SUserName7"
        Me.SUserName7.Size = New System.Drawing.Size(100, 20)
        Me.SUserName7.TabIndex = 90
        '
        'SUserName6
        '
        Me.SUserName6.Location = New System.Drawing.Point(407, 250)
        Me.SUserName6.Name = "SUserName6"
        Me.SUserName6.Size = New System.Drawing.Size(100, 20)
        Me.SUserName6.TabIndex = 89
        '
        'SUserName5
        '
        Me.SUserName5.Location = New System.Drawing.Point(407, 224)
        Me.SUserName5.Name = "SUserName5"
        Me.SUserName5.Size = New System.Drawing.Size(100, 20)
        Me.SUserName5.TabIndex = 88
        '
        'SUserName4
        '
        Me.SUserName4.Location = New System.Drawing.Point(407, 198)
        Me.SUserName4.Name = "SUserName4"
        Me.SUserName4.Size = New System.Drawing.Size(100, 20)
        Me.SUserName4.TabIndex = 87
        '
        'SUserName3
        '
        Me.SUserName3.Location = New System.Drawing.Point(407, 172)
        Me.SUserName3.Name = "SUserName3"
        Me.SUserName3.Size = New System.Drawing.Size(100, 20)
        Me.SUserName3.TabIndex = 86
        '
        'SUserName2
        '
        Me.SUserName2.Location = New System.Drawing.Point(407, 146)
        Me.SUserName2.Name = "SUserName2"
        Me.SUserName2.Size = New System.Drawing.Size(100, 20)
        Me.SUserName2.TabIndex = 85
        '
        'SUserName1
        '
        Me.SUserName1.Location = New System.Drawing.Point(407, 120)
        Me.SUserName1.Name = "SUserName1"
        Me.SUserName1.Size = New System.Drawing.Size(100, 20)
        Me.SUserName1.TabIndex = 84
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(424, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 15)
        Me.Label11.TabIndex = 83
        Me.Label11.Text = "Username"
        '
        'UserNameSub
        '
        Me.UserNameSub.Location = New System.Drawing.Point(407, 94)
        Me.UserNameSub.Name = "UserNameSub"
        Me.UserNameSub.Size = New System.Drawing.Size(100, 20)
        Me.UserNameSub.TabIndex = 82
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Location = New System.Drawing.Point(9, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 116
        Me.Button1.Text = "Home"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(731, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(223, 16)
        Me.Label5.TabIndex = 150
        Me.Label5.Text = "Multiplechoice Addition Level 1"
        '
        'UserScoreMC10
        '
        Me.UserScoreMC10.Location = New System.Drawing.Point(929, 326)
        Me.UserScoreMC10.Name = "UserScoreMC10"
        Me.UserScoreMC10.Size = New System.Drawing.Size(49, 20)
        Me.UserScoreMC10.TabIndex = 149
        '
        'UserScoreMC9
        '
        Me.UserScoreMC9.Location = New System.Drawing.Point(929, 302)
        Me.UserScoreMC9.Name = "UserScoreMC9"
        Me.UserScoreMC9.Size = New System.Drawing.Size(49, 20)
        Me.UserScoreMC9.TabIndex = 148
        '
        'UserScoreMC8
        '
        Me.UserScoreMC8.Location = New System.Drawing.Point(929, 276)
        Me.UserScoreMC8.Name = "UserScoreMC8"
        Me.UserScoreMC8.Size = New System.Drawing.Size(49, 20)
        Me.UserScoreMC8.TabIndex = 147
        '
        'UserScoreMC7
        '
        Me.UserScoreMC7.Location = New System.Drawing.Point(929, 250)
        Me.UserScoreMC7.Name = "UserScoreMC7"
        Me.UserScoreMC7.Size = New System.Drawing.Size(49, 20)
        Me.UserScoreMC7.TabIndex = 146
        '
        'UserScoreMC6
        '
        Me.UserScoreMC6.Location = New System.Drawing.Point(929, 224)
        Me.UserScoreMC6.Name = "UserScoreMC6"
        Me.UserScoreMC6.Size = New System.Drawing.Size(49, 20)
        Me.UserScoreMC6.TabIndex = 145
        '
        'UserScoreMC5
        '
        Me.UserScoreMC5.Location = New System.Drawing.Point(929, 198)
        Me.UserScoreMC5.Name = "UserScoreMC5"
        Me.UserScoreMC5.Size = New System.Drawing.Size(49, 20)
        Me.UserScoreMC5.TabIndex = 144
        '
        'UserScoreMC4
        '
        Me.UserScoreMC4.Location = New System.Drawing.Point(929, 172)
        Me.UserScoreMC4.Name = "UserScoreMC4"
        Me.UserScoreMC4.Size = New System.Drawing.Size(49, 20)
        Me.UserScoreMC4.TabIndex = 143
        '
        'UserScoreMC3
        '
        Me.UserScoreMC3.Location = New System.Drawing.Point(929, 146)
        Me.UserScoreMC3.Name = "UserScoreMC3"
        Me.UserScoreMC3.Size = New System.Drawing.Size(49, 20)
        Me.UserScoreMC3.TabIndex = 142
        '
        'UserScoreMC2
        '
        Me.UserScoreMC2.Location = New System.Drawing.Point(929, 120)
        Me.UserScoreMC2.Name = "UserScoreMC2"
        Me.UserScoreMC2.Size = New System.Drawing.Size(49, 20)
        Me.UserScoreMC2.TabIndex = 141
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Yellow
        Me.Label12.Location = New System.Drawing.Point(926, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 15)
        Me.Label12.TabIndex = 140
        Me.Label12.Text = "Score"
        '
        'UserScoreMC1
        '
        Me.UserScoreMC1.Location = New System.Drawing.Point(929, 94)
        Me.UserScoreMC1.Name = "UserScoreMC1"
        Me.UserScoreMC1.Size = New System.Drawing.Size(49, 20)
        Me.UserScoreMC1.TabIndex = 139
        '
        'UserLocationMC10
        '
        Me.UserLocationMC10.Location = New System.Drawing.Point(823, 326)
        Me.UserLocationMC10.Name = "UserLocationMC10"
        Me.UserLocationMC10.Size = New System.Drawing.Size(100, 20)
        Me.UserLocationMC10.TabIndex = 138
        '
        'UserLocationMC9
        '
        Me.UserLocationMC9.Location = New System.Drawing.Point(823, 302)
        Me.UserLocationMC9.Name = "UserLocationMC9"
        Me.UserLocationMC9.Size = New System.Drawing.Size(100, 20)
        Me.UserLocationMC9.TabIndex = 137
        '
        'UserLocationMC8
        '
        Me.UserLocationMC8.Location = New System.Drawing.Point(823, 276)
        Me.UserLocationMC8.Name = "UserLocationMC8"
        Me.UserLocationMC8.Size = New System.Drawing.Size(100, 20)
        Me.UserLocationMC8.TabIndex = 136
        '
        'UserLocationMC7
        '
        Me.UserLocationMC7.Location = New System.Drawing.Point(823, 250)
        Me.UserLocationMC7.Name = "UserLocationMC7"
        Me.UserLocationMC7.Size = New System.Drawing.Size(100, 20)
        Me.UserLocationMC7.TabIndex = 135
        '
        'UserLocationMC6
        '
        Me.UserLocationMC6.Location = New System.Drawing.Point(823, 224)
        Me.UserLocationMC6.Name = "UserLocationMC6"
        Me.UserLocationMC6.Size = New System.Drawing.Size(100, 20)
        Me.UserLocationMC6.TabIndex = 134
        '
        'UserLocationMC5
        '
        Me.UserLocationMC5.Location = New System.Drawing.Point(823, 198)
        Me.UserLocationMC5.Name = "UserLocationMC5"
        Me.UserLocationMC5.Size = New System.Drawing.Size(100, 20)
        Me.UserLocationMC5.TabIndex = 133
        '
        'UserLocationMC4
        '
        Me.UserLocationMC4.Location = New System.Drawing.Point(823, 172)
        Me.UserLocationMC4.Name = "UserLocationMC4"
        Me.UserLocationMC4.Size = New System.Drawing.Size(100, 20)
        Me.UserLocationMC4.TabIndex = 132
        '
        'UserLocationMC3
        '
        Me.UserLocationMC3.Location = New System.Drawing.Point(823, 146)
        Me.UserLocationMC3.Name = "UserLocationMC3"
        Me.UserLocationMC3.Size = New System.Drawing.Size(100, 20)
        Me.UserLocationMC3.TabIndex = 131
        '
        'UserLocationMC2
        '
        Me.UserLocationMC2.Location = New System.Drawing.Point(823, 120)
        Me.UserLocationMC2.Name = "UserLocationMC2"
        Me.UserLocationMC2.Size = New System.Drawing.Size(100, 20)
        Me.UserLocationMC2.TabIndex = 130
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(842, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 15)
        Me.Label13.TabIndex = 129
        Me.Label13.Text = "location"
        '
        'UserLocationMC1
        '
        Me.UserLocationMC1.Location = New System.Drawing.Point(823, 94)
        Me.UserLocationMC1.Name = "UserLocationMC1"
        Me.UserLocationMC1.Size = New System.Drawing.Size(100, 20)
        Me.UserLocationMC1.TabIndex = 128
        '
        'MultChUser10
        '
        Me.MultChUser10.Location = New System.Drawing.Point(717, 326)
        Me.MultChUser10.Name = "MultChUser10"
        Me.MultChUser10.Size = New System.Drawing.Size(100, 20)
        Me.MultChUser10.TabIndex = 127
        '
        'MultChUser9
        '
        Me.MultChUser9.Location = New System.Drawing.Point(717, 302)
        Me.MultChUser9.Name = "MultChUser9"
        Me.MultChUser9.Size = New System.Drawing.Size(100, 20)
        Me.MultChUser9.TabIndex = 126
        '
        'MultChUser8
        '
        Me.MultChUser8.Location = New System.Drawing.Point(717, 276)
        Me.MultChUser8.Name = "MultChUser8"
        Me.MultChUser8.Size = New System.Drawing.Size(100, 20)
        Me.MultChUser8.TabIndex = 125
        '
        'MultChUser7
        '
        Me.MultChUser7.Location = New System.Drawing.Point(717, 250)
        Me.MultChUser7.Name = "MultChUser7"
        Me.MultChUser7.Size = New System.Drawing.Size(100, 20)
        Me.MultChUser7.TabIndex = 124
        '
        'MultChUser6
        '
        Me.MultChUser6.Location = New System.Drawing.Point(717, 224)
        Me.MultChUser6.Name = "MultChUser6"
        Me.MultChUser6.Size = New System.Drawing.Size(100, 20)
        Me.MultChUser6.TabIndex = 123
        '
        'MultChUser5
        '
        Me.MultChUser5.Location = New System.Drawing.Point(717, 198)
        Me.MultChUser5.Name = "MultChUser5"
        Me.MultChUser5.Size = New System.Drawing.Size(100, 20)
        Me.MultChUser5.TabIndex = 122
        '
        'MultChUser4
        '
        Me.MultChUser4.Location = New System.Drawing.Point(717, 172)
        Me.MultChUser4.Name = "MultChUser4"
        Me.MultChUser4.Size = New System.Drawing.Size(100, 20)
        Me.MultChUser4.TabIndex = 121
        '
        'MultChUser3
        '
        Me.MultChUser3.Location = New System.Drawing.Point(717, 146)
        Me.MultChUser3.Name = "MultChUser3"
        Me.MultChUser3.Size = New System.Drawing.Size(100, 20)
        Me.MultChUser3.TabIndex = 120
        '
        'MultChUser2
        '
        Me.MultChUser2.Location = New System.Drawing.Point(717, 120)
        Me.MultChUser2.Name = "MultChUser2"
        Me.MultChUser2.Size = New System.Drawing.Size(100, 20)
        Me.MultChUser2.TabIndex = 119
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.Location = New System.Drawing.Point(731, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 15)
        Me.Label14.TabIndex = 118
        Me.Label14.Text = "Username"
        '
        'MultChUser1
        '
        Me.MultChUser1.Location = New System.Drawing.Point(717, 94)
        Me.MultChUser1.Name = "MultChUser1"
        Me.MultChUser1.Size = New System.Drawing.Size(100, 20)
        Me.MultChUser1.TabIndex = 117
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(69, 309)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 152
        Me.Label16.Text = "9"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(69, 333)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 13)
        Me.Label17.TabIndex = 153
        Me.Label17.Text = "10"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(69, 283)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 154
        Me.Label18.Text = "8"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(69, 257)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 155
        Me.Label19.Text = "7"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(69, 231)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 156
        Me.Label20.Text = "6"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(69, 205)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 157
        Me.Label21.Text = "5"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(69, 179)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 158
        Me.Label22.Text = "4"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(69, 153)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 159
        Me.Label23.Text = "3"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(69, 127)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 160
        Me.Label24.Text = "2"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(378, 127)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 170
        Me.Label25.Text = "2"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(378, 153)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 169
        Me.Label26.Text = "3"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(378, 179)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 168
        Me.Label27.Text = "4"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(378, 205)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 167
        Me.Label28.Text = "5"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(378, 231)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 166
        Me.Label29.Text = "6"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(378, 257)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(13, 13)
        Me.Label30.TabIndex = 165
        Me.Label30.Text = "7"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(378, 283)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 13)
        Me.Label31.TabIndex = 164
        Me.Label31.Text = "8"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(378, 333)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 13)
        Me.Label32.TabIndex = 163
        Me.Label32.Text = "10"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(378, 309)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(13, 13)
        Me.Label33.TabIndex = 162
        Me.Label33.Text = "9"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(378, 97)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 13)
        Me.Label34.TabIndex = 161
        Me.Label34.Text = "1"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(689, 127)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 13)
        Me.Label35.TabIndex = 180
        Me.Label35.Text = "2"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(689, 153)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(13, 13)
        Me.Label36.TabIndex = 179
        Me.Label36.Text = "3"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(689, 179)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(13, 13)
        Me.Label37.TabIndex = 178
        Me.Label37.Text = "4"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(689, 205)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(13, 13)
        Me.Label38.TabIndex = 177
        Me.Label38.Text = "5"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(689, 231)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(13, 13)
        Me.Label39.TabIndex = 176
        Me.Label39.Text = "6"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(689, 257)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(13, 13)
        Me.Label40.TabIndex = 175
        Me.Label40.Text = "7"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(689, 283)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(13, 13)
        Me.Label41.TabIndex = 174
        Me.Label41.Text = "8"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(689, 333)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 13)
        Me.Label42.TabIndex = 173
        Me.Label42.Text = "10"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(689, 309)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(13, 13)
        Me.Label43.TabIndex = 172
        Me.Label43.Text = "9"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(689, 97)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(13, 13)
        Me.Label44.TabIndex = 171
        Me.Label44.Text = "1"
        '
        'refreshBtn
        '
        Me.refreshBtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.refreshBtn.Location = New System.Drawing.Point(9, 33)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(75, 23)
        Me.refreshBtn.TabIndex = 181
        Me.refreshBtn.Text = "Refresh"
        Me.refreshBtn.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(72, 435)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(13, 13)
        Me.Label45.TabIndex = 224
        Me.Label45.Text = "2"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(72, 461)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(13, 13)
        Me.Label46.TabIndex = 223
        Me.Label46.Text = "3"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(72, 487)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(13, 13)
        Me.Label47.TabIndex = 222
        Me.Label47.Text = "4"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(72, 513)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 221
        Me.Label48.Text = "5"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(72, 539)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(13, 13)
        Me.Label49.TabIndex = 220
        Me.Label49.Text = "6"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(72, 565)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(13, 13)
        Me.Label50.TabIndex = 219
        Me.Label50.Text = "7"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(72, 591)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(13, 13)
        Me.Label51.TabIndex = 218
        Me.Label51.Text = "8"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(72, 641)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(19, 13)
        Me.Label52.TabIndex = 217
        Me.Label52.Text = "10"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(72, 617)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(13, 13)
        Me.Label53.TabIndex = 216
        Me.Label53.Text = "9"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(72, 405)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(13, 13)
        Me.Label54.TabIndex = 215
        Me.Label54.Text = "1"
        '
        'TimesTablesSc9
        '
        Me.TimesTablesSc9.Location = New System.Drawing.Point(312, 634)
        Me.TimesTablesSc9.Name = "TimesTablesSc9"
        Me.TimesTablesSc9.Size = New System.Drawing.Size(49, 20)
        Me.TimesTablesSc9.TabIndex = 214
        '
        'TimesTablesSc8
        '
        Me.TimesTablesSc8.Location = New System.Drawing.Point(312, 610)
        Me.TimesTablesSc8.Name = "TimesTablesSc8"
        Me.TimesTablesSc8.Size = New System.Drawing.Size(49, 20)
        Me.TimesTablesSc8.TabIndex = 213
        '
        'TimesTablesSc7
        '
        Me.TimesTablesSc7.Location = New System.Drawing.Point(312, 584)
        Me.TimesTablesSc7.Name = "TimesTablesSc7"
        Me.TimesTablesSc7.Size = New System.Drawing.Size(49, 20)
        Me.TimesTablesSc7.TabIndex = 212
        '
        'TimesTablesSc6
        '
        Me.TimesTablesSc6.Location = New System.Drawing.Point(312, 558)
        Me.TimesTablesSc6.Name = "TimesTablesSc6"
        Me.TimesTablesSc6.Size = New System.Drawing.Size(49, 20)
        Me.TimesTablesSc6.TabIndex = 211
        '
        'TimesTablesSc5
        '
        Me.TimesTablesSc5.Location = New System.Drawing.Point(312, 532)
        Me.TimesTablesSc5.Name = "TimesTablesSc5"
        Me.TimesTablesSc5.Size = New System.Drawing.Size(49, 20)
        Me.TimesTablesSc5.TabIndex = 210
        '
        'TimesTablesSc4
        '
        Me.TimesTablesSc4.Location = New System.Drawing.Point(312, 506)
        Me.TimesTablesSc4.Name = "TimesTablesSc4"
        Me.TimesTablesSc4.Size = New System.Drawing.Size(49, 20)
        Me.TimesTablesSc4.TabIndex = 209
        '
        'TimesTablesSc3
        '
        Me.TimesTablesSc3.Location = New System.Drawing.Point(312, 480)
        Me.TimesTablesSc3.Name = "TimesTablesSc3"
        Me.TimesTablesSc3.Size = New System.Drawing.Size(49, 20)
        Me.TimesTablesSc3.TabIndex = 208
        '
        'TimesTablesSc2
        '
        Me.TimesTablesSc2.Location = New System.Drawing.Point(312, 454)
        Me.TimesTablesSc2.Name = "TimesTablesSc2"
        Me.TimesTablesSc2.Size = New System.Drawing.Size(49, 20)
        Me.TimesTablesSc2.TabIndex = 207
        '
        'TimesTablesSc1
        '
        Me.TimesTablesSc1.Location = New System.Drawing.Point(312, 428)
        Me.TimesTablesSc1.Name = "TimesTablesSc1"
        Me.TimesTablesSc1.Size = New System.Drawing.Size(49, 20)
        Me.TimesTablesSc1.TabIndex = 206
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Yellow
        Me.Label55.Location = New System.Drawing.Point(309, 384)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(44, 15)
        Me.Label55.TabIndex = 205
        Me.Label55.Text = "Score"
        '
        'TimesTablesSc
        '
        Me.TimesTablesSc.Location = New System.Drawing.Point(312, 402)
        Me.TimesTablesSc.Name = "TimesTablesSc"
        Me.TimesTablesSc.Size = New System.Drawing.Size(49, 20)
        Me.TimesTablesSc.TabIndex = 204
        '
        'TimesTablesLoc9
        '
        Me.TimesTablesLoc9.Location = New System.Drawing.Point(206, 634)
        Me.TimesTablesLoc9.Name = "TimesTablesLoc9"
        Me.TimesTablesLoc9.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesLoc9.TabIndex = 203
        '
        'TimesTablesLoc8
        '
        Me.TimesTablesLoc8.Location = New System.Drawing.Point(206, 610)
        Me.TimesTablesLoc8.Name = "TimesTablesLoc8"
        Me.TimesTablesLoc8.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesLoc8.TabIndex = 202
        '
        'TimesTablesLoc7
        '
        Me.TimesTablesLoc7.Location = New System.Drawing.Point(206, 584)
        Me.TimesTablesLoc7.Name = "TimesTablesLoc7"
        Me.TimesTablesLoc7.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesLoc7.TabIndex = 201
        '
        'TimesTablesLoc6
        '
        Me.TimesTablesLoc6.Location = New System.Drawing.Point(206, 558)
        Me.TimesTablesLoc6.Name = "TimesTablesLoc6"
        Me.TimesTablesLoc6.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesLoc6.TabIndex = 200
        '
        'TimesTablesLoc5
        '
        Me.TimesTablesLoc5.Location = New System.Drawing.Point(206, 532)
        Me.TimesTablesLoc5.Name = "TimesTablesLoc5"
        Me.TimesTablesLoc5.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesLoc5.TabIndex = 199
        '
        'TimesTablesLoc4
        '
        Me.TimesTablesLoc4.Location = New System.Drawing.Point(206, 506)
        Me.TimesTablesLoc4.Name = "TimesTablesLoc4"
        Me.TimesTablesLoc4.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesLoc4.TabIndex = 198
        '
        'TimesTablesLoc3
        '
        Me.TimesTablesLoc3.Location = New System.Drawing.Point(206, 480)
        Me.TimesTablesLoc3.Name = "TimesTablesLoc3"
        Me.TimesTablesLoc3.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesLoc3.TabIndex = 197
        '
        'TimesTablesLoc2
        '
        Me.TimesTablesLoc2.Location = New System.Drawing.Point(206, 454)
        Me.TimesTablesLoc2.Name = "TimesTablesLoc2"
        Me.TimesTablesLoc2.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesLoc2.TabIndex = 196
        '
        'TimesTablesLoc1
        '
        Me.TimesTablesLoc1.Location = New System.Drawing.Point(206, 428)
        Me.TimesTablesLoc1.Name = "TimesTablesLoc1"
        Me.TimesTablesLoc1.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesLoc1.TabIndex = 195
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Yellow
        Me.Label56.Location = New System.Drawing.Point(231, 384)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(58, 15)
        Me.Label56.TabIndex = 194
        Me.Label56.Text = "location"
        '
        'TimesTablesLoc
        '
        Me.TimesTablesLoc.Location = New System.Drawing.Point(206, 402)
        Me.TimesTablesLoc.Name = "TimesTablesLoc"
        Me.TimesTablesLoc.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesLoc.TabIndex = 193
        '
        'TimesTablesUserName9
        '
        Me.TimesTablesUserName9.Location = New System.Drawing.Point(100, 634)
        Me.TimesTablesUserName9.Name = "TimesTablesUserName9"
        Me.TimesTablesUserName9.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesUserName9.TabIndex = 192
        '
        'TimesTablesUserName8
        '
        Me.TimesTablesUserName8.Location = New System.Drawing.Point(100, 610)
        Me.TimesTablesUserName8.Name = "TimesTablesUserName8"
        Me.TimesTablesUserName8.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesUserName8.TabIndex = 191
        '
        'TimesTablesUserName7
        '
        Me.TimesTablesUserName7.Location = New System.Drawing.Point(100, 584)
        Me.TimesTablesUserName7.Name = "TimesTablesUserName7"
        Me.TimesTablesUserName7.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesUserName7.TabIndex = 190
        '
        'TimesTablesUserName6
        '
        Me.TimesTablesUserName6.Location = New System.Drawing.Point(100, 558)
        Me.TimesTablesUserName6.Name = "TimesTablesUserName6"
        Me.TimesTablesUserName6.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesUserName6.TabIndex = 189
        '
        'TimesTablesUserName5
        '
        Me.TimesTablesUserName5.Location = New System.Drawing.Point(100, 532)
        Me.TimesTablesUserName5.Name = "TimesTablesUserName5"
        Me.TimesTablesUserName5.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesUserName5.TabIndex = 188
        '
        'TimesTablesUserName4
        '
        Me.TimesTablesUserName4.Location = New System.Drawing.Point(100, 506)
        Me.TimesTablesUserName4.Name = "TimesTablesUserName4"
        Me.TimesTablesUserName4.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesUserName4.TabIndex = 187
        '
        'TimesTablesUserName3
        '
        Me.TimesTablesUserName3.Location = New System.Drawing.Point(100, 480)
        Me.TimesTablesUserName3.Name = "TimesTablesUserName3"
        Me.TimesTablesUserName3.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesUserName3.TabIndex = 186
        '
        'TimesTablesUserName2
        '
        Me.TimesTablesUserName2.Location = New System.Drawing.Point(100, 454)
        Me.TimesTablesUserName2.Name = "TimesTablesUserName2"
        Me.TimesTablesUserName2.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesUserName2.TabIndex = 185
        '
        'TimesTablesUserName1
        '
        Me.TimesTablesUserName1.Location = New System.Drawing.Point(100, 428)
        Me.TimesTablesUserName1.Name = "TimesTablesUserName1"
        Me.TimesTablesUserName1.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesUserName1.TabIndex = 184
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Yellow
        Me.Label57.Location = New System.Drawing.Point(120, 384)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(73, 15)
        Me.Label57.TabIndex = 183
        Me.Label57.Text = "Username"
        '
        'TimesTablesUserName
        '
        Me.TimesTablesUserName.Location = New System.Drawing.Point(100, 402)
        Me.TimesTablesUserName.Name = "TimesTablesUserName"
        Me.TimesTablesUserName.Size = New System.Drawing.Size(100, 20)
        Me.TimesTablesUserName.TabIndex = 182
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Yellow
        Me.Label58.Location = New System.Drawing.Point(141, 359)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(203, 16)
        Me.Label58.TabIndex = 225
        Me.Label58.Text = "30 Minute Multiplication Test"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Yellow
        Me.Label59.Location = New System.Drawing.Point(411, 359)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(257, 16)
        Me.Label59.TabIndex = 269
        Me.Label59.Text = "Multiplechoice Multiplication Level 1"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(379, 435)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(13, 13)
        Me.Label60.TabIndex = 268
        Me.Label60.Text = "2"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(379, 461)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(13, 13)
        Me.Label61.TabIndex = 267
        Me.Label61.Text = "3"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(379, 487)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(13, 13)
        Me.Label62.TabIndex = 266
        Me.Label62.Text = "4"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(379, 513)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(13, 13)
        Me.Label63.TabIndex = 265
        Me.Label63.Text = "5"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(379, 539)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(13, 13)
        Me.Label64.TabIndex = 264
        Me.Label64.Text = "6"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(379, 565)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(13, 13)
        Me.Label65.TabIndex = 263
        Me.Label65.Text = "7"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(379, 591)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(13, 13)
        Me.Label66.TabIndex = 262
        Me.Label66.Text = "8"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(379, 641)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(19, 13)
        Me.Label67.TabIndex = 261
        Me.Label67.Text = "10"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(379, 617)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(13, 13)
        Me.Label68.TabIndex = 260
        Me.Label68.Text = "9"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(379, 405)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(13, 13)
        Me.Label69.TabIndex = 259
        Me.Label69.Text = "1"
        '
        'MCMultipL1Sc9
        '
        Me.MCMultipL1Sc9.Location = New System.Drawing.Point(619, 634)
        Me.MCMultipL1Sc9.Name = "MCMultipL1Sc9"
        Me.MCMultipL1Sc9.Size = New System.Drawing.Size(49, 20)
        Me.MCMultipL1Sc9.TabIndex = 258
        '
        'MCMultipL1Sc8
        '
        Me.MCMultipL1Sc8.Location = New System.Drawing.Point(619, 610)
        Me.MCMultipL1Sc8.Name = "MCMultipL1Sc8"
        Me.MCMultipL1Sc8.Size = New System.Drawing.Size(49, 20)
        Me.MCMultipL1Sc8.TabIndex = 257
        '
        'MCMultipL1Sc7
        '
        Me.MCMultipL1Sc7.Location = New System.Drawing.Point(619, 584)
        Me.MCMultipL1Sc7.Name = "MCMultipL1Sc7"
        Me.MCMultipL1Sc7.Size = New System.Drawing.Size(49, 20)
        Me.MCMultipL1Sc7.TabIndex = 256
        '
        'MCMultipL1Sc6
        '
        Me.MCMultipL1Sc6.Location = New System.Drawing.Point(619, 558)
        Me.MCMultipL1Sc6.Name = "MCMultipL1Sc6"
        Me.MCMultipL1Sc6.Size = New System.Drawing.Size(49, 20)
        Me.MCMultipL1Sc6.TabIndex = 255
        '
        'MCMultipL1Sc5
        '
        Me.MCMultipL1Sc5.Location = New System.Drawing.Point(619, 532)
        Me.MCMultipL1Sc5.Name = "MCMultipL1Sc5"
        Me.MCMultipL1Sc5.Size = New System.Drawing.Size(49, 20)
        Me.MCMultipL1Sc5.TabIndex = 254
        '
        'MCMultipL1Sc4
        '
        Me.MCMultipL1Sc4.Location = New System.Drawing.Point(619, 506)
        Me.MCMultipL1Sc4.Name = "MCMultipL1Sc4"
        Me.MCMultipL1Sc4.Size = New System.Drawing.Size(49, 20)
        Me.MCMultipL1Sc4.TabIndex = 253
        '
        'MCMultipL1Sc3
        '
        Me.MCMultipL1Sc3.Location = New System.Drawing.Point(619, 480)
        Me.MCMultipL1Sc3.Name = "MCMultipL1Sc3"
        Me.MCMultipL1Sc3.Size = New System.Drawing.Size(49, 20)
        Me.MCMultipL1Sc3.TabIndex = 252
        '
        'MCMultipL1Sc2
        '
        Me.MCMultipL1Sc2.Location = New System.Drawing.Point(619, 454)
        Me.MCMultipL1Sc2.Name = "MCMultipL1Sc2"
        Me.MCMultipL1Sc2.Size = New System.Drawing.Size(49, 20)
        Me.MCMultipL1Sc2.TabIndex = 251
        '
        'MCMultipL1Sc1
        '
        Me.MCMultipL1Sc1.Location = New System.Drawing.Point(619, 428)
        Me.MCMultipL1Sc1.Name = "MCMultipL1Sc1"
        Me.MCMultipL1Sc1.Size = New System.Drawing.Size(49, 20)
        Me.MCMultipL1Sc1.TabIndex = 250
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Yellow
        Me.Label70.Location = New System.Drawing.Point(616, 384)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(44, 15)
        Me.Label70.TabIndex = 249
        Me.Label70.Text = "Score"
        '
        'MCMultipL1Sc
        '
        Me.MCMultipL1Sc.Location = New System.Drawing.Point(619, 402)
        Me.MCMultipL1Sc.Name = "MCMultipL1Sc"
        Me.MCMultipL1Sc.Size = New System.Drawing.Size(49, 20)
        Me.MCMultipL1Sc.TabIndex = 248
        '
        'MCMultipL1Loc9
        '
        Me.MCMultipL1Loc9.Location = New System.Drawing.Point(513, 634)
        Me.MCMultipL1Loc9.Name = "MCMultipL1Loc9"
        Me.MCMultipL1Loc9.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1Loc9.TabIndex = 247
        '
        'MCMultipL1Loc8
        '
        Me.MCMultipL1Loc8.Location = New System.Drawing.Point(513, 610)
        Me.MCMultipL1Loc8.Name = "MCMultipL1Loc8"
        Me.MCMultipL1Loc8.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1Loc8.TabIndex = 246
        '
        'MCMultipL1Loc7
        '
        Me.MCMultipL1Loc7.Location = New System.Drawing.Point(513, 584)
        Me.MCMultipL1Loc7.Name = "MCMultipL1Loc7"
        Me.MCMultipL1Loc7.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1Loc7.TabIndex = 245
        '
        'MCMultipL1Loc6
        '
        Me.MCMultipL1Loc6.Location = New System.Drawing.Point(513, 558)
        Me.MCMultipL1Loc6.Name = "MCMultipL1Loc6"
        Me.MCMultipL1Loc6.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1Loc6.TabIndex = 244
        '
        'MCMultipL1Loc5
        '
        Me.MCMultipL1Loc5.Location = New System.Drawing.Point(513, 532)
        Me.MCMultipL1Loc5.Name = "MCMultipL1Loc5"
        Me.MCMultipL1Loc5.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1Loc5.TabIndex = 243
        '
        'MCMultipL1Loc4
        '
        Me.MCMultipL1Loc4.Location = New System.Drawing.Point(513, 506)
        Me.MCMultipL1Loc4.Name = "MCMultipL1Loc4"
        Me.MCMultipL1Loc4.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1Loc4.TabIndex = 242
        '
        'MCMultipL1Loc3
        '
        Me.MCMultipL1Loc3.Location = New System.Drawing.Point(513, 480)
        Me.MCMultipL1Loc3.Name = "MCMultipL1Loc3"
        Me.MCMultipL1Loc3.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1Loc3.TabIndex = 241
        '
        'MCMultipL1Loc2
        '
        Me.MCMultipL1Loc2.Location = New System.Drawing.Point(513, 454)
        Me.MCMultipL1Loc2.Name = "MCMultipL1Loc2"
        Me.MCMultipL1Loc2.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1Loc2.TabIndex = 240
        '
        'MCMultipL1Loc1
        '
        Me.MCMultipL1Loc1.Location = New System.Drawing.Point(513, 428)
        Me.MCMultipL1Loc1.Name = "MCMultipL1Loc1"
        Me.MCMultipL1Loc1.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1Loc1.TabIndex = 239
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Yellow
        Me.Label71.Location = New System.Drawing.Point(538, 384)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(58, 15)
        Me.Label71.TabIndex = 238
        Me.Label71.Text = "location"
        '
        'MCMultipL1Loc
        '
        Me.MCMultipL1Loc.Location = New System.Drawing.Point(513, 402)
        Me.MCMultipL1Loc.Name = "MCMultipL1Loc"
        Me.MCMultipL1Loc.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1Loc.TabIndex = 237
        '
        'MCMultipL1UserName9
        '
        Me.MCMultipL1UserName9.Location = New System.Drawing.Point(407, 634)
        Me.MCMultipL1UserName9.Name = "MCMultipL1UserName9"
        Me.MCMultipL1UserName9.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1UserName9.TabIndex = 236
        '
        'MCMultipL1UserName8
        '
        Me.MCMultipL1UserName8.Location = New System.Drawing.Point(407, 610)
        Me.MCMultipL1UserName8.Name = "MCMultipL1UserName8"
        Me.MCMultipL1UserName8.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1UserName8.TabIndex = 235
        '
        'MCMultipL1UserName7
        '
        Me.MCMultipL1UserName7.Location = New System.Drawing.Point(407, 584)
        Me.MCMultipL1UserName7.Name = "MCMultipL1UserName7"
        Me.MCMultipL1UserName7.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1UserName7.TabIndex = 234
        '
        'MCMultipL1UserName6
        '
        Me.MCMultipL1UserName6.Location = New System.Drawing.Point(407, 558)
        Me.MCMultipL1UserName6.Name = "MCMultipL1UserName6"
        Me.MCMultipL1UserName6.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1UserName6.TabIndex = 233
        '
        'MCMultipL1UserName5
        '
        Me.MCMultipL1UserName5.Location = New System.Drawing.Point(407, 532)
        Me.MCMultipL1UserName5.Name = "MCMultipL1UserName5"
        Me.MCMultipL1UserName5.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1UserName5.TabIndex = 232
        '
        'MCMultipL1UserName4
        '
        Me.MCMultipL1UserName4.Location = New System.Drawing.Point(407, 506)
        Me.MCMultipL1UserName4.Name = "MCMultipL1UserName4"
        Me.MCMultipL1UserName4.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1UserName4.TabIndex = 231
        '
        'MCMultipL1UserName3
        '
        Me.MCMultipL1UserName3.Location = New System.Drawing.Point(407, 480)
        Me.MCMultipL1UserName3.Name = "MCMultipL1UserName3"
        Me.MCMultipL1UserName3.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1UserName3.TabIndex = 230
        '
        'MCMultipL1UserName2
        '
        Me.MCMultipL1UserName2.Location = New System.Drawing.Point(407, 454)
        Me.MCMultipL1UserName2.Name = "MCMultipL1UserName2"
        Me.MCMultipL1UserName2.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1UserName2.TabIndex = 229
        '
        'MCMultipL1UserName1
        '
        Me.MCMultipL1UserName1.Location = New System.Drawing.Point(407, 428)
        Me.MCMultipL1UserName1.Name = "MCMultipL1UserName1"
        Me.MCMultipL1UserName1.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1UserName1.TabIndex = 228
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Yellow
        Me.Label72.Location = New System.Drawing.Point(427, 384)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(73, 15)
        Me.Label72.TabIndex = 227
        Me.Label72.Text = "Username"
        '
        'MCMultipL1UserName
        '
        Me.MCMultipL1UserName.Location = New System.Drawing.Point(407, 402)
        Me.MCMultipL1UserName.Name = "MCMultipL1UserName"
        Me.MCMultipL1UserName.Size = New System.Drawing.Size(100, 20)
        Me.MCMultipL1UserName.TabIndex = 226
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(71, 101)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 271
        Me.Label15.Text = "1"
        '
        'InternetGreatestScores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1163, 667)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.MCMultipL1Sc9)
        Me.Controls.Add(Me.MCMultipL1Sc8)
        Me.Controls.Add(Me.MCMultipL1Sc7)
        Me.Controls.Add(Me.MCMultipL1Sc6)
        Me.Controls.Add(Me.MCMultipL1Sc5)
        Me.Controls.Add(Me.MCMultipL1Sc4)
        Me.Controls.Add(Me.MCMultipL1Sc3)
        Me.Controls.Add(Me.MCMultipL1Sc2)
        Me.Controls.Add(Me.MCMultipL1Sc1)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.MCMultipL1Sc)
        Me.Controls.Add(Me.MCMultipL1Loc9)
        Me.Controls.Add(Me.MCMultipL1Loc8)
        Me.Controls.Add(Me.MCMultipL1Loc7)
        Me.Controls.Add(Me.MCMultipL1Loc6)
        Me.Controls.Add(Me.MCMultipL1Loc5)
        Me.Controls.Add(Me.MCMultipL1Loc4)
        Me.Controls.Add(Me.MCMultipL1Loc3)
        Me.Controls.Add(Me.MCMultipL1Loc2)
        Me.Controls.Add(Me.MCMultipL1Loc1)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.MCMultipL1Loc)
        Me.Controls.Add(Me.MCMultipL1UserName9)
        Me.Controls.Add(Me.MCMultipL1UserName8)
        Me.Controls.Add(Me.MCMultipL1UserName7)
        Me.Controls.Add(Me.MCMultipL1UserName6)
        Me.Controls.Add(Me.MCMultipL1UserName5)
        Me.Controls.Add(Me.MCMultipL1UserName4)
        Me.Controls.Add(Me.MCMultipL1UserName3)
        Me.Controls.Add(Me.MCMultipL1UserName2)
        Me.Controls.Add(Me.MCMultipL1UserName1)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.MCMultipL1UserName)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.TimesTablesSc9)
        Me.Controls.Add(Me.TimesTablesSc8)
        Me.Controls.Add(Me.TimesTablesSc7)
        Me.Controls.Add(Me.TimesTablesSc6)
        Me.Controls.Add(Me.TimesTablesSc5)
        Me.Controls.Add(Me.TimesTablesSc4)
        Me.Controls.Add(Me.TimesTablesSc3)
        Me.Controls.Add(Me.TimesTablesSc2)
        Me.Controls.Add(Me.TimesTablesSc1)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TimesTablesSc)
        Me.Controls.Add(Me.TimesTablesLoc9)
        Me.Controls.Add(Me.TimesTablesLoc8)
        Me.Controls.Add(Me.TimesTablesLoc7)
        Me.Controls.Add(Me.TimesTablesLoc6)
        Me.Controls.Add(Me.TimesTablesLoc5)
        Me.Controls.Add(Me.TimesTablesLoc4)
        Me.Controls.Add(Me.TimesTablesLoc3)
        Me.Controls.Add(Me.TimesTablesLoc2)
        Me.Controls.Add(Me.TimesTablesLoc1)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.TimesTablesLoc)
        Me.Controls.Add(Me.TimesTablesUserName9)
        Me.Controls.Add(Me.TimesTablesUserName8)
        Me.Controls.Add(Me.TimesTablesUserName7)
        Me.Controls.Add(Me.TimesTablesUserName6)
        Me.Controls.Add(Me.TimesTablesUserName5)
        Me.Controls.Add(Me.TimesTablesUserName4)
        Me.Controls.Add(Me.TimesTablesUserName3)
        Me.Controls.Add(Me.TimesTablesUserName2)
        Me.Controls.Add(Me.TimesTablesUserName1)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.TimesTablesUserName)
        Me.Controls.Add(Me.refreshBtn)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.UserScoreMC10)
        Me.Controls.Add(Me.UserScoreMC9)
        Me.Controls.Add(Me.UserScoreMC8)
        Me.Controls.Add(Me.UserScoreMC7)
        Me.Controls.Add(Me.UserScoreMC6)
        Me.Controls.Add(Me.UserScoreMC5)
        Me.Controls.Add(Me.UserScoreMC4)
        Me.Controls.Add(Me.UserScoreMC3)
        Me.Controls.Add(Me.UserScoreMC2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.UserScoreMC1)
        Me.Controls.Add(Me.UserLocationMC10)
        Me.Controls.Add(Me.UserLocationMC9)
        Me.Controls.Add(Me.UserLocationMC8)
        Me.Controls.Add(Me.UserLocationMC7)
        Me.Controls.Add(Me.UserLocationMC6)
        Me.Controls.Add(Me.UserLocationMC5)
        Me.Controls.Add(Me.UserLocationMC4)
        Me.Controls.Add(Me.UserLocationMC3)
        Me.Controls.Add(Me.UserLocationMC2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.UserLocationMC1)
        Me.Controls.Add(Me.MultChUser10)
        Me.Controls.Add(Me.MultChUser9)
        Me.Controls.Add(Me.MultChUser8)
        Me.Controls.Add(Me.MultChUser7)
        Me.Controls.Add(Me.MultChUser6)
        Me.Controls.Add(Me.MultChUser5)
        Me.Controls.Add(Me.MultChUser4)
        Me.Controls.Add(Me.MultChUser3)
        Me.Controls.Add(Me.MultChUser2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.MultChUser1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.SUserScore9)
        Me.Controls.Add(Me.SUserScore8)
        Me.Controls.Add(Me.SUserScore7)
        Me.Controls.Add(Me.SUserScore6)
        Me.Controls.Add(Me.SUserScore5)
        Me.Controls.Add(Me.SUserScore4)
        Me.Controls.Add(Me.SUserScore3)
        Me.Controls.Add(Me.SUserScore2)
        Me.Controls.Add(Me.SUserScore1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.UserScoreSub)
        Me.Controls.Add(Me.SUserLocation9)
        Me.Controls.Add(Me.SUserLocation8)
        Me.Controls.Add(Me.SUserLocation7)
        Me.Controls.Add(Me.SUserLocation6)
        Me.Controls.Add(Me.SUserLocation5)
        Me.Controls.Add(Me.SUserLocation4)
        Me.Controls.Add(Me.SUserLocation3)
        Me.Controls.Add(Me.SUserLocation2)
        Me.Controls.Add(Me.SUserLocation1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.UserLocationSub)
        Me.Controls.Add(Me.SUserName9)
        Me.Controls.Add(Me.SUserName8)
        Me.Controls.Add(Me.SUserName7)
        Me.Controls.Add(Me.SUserName6)
        Me.Controls.Add(Me.SUserName5)
        Me.Controls.Add(Me.SUserName4)
        Me.Controls.Add(Me.SUserName3)
        Me.Controls.Add(Me.SUserName2)
        Me.Controls.Add(Me.SUserName1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.UserNameSub)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.UserNameLoggedinLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.UserScore9)
        Me.Controls.Add(Me.UserScore8)
        Me.Controls.Add(Me.UserScore7)
        Me.Controls.Add(Me.UserScore6)
        Me.Controls.Add(Me.UserScore5)
        Me.Controls.Add(Me.UserScore4)
        Me.Controls.Add(Me.UserScore3)
        Me.Controls.Add(Me.UserScore2)
        Me.Controls.Add(Me.UserScore1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.UserScore)
        Me.Controls.Add(Me.Userlocation9)
        Me.Controls.Add(Me.Userlocation8)
        Me.Controls.Add(Me.Userlocation7)
        Me.Controls.Add(Me.Userlocation6)
        Me.Controls.Add(Me.Userlocation5)
        Me.Controls.Add(Me.Userlocation4)
        Me.Controls.Add(Me.Userlocation3)
        Me.Controls.Add(Me.Userlocation2)
        Me.Controls.Add(Me.Userlocation1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Userlocation)
        Me.Controls.Add(Me.UserName9)
        Me.Controls.Add(Me.UserName8)
        Me.Controls.Add(Me.UserName7)
        Me.Controls.Add(Me.UserName6)
        Me.Controls.Add(Me.UserName5)
        Me.Controls.Add(Me.UserName4)
        Me.Controls.Add(Me.UserName3)
        Me.Controls.Add(Me.UserName2)
        Me.Controls.Add(Me.UserName1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UserName)
        Me.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "InternetGreatestScores"
        Me.Text = " "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
