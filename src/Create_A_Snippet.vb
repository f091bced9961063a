' Event handling for a snippet-entry form. On load it sets the caption. Exit closes the form, and
' Clear empties every entry field. Accept calls Test.Main, and the imports button shows a
' not-available message and then selects tbpSnippetCode.
Partial Public Class Create_A_Snippet

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()


    End Sub

    Private Sub btnAccept2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept2.Click
        ' Test.Main gets no arguments, so nothing from the form's fields is passed to it here.
        Test.Main()

    End Sub

    Private Sub Create_A_Snippet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Create A Snippet V:1.0.0.2"
    End Sub

    Private Sub btnImports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImports.Click
        MsgBox("Sorry But Imports is not yet currently avalible, If you Know how to write the code for imports in VB without defining IMPORT mail it to snippets@mail.example", MsgBoxStyle.Critical, "Not yet avalible")
        ' The message box is modal, so the selection happens only after the user dismisses it.
        tbpSnippetCode.Select()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtTitle.Clear()
        txtAssembly.Clear()
        txtAuthor.Clear()
        txtDiscription.Clear()
        txtShortcut.Clear()
        txtformat.Clear()
        rtbcomments.Clear()
        rtbsc.Clear()
        ' cbLanguage is reset by emptying its Text instead of calling Clear like the other fields,
        ' which leaves its list items in place.
        cbLanguage.Text = ""
    End Sub
End Class
