' Computes a policy's price on the data form and writes it back to the current policy record.
' CalculateFinalPrice drives the calculation. It takes the per-person base price from
' CalculateBasePrice, counts it once or per insured person, adds CalculateAdditionPrices, and
' subtracts lengthen_price when a lengthen number is present. The base price must be calculated
' first, because percentage additions read the ins_PriceBase value that CalculateBasePrice stores.
' Broken rules are raised as exceptions, and Finally blocks still write the price fields.
Imports CaltaVik.Globals
Imports CaltaVik.ModValid
Imports CaltaVik.Addressing
Imports System.Data.SqlClient

Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

#End Region

#Region " Calculation stuff "

    ''' <summary>
    ''' Prices each detail row (insured person), stores that price in insdet_Price, and returns the
    ''' average per-person price; nothing is calculated in manual mode.
    ''' </summary>
    Private Function CalculateBasePrice() As Decimal
        Dim daySpan As Integer = CalculateValidDaySpan()
        If Not manual Then
            Dim retValue As Decimal = 0
            Dim onePrice As Decimal = 0
            Dim detailCount As Integer
            Try
                Dim productUniId As Integer = ParentTableCM.Current("ins_insprod_UniId")
                Dim product As DataRow
                ' The product row comes from the locally loaded product table; its name and day
                ' limits feed the checks and exception messages below.
                product = InsurancePolicyDS1.istInsuranceProduct.Select("insprod_UniId=" & productUniId.ToString)(0)
                If productUniId > 0 Then
                    ' Loads, in one query, the active fixed or daily price rows whose validity
                    ' interval contains the policy date (ins_Date); age and day-span matching
                    ' happen later in memory for each person.
                    Dim priceCmdText As String = "SELECT * FROM istInsurancePrice WHERE (insprice_Fix=1 OR insprice_Daily=1)" & _
                    " AND insprice_SysActive=1 AND insprice_insprod_UniId=" & productUniId.ToString() & _
                    " AND insprice_DateFrom<=" & Date2SqlStr(ParentTableCM.Current("ins_Date")) & _
                    " AND insprice_DateTo>=" & Date2SqlStr(ParentTableCM.Current("ins_Date"))
                    Dim prices As DataTable = ExecuteReader(priceCmdText, Nothing, Nothing, False, Nothing, -1)
                    If prices.Rows.Count = 0 Then
                        'No prices defined for the policy date
                        Throw New ProductDeniedForThisDaySpanException(Me, product("insprod_Name"))
                    End If
                    'Validate the day span
                    If daySpan < product("insprod_MinimumDays") Then
                        'Too little day span
                        Throw New TooLittleDaySpanForProductException(Me, _
                            product("insprod_Name"), product("insprod_MinimumDays"))
                    End If
                    ' The span must lie within the product's own minimum and maximum days before
                    ' any price row is considered.
                    If daySpan > product("insprod_MaximumDays") Then
                        'Too large day span
                        Throw New TooLargeDaySpanForProductException(Me, _
                            product("insprod_Name"), product("insprod_MaximumDays"))
                    End If
                    ' For frequency products the span must be a whole multiple of
                    ' insprod_Frequency; with frequency 7, 14 days passes and 10 days fails
                    ' because 10 Mod 7 = 3.
                    If product("insprod_IsFreq") = 1 AndAlso daySpan Mod product("insprod_Frequency") <> 0 Then
                        'Day span frequency issue
                        Throw New DaySpanFrequencyForProductException(Me, _
                            product("insprod_Name"), product("insprod_Frequency"))
                    End If
                    retValue = 0
                    For detailCount = 0 To DetailView.Count - 1
                        ' Age is measured at the server's current date, not at the policy date.
                        Dim dToday As Date = SqlGetdate()
                        Dim age As Integer = CalculateAge(dToday.Date, DetailView(detailCount)("insdet_DateOfBirth").date)
                        onePrice = 0
                        ' A zero bound means that side is open; for example, age 30 and 10 days
                        ' match a row with MinAge 18, MaxAge 0, MinimumDays 0 and MaximumDays 30.
                        Dim filter As String = _
                            "(insprice_MinAge=0 OR insprice_MinAge<=" & age.ToString() & ") AND " & _
                            "(insprice_MaxAge=0 OR insprice_MaxAge>=" & age.ToString() & ") AND " & _
                            "(insprice_MinimumDays=0 OR insprice_MinimumDays<=" & daySpan.ToString() & ") AND " & _
                            "(insprice_MaximumDays=0 OR insprice_MaximumDays>=" & daySpan.ToString() & ")"
                        Dim priceRows() As DataRow = prices.Select(filter)
                        ' Exactly one row must match; a fixed row gives its price as is, and a
                        ' daily row is multiplied by the span, so 500 per day for 10 days gives
                        ' 5000.
                        If priceRows.Length = 1 Then
                            'Price is defined
                            If priceRows(0)("insprice_Fix") Then
                                'Fixed price
                                onePrice = priceRows(0)("insprice_Price")
                            ElseIf priceRows(0)("insprice_Daily") Then
                                onePrice = priceRows(0)("insprice_Price") * daySpan
                            End If
                        ElseIf priceRows.Length > 1 Then
                            'Too many rows of prices
                            Throw New TooManyPricesForProductException(Me, _
                                product("insprod_Name"))
                        ElseIf priceRows.Length = 0 Then
                            'No specific price defined and no valid day span specified by default
                            'Probably age constraints are not satisfied
                            Throw New NoPricesDefinedForProductException(Me, _
                                product("insprod_Name"))
                        End If
                        ' The per-person price is kept on the detail row, and the running total is
                        ' later divided into an average.
                        DetailView(detailCount)("insdet_Price") = onePrice
                        retValue += onePrice
                    Next
                    ' With no detail rows the division is skipped and the result stays 0; prices
                    ' of 4000 and 6000 average to 5000.
                    If DetailView.Count > 0 Then
                        retValue /= DetailView.Count
                    End If
                End If
            Finally
                ' Runs even when a check throws, so ins_PriceBase then holds 0 (throw before the
                ' loop) or the unaveraged partial sum; only the stored value is rounded.
                ParentTableCM.Current("ins_PriceBase") = Math.Round(retValue)
                ParentTableCM.Refresh()
                CalculateBasePrice = retValue
            End Try
        End If
    End Function

    ''' <summary>
    ''' Fills the headcount and price columns of every AdditionView row and returns the sum for
    ''' selected additions, where a DBNull selection counts as selected; also limits auto additions
    ''' to one and forbids an auto addition together with an Eu addition.
    ''' </summary>
    Private Function CalculateAdditionPrices() As Decimal
        Dim retValue As Decimal = 0
        Dim daySpan As Integer = CalculateValidDaySpan()
        Dim productUniId As Integer = ParentTableCM.Current("ins_insprod_UniId")
        Dim product As DataRow
        product = InsurancePolicyDS1.istInsuranceProduct.Select("insprod_UniId=" & productUniId.ToString)(0)
        ' Once any selected Eu addition has been seen, euSelected stays true, so the conflict
        ' check on later rows also covers earlier ones.
        Dim euSelected As Boolean = False
        ' auto_num is a form field, so it is reset here and counted across the whole loop.
        auto_num = 0
        Dim rowAddition As DataRowView
        For Each rowAddition In AdditionView
            Dim selected As Boolean = False
            If rowAddition("insadd_Eu") And (IsDBNull(rowAddition("selected")) OrElse rowAddition("selected")) Then
                euSelected = True
            End If
            ' headcount counts the non-deleted detail-table rows whose age, measured at the local
            ' current date, lies within insadd_AgeFrom..insadd_AgeTo; when the age filter is off,
            ' every such row counts.
            rowAddition("headcount") = 0
            Dim row As DataRow
            For Each row In InsurancePolicyDS1.istInsuranceDetail.Rows
                If Not row.RowState = DataRowState.Deleted Then
                    Dim addvalue As Byte = 1
                    Dim age As Integer = CalculateAge(Date.Now, row("insdet_DateOfBirth"))
                    If rowAddition("insadd_AgeFilter") AndAlso ( _
                        age < rowAddition("insadd_AgeFrom") Or _
                        age > rowAddition("insadd_AgeTo")) Then
                        addvalue = 0
                    End If
                    rowAddition("headcount") += addvalue
                End If
            Next
            rowAddition("price") = 0
            ' For fixed additions, a set insadd_PricePercent takes insadd_Price as an amount;
            ' otherwise the price is insadd_Percent of ins_PriceBase.
            If rowAddition("insadd_Fix") Then
                If rowAddition("insadd_PricePercent") Then
                    ' (-1)^1 = -1 makes discounts negative and (-1)^0 = 1 keeps surcharges
                    ' positive; a discount with price 300 gives -300.
                    rowAddition("price") = (-1) ^ IIf(rowAddition("insadd_Discount"), 1, 0) * rowAddition("insadd_Price")
                Else
                    'Calculate price based on ins_PriceBase field
                    Dim dblPriceBase As Decimal = ParentTableCM.Current("ins_PriceBase")
                    ' For these two companies, child additions are priced on the base plus the Eu
                    ' addition's price.
                    Select Case insco_TechId
                        Case CaltaVik.Enums.Insurance.Company.Atlasz, CaltaVik.Enums.Insurance.Company.Winterthur
                            ' A child addition needs exactly one Eu row; otherwise its price stays
                            ' 0 and gets the plain percentage further down. With base 10000, Eu
                            ' price 2000 and a 5% child, the child costs 600.
                            If rowAddition("insadd_Child") Then
                                Dim childRows() As DataRow = InsurancePolicyDS1.istInsuranceAddition.Select("insadd_Eu=1")
                                If Not IsNothing(childRows) AndAlso childRows.Length = 1 Then
                                    If childRows(0)("selected") Then
                                        If childRows(0)("price") > 0 Then
                                            'Price has already been calculated
                                            dblPriceBase += childRows(0)("price")
                                            rowAddition("price") = (-1) ^ IIf(rowAddition("insadd_Discount"), 1, 0) * dblPriceBase * rowAddition("insadd_Percent") / 100
                                        Else
                                            'Price for this addition will be calculated together with the addition with insadd_Eu=1
                                            rowAddition("price") = -1       'Price can't be -1
                                        End If
                                    Else
                                        ' If the Eu addition is not selected, the child's
                                        ' percentage is taken of the base alone.
                                        rowAddition("price") = (-1) ^ IIf(rowAddition("insadd_Discount"), 1, 0) * dblPriceBase * rowAddition("insadd_Percent") / 100
                                    End If
                                End If
                            ElseIf rowAddition("insadd_Eu") Then
                                'Calculate addition based on this eu or firstly calculate all children's
                                rowAddition("price") = (-1) ^ IIf(rowAddition("insadd_Discount"), 1, 0) * dblPriceBase * rowAddition("insadd_Percent") / 100
                                ' A selected Eu addition reprices the children that were marked -1
                                ' earlier in the loop, using the base plus its own price.
                                If rowAddition("selected") Then
                                    Dim childRows() As DataRow = InsurancePolicyDS1.istInsuranceAddition.Select("insadd_Child=1")
                                    If Not IsNothing(childRows) AndAlso childRows.Length >= 1 Then
                                        Dim childAddRow As DataRow
                                        For Each childAddRow In childRows
                                            ' Only children that came before the Eu row in the
                                            ' view still carry the -1 marker.
                                            If childAddRow("price") = -1 Then
                                                'Price on child's hasn't been calculated yet
                                                childAddRow("price") = (-1) ^ IIf(childAddRow("insadd_Discount"), 1, 0) * (dblPriceBase + rowAddition("price")) * childAddRow("insadd_Percent") / 100
                                                ' The child row already added -1 to the total, so replace it with the real price.
                                                If IsDBNull(childAddRow("selected")) OrElse childAddRow("selected") Then
                                                    ' The child has already added -1 (or -1 × headcount)
                                                    ' to the total, so adding price + 1 here cancels
                                                    ' that; 600 per person with headcount 2 gives -2
                                                    ' earlier plus 1202 here, which is 1200.
                                                    If childAddRow("insadd_Auto") Or product("insprod_Family") Then
                                                        retValue += childAddRow("price") + 1
                                                    Else
                                                        retValue += (childAddRow("price") + 1) * childAddRow("headcount")
                                                    End If
                                                End If
                                            End If
                                        Next
                                    End If
                                End If
                            End If
                        Case Else
                            'Normal calculation
                    End Select
                    ' An addition still at 0, whether from another company or a case above that
                    ' left it unset, gets the plain percentage of the base; the -1 marker is
                    ' deliberately left in place.
                    If rowAddition("price") = 0 Then
                        rowAddition("price") = (-1) ^ IIf(rowAddition("insadd_Discount"), 1, 0) * dblPriceBase * rowAddition("insadd_Percent") / 100
                    End If
                    ' Each addition price is rounded to whole units before it is summed.
                    rowAddition("price") = Math.Round(rowAddition("price"))
                End If
                ' Day limits apply only to fixed additions that are selected, day-filtered and
                ' cover at least one person.
                If (IsDBNull(rowAddition("selected")) OrElse rowAddition("selected")) And rowAddition("insadd_DayFilter") And rowAddition("headcount") > 0 Then
                    If daySpan > rowAddition("insadd_MaximumDays") Then
                        Throw New TooLargeDaySpanForAdditionException(Me, rowAddition("insadd_Name"), _
                            rowAddition("insadd_MaximumDays"))
                    End If
                    If daySpan < rowAddition("insadd_MinimumDays") Then
                        Throw New TooLittleDaySpanForAdditionException(Me, rowAddition("insadd_Name"), _
                            rowAddition("insadd_MinimumDays"))
                    End If
                End If
            ElseIf rowAddition("insadd_Daily") And daySpan > 0 Then
                ' A fixed price covers spans up to insadd_FixMaxDays, and a longer span switches
                ' to days × daily price up to insadd_DailyMaxDays. With FixPrice 1000/7 days and
                ' DailyPrice 200/30 days, 5 days cost 1000, 12 days cost 2400, and 40 days throw
                ' with a limit of 30.
                Dim allowDays As Integer = 0
                If rowAddition("insadd_FixPrice") > 0 Then
                    rowAddition("price") = rowAddition("insadd_FixPrice")
                    allowDays = rowAddition("insadd_FixMaxDays")
                End If
                If daySpan > allowDays And rowAddition("insadd_DailyPrice") > 0 Then
                    rowAddition("price") = daySpan * rowAddition("insadd_DailyPrice")
                    allowDays = rowAddition("insadd_DailyMaxDays")
                End If
                ' With neither price set, allowDays stays 0, so any positive span throws.
                If daySpan > allowDays Then
                    Throw New TooLargeDaySpanForAdditionException(Me, rowAddition("insadd_Name"), _
                        allowDays)
                End If
            End If
            ' For Atlasz, selecting the Eu addition enables the geo date range and defaults it to
            ' the policy dates; deselecting it disables and clears the range.
            Select Case insco_TechId
                Case CaltaVik.Enums.Insurance.Company.Atlasz
                    If rowAddition("insadd_Eu") Then
                        If IsDBNull(rowAddition("selected")) OrElse rowAddition("selected") Then
                            ins_GeoDateFrom.Enabled = True
                            ins_GeoDateTo.Enabled = True
                            If IsDBNull(ParentTableCM.Current("ins_GeoDateFrom")) Then
                                ParentTableCM.Current("ins_GeoDateFrom") = ParentTableCM.Current("ins_DateFrom")
                            End If
                            If IsDBNull(ParentTableCM.Current("ins_GeoDateTo")) Then
                                ParentTableCM.Current("ins_GeoDateTo") = ParentTableCM.Current("ins_DateTo")
                            End If
                            ' The validation handler is called directly, without sender or event
                            ' arguments, after the defaults are in place.
                            ins_GeoDateFrom_Validated(Nothing, Nothing)
                        Else
                            ins_GeoDateFrom.Enabled = False
                            ins_GeoDateTo.Enabled = False
                            ParentTableCM.Current("ins_GeoDateFrom") = DBNull.Value
                            ParentTableCM.Current("ins_GeoDateTo") = DBNull.Value
                            GeoDaySpan.Text = ""
                        End If
                    End If
            End Select
            ' From here on, selected means "is an auto addition", which decides whether the price
            ' is counted once or per person.
            selected = rowAddition("insadd_Auto")
            ' Unlike the other checks, a DBNull selection does not count toward auto_num.
            If Not IsDBNull(rowAddition("selected")) AndAlso (rowAddition("selected") And selected) Then
                auto_num = CType(auto_num + 1, Byte)
                If auto_num > 1 Then
                    'Too many (more than one) auto addition selected
                    Throw New AutoExtraLimitException(Me)
                End If
            End If
            ' The check runs after every row, so the conflict is caught whichever of the two
            ' additions comes first.
            If euSelected And auto_num > 0 Then
                'Eu and auto selected
                Throw New EubAutoAndEuConflictException(Me)
            End If
            If IsDBNull(rowAddition("selected")) OrElse rowAddition("selected") Then
                ' Auto additions and family products are charged once; any other addition costs
                ' price × headcount, so 300 with headcount 3 adds 900.
                If selected Or product("insprod_Family") Then
                    'All the persons are insured or it is selected auto addition
                    retValue += rowAddition("price")
                Else
                    'Only insured person
                    retValue += rowAddition("price") * rowAddition("headcount")
                End If
            End If
        Next
        Return retValue
    End Function

    ''' <summary>
    ''' Totals the policy price into ins_Price; in manual mode only the day span is computed and no
    ''' price field is written.
    ''' </summary>
    Private Function CalculateFinalPrice() As Decimal
        Dim retValue As Decimal = 0
        ClearErrors()
        If manual Then
            Dim daySpan As Integer = CalculateValidDaySpan()
        Else
            Try
                Dim productUniId As Integer = ParentTableCM.Current("ins_insprod_UniId")
                If productUniId <> 0 Then
                    Dim product As DataRow
                    product = InsurancePolicyDS1.istInsuranceProduct.Select("insprod_UniId=" & productUniId.ToString)(0)
                    ' The base price is an average per person, so non-family products multiply it
                    ' back by the number of persons; an average of 5000 with 3 persons gives
                    ' 15000.
                    If product("insprod_Family") Then
                        retValue = CalculateBasePrice()
                    Else
                        retValue += DetailView.Count * CalculateBasePrice()
                    End If
                    ' Must come after the base price, because percentage additions read the
                    ' ins_PriceBase just stored.
                    retValue += CalculateAdditionPrices()
                    ' A non-empty ins_LengthenNumber subtracts the form's lengthen_price from the
                    ' total.
                    If ParentTableCM.Current("ins_LengthenNumber").length > 0 Then
                        retValue -= lengthen_price
                    End If
                End If
            Finally
                ' Runs even when a calculation throws, so ins_Price then holds the rounded partial
                ' total.
                ParentTableCM.Current("ins_Price") = Math.Round(retValue)
                ParentTableCM.Refresh()
            End Try
        End If
    End Function

#End Region

End Class
