' Maps the Visual Studio code snippet XML layout onto plain classes whose public fields
' XmlSerializer turns into elements, attributes or text. Test.Main derives a path from the form's
' title box and hands it to CreateCode. CreateCode reads the Create_A_Snippet form's controls,
' builds one Codesnippets graph from the root down, serializes it through a StreamWriter and
' reports with a message box. Each level holds exactly one child, so a file gets one snippet, one
' reference and one code block. ReadCode only prints a console line.
Imports System.IO
Imports System.Xml
Imports System.xml.XPath
Imports System.xml.Serialization

''' <summary>
''' The root element name and namespace set here are also applied to every child element the
''' serializer writes beneath it.
''' </summary>
<XmlRoot("CodeSnippets", Namespace:="http://schemas.microsoft.com/VisualStudio/2005/CodeSnippet", IsNullable:=False)> _
Public Class Codesnippets

    'Declarations
    Public CodeSnippet As Codesnippet

End Class
Public Class Codesnippet
    <XmlAttribute()> Public Format As String

    Public Header As Header

    Public Snippet As Snippet

End Class
Public Class Header

    Public Title As String
    Public Shortcut As String
    Public Description As String
    Public Author As String
    Public SnippetTypes As SnippetTypes

End Class
Public Class SnippetTypes
    Public SnippetType As String

End Class
Public Class Snippet

    Public References As References
    Public Code As Code

End Class
Public Class References
    Public Reference As Reference

End Class
Public Class Reference
    Public Assembly As String

End Class
Public Class Code
    <XmlAttribute()> Public Language As String

    ''' <summary>
    ''' Written as the text content of the Code element rather than as a child element, while
    ''' Language goes on the same element as an attribute.
    ''' </summary>
    <XmlText()> Public CodeText As String

    ''' <summary>
    ''' CreateCode leaves these three Nothing, so the serializer writes no element for them.
    ''' </summary>
    Public precode As String
    Public postcode As String
    Public incode As String
End Class
Public Class Test
    Public Shared Sub Main()
        Dim t As New Test
        ' A title of Loop gives the path C:\Loop.snippet.
        t.CreateCode("C:\" & My.Forms.Create_A_Snippet.txtTitle.Text & ".snippet")

    End Sub
    Private Sub CreateCode(ByVal filename As String)
        'xml serializer
        Dim xs As New XmlSerializer(GetType(Codesnippets))
        'writer
        Dim objStreamWriter As New StreamWriter(filename)
        'create new instance of the code snippets deserialized variable
        Dim myCodesnippets As New Codesnippets
        'Populate variables
        Dim myCodesnippet As New Codesnippet
        myCodesnippet.Format = My.Forms.Create_A_Snippet.txtformat.Text
        ' Each parent must be attached before the chained assignments below reach through it, or
        ' they would dereference Nothing.
        myCodesnippets.CodeSnippet = myCodesnippet
        'Populate variables
        Dim myHeader As New Header
        myHeader.Title = My.Forms.Create_A_Snippet.txtTitle.Text
        myHeader.Shortcut = My.Forms.Create_A_Snippet.txtShortcut.Text
        myHeader.Description = My.Forms.Create_A_Snippet.txtDiscription.Text
        myHeader.Author = My.Forms.Create_A_Snippet.txtAuthor.Text
        myCodesnippets.CodeSnippet.Header = myHeader
        'Populate variables
        Dim mySnippetTypes As New SnippetTypes
        ' Fixed value, not taken from the form.
        mySnippetTypes.SnippetType = "Expansion"
        myCodesnippets.CodeSnippet.Header.SnippetTypes = mySnippetTypes
        'Populate variables
        Dim mySnippet As New Snippet
        myCodesnippets.CodeSnippet.Snippet = mySnippet
        'Populate variables
        Dim myReferences As New References
        myCodesnippets.CodeSnippet.Snippet.References = myReferences
        'Populate variables
        Dim myreference As New Reference
        myreference.Assembly = My.Forms.Create_A_Snippet.txtAssembly.Text
        myCodesnippets.CodeSnippet.Snippet.References.Reference = myreference

        'Popualate variables
        Dim mycode As New Code
        mycode.Language = My.Forms.Create_A_Snippet.cbLanguage.Text
        mycode.CodeText = My.Forms.Create_A_Snippet.rtbsc.Text
        myCodesnippets.CodeSnippet.Snippet.Code = mycode

        'Serialize XML to the filestream
        xs.Serialize(objStreamWriter, myCodesnippets)
        'close filestream
        objStreamWriter.Close()
        MsgBox("Snippet Succesfully Written To C:\" & My.Forms.Create_A_Snippet.txtTitle.Text, MsgBoxStyle.OkOnly, "Snippet Succesfully Written")
    End Sub
    Protected Sub ReadCode(ByVal filename As String)
        Console.WriteLine("Not Currently Avalible")
     End Sub
End Class
