<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Create_A_Snippet
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tp_Createsnippet = New System.Windows.Forms.TabPage
        Me.grpButtons = New System.Windows.Forms.GroupBox
        Me.btnAccept2 = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.grpSnippetCode = New System.Windows.Forms.GroupBox
        Me.btnImports = New System.Windows.Forms.Button
        Me.tbcSNIPPET = New System.Windows.Forms.TabControl
        Me.tbpSnippetCode = New System.Windows.Forms.TabPage
        Me.rtbsc = New System.Windows.Forms.RichTextBox
        Me.grpComments = New System.Windows.Forms.GroupBox
        Me.rtbcomments = New System.Windows.Forms.RichTextBox
        Me.grpSnippetInformation = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAuthor = New System.Windows.Forms.TextBox
        Me.txtAssembly = New System.Windows.Forms.TextBox
        Me.txtShortcut = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDiscription = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbLanguage = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtformat = New System.Windows.Forms.TextBox
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.tpRequiredNONEdit = New System.Windows.Forms.ToolTip(Me.components)
        Me.tpREQUIREDEDIT = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.tp_Createsnippet.SuspendLayout()
        Me.grpButtons.SuspendLayout()
        Me.grpSnippetCode.SuspendLayout()
        Me.tbcSNIPPET.SuspendLayout()
        Me.tbpSnippetCode.SuspendLayout()
        Me.grpComments.SuspendLayout()
        Me.grpSnippetInformation.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tp_Createsnippet)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(575, 406)
        Me.TabControl1.TabIndex = 0
        '
        'tp_Createsnippet
        '
        Me.tp_Createsnippet.Controls.Add(Me.grpButtons)
        Me.tp_Createsnippet.Controls.Add(Me.grpSnippetCode)
        Me.tp_Createsnippet.Controls.Add(Me.grpComments)
        Me.tp_Createsnippet.Controls.Add(Me.grpSnippetInformation)
        Me.tp_Createsnippet.Location = New System.Drawing.Point(4, 22)
        Me.tp_Createsnippet.Name = "tp_Createsnippet"
        Me.tp_Createsnippet.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_Createsnippet.Size = New System.Drawing.Size(567, 380)
        Me.tp_Createsnippet.TabIndex = 0
        Me.tp_Createsnippet.Text = "Create snippet"
        Me.tp_Createsnippet.UseVisualStyleBackColor = True
        '
        'grpButtons
        '
        Me.grpButtons.Controls.Add(Me.btnAccept2)
        Me.grpButtons.Controls.Add(Me.btnClear)
        Me.grpButtons.Controls.Add(Me.btnExit)
        Me.grpButtons.Location = New System.Drawing.Point(8, 337)
        Me.grpButtons.Name = "grpButtons"
        Me.grpButtons.Size = New System.Drawing.Size(551, 35)
        Me.grpButtons.TabIndex = 2
        Me.grpButtons.TabStop = False
        '
        'btnAccept2
        '
        Me.btnAccept2.Location = New System.Drawing.Point(318, 10)
        Me.btnAccept2.Name = "btnAccept2"
        Me.btnAccept2.Size = New System.Drawing.Size(75, 23)
        Me.btnAccept2.TabIndex = 2
        Me.btnAccept2.Text = "&Accept"
        Me.btnAccept2.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(394, 10)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "&Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(470, 10)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 0
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'grpSnippetCode
        '
        Me.grpSnippetCode.Controls.Add(Me.btnImports)
        Me.grpSnippetCode.Controls.Add(Me.tbcSNIPPET)
        Me.grpSnippetCode.Location = New System.Drawing.Point(8, 120)
        Me.grpSnippetCode.Name = "grpSnippetCode"
        Me.grpSnippetCode.Size = New System.Drawing.Size(551, 164)
        Me.grpSnippetCode.TabIndex = 0
        Me.grpSnippetCode.TabStop = False
        Me.grpSnippetCode.Text = "Snippet Code (Code you want to use in class)"
        '
        'btnImports
        '
        Me.btnImports.Location = New System.Drawing.Point(81, 16)
        Me.btnImports.Name = "btnImports"
        Me.btnImports.Size = New System.Drawing.Size(50, 21)
        Me.btnImports.TabIndex = 0
        Me.btnImports.Text = "Imports"
        Me.btnImports.UseVisualStyleBackColor = True
        '
        'tbcSNIPPET
        '
        Me.tbcSNIPPET.Controls.Add(Me.tbpSnippetCode)
        Me.tbcSNIPPET.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcSNIPPET.Location = New System.Drawing.Point(3, 16)
        Me.tbcSNIPPET.Name = "tbcSNIPPET"
        Me.tbcSNIPPET.SelectedIndex = 0
        Me.tbcSNIPPET.Size = New System.Drawing.Size(545, 145)
        Me.tbcSNIPPET.TabIndex = 13
        '
        'tbpSnippetCode
        '
        Me.tbpSnippetCode.AutoScroll = True
        Me.tbpSnippetCode.Controls.Add(Me.rtbsc)
        Me.tbpSnippetCode.Location = New System.Drawing.Point(4, 22)
        Me.tbpSnippetCode.Name = "tbpSnippetCode"
        Me.tbpSnippetCode.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpSnippetCode.Size = New System.Drawing.Size(537, 119)
        Me.tbpSnippetCode.TabIndex = 0
        Me.tbpSnippetCode.Text = "Snippet Code"
        Me.tbpSnippetCode.UseVisualStyleBackColor = True
        '
        'rtbsc
        '
        Me.rtbsc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbsc.Location = New System.Drawing.Point(3, 3)
        Me.rtbsc.Name = "rtbsc"
        Me.rtbsc.Size = New System.Drawing.Size(531, 113)
        Me.rtbsc.TabIndex = 10
        Me.rtbsc.Text = ""
        Me.tpREQUIREDEDIT.SetToolTip(Me.rtbsc, "Write the code here that you" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "want the snippet to show" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when somebody uses it")
        '
        'grpComments
        '
        Me.grpComments.Controls.Add(Me.rtbcomments)
        Me.grpComments.Location = New System.Drawing.Point(8, 290)
        Me.grpComments.Name = "grpComments"
        Me.grpComments.Size = New System.Drawing.Size(551, 48)
        Me.grpComments.TabIndex = 1
        Me.grpComments.TabStop = False
        Me.grpComments.Text = "Comments (only viewable when viewing the file)"
        Me.grpComments.Visible = False
        '
        'rtbcomments
        '
        Me.rtbcomments.Location = New System.Drawing.Point(6, 19)
        Me.rtbcomments.Name = "rtbcomments"
        Me.rtbcomments.Size = New System.Drawing.Size(539, 22)
        Me.rtbcomments.TabIndex = 0
        Me.rtbcomments.Text = ""
        Me.rtbcomments.Visible = False
        '
        'grpSnippetInformation
        '
        Me.grpSnippetInformation.Controls.Add(Me.Label7)
        Me.grpSnippetInformation.Controls.Add(Me.Label6)
        Me.grpSnippetInformation.Controls.Add(Me.txtAuthor)
        Me.grpSnippetInformation.Controls.Add(Me.txtAssembly)
        Me.grpSnippetInformation.Controls.Add(Me.txtShortcut)
        Me.grpSnippetInformation.Controls.Add(Me.Label5)
        Me.grpSnippetInformation.Controls.Add(Me.Label4)
        Me.grpSnippetInformation.Controls.Add(Me.txtDiscription)
        Me.grpSnippetInformation.Controls.Add(Me.Label3)
        Me.grpSnippetInformation.Controls.Add(Me.Label2)
        Me.grpSnippetInformation.Controls.Add(Me.cbLanguage)
        Me.grpSnippetInformation.Controls.Add(Me.Label1)
        Me.grpSnippetInformation.Controls.Add(Me.txtformat)
        Me.grpSnippetInformation.Controls.Add(Me.txtTitle)
        Me.grpSnippetInformation.Location = New System.Drawing.Point(8, 6)
        Me.grpSnippetInformation.Name = "grpSnippetInformation"
        Me.grpSnippetInformation.Size = New System.Drawing.Size(551, 113)
        Me.grpSnippetInformation.TabIndex = 0
        Me.grpSnippetInformation.TabStop = False
        Me.grpSnippetInformation.Text = "Main Snippet Information"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(361, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "1 Assembly"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Author"
        '
        'txtAuthor
        '
        Me.txtAuthor.Location = New System.Drawing.Point(66, 76)
        Me.txtAuthor.Name = "txtAuthor"
        Me.txtAuthor.Size = New System.Drawing.Size(121, 20)
        Me.txtAuthor.TabIndex = 11
        '
        'txtAssembly
        '
        Me.txtAssembly.Location = New System.Drawing.Point(444, 14)
        Me.txtAssembly.Name = "txtAssembly"
        Me.txtAssembly.Size = New System.Drawing.Size(100, 20)
        Me.txtAssembly.TabIndex = 5
        '
        'txtShortcut
        '
        Me.txtShortcut.Location = New System.Drawing.Point(255, 14)
        Me.txtShortcut.Name = "txtShortcut"
        Me.txtShortcut.Size = New System.Drawing.Size(100, 20)
        Me.txtShortcut.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(202, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Shortcut"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(189, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Description"
        '
        'txtDiscription
        '
        Me.txtDiscription.AllowDrop = True
        Me.txtDiscription.Location = New System.Drawing.Point(255, 35)
        Me.txtDiscription.Multiline = True
        Me.txtDiscription.Name = "txtDiscription"
        Me.txtDiscription.Size = New System.Drawing.Size(290, 61)
        Me.txtDiscription.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Format"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Language"
        '
        'cbLanguage
        '
        Me.cbLanguage.FormattingEnabled = True
        Me.cbLanguage.Items.AddRange(New Object() {"Visual Basic", "C#", "C++", "Javascript", "JS#"})
        Me.cbLanguage.Location = New System.Drawing.Point(66, 35)
        Me.cbLanguage.Name = "cbLanguage"
        Me.cbLanguage.Size = New System.Drawing.Size(121, 21)
        Me.cbLanguage.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Title"
        '
        'txtformat
        '
        Me.txtformat.Location = New System.Drawing.Point(66, 56)
        Me.txtformat.Name = "txtformat"
        Me.txtformat.Size = New System.Drawing.Size(121, 20)
        Me.txtformat.TabIndex = 2
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(66, 14)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(121, 20)
        Me.txtTitle.TabIndex = 0
        '
        'Create_A_Snippet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 406)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Create_A_Snippet"
        Me.Text = "Create A Snippet"
        Me.TabControl1.ResumeLayout(False)
        Me.tp_Createsnippet.ResumeLayout(False)
        Me.grpButtons.ResumeLayout(False)
        Me.grpSnippetCode.ResumeLayout(False)
        Me.tbcSNIPPET.ResumeLayout(False)
        Me.tbpSnippetCode.ResumeLayout(False)
        Me.grpComments.ResumeLayout(False)
        Me.grpSnippetInformation.ResumeLayout(False)
        Me.grpSnippetInformation.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tp_Createsnippet As System.Windows.Forms.TabPage
    Friend WithEvents grpComments As System.Windows.Forms.GroupBox
    Friend WithEvents grpSnippetCode As System.Windows.Forms.GroupBox
    Friend WithEvents grpButtons As System.Windows.Forms.GroupBox
    Friend WithEvents rtbcomments As System.Windows.Forms.RichTextBox
    Friend WithEvents btnAccept2 As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents tbcSNIPPET As System.Windows.Forms.TabControl
    Friend WithEvents tbpSnippetCode As System.Windows.Forms.TabPage
    Friend WithEvents tpRequiredNONEdit As System.Windows.Forms.ToolTip
    Friend WithEvents tpREQUIREDEDIT As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents grpSnippetInformation As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnImports As System.Windows.Forms.Button
    Public WithEvents txtTitle As System.Windows.Forms.TextBox
    Public WithEvents rtbsc As System.Windows.Forms.RichTextBox
    Public WithEvents txtformat As System.Windows.Forms.TextBox
    Public WithEvents txtShortcut As System.Windows.Forms.TextBox
    Public WithEvents txtAuthor As System.Windows.Forms.TextBox
    Public WithEvents cbLanguage As System.Windows.Forms.ComboBox
    Public WithEvents txtDiscription As System.Windows.Forms.TextBox
    Public WithEvents txtAssembly As System.Windows.Forms.TextBox
End Class
