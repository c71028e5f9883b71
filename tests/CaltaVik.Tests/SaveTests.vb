Imports Xunit

Namespace Global.CaltaVik.Tests

    ''' <summary>DataForm's save as the main window's toolbar starts it on a program screen.</summary>
    <Collection("program")>
    Public Class SaveTests
        Implements IDisposable

        ''' <summary>
        ''' The running-program fixture shared by the "program" collection.
        ''' </summary>
        Private ReadOnly P As BRADENO.Tests.TheProgram

        Public Sub New(ByVal p As BRADENO.Tests.TheProgram)
            Me.P = p
            ' Points the shared connection at the fixture's database before any screen opens.
            Globals.ConnectionString = p.Sql.ConnectionString
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Leaves no screen open for the next test.
            P.CloseChildren()
        End Sub

        ' The toolbar takes no focus: the fields typed into are not left before the save.
        <Fact>
        Public Sub WhatIsTypedButNotLeftIsSaved()
            ' Closes any screen left open so that Child finds only the office screen.
            P.CloseChildren()
            P.Click("Office_Command")
            Dim f As BRADENO.daldelorOffice = P.Child(Of BRADENO.daldelorOffice)()
            BRADENO.Tests.TheProgram.Press(f, NavigatorButtons.AddNewBTN)
            f.n_office_center_TechId.SelectedIndex = 0
            f.c_office_Name.Text = "Pécsi iroda"
            f.c_office_City.Text = "Pécs"
            ' Runs the main window's non-public Ok_Command_Click handler by reflection with null
            ' arguments, as a toolbar click would, so focus is never moved off c_office_City.
            GetType(MainForm).GetMethod("Ok_Command_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(P.Main, New Object() {Nothing, Nothing})
            ' Lets the messages queued by the save run before the state is checked.
            Application.DoEvents()
            Assert.Equal(FormStates.Browse, f.FormState)
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istOffice WHERE office_Name = @p0 AND office_City = @p1", "Pécsi iroda", "Pécs")))
            ' Deactivates the saved row.
            P.Scalar("UPDATE istOffice SET office_SysActive = 0 WHERE office_City = @p0", "Pécs")
        End Sub

    End Class

End Namespace
