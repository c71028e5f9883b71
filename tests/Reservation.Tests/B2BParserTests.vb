Imports Xunit

Partial Public Class MasterDataTests

    ''' <summary>Every column of the row that the test doesn't name gets 0 (as text in a text column), False or a date.</summary>
    Private Shared Sub Fill(ByVal Row As DataRow, ByVal ParamArray Values() As Object)
        ' Every column gets a default before the named pairs are applied, so a column the test
        ' names overrides its default and no column is left null. A text column gets 0 stored as
        ' text.
        For Each c As DataColumn In Row.Table.Columns
            If c.DataType Is GetType(Boolean) Then
                Row(c) = False
            ElseIf c.DataType Is GetType(Date) Then
                Row(c) = New Date(2027, 7, 1)
            Else
                Row(c) = 0
            End If
        Next
        ' Values are read in pairs: the even index is the column name and the next index is its
        ' value. For example, ("res_TechId", 7) sets res_TechId to 7. An odd count throws on the
        ' last name, because that name has no value.
        For i As Integer = 0 To Values.Length - 1 Step 2
            Row(CStr(Values(i))) = Values(i + 1)
        Next
        ' The row joins its table only after all its values are set.
        Row.Table.Rows.Add(Row)
    End Sub

    <Fact>
    Public Sub B2BReservationFileIsSavedAsTheProgramsReservation()
        ' The Added state is stored as an Integer in each table's RowState column, which marks
        ' every row in the file as new.
        Dim Added As Integer = DataRowState.Added
        Dim File As New Reservation.ReservationXML
        ' Reservation key 7 is the res_TechId that the passenger, turn and detail rows below point
        ' to.
        Fill(File.istReservation.NewRow, "res_RowState", Added, "res_TechId", 7, "res_curr_UniId", 1, "res_resstat_UniId", 1, "res_ClientName", "Kiss Anna", "res_Adult", 2, "res_DateFrom", New Date(2027, 7, 1), "res_DateTo", New Date(2027, 7, 8), "res_ClientCountry_UniId", 1)
        ' There are two passengers, UniIds 11 and 12. Each gets one passenger row and one link row
        ' to turn 21.
        For Each p As Object() In New Object()() {New Object() {11, "Kiss Anna"}, New Object() {12, "Kiss Béla"}}
            Fill(File.istReservationPassenger.NewRow, "respass_RowState", Added, "respass_UniId", p(0), "respass_res_TechId", 7, "respass_Name", p(1))
            Fill(File.istReservationPassengerTurn.NewRow, "respassturn_RowState", Added, "respassturn_res_TechId", 7, "respassturn_respass_UniId", p(0), "respassturn_resturn_UniId", 21)
        Next
        ' Turn 21 has a head count of 2, one for each passenger.
        Fill(File.istReservationTurn.NewRow, "resturn_RowState", Added, "resturn_UniId", 21, "resturn_res_TechId", 7, "resturn_Name", "1. turnus", "resturn_HeadCount", 2)
        ' The bus line's margin and accommodation are empty (not in the file).
        For Each d As Object() In New Object()() {New Object() {31, "Szállás", 50000D, 0}, New Object() {32, "Busz", 12000D, DBNull.Value}}
            ' Each line is priced for 2 persons and amount 1, and d(3) fills both its margin and
            ' its accommodation.
            Fill(File.istReservationDetail.NewRow, "resdet_RowState", Added, "resdet_UniId", d(0), "resdet_res_TechId", 7, "resdet_resturn_UniId", 21, "resdet_Name", d(1), "resdet_PriceGross", d(2), "resdet_Person", 2, "resdet_Amount", 1, "resdet_Margin", d(3), "resdet_accom_UniId", d(3))
            Fill(File.istReservationDetailCont.NewRow, "resdetcont_RowState", Added, "resdetcont_resdet_UniId", d(0), "resdetcont_HeadCount", 2)
        Next
        ' The dataset is written to a temporary file because the parser reads a path. The file is
        ' deleted once parsing is done.
        Dim Path As String = IO.Path.GetTempFileName
        File.WriteXml(Path)

        Dim Parser As New Reservation.nu3b2bParser(Path, New SqlClient.SqlConnection(Sql.ConnectionString))
        Parser.StartParse()
        IO.File.Delete(Path)
        ' The office's reservation list (its query's condition) shows it.
        Dim Res As Integer = CInt(Scalar("SELECT res_TechId FROM istReservation WHERE res_SysActive = 1 AND res_office_TechId = 1 AND res_ClientName = 'Kiss Anna'"))
        ' The checks use Res, the key read back from the database, rather than 7. Each child table
        ' must hold exactly two rows under that key.
        For Each t As String() In New String()() {New String() {"istReservationPassenger", "respass_res_TechId"}, New String() {"istReservationPassengerTurn", "respassturn_res_TechId"}, New String() {"istReservationDetail", "resdet_res_TechId"}}
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM " & t(0) & " WHERE " & t(1) & " = " & Res.ToString)))
        Next
        ' Cont rows carry only the detail's key, so they are counted through a join to their
        ' detail lines.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM istReservationDetailCont, istReservationDetail WHERE resdetcont_resdet_UniId = resdet_UniId AND resdet_res_TechId = " & Res.ToString)))
        ' Opened by its key, as the list opens it, it shows both lines.
        Birth(New Reservation.daldelorReservation(Res, FormTypes.View))
        ' Both detail lines must be loaded into the view's ReservationDS.
        Assert.Equal(2, CType(Screen.ParentView.Table.DataSet, Reservation.ReservationDS).istReservationDetail.Rows.Count)
    End Sub

End Class
