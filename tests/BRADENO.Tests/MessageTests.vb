Imports System.IO
Imports System.Text.RegularExpressions
Imports Xunit

Namespace Global.BRADENO.Tests

' istMessage holds every message that the program's parts ask for by number (Globals.GetMessage),
' each with its Hungarian text.
<Collection("program")>
Public Class MessageTests

    Private ReadOnly P As TheProgram

    Public Sub New(ByVal p As TheProgram)
        Me.P = p
    End Sub

    <Fact>
    Public Sub EveryMessageTheCodeAsksForIsSeeded()
        Dim root As New DirectoryInfo(Path.GetDirectoryName(GetType(MessageTests).Assembly.Location))
        Do Until root.GetFiles("BRADENO.sln").Length > 0
            root = root.Parent
        Loop
        Dim asked As New SortedSet(Of Integer)
        For Each part As DirectoryInfo In root.GetDirectories("00*")
            For Each file As FileInfo In part.GetFiles("*.vb", SearchOption.AllDirectories)
                For Each m As Match In Regex.Matches(IO.File.ReadAllText(file.FullName), "GetMessage\s*\(\s*(\d+)\s*\)")
                    asked.Add(CInt(m.Groups(1).Value))
                Next
            Next
        Next
        For Each id As Integer In [Enum].GetValues(GetType(CaltaVik.Messages.MessageTypes))
            asked.Add(id)
        Next
        Assert.True(asked.Count > 250)
        Dim missing As New List(Of Integer)
        For Each id As Integer In asked
            If CInt(P.Scalar("SELECT COUNT(*) FROM istMessage WHERE mess_UniId = @p0 AND mess_NameHUN <> '' AND mess_Form <> ''", id)) = 0 Then missing.Add(id)
        Next
        Assert.Equal("", String.Join(", ", missing))
    End Sub

End Class

End Namespace
