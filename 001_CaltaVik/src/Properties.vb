' Keeps name=value settings in a NameValueCollection that can be loaded from and saved to a text
' file. ReadFromFile clears all current entries first, so changes made earlier with Add and Remove
' are lost on reload.
Imports System.IO
Imports System.Collections.Specialized
Imports System.Text

Public Class Properties
    Dim Coll As New NameValueCollection
    Default Public ReadOnly Property Item(ByVal Index) As Object
        Get
            Item = Coll.Item(Index)
        End Get
    End Property
    ''' <summary>
    ''' The first argument becomes the name and the second the value. Adding a name that already
    ''' exists keeps both values, and the indexer returns them comma-joined.
    ''' </summary>
    Public Sub Add(ByVal Item As String, ByVal Key As String)
        Coll.Add(Item, Key)
    End Sub

    Public Sub Remove(ByVal Key As String)
        Coll.Remove(Key)
    End Sub

    Public Sub ReadFromFile(ByVal FileName As String)
        Dim r As StreamReader = New StreamReader(FileName, Encoding.Default, False)
        Dim Key, Item, Line As String

        Coll.Clear()

        Do While r.Peek >= 0

            Line = r.ReadLine
            If Not Line.StartsWith("#") Then
                If Line.IndexOf("=") >= 0 Then
                    Key = Line.Split(New Char() {"="c}, 2)(0)     'CSV Reads on the first "="
                    Item = Line.Split(New Char() {"="c}, 2)(1)     'CSV Reads on the first "="
                    ' Spaces are trimmed before tabs, so a tab followed by a space and "key" still
                    ' leaves " key". The value after the first "=" is not trimmed, so "a = b=c"
                    ' gives name "a" and value " b=c".
                    Key = Key.Trim(" "c)
                    Key = Key.Trim(ControlChars.Tab)
                    Coll.Add(Key, Item)
                End If
            End If
        Loop
        r.Close()
    End Sub

    Public Sub WriteToFile(ByVal FileName As String)
        Dim SW As IO.StreamWriter = New IO.StreamWriter(FileName)
        Dim Key, Value As String

        For Each Key In Coll.Keys
            Value = Coll(Key)
            SW.WriteLine(Key + "=" + Value)
        Next

        SW.Close()

    End Sub

End Class
