Imports System.Reflection

Namespace Global.Finance.Tests

    ''' <summary>
    ''' The program as Sub Main starts it (BRADENO.Tests' TheProgram), with the release notes closed and every
    ''' modal window answered as the user would go on, so the finance screens run their whole job.
    ''' </summary>
    Public Class FinanceProgram
        Inherits BRADENO.Tests.TheProgram
        Implements IDisposable

        ''' <summary>The error reports and messages that the program showed, each answered as the user would go on.</summary>
        Public ReadOnly Shown As New List(Of String)
        ''' <summary>The answers to the next message boxes, in order (else Yes).</summary>
        Public ReadOnly Replies As New Queue(Of DialogResult)
        ''' <summary>What the user does in the next dialog of a type (by its type's name) when it shows.</summary>
        Public ReadOnly Dialogs As New Dictionary(Of String, Action(Of Form))
        Private ReadOnly Watch As New Timer

        Public Sub New()
            For Each f As Form In Main.MdiChildren
                If f.GetType.Name = "daldelorReleaseNotes" Then f.Close()
            Next
            ' Error reports too are answered here, so that Shown holds them.
            ErrorWatch.Stop()
            Watch.Interval = 200
            AddHandler Watch.Tick, AddressOf Answer
            Watch.Start()
            Application.DoEvents()
        End Sub

        Private Sub Answer(ByVal sender As Object, ByVal e As System.EventArgs)
            For Each f As Form In Application.OpenForms
                If f.Visible AndAlso f.Modal AndAlso Dialogs.ContainsKey(f.GetType.Name) Then
                    Dim Act As Action(Of Form) = Dialogs(f.GetType.Name)
                    Dialogs.Remove(f.GetType.Name)
                    ' Out of this tick, so that the watch goes on answering the message boxes the act brings up.
                    f.BeginInvoke(Act, f)
                    Exit For
                ElseIf f.Visible AndAlso f.Modal Then
                    Dim Text As String = f.Text
                    For Each c As Control In f.Controls.Find("DetailTB", True)
                        Text &= ": " & c.Text
                    Next
                    For Each fi As FieldInfo In f.GetType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                        If fi.FieldType Is GetType(String) Then Text &= " " & CStr(fi.GetValue(f))
                    Next
                    Shown.Add(f.GetType.Name & " " & Text)
                    Console.WriteLine(f.GetType.Name & " " & Text)
                    If f.GetType.Name = "ErrorForm" Then
                        CType(f.Controls.Find("OkButton", True)(0), Button).PerformClick()
                    ElseIf f.GetType.Name = "MessageBoxForm" AndAlso Replies.Count > 0 Then
                        f.DialogResult = Replies.Dequeue()
                    Else
                        f.DialogResult = IIf(f.GetType.Name = "MessageBoxForm", DialogResult.Yes, DialogResult.OK)
                    End If
                    Exit For
                End If
            Next
        End Sub

        ''' <summary>Opens a screen as the menu handlers do.</summary>
        Public Function Open(Of T As CaltaVik.DataForm)(ByVal Screen As T) As T
            Main.FormBirth(Screen, Nothing)
            Application.DoEvents()
            Return Screen
        End Function

        ''' <summary>A Friend member of a screen (a control, a view), as its own code reaches it.</summary>
        Public Shared Function Member(ByVal Screen As Object, ByVal Name As String) As Object
            Return Screen.GetType.GetProperty(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Screen, Nothing)
        End Function

        Public Shadows Sub Dispose() Implements IDisposable.Dispose
            Watch.Stop()
            MyBase.Dispose()
        End Sub
    End Class

End Namespace
