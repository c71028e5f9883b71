Imports Xunit

Partial Public Class MasterDataTests

    <Fact>
    Public Sub CatalogWithLogoIsSaved()
        ' Birth shows the catalog screen inside the host window.
        Birth(New Reservation.daldelorCatalog)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("c_catalog_Name", "Nyár 2027")
        Enter("c_catalog_Code", "NY27")
        Enter("n_catalog_cattype_UniId", 1)
        Enter("catalog_DateFrom", New Date(2027, 1, 1))
        Enter("catalog_DateTo", New Date(2027, 12, 31))
        ' The logo as the Insert command puts it in after its file dialog.
        Dim Logo As PictureBox = CType(Field("catalog_Image"), PictureBox)
        ' This is a blank 16x16 bitmap. WriteValue pushes the image into the bound column at once
        ' instead of waiting for the binding's own update.
        Logo.Image = New Drawing.Bitmap(16, 16)
        For Each b As Binding In Logo.DataBindings
            b.WriteValue()
        Next
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        ' The single row must carry the typed name, type 1 and a non-null image.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istCatalog WHERE catalog_Name = 'Nyár 2027' AND catalog_cattype_UniId = 1 AND catalog_Image IS NOT NULL")))
    End Sub

    <Fact>
    Public Sub ProfileTypeWithDiscountIsSaved()
        ' Open shows the screen on its own, not inside the host window.
        Open(New Reservation.daldelorProfileType)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("c_profiletype_name", "Nyugdíjas")
        ' The box is ticked by code. The test then checks that the saved discount is 1.
        CType(Field("profiltype_discount"), CheckBox).Checked = True
        Enter("profiltype_discount", Nothing)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istProfileType WHERE profiletype_Name = 'Nyugdíjas' AND profiletype_Discount = 1")))
    End Sub

    <Fact>
    Public Sub MediumIsModified()
        ' This is the only medium, so Modify edits it and the final query reads the only row.
        Sql.Execute("INSERT INTO istMedia (media_SysActive, media_Name) VALUES (1, @p0)", "Rádió")
        Open(New Reservation.daldelorMedia)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        Enter("c_media_Name", "Televízió")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        Assert.Equal("Televízió", CStr(Scalar("SELECT media_Name FROM istMedia")))
    End Sub

    <Fact>
    Public Sub ThreeTypedCancellationTiersAreSavedAndAnEmptyOneIsRefused()
        Open(New Reservation.daldelorReservationStornoOption)
        ' Each tier is {From, To, Percent}: 0–10 at 100, 11–30 at 50, and 31–60 at 20.
        For Each Tier As Integer() In New Integer()() {New Integer() {0, 10, 100}, New Integer() {11, 30, 50}, New Integer() {31, 60, 20}}
            Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
            Enter("resstopt_From", Tier(0))
            Enter("resstopt_To", Tier(1))
            ' The percent is typed, then left.
            Field("resstopt_Percent").Text = Tier(2).ToString
            ' OnLeave is protected, so it is invoked by reflection. This raises Leave after the
            ' typed text, as if focus had left the box.
            GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Field("resstopt_Percent"), New Object() {EventArgs.Empty})
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, Screen.FormState)
        Next
        ' The third condition leaves To unchecked, and all three tiers must match.
        Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM istReservationStornoOption WHERE (resstopt_From = 0 AND resstopt_To = 10 AND resstopt_Percent = 100) OR (resstopt_From = 11 AND resstopt_To = 30 AND resstopt_Percent = 50) OR (resstopt_From = 31 AND resstopt_Percent = 20)")))
        ' Tier 2 chosen by a click is the one edited: here, and on the screen opened again.
        For Each Percent As Integer In New Integer() {40, 30}
            ' Row index 1 is the second tier, 11–30. Each round must change only that tier, while
            ' tier 1 keeps 100.
            ClickRow(CType(Field("Grid"), DataGrid), 1)
            Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
            Field("resstopt_Percent").Text = Percent.ToString
            GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Field("resstopt_Percent"), New Object() {EventArgs.Empty})
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
            Assert.Equal(Percent, CInt(Scalar("SELECT resstopt_Percent FROM istReservationStornoOption WHERE resstopt_From = 11")))
            Assert.Equal(100, CInt(Scalar("SELECT resstopt_Percent FROM istReservationStornoOption WHERE resstopt_From = 0")))
            ' The screen is reopened each round, so the second edit, 30, runs on a freshly loaded
            ' list. That 30 stays for the steps below.
            Screen.Close()
            Open(New Reservation.daldelorReservationStornoOption)
        Next
        ' Tier 2's bounds typed by keys, its From (the list's sort) moving it past tier 3: tier 2 alone takes them.
        ClickRow(CType(Field("Grid"), DataGrid), 1)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        ' Each bound is clicked. {END}+{HOME} then selects its whole text, and the new value
        ' replaces it: From becomes 35 and To becomes 40.
        For Each Bound As String() In New String()() {New String() {"resstopt_From", "35"}, New String() {"resstopt_To", "40"}}
            ClickAt(Field(Bound(0)))
            TypeKeys("{END}+{HOME}" & Bound(1))
        Next
        ' Clicking Percent moves focus off To before the save.
        ClickAt(Field("resstopt_Percent"))
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        ' Tier 2 is now 35–40 at 30, and tier 3 keeps 31–60 at 20.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istReservationStornoOption WHERE resstopt_From = 35 AND resstopt_To = 40 AND resstopt_Percent = 30")))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istReservationStornoOption WHERE resstopt_From = 31 AND resstopt_To = 60 AND resstopt_Percent = 20")))
        ' The list marks tier 35-40, the one shown, and a click chooses 31-60.
        Dim Tiers As DataGrid = CType(Field("Grid"), DataGrid)
        ' The grid's marked row must be the current position.
        Assert.Equal(Screen.ParentTableCM.Position, Tiers.CurrentRowIndex)
        ' Sorted by From, the rows are 0, 31 and 35, so row 1 is now 31–60.
        ClickRow(Tiers, 1, 0)
        Assert.Equal(31, CInt(Screen.ParentTableCM.Current("resstopt_From")))
        ' The last tier, clicked and deleted; tier 1 is chosen by a click then.
        ClickRow(Tiers, 2)
        ' The answer is armed before Delete because the confirmation is modal, and it is answered
        ' with Yes.
        Answer(DialogResult.Yes)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.DeleteBTN)
        ' The rows left are 0–10 and 31–60, and row 0 is the first tier.
        ClickRow(Tiers, 0)
        Assert.Equal(0, Tiers.CurrentRowIndex)
        Assert.Equal(0, CInt(Screen.ParentTableCM.Current("resstopt_From")))
        ' An empty new tier is saved, and the save must be refused.
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.NotEqual(FormStates.Browse, Screen.FormState)
        ' Only the two active tiers remain: the deleted one is not counted, and the empty one was
        ' not stored.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM istReservationStornoOption WHERE resstopt_SysActive = 1")))
    End Sub

    <Fact>
    Public Sub RequiredFieldsAndPositionNumberPartsAreSaved()
        ' Each entry holds a screen, its checked list, and a query for the stored value of item 3.
        For Each s As Object() In New Object()() {New Object() {New Reservation.daldelorPassengerRequiredField, "PassengerRequiredFieldList", "SELECT passreqfield_Value FROM istPassengerRequiredField WHERE passreqfield_Name = 'Anyja neve'"}, _
                                                  New Object() {New Reservation.daldelorClientRequiredField, "ClientRequiredFieldList", "SELECT clientreqfield_Value FROM istClientRequiredField WHERE clientreqfield_UniId = 4"}, _
                                                  New Object() {New Reservation.daldelorPositionNumberOption, "PositionNumberOptionList", "SELECT posnumop_Value FROM istPositionNumberOption WHERE posnumop_UniId = 4"}}
            Open(CType(s(0), DataForm))
            Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
            Dim List As CheckedListBox = CType(Field(CStr(s(1))), CheckedListBox)
            ' Item 3 is flipped from whatever state it starts in. The expected value is read back
            ' after the flip.
            List.SetItemChecked(3, Not List.GetItemChecked(3))
            Dim Expected As Boolean = List.GetItemChecked(3)
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
            Assert.Equal(Expected, CBool(Scalar(CStr(s(2)))))
            Screen.NoConfirmOnClose = True
            Screen.Close()
            ' Screen becomes Nothing, so Dispose does not close the screen a second time.
            Screen = Nothing
        Next
    End Sub


    <Fact>
    Public Sub GeographyIsListedSearchedAndAirlinesModified()
        ' Countries, regions and cities come seeded; a search by name finds its record.
        For Each s As Object() In New Object()() {New Object() {New Reservation.daldelorCountry, "c_country_NameHun", "Horvát", "country_NameHun", "Horvátország"}, _
                                                  New Object() {New Reservation.daldelorRegion, "c_region_Name", "Dalm", "region_Name", "Dalmácia"}, _
                                                  New Object() {New Reservation.daldelorCity, "c_city_Name", "Siófo", "city_Name", "Siófok"}, _
                                                  New Object() {New Reservation.daldelorAirline, "c_airline_Name", "Ryan", "airline_Name", "Ryanair"}}
            Birth(CType(s(0), DataForm))
            ' More than one row shows that the seeded records are listed.
            Assert.True(Screen.ParentView.Count > 1)
            Press(NavigatorEventTypes.Search, NavigatorButtons.SearchBTN)
            ' A name prefix is typed, and Seek must land on the full name.
            Field(CStr(s(1))).Text = CStr(s(2))
            Press(NavigatorEventTypes.Search, NavigatorButtons.SeekBTN)
            Assert.Equal(CStr(s(4)), CStr(Screen.ParentTableCM.Current(CStr(s(3)))))
            ' The airline screen stays open for the modification after the loop. The others are
            ' closed.
            If Not TypeOf s(0) Is Reservation.daldelorAirline Then
                Screen.NoConfirmOnClose = True
                Screen.Close()
            End If
        Next
        ' The airline found is modified: renamed, and no more among the important ones.
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        Enter("c_airline_Name", "Ryanair DAC")
        CType(Field("airline_important"), CheckBox).Checked = False
        Enter("airline_important", Nothing)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        ' The airline is found again by its code FR, checking the flag and then the new name.
        Assert.False(CBool(Scalar("SELECT airline_Important FROM istAirline WHERE airline_QUALARACode = 'FR'")))
        Assert.Equal("Ryanair DAC", CStr(Scalar("SELECT airline_Name FROM istAirline WHERE airline_QUALARACode = 'FR'")))
    End Sub

End Class
