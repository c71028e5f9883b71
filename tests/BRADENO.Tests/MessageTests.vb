Imports System.IO
Imports System.Text.RegularExpressions
Imports Xunit

Namespace Global.BRADENO.Tests

' istMessage holds every message that the program's parts ask for by number (Globals.GetMessage), each
' seeded once with its Hungarian text, under a form whose messages are loaded when it is asked for: the
' asking screen itself (DataForm loads its own), a form whose messages it loads by name, or daldelorMain,
' loaded at start (where a number is asked for by more than one form, or outside a screen).
<Collection("program")>
Public Class MessageTests

    Private ReadOnly P As TheProgram

    Public Sub New(ByVal p As TheProgram)
        Me.P = p
    End Sub

    <Fact>
    Public Sub EveryMessageIsSeededForEachFormThatAsksForIt()
        Dim root As New DirectoryInfo(Path.GetDirectoryName(GetType(MessageTests).Assembly.Location))
        Do Until root.GetFiles("BRADENO.sln").Length > 0
            root = root.Parent
        Loop
        Dim asked As New SortedDictionary(Of Integer, HashSet(Of String))
        Dim bases As New Dictionary(Of String, String)
        Dim loads As New Dictionary(Of String, HashSet(Of String))
        Dim pattern As String = "^[ \t]*(?:(?:Partial|Public|Friend|Private|Protected|MustInherit|NotInheritable|Shadows)\s+)*Class\s+(\w+)|^[ \t]*End\s+Class\b|^[ \t]*Inherits\s+(?:\w+\.)*(\w+)" & _
                                "|LoadMessages\s*\(\s*(?:""(\w+)""|(Me)\.GetType)|GetMessage\s*\(\s*(?:(\d+)|(?:CaltaVik\.)?Messages\.MessageTypes\.(\w+))\s*\)"
        For Each part As DirectoryInfo In root.GetDirectories("00*")
            For Each file As FileInfo In part.GetFiles("*.vb", SearchOption.AllDirectories)
                ' Code in a nested class asks for its outermost class.
                Dim depth As Integer = 0, top As String = ""
                For Each m As Match In Regex.Matches(IO.File.ReadAllText(file.FullName), pattern, RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                    If m.Groups(1).Success Then
                        If depth = 0 Then top = m.Groups(1).Value
                        depth += 1
                    ElseIf m.Value.Trim.StartsWith("End", StringComparison.OrdinalIgnoreCase) Then
                        depth -= 1
                    ElseIf m.Groups(2).Success Then
                        If depth = 1 Then bases(top) = m.Groups(2).Value
                    ElseIf m.Groups(3).Success Or m.Groups(4).Success Then
                        If Not loads.ContainsKey(top) Then loads(top) = New HashSet(Of String)
                        loads(top).Add(IIf(m.Groups(3).Success, m.Groups(3).Value, top))
                    Else
                        Dim id As Integer = If(m.Groups(5).Success, CInt(m.Groups(5).Value), CInt([Enum].Parse(GetType(CaltaVik.Messages.MessageTypes), m.Groups(6).Value)))
                        If Not asked.ContainsKey(id) Then asked(id) = New HashSet(Of String)
                        asked(id).Add(top)
                    End If
                Next
            Next
        Next
        Assert.True(asked.Count > 250)
        Dim missing As New List(Of String)
        For Each id As Integer In asked.Keys
            Dim form As Object = P.Scalar("SELECT CASE WHEN COUNT(*) = 1 THEN MIN(mess_Form) END FROM istMessage WHERE mess_UniId = @p0 AND mess_NameHUN <> ''", id)
            For Each asker As String In asked(id)
                Dim loaded As New HashSet(Of String) From {"daldelorMain"}
                If loads.ContainsKey(asker) Then loaded.UnionWith(loads(asker))
                Dim c As String = asker
                Do While bases.ContainsKey(c) AndAlso c <> "DataForm"
                    c = bases(c)
                Loop
                If c = "DataForm" Then loaded.Add(asker)
                If IsDBNull(form) OrElse Not loaded.Contains(CStr(form)) Then missing.Add(id & " (" & asker & ")")
            Next
        Next
        Assert.Equal("", String.Join(", ", missing))
        ' A number asked for by more than one check has a text that fits each: 454 marks a manual policy's empty
        ' number and each of its prices left at 0 (daldelorInsurancePolicy).
        Dim both As String = CStr(P.Scalar("SELECT mess_NameHUN FROM istMessage WHERE mess_UniId = 454"))
        Assert.True(both.Contains("üres") AndAlso both.Contains("nulla") AndAlso Not both.Contains("kötvényszám"), both)
    End Sub

End Class

End Namespace
