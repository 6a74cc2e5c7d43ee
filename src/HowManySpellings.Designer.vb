<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HowManySpellings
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
        Me.SixWordsBtn = New System.Windows.Forms.Button()
        Me.SevenWordsBtn = New System.Windows.Forms.Button()
        Me.TenWordsBtn = New System.Windows.Forms.Button()
        Me.HomeBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'SixWordsBtn
        '
        Me.SixWordsBtn.Location = New System.Drawing.Point(100, 20)
        Me.SixWordsBtn.Name = "SixWordsBtn"
        Me.SixWordsBtn.Size = New System.Drawing.Size(200, 30)
        Me.SixWordsBtn.TabIndex = 0
        Me.SixWordsBtn.Text = "6 words"
        Me.SixWordsBtn.UseVisualStyleBackColor = True
        '
        'SevenWordsBtn
        '
        Me.SevenWordsBtn.Location = New System.Drawing.Point(100, 60)
        Me.SevenWordsBtn.Name = "SevenWordsBtn"
        Me.SevenWordsBtn.Size = New System.Drawing.Size(200, 30)
        Me.SevenWordsBtn.TabIndex = 1
        Me.SevenWordsBtn.Text = "7 words"
        Me.SevenWordsBtn.UseVisualStyleBackColor = True
        '
        'TenWordsBtn
        '
        Me.TenWordsBtn.Location = New System.Drawing.Point(100, 100)
        Me.TenWordsBtn.Name = "TenWordsBtn"
        Me.TenWordsBtn.Size = New System.Drawing.Size(200, 30)
        Me.TenWordsBtn.TabIndex = 2
        Me.TenWordsBtn.Text = "10 words"
        Me.TenWordsBtn.UseVisualStyleBackColor = True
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
        'HowManySpellings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumBlue
        Me.ClientSize = New System.Drawing.Size(400, 260)
        Me.Controls.Add(Me.HomeBtn)
        Me.Controls.Add(Me.TenWordsBtn)
        Me.Controls.Add(Me.SevenWordsBtn)
        Me.Controls.Add(Me.SixWordsBtn)
        Me.Name = "HowManySpellings"
        Me.Text = "How many spellings?"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SixWordsBtn As System.Windows.Forms.Button
    Friend WithEvents SevenWordsBtn As System.Windows.Forms.Button
    Friend WithEvents TenWordsBtn As System.Windows.Forms.Button
    Friend WithEvents HomeBtn As System.Windows.Forms.Button
End Class
