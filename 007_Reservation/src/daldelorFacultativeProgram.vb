' A dialog that lists the optional programs for one program and date range, lets the user enter a
' head count for each, and writes those counts into a reservation-detail table owned by the
' caller. On load a stored procedure fills the program list, and counts already booked in the
' detail table are copied onto the matching list rows. On OK each list row is matched to a detail
' row by program id, and that detail row is deleted, added or updated to follow the entered count.
' Cancel closes without touching the detail table.
Imports System.Data.SqlClient
Imports CaltaVik

Public Class daldelorFacultativeProgram

    Private ProgramID As Integer
    Private DateFrom As Date
    Private DateTo As Date
    ''' <summary>
    ''' Reference to the caller's table, so rows added, changed or deleted here are seen by the
    ''' caller directly.
    ''' </summary>
    Private ResDetTable As ReservationDS.istReservationDetailDataTable

    Public Sub New(ByVal ProgramID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ResDetTable As ReservationDS.istReservationDetailDataTable)
        MyBase.New()

        '-- ** Változók inicializálása --
        Me.ProgramID = ProgramID
        ' The fields must be set before the form loads, because the Load handler builds its query
        ' from them.
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.ResDetTable = ResDetTable

        '-- ** A Visual Studio Windows Form készitő számára szükséges ** --
        InitializeComponent()

    End Sub

    '-- ** FORM kódja ** ---------------------------------------------

#Region " Form  Functions and Events "

    Private Sub daldelorFacultativeProgram_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim FacultativeProgramRow As DataRowView
        Dim sqlQuery As String

        '-- Paraméterek átadása
        sqlQuery = "EXEC GetFacultativeProgram " _
                & ProgramID.ToString & ", " _
                & Globals.Date2SqlStr(DateFrom) & ", " _
                & Globals.Date2SqlStr(DateTo)

        ' Fills FacultativeProgramDS.istService with the procedure's result rows for this program
        ' and date range.
        Globals.ExecuteReader(sqlQuery, Nothing, FacultativeProgramDS.istService, False, Nothing, -1)
        ' Mono: the grid counts its rows only on a list reset, not on rows added one by one.
        CType(BindingContext(FacultativeProgramsView), CurrencyManager).Refresh()

        '-- Amennyiben a foglalási részletek között már szerepel az adott 
        '-- fakultatív program, úgy töltse be annak létszámát!
        For Each FacultativeProgramRow In FacultativeProgramsView
            ' The filter is built from the id, e.g. id 12 gives "resdet_progserv_UniId = 12". When
            ' a detail row matches, its person count becomes the starting count; only the first
            ' match is used.
            If ResDetTable.Select("resdet_progserv_UniId = " + FacultativeProgramRow("progserv_UniId").ToString).Length > 0 Then
                FacultativeProgramRow("progserv_Amount") = ResDetTable.Select("resdet_progserv_UniId = " + FacultativeProgramRow("progserv_UniId").ToString)(0)("resdet_person")
            End If
        Next

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Dim FacultativeProgramRow As DataRowView
        Dim ReservationItemRow As ReservationDS.istReservationDetailRow

        '-- Ellenőrzés, hogy van-e kitöltve a foglalási részletek között
        '-- a program tétel vagy nincs. Ez alapján a megfelelő művelet elvégzése!
        For Each FacultativeProgramRow In FacultativeProgramsView
            ' A zero count means the program is not wanted. Its detail row is deleted if one
            ' exists, and nothing happens if none does.
            If FacultativeProgramRow("progserv_Amount") = 0 Then
                If ResDetTable.Select("resdet_progserv_UniId = " + FacultativeProgramRow("progserv_UniId").ToString).Length > 0 Then
                    ReservationItemRow = ResDetTable.Select("resdet_progserv_UniId = " + FacultativeProgramRow("progserv_UniId").ToString)(0)
                    ReservationItemRow.Delete()
                End If
            Else
                If ResDetTable.Select("resdet_progserv_UniId = " + FacultativeProgramRow("progserv_UniId").ToString).Length = 0 Then
                    ' New detail row with prices copied from the program row, discount 0, quantity
                    ' fixed at 1 and the head count kept in resdet_Person.
                    ReservationItemRow = ResDetTable.NewistReservationDetailRow
                    ReservationItemRow.resdet_progserv_UniId = FacultativeProgramRow("progserv_UniId")
                    ReservationItemRow.resdet_Name = FacultativeProgramRow("progserv_Name")
                    ReservationItemRow.resdet_PriceGross = FacultativeProgramRow("servprice_PriceGross")
                    ReservationItemRow.resdet_Margin = FacultativeProgramRow("servprice_Margin")
                    ReservationItemRow.resdet_PriceVAT = FacultativeProgramRow("servprice_PriceVAT")
                    ReservationItemRow.resdet_Brokerage = FacultativeProgramRow("servprice_Brokerage")
                    ReservationItemRow.resdet_Discount = 0
                    ReservationItemRow.resdet_Person = FacultativeProgramRow("progserv_Amount")
                    ReservationItemRow.resdet_Amount = 1
                    ' Total is unit gross price times persons, e.g. 2500 × 4 = 10000.
                    ReservationItemRow.resdet_PriceSum = FacultativeProgramRow("servprice_PriceGross") * FacultativeProgramRow("progserv_Amount")
                    ReservationItemRow.resdet_unittype_UniId = FacultativeProgramRow("unittype_UniId")
                    ResDetTable.Rows.Add(ReservationItemRow)
                Else
                    ' For an existing row only the person count and total change. Margin, VAT and
                    ' the other prices keep their earlier values.
                    ReservationItemRow = ResDetTable.Select("resdet_progserv_UniId = " + FacultativeProgramRow("progserv_UniId").ToString)(0)
                    ReservationItemRow.resdet_Person = FacultativeProgramRow("progserv_Amount")
                    ReservationItemRow.resdet_PriceSum = FacultativeProgramRow("servprice_PriceGross") * FacultativeProgramRow("progserv_Amount")
                End If
            End If
        Next

        ' Closes without setting a dialog result, so the caller can only see the changes through
        ' the detail table.
        Me.Close()
    End Sub
#End Region

End Class
