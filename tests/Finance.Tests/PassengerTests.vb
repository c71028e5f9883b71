Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Passengers (Nyilvántartás ▸ Utasok) in the started program.</summary>
    <Collection("Globals")>
    Public Class PassengerTests
        Implements IDisposable

        ''' <summary>
        ''' A new FinanceProgram is made for each Fact, because xUnit creates the test class afresh
        ''' per test. The Globals collection runs these classes one after another.
        ''' </summary>
        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub PassengerIsMadeAndMovedIntoTheCustomers()
            ' Both types are inserted in one batch. The loop below picks them by SelectedValue 1
            ' and 2, so it relies on these being the first ids the table hands out.
            P.Scalar("INSERT INTO istProfileType (profiletype_Name) VALUES (N'Diák'); INSERT INTO istProfileType (profiletype_Name) VALUES (N'Nyugdíjas')")
            Dim Screen As Finance.daldelorPassenger = P.Open(New Finance.daldelorPassenger())
            ' Új then Mégse on the freshly opened screen, which holds no passenger: no error report.
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Press(Screen, NavigatorButtons.CancelSaveBTN)
            ' P.Shown holds the names of the forms that were shown. No entry may start with
            ' ErrorForm after Új and Mégse on an empty screen.
            Assert.DoesNotContain(P.Shown, Function(s) s.StartsWith("ErrorForm"))
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_pass_LastName").Text = "Kovács"
            FinanceProgram.Member(Screen, "c_pass_FirstName").Text = "János"
            ' TransferToClient is checked before the first save, so the save is expected to make a
            ' customer from the passenger as well.
            FinanceProgram.Member(Screen, "TransferToClient").Checked = True
            ' Selects the profile tab so that its buttons can be clicked.
            FinanceProgram.Member(Screen, "TabControl1").SelectedIndex = 1
            For Each Type As Integer In New Integer() {1, 2}
                FinanceProgram.Member(Screen, "AddNewProfileBTN").PerformClick()
                ' The type box is focused before its value is set, and the save button is focused
                ' before it is clicked. Moving the focus this way makes the box commit its value
                ' as it would for a user.
                FinanceProgram.Member(Screen, "prof_profiletype_UniId").Focus()
                FinanceProgram.Member(Screen, "prof_profiletype_UniId").SelectedValue = Type
                ' The type is chosen and the profile's Mentés clicked, which takes the focus.
                FinanceProgram.Member(Screen, "SaveProfileBTN").Focus()
                FinanceProgram.Member(Screen, "SaveProfileBTN").PerformClick()
            Next
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)

            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istPassenger WHERE pass_SysActive = 1 AND pass_Name = N'János Kovács'")))
            ' The passenger's pass_client_TechId_Transfered must point at a customer
            ' (client_Client = 1) of the same name. That id is kept to check that a later save
            ' does not make a second customer.
            Dim Client As Object = P.Scalar("SELECT pass_client_TechId_Transfered FROM istPassenger WHERE pass_Name = N'János Kovács'")
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istClient WHERE client_Client = 1 AND client_Name = N'János Kovács' AND client_TechId = " & CInt(Client))))
            ' Two profiles exist after the first save, one for each type.
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istProfile")))

            ' The screen shows him moved, and a later save (profile 2 of 2 deleted) keeps the link.
            Assert.True(FinanceProgram.Member(Screen, "TransferToClient").Checked)
            FinanceProgram.Press(Screen, NavigatorButtons.ModifyBTN)
            ' After a transfer, the box can no longer be changed in Modify mode.
            Assert.False(FinanceProgram.Member(Screen, "TransferToClient").Enabled)
            FinanceProgram.Member(Screen, "c_pass_MotherName").Text = "Kiss Mária"
            ' Position 1 is the second profile, which is then deleted. The current row falls back
            ' to the first profile, which ModifyProfileBTN then opens.
            Screen.BindingContext(FinanceProgram.Member(Screen, "ProfileView")).Position = 1
            FinanceProgram.Member(Screen, "DeleteProfileBTN").PerformClick()
            ' Profile 1's comment changed too (its save, as its delete, is keyed by the passenger and the type).
            FinanceProgram.Member(Screen, "ModifyProfileBTN").PerformClick()
            FinanceProgram.Member(Screen, "TextBox3").Focus()
            FinanceProgram.Member(Screen, "TextBox3").Text = "Diákigazolvány"
            FinanceProgram.Member(Screen, "SaveProfileBTN").Focus()
            FinanceProgram.Member(Screen, "SaveProfileBTN").PerformClick()
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            ' After the second save the passenger still points at the same customer, found now by
            ' the newly set mother's name.
            Assert.Equal(CInt(Client), CInt(P.Scalar("SELECT pass_client_TechId_Transfered FROM istPassenger WHERE pass_SysActive = 1 AND pass_MotherName = N'Kiss Mária'")))
            ' Only one customer of that name exists, so the save did not transfer him again.
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istClient WHERE client_Name = N'János Kovács'")))
            Assert.Equal("Diákigazolvány", CStr(P.Scalar("SELECT prof_Comment FROM istProfile WHERE prof_profiletype_UniId = 1")))
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istProfile")))

            ' A second passenger is saved without a transfer, so the screen holds more than one
            ' record when it is opened again.
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_pass_LastName").Text = "Tóth"
            FinanceProgram.Member(Screen, "c_pass_FirstName").Text = "Zoltán"
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)

            ' Új then Mégse on the first of the saved passengers, opened again, shows him again, transferred.
            Screen.Close()
            Screen = P.Open(New Finance.daldelorPassenger())
            ' TopBTN goes to the first saved passenger, which is the transferred one.
            FinanceProgram.Press(Screen, NavigatorButtons.TopBTN)
            Assert.True(FinanceProgram.Member(Screen, "TransferToClient").Checked)
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_pass_LastName").Text = "Szabó"
            ' Unchecking the box on the new record must not reach the saved passenger, because
            ' Mégse below drops the new record.
            FinanceProgram.Member(Screen, "TransferToClient").Checked = False
            FinanceProgram.Press(Screen, NavigatorButtons.CancelSaveBTN)
            ' Mégse returns to the record shown before Új, with its name and its transfer mark
            ' restored.
            Assert.Equal("Kovács", FinanceProgram.Member(Screen, "c_pass_LastName").Text)
            Assert.True(FinanceProgram.Member(Screen, "TransferToClient").Checked)
            Assert.DoesNotContain(P.Shown, Function(s) s.StartsWith("ErrorForm"))
        End Sub

        <Fact>
        Public Sub AdultPassengerKeepsHisTitleWhenModified()
            ' Mr Kovács, an adult, is made; then his mother's name is added, the cursor passing the child box on its way.
            P.Scalar("INSERT INTO istMister (mist_Name) VALUES (N'Úr')")
            Dim Screen As Finance.daldelorPassenger = P.Open(New Finance.daldelorPassenger())
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_pass_LastName").Text = "Kovács"
            FinanceProgram.Member(Screen, "c_pass_FirstName").Text = "János"
            FinanceProgram.Member(Screen, "n_pass_Mister_UniId").SelectedValue = 1
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            ' The title id is read back after the first save, to compare with the same value after
            ' the modified save.
            Assert.Equal(1, CInt(P.Scalar("SELECT pass_mister_UniId FROM istPassenger WHERE pass_Name = N'János Kovács'")))
            FinanceProgram.Press(Screen, NavigatorButtons.ModifyBTN)
            ' The focus passes through pass_Child on its way to the mother's name. The second save
            ' must then keep title id 1.
            FinanceProgram.Member(Screen, "pass_Child").Focus()
            FinanceProgram.Member(Screen, "c_pass_MotherName").Focus()
            FinanceProgram.Member(Screen, "c_pass_MotherName").Text = "Kiss Mária"
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Assert.Equal("Kiss Mária", CStr(P.Scalar("SELECT pass_MotherName FROM istPassenger WHERE pass_Name = N'János Kovács'")))
            Assert.Equal(1, CInt(P.Scalar("SELECT pass_mister_UniId FROM istPassenger WHERE pass_Name = N'János Kovács'")))
            ' Neither save may show an ErrorForm.
            Assert.DoesNotContain(P.Shown, Function(s) s.StartsWith("ErrorForm"))
        End Sub

    End Class

End Namespace
