Imports System.IO
Imports System.Windows.Forms
Imports System.Xml
Imports Xunit

' One class, so xunit runs the tests one after another; each gets a shown form and its own folder.
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' A new random folder under the temp path for each test instance, so files written by one test
    ''' never meet another's.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' The My.Forms default instance; once it is disposed, the next access builds a fresh form, so
    ''' each test starts from an untouched window.
    ''' </summary>
    Private ReadOnly form As Create_a_Snippet.Create_A_Snippet = Create_a_Snippet.My.Forms.Create_A_Snippet

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Relative paths used by the form resolve inside the test's own folder.
        Environment.CurrentDirectory = folder
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing here frees the default instance, so the next test's constructor shows a new
        ' form rather than this one.
        form.Dispose()
        Directory.Delete(folder, True)
    End Sub

    ' Clicks the button, closes the message box that the click opens and returns the box's caption.
    Private Function ClickAndCloseBox(ByVal button As Button) As String
        Dim caption As String = Nothing
        ' A Windows Forms timer ticks on the UI thread, so it still fires while the click waits on
        ' a modal box, checking every 200 ms.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       ' The first open form that is not the main window is taken
                                       ' as the box.
                                       If box IsNot form Then
                                           ' Stopping before closing keeps later ticks from
                                           ' catching another window.
                                           timer.Stop()
                                           caption = box.Text
                                           box.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        button.PerformClick()
        ' Reached only after the click's handler returns, which is once the box is closed.
        timer.Dispose()
        Return caption
    End Function

    ''' <summary>
    ''' Subclassing gives access to the protected OnCreateMainForm without running the whole
    ''' application.
    ''' </summary>
    Private Class StartedApplication
        Inherits Create_a_Snippet.My.MyApplication

        Public Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartOpensTheDefaultInstanceWithItsVersion()
        ' Same checks identity: startup must hand back the default instance itself, not a second
        ' form.
        Assert.Same(form, New StartedApplication().CreatedMainForm())
        Assert.Equal("Create A Snippet V:1.0.0.2", form.Text)
    End Sub

    <Fact>
    Public Sub AcceptWritesEveryFieldToTheSnippetFile()
        form.txtTitle.Text = "Hello"
        form.txtformat.Text = "1.0.0"
        form.txtShortcut.Text = "hi"
        form.txtDiscription.Text = "Says hello"
        form.txtAuthor.Text = "Jane"
        form.txtAssembly.Text = "System.dll"
        form.cbLanguage.Text = "VB"
        ' The less-than sign, ampersand and quotes test that the code is escaped correctly on the
        ' way into the XML.
        form.rtbsc.Text = "If a < b Then s = ""x & y"""
        Assert.Equal("Snippet Succesfully Written", ClickAndCloseBox(form.btnAccept2))

        Dim doc As New XmlDocument()
        ' Because the second path is rooted, Path.Combine returns it unchanged, so this reads
        ' C:\Hello.snippet.
        doc.LoadXml(File.ReadAllText(Path.Combine(folder, "C:\Hello.snippet")))
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("s", "http://schemas.microsoft.com/VisualStudio/2005/CodeSnippet")
        ' Every query is prefixed with the CodeSnippet element; a missing node makes
        ' SelectSingleNode return Nothing and the test fail.
        Dim read = Function(xpath As String) doc.SelectSingleNode("/s:CodeSnippets/s:CodeSnippet" & xpath, ns).InnerText
        Assert.Equal("1.0.0", read("/@Format"))
        Assert.Equal("Hello", read("/s:Header/s:Title"))
        Assert.Equal("hi", read("/s:Header/s:Shortcut"))
        Assert.Equal("Says hello", read("/s:Header/s:Description"))
        Assert.Equal("Jane", read("/s:Header/s:Author"))
        Assert.Equal("Expansion", read("/s:Header/s:SnippetTypes/s:SnippetType"))
        Assert.Equal("System.dll", read("/s:Snippet/s:References/s:Reference/s:Assembly"))
        Assert.Equal("VB", read("/s:Snippet/s:Code/@Language"))
        Dim code = doc.SelectSingleNode("/s:CodeSnippets/s:CodeSnippet/s:Snippet/s:Code", ns)
        ' A single plain text child means the code was written as escaped text, with no CDATA
        ' section or extra nodes.
        Assert.Equal(XmlNodeType.Text, code.ChildNodes.Cast(Of XmlNode)().Single().NodeType)
        Assert.Equal("If a < b Then s = ""x & y""", code.InnerText)
    End Sub

    <Fact>
    Public Sub ClearEmptiesEveryBoxAndKeepsTheLanguages()
        Dim boxes As Control() = {form.txtTitle, form.txtAssembly, form.txtAuthor, form.txtDiscription,
                                  form.txtShortcut, form.txtformat, form.rtbcomments, form.rtbsc, form.cbLanguage}
        For Each box In boxes
            box.Text = "filled"
        Next
        form.btnClear.PerformClick()
        Assert.All(boxes, Sub(box) Assert.Equal("", box.Text))
        ' Clearing wipes the combo box's text but leaves its five language entries.
        Assert.Equal(5, form.cbLanguage.Items.Count)
    End Sub

    <Fact>
    Public Sub ImportsShowsItsNoticeAndWritesNothing()
        form.txtTitle.Text = "Hello"
        Assert.Equal("Not yet avalible", ClickAndCloseBox(form.btnImports))
        ' The notice must be the only effect: nothing may be written to the folder.
        Assert.Empty(Directory.GetFiles(folder))
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        form.btnExit.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
