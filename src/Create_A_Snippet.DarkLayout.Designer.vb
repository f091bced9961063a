<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Create_A_Snippet
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Create_A_Snippet))
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.rtbsc = New System.Windows.Forms.RichTextBox
        Me.btnCreate = New System.Windows.Forms.Button
        Me.txtformat = New System.Windows.Forms.TextBox
        Me.txtShortcut = New System.Windows.Forms.TextBox
        Me.txtAuthor = New System.Windows.Forms.TextBox
        Me.cbLanguage = New System.Windows.Forms.ComboBox
        Me.txtDiscription = New System.Windows.Forms.TextBox
        Me.lblAdditional = New System.Windows.Forms.Label
        Me.txtAssembly = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblFormat = New System.Windows.Forms.Label
        Me.lblShortcut = New System.Windows.Forms.Label
        Me.lblAuthor = New System.Windows.Forms.Label
        Me.lblLang = New System.Windows.Forms.Label
        Me.lblLoc = New System.Windows.Forms.Label
        Me.lblDiscription = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTitle.ForeColor = System.Drawing.Color.White
        Me.txtTitle.Location = New System.Drawing.Point(12, 25)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(348, 13)
        Me.txtTitle.TabIndex = 0
        '
        'rtbsc
        '
        Me.rtbsc.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.rtbsc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbsc.ForeColor = System.Drawing.Color.White
        Me.rtbsc.Location = New System.Drawing.Point(12, 82)
        Me.rtbsc.Name = "rtbsc"
        Me.rtbsc.Size = New System.Drawing.Size(276, 156)
        Me.rtbsc.TabIndex = 1
        Me.rtbsc.Text = ""
        '
        'btnCreate
        '
        Me.btnCreate.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCreate.ForeColor = System.Drawing.Color.White
        Me.btnCreate.Location = New System.Drawing.Point(294, 82)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(103, 19)
        Me.btnCreate.TabIndex = 2
        Me.btnCreate.Text = "Create"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'txtformat
        '
        Me.txtformat.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.txtformat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtformat.ForeColor = System.Drawing.Color.White
        Me.txtformat.Location = New System.Drawing.Point(12, 64)
        Me.txtformat.Name = "txtformat"
        Me.txtformat.Size = New System.Drawing.Size(116, 13)
        Me.txtformat.TabIndex = 3
        '
        'txtShortcut
        '
        Me.txtShortcut.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.txtShortcut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShortcut.ForeColor = System.Drawing.Color.White
        Me.txtShortcut.Location = New System.Drawing.Point(134, 64)
        Me.txtShortcut.Name = "txtShortcut"
        Me.txtShortcut.Size = New System.Drawing.Size(126, 13)
        Me.txtShortcut.TabIndex = 4
        '
        'txtAuthor
        '
        Me.txtAuthor.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.txtAuthor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAuthor.ForeColor = System.Drawing.Color.White
        Me.txtAuthor.Location = New System.Drawing.Point(210, 64)
        Me.txtAuthor.Name = "txtAuthor"
        Me.txtAuthor.Size = New System.Drawing.Size(150, 13)
        Me.txtAuthor.TabIndex = 5
        '
        'cbLanguage
        '
        Me.cbLanguage.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.cbLanguage.ForeColor = System.Drawing.Color.White
        Me.cbLanguage.FormattingEnabled = True
        Me.cbLanguage.Items.AddRange(New Object() {"VB", "CSharp"})
        Me.cbLanguage.Location = New System.Drawing.Point(294, 25)
        Me.cbLanguage.Name = "cbLanguage"
        Me.cbLanguage.Size = New System.Drawing.Size(86, 21)
        Me.cbLanguage.TabIndex = 7
        Me.cbLanguage.Text = "VB"
        '
        'txtDiscription
        '
        Me.txtDiscription.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.txtDiscription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDiscription.ForeColor = System.Drawing.Color.White
        Me.txtDiscription.Location = New System.Drawing.Point(12, 46)
        Me.txtDiscription.Name = "txtDiscription"
        Me.txtDiscription.Size = New System.Drawing.Size(348, 13)
        Me.txtDiscription.TabIndex = 9
        '
        'lblAdditional
        '
        Me.lblAdditional.AutoSize = True
        Me.lblAdditional.Location = New System.Drawing.Point(9, 253)
        Me.lblAdditional.Name = "lblAdditional"
        Me.lblAdditional.Size = New System.Drawing.Size(89, 13)
        Me.lblAdditional.TabIndex = 10
        Me.lblAdditional.Text = "Aditional Assemly"
        '
        'txtAssembly
        '
        Me.txtAssembly.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.txtAssembly.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAssembly.ForeColor = System.Drawing.Color.White
        Me.txtAssembly.Location = New System.Drawing.Point(12, 269)
        Me.txtAssembly.Name = "txtAssembly"
        Me.txtAssembly.Size = New System.Drawing.Size(348, 13)
        Me.txtAssembly.TabIndex = 11
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(294, 107)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(103, 19)
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblDiscription)
        Me.GroupBox1.Controls.Add(Me.lblLoc)
        Me.GroupBox1.Controls.Add(Me.lblLang)
        Me.GroupBox1.Controls.Add(Me.lblAuthor)
        Me.GroupBox1.Controls.Add(Me.lblShortcut)
        Me.GroupBox1.Controls.Add(Me.lblFormat)
        Me.GroupBox1.Controls.Add(Me.lblTitle)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(-3, -4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(396, 329)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Location = New System.Drawing.Point(13, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(27, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Title"
        '
        'lblFormat
        '
        Me.lblFormat.AutoSize = True
        Me.lblFormat.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFormat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFormat.Location = New System.Drawing.Point(13, 55)
        Me.lblFormat.Name = "lblFormat"
        Me.lblFormat.Size = New System.Drawing.Size(50, 16)
        Me.lblFormat.TabIndex = 1
        Me.lblFormat.Text = "Format"
        '
        'lblShortcut
        '
        Me.lblShortcut.AutoSize = True
        Me.lblShortcut.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblShortcut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShortcut.Location = New System.Drawing.Point(135, 55)
        Me.lblShortcut.Name = "lblShortcut"
        Me.lblShortcut.Size = New System.Drawing.Size(52, 16)
        Me.lblShortcut.TabIndex = 2
        Me.lblShortcut.Text = "Shortcut"
        '
        'lblAuthor
        '
        Me.lblAuthor.AutoSize = True
        Me.lblAuthor.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAuthor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAuthor.Location = New System.Drawing.Point(211, 55)
        Me.lblAuthor.Name = "lblAuthor"
        Me.lblAuthor.Size = New System.Drawing.Size(44, 16)
        Me.lblAuthor.TabIndex = 3
        Me.lblAuthor.Text = "Author"
        '
        'lblLang
        '
        Me.lblLang.AutoSize = True
        Me.lblLang.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblLang.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLang.Location = New System.Drawing.Point(295, 16)
        Me.lblLang.Name = "lblLang"
        Me.lblLang.Size = New System.Drawing.Size(49, 16)
        Me.lblLang.TabIndex = 4
        Me.lblLang.Text = "Language"
        '
        'lblLoc
        '
        Me.lblLoc.AutoSize = True
        Me.lblLoc.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblLoc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLoc.Location = New System.Drawing.Point(13, 217)
        Me.lblLoc.Name = "lblLoc"
        Me.lblLoc.Size = New System.Drawing.Size(132, 16)
        Me.lblLoc.TabIndex = 5
        Me.lblLoc.Text = "Location in Application"
        '
        'lblDiscription
        '
        Me.lblDiscription.AutoSize = True
        Me.lblDiscription.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblDiscription.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDiscription.Location = New System.Drawing.Point(13, 34)
        Me.lblDiscription.Name = "lblDiscription"
        Me.lblDiscription.Size = New System.Drawing.Size(60, 16)
        Me.lblDiscription.TabIndex = 6
        Me.lblDiscription.Text = "Discription"
        '
        'Create_A_Snippet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(389, 322)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtAssembly)
        Me.Controls.Add(Me.lblAdditional)
        Me.Controls.Add(Me.txtDiscription)
        Me.Controls.Add(Me.cbLanguage)
        Me.Controls.Add(Me.txtAuthor)
        Me.Controls.Add(Me.txtShortcut)
        Me.Controls.Add(Me.txtformat)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.rtbsc)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Create_A_Snippet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create A Snippet"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents btnCreate As System.Windows.Forms.Button
    Public WithEvents lblAdditional As System.Windows.Forms.Label
    Protected WithEvents btnClose As System.Windows.Forms.Button
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents lblLoc As System.Windows.Forms.Label
    Public WithEvents lblLang As System.Windows.Forms.Label
    Public WithEvents lblAuthor As System.Windows.Forms.Label
    Public WithEvents lblShortcut As System.Windows.Forms.Label
    Public WithEvents lblFormat As System.Windows.Forms.Label
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents lblDiscription As System.Windows.Forms.Label

End Class
