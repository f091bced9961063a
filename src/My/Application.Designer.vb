Namespace My

    Partial Friend Class MyApplication

        'Opens the form's default instance, the one that Test reads through My.Forms.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Create_a_Snippet.Create_A_Snippet
        End Sub
    End Class
End Namespace
