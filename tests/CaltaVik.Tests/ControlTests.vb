Imports Xunit

Namespace Global.CaltaVik.Tests

    ''' <summary>The framework's own controls: the About screen's scrolling text and the token screen's list column.</summary>
    <Collection("Globals")>
    Public Class ControlTests

        Private Shared Function Run(ByVal o As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
            Return o.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, Array.ConvertAll(args, Function(a) a.GetType()), Nothing).Invoke(o, args)
        End Function

        <Fact>
        Public Sub ScrollTextTakesShorterTextAfterLoad()
            Using f As New Form, s As New ScrollText
                f.Controls.Add(s)
                f.Show()
                s.tmrScroll.Stop()
                s.SetText = "Közreműködtek:" & vbCr & "Minta Ádám"
                Run(s, "tmrScroll_Tick", s, System.EventArgs.Empty)
                Assert.Equal("Minta Ádám", s.Controls("Panel").Controls(3).Text)
            End Using
        End Sub

    End Class

End Namespace
