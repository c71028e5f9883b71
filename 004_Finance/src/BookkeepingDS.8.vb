Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceCreditedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the full column schema of the credited-invoice table. Columns are added in a
        ''' fixed order, and that order sets each column's ordinal. ItemArray and positional loads
        ''' such as LoadDataRow expect values in exactly this sequence, so inserting or moving a
        ''' column shifts every later position. The two column rules are applied only after every
        ''' column exists.
        ''' </summary>
        Private Sub InitClass()
            ' Each column is created with a Nothing expression, so it stores values instead of
            ' computing them. MappingType.Element makes it a child element when the data set is
            ' written as XML. The string is the name used by Columns("...") lookups and matched by
            ' default DataAdapter mappings, so renaming it stops the result-set column of that
            ' name from filling it.
            Me.columnrealserv_UniId = New Global.System.Data.DataColumn("realserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add throws DuplicateNameException if a column with the same name is already
            ' in the table, so every name in this list must stay unique.
            MyBase.Columns.Add(Me.columnrealserv_UniId)
            Me.columnrealserv_TechId = New Global.System.Data.DataColumn("realserv_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add also sets the column's Table to this table. A DataColumn can belong to
            ' only one table, so these column objects cannot be added to another DataTable while
            ' they are still part of this one.
            MyBase.Columns.Add(Me.columnrealserv_TechId)
            ' No AllowDBNull is set on Boolean columns here, so each can hold True, False or
            ' DBNull, and code reading them has to handle all three.
            Me.columnrealserv_SysActive = New Global.System.Data.DataColumn("realserv_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' Added third, realserv_SysActive takes ordinal 2, so ItemArray(2) of any row reads or
            ' writes this column.
            MyBase.Columns.Add(Me.columnrealserv_SysActive)
            ' realserv_pretence_TechId and realserv_vat_TechId are plain Integer columns.
            ' InitClass builds no DataRelation or ForeignKeyConstraint from them to the pretence_
            ' or vat_ columns further down, so their values need not match anything in those
            ' groups.
            Me.columnrealserv_pretence_TechId = New Global.System.Data.DataColumn("realserv_pretence_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_pretence_TechId)
            ' Integer here is Int32, so these columns hold whole numbers from -2147483648 to
            ' 2147483647. A value outside that range, or text that is not a number, raises an
            ' exception when assigned and is not stored.
            Me.columnrealserv_vat_TechId = New Global.System.Data.DataColumn("realserv_vat_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_vat_TechId)
            ' No MaxLength is set on string columns here, so the table itself accepts text of any
            ' length. Any limit comes from wherever the data is stored.
            Me.columnrealserv_Name = New Global.System.Data.DataColumn("realserv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Name)
            ' A String column keeps DBNull and an empty string apart. A Select filter such as
            ' realserv_Code = '' matches only rows holding the empty string, not rows whose value
            ' is DBNull.
            Me.columnrealserv_Code = New Global.System.Data.DataColumn("realserv_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Code)
            Me.columnrealserv_Sign = New Global.System.Data.DataColumn("realserv_Sign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Sign)
            Me.columnrealserv_Active = New Global.System.Data.DataColumn("realserv_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Active)
            ' realserv_CenterView and pretence_CenterView further down are two separate columns,
            ' and the table does nothing to keep their values alike within a row.
            Me.columnrealserv_CenterView = New Global.System.Data.DataColumn("realserv_CenterView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_CenterView)
            Me.columnrealserv_Margin = New Global.System.Data.DataColumn("realserv_Margin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Margin)
            Me.columnrealserv_Protected = New Global.System.Data.DataColumn("realserv_Protected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Protected)
            Me.columnrealserv_Service = New Global.System.Data.DataColumn("realserv_Service", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Service)
            Me.columnrealserv_Interior = New Global.System.Data.DataColumn("realserv_Interior", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Interior)
            ' The Boolean columns from realserv_Active through realserv_Tax are independent flags
            ' with no rule among them. For example, realserv_EU and realserv_NonEU can both be
            ' True, or both be DBNull, in the same row.
            Me.columnrealserv_EU = New Global.System.Data.DataColumn("realserv_EU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_EU)
            Me.columnrealserv_NonEU = New Global.System.Data.DataColumn("realserv_NonEU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_NonEU)
            Me.columnrealserv_FlightTicket = New Global.System.Data.DataColumn("realserv_FlightTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_FlightTicket)
            Me.columnrealserv_Tax = New Global.System.Data.DataColumn("realserv_Tax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Tax)
            ' This column is typed Boolean despite its name, so it holds only True, False or
            ' DBNull, never text.
            Me.columnrealserv_InvoiceString = New Global.System.Data.DataColumn("realserv_InvoiceString", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_InvoiceString)
            ' realserv_Comment is ordinal 19, the last of the twenty realserv_ columns. The inv_
            ' group starts right after it at ordinal 20.
            Me.columnrealserv_Comment = New Global.System.Data.DataColumn("realserv_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Comment)
            ' inv_UniId is the only column made non-nullable, and that rule is applied further
            ' down, after every column has been added.
            Me.columninv_UniId = New Global.System.Data.DataColumn("inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Because inv_UniId sits at ordinal 20, it is the twenty-first item of ItemArray. A
            ' positional load must put a non-null value in that slot, or the row is refused while
            ' constraints are enforced.
            MyBase.Columns.Add(Me.columninv_UniId)
            ' The Integer columns from inv_invtype_UniId to inv_country_UniId stay nullable. Only
            ' inv_UniId is given AllowDBNull = False, so a row may leave any of these as DBNull.
            Me.columninv_invtype_UniId = New Global.System.Data.DataColumn("inv_invtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_invtype_UniId)
            Me.columninv_paymode_UniId = New Global.System.Data.DataColumn("inv_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_paymode_UniId)
            Me.columninv_curr_UniId = New Global.System.Data.DataColumn("inv_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_curr_UniId)
            ' inv_office_UniId, client_office_TechId and office_TechId are three separate columns
            ' with no constraint linking them. They agree only if whatever fills the table
            ' supplies matching values.
            Me.columninv_office_UniId = New Global.System.Data.DataColumn("inv_office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_office_UniId)
            Me.columninv_center_UniId = New Global.System.Data.DataColumn("inv_center_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_center_UniId)
            Me.columninv_user_UniId = New Global.System.Data.DataColumn("inv_user_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_user_UniId)
            ' inv_client_UniId, inv_client_UniId_Agent and client_UniId are likewise independent
            ' Integer columns. No relation in InitClass requires any of them to equal another.
            Me.columninv_client_UniId = New Global.System.Data.DataColumn("inv_client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId)
            Me.columninv_res_TechId = New Global.System.Data.DataColumn("inv_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_res_TechId)
            ' The three inv_inv_UniId_ columns have the same Integer type as inv_UniId, but no
            ' self-relation is built. A value here therefore need not equal the inv_UniId of any
            ' row in this table.
            Me.columninv_inv_UniId_Storno = New Global.System.Data.DataColumn("inv_inv_UniId_Storno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Storno)
            Me.columninv_inv_UniId_Correction = New Global.System.Data.DataColumn("inv_inv_UniId_Correction", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Correction)
            Me.columninv_inv_UniId_Advance = New Global.System.Data.DataColumn("inv_inv_UniId_Advance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Advance)
            ' inv_country_UniId and client_country_UniId are stored separately, so one row can
            ' carry different values in the two.
            Me.columninv_country_UniId = New Global.System.Data.DataColumn("inv_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_country_UniId)
            ' inv_Number is a String column while inv_UniId is Integer. A value such as 00123
            ' keeps its leading zeros here, but the same text assigned to an Integer column would
            ' be stored as 123.
            Me.columninv_Number = New Global.System.Data.DataColumn("inv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_Name = New Global.System.Data.DataColumn("inv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Name)
            Me.columninv_PostCode = New Global.System.Data.DataColumn("inv_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PostCode)
            Me.columninv_City = New Global.System.Data.DataColumn("inv_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_City)
            Me.columninv_Address = New Global.System.Data.DataColumn("inv_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Address)
            ' GetType(Date) is System.DateTime, so date columns carry both a date and a time of
            ' day.
            Me.columninv_MakeOutDate = New Global.System.Data.DataColumn("inv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' Each Date column keeps DataColumn's default DateTimeMode, because InitClass sets
            ' none on any of them.
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.columninv_FulFilmentDate = New Global.System.Data.DataColumn("inv_FulFilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_FulFilmentDate)
            Me.columninv_DeadlineDate = New Global.System.Data.DataColumn("inv_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeadlineDate)
            Me.columninv_PaymentDate = New Global.System.Data.DataColumn("inv_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PaymentDate)
            ' inv_TripDateFrom and inv_TripDateTo are independent. The table does not check that
            ' the first is earlier than the second, so a row with the two reversed is accepted.
            Me.columninv_TripDateFrom = New Global.System.Data.DataColumn("inv_TripDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_TripDateFrom)
            Me.columninv_TripDateTo = New Global.System.Data.DataColumn("inv_TripDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_TripDateTo)
            ' Amounts and rates use Decimal, which keeps base-10 fractions exact. For example, 0.1
            ' + 0.2 stays 0.3, where Double would give a value slightly off.
            Me.columninv_Price = New Global.System.Data.DataColumn("inv_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Decimal keeps the scale it is given, and the column applies no rounding. 12.345
            ' stays 12.345, so any rounding to two places has to happen where the value is
            ' assigned.
            MyBase.Columns.Add(Me.columninv_Price)
            ' With a Nothing expression, inv_PriceHUF is not computed from inv_Price or from
            ' either rate column. Each of these four Decimal columns holds only what was assigned
            ' to it.
            Me.columninv_PriceHUF = New Global.System.Data.DataColumn("inv_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PriceHUF)
            ' inv_CurrRateFulFill and inv_CurrRatePayment are two separate Decimal values. The
            ' table neither picks one over the other nor checks either against currrate_Rate.
            Me.columninv_CurrRateFulFill = New Global.System.Data.DataColumn("inv_CurrRateFulFill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRateFulFill)
            Me.columninv_CurrRatePayment = New Global.System.Data.DataColumn("inv_CurrRatePayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRatePayment)
            Me.columninv_CommentHeader = New Global.System.Data.DataColumn("inv_CommentHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CommentHeader)
            Me.columninv_CommentFooter = New Global.System.Data.DataColumn("inv_CommentFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CommentFooter)
            ' inv_Printed and inv_PrintCount are stored separately. A row can hold inv_Printed =
            ' False alongside inv_PrintCount = 3, and nothing in the table keeps them in step.
            Me.columninv_Printed = New Global.System.Data.DataColumn("inv_Printed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Printed)
            Me.columninv_PrintCount = New Global.System.Data.DataColumn("inv_PrintCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PrintCount)
            Me.columninv_Package = New Global.System.Data.DataColumn("inv_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Package)
            ' Like every Date column here, inv_StornoDate can be DBNull, which is distinct from
            ' Date.MinValue. Code that tests for an absent date must check for DBNull rather than
            ' compare with a default Date.
            Me.columninv_StornoDate = New Global.System.Data.DataColumn("inv_StornoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_StornoDate)
            Me.columninv_Delivered = New Global.System.Data.DataColumn("inv_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Delivered)
            ' inv_DeliveredDate is not tied to inv_Delivered, so a row may have a delivered date
            ' with the flag False or DBNull, and the reverse.
            Me.columninv_DeliveredDate = New Global.System.Data.DataColumn("inv_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeliveredDate)
            Me.columninv_ContractPrice = New Global.System.Data.DataColumn("inv_ContractPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ContractPrice)
            Me.columninv_PositionNumber = New Global.System.Data.DataColumn("inv_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PositionNumber)
            Me.columninv_Generated = New Global.System.Data.DataColumn("inv_Generated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Generated)
            ' inv_ReportFile is a String while inv_Report further down holds bytes. The two are
            ' kept independently, so either one can be set while the other stays DBNull.
            Me.columninv_ReportFile = New Global.System.Data.DataColumn("inv_ReportFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReportFile)
            Me.columninv_Premium = New Global.System.Data.DataColumn("inv_Premium", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Premium)
            Me.columninv_lang_UniId = New Global.System.Data.DataColumn("inv_lang_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_lang_UniId)
            Me.columninv_client_UniId_Agent = New Global.System.Data.DataColumn("inv_client_UniId_Agent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId_Agent)
            Me.columninv_VATClosed = New Global.System.Data.DataColumn("inv_VATClosed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATClosed)
            Me.columninv_VATDate = New Global.System.Data.DataColumn("inv_VATDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATDate)
            Me.columninv_ReservationNumber = New Global.System.Data.DataColumn("inv_ReservationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReservationNumber)
            Me.columninv_PremiumInvoiceReceived = New Global.System.Data.DataColumn("inv_PremiumInvoiceReceived", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PremiumInvoiceReceived)
            ' Byte() columns hold whole binary values. They are stored and replaced as one array,
            ' not edited piece by piece.
            Me.columninv_Report = New Global.System.Data.DataColumn("inv_Report", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            ' Reading an unset inv_Report returns DBNull.Value, not an empty array, so a cast of
            ' the field to Byte() has to be guarded against DBNull first.
            MyBase.Columns.Add(Me.columninv_Report)
            ' inv_ts is made read-only at the end of this method, so it can be set on a row only
            ' before that row joins the table.
            Me.columninv_ts = New Global.System.Data.DataColumn("inv_ts", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            ' inv_ts takes ordinal 68, and together with inv_Report at 67 these are the only
            ' Byte() columns in the table.
            MyBase.Columns.Add(Me.columninv_ts)
            ' inv_AdvanceSum and inv_Discount are stored Decimal values. Neither is subtracted
            ' from or added to inv_Price by the table.
            Me.columninv_AdvanceSum = New Global.System.Data.DataColumn("inv_AdvanceSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_AdvanceSum)
            Me.columninv_Discount = New Global.System.Data.DataColumn("inv_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Discount)
            Me.columninv_Exported = New Global.System.Data.DataColumn("inv_Exported", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Exported)
            Me.columninv_bankacc_UniId = New Global.System.Data.DataColumn("inv_bankacc_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_bankacc_UniId)
            Me.columninv_Penalty = New Global.System.Data.DataColumn("inv_Penalty", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Penalty)
            ' inv_CreditedDate is the last inv_ column, at ordinal 74. The thirteen invdet_
            ' columns follow at ordinals 75 to 87.
            Me.columninv_CreditedDate = New Global.System.Data.DataColumn("inv_CreditedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CreditedDate)
            ' Unlike inv_UniId, invdet_UniId stays nullable. A row may therefore carry no invdet_
            ' values at all, with every one of them DBNull.
            Me.columninvdet_UniId = New Global.System.Data.DataColumn("invdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_UniId)
            ' invdet_inv_UniId is a plain nullable Integer here; InitClass adds no relation or
            ' constraint tying it to inv_UniId.
            Me.columninvdet_inv_UniId = New Global.System.Data.DataColumn("invdet_inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_inv_UniId)
            Me.columninvdet_stock_UniId = New Global.System.Data.DataColumn("invdet_stock_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_stock_UniId)
            ' invdet_realserv_UniId and realserv_UniId are separate columns, and no relation
            ' checks that they hold the same value in a row.
            Me.columninvdet_realserv_UniId = New Global.System.Data.DataColumn("invdet_realserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_realserv_UniId)
            Me.columninvdet_vat_UniId = New Global.System.Data.DataColumn("invdet_vat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_vat_UniId)
            ' invdet_Amount is Integer while the price columns beside it are Decimal, so a
            ' fractional quantity such as 1.5 cannot be stored here as given.
            Me.columninvdet_Amount = New Global.System.Data.DataColumn("invdet_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_Amount)
            Me.columninvdet_NetPrice = New Global.System.Data.DataColumn("invdet_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_NetPrice)
            Me.columninvdet_NetPriceHUF = New Global.System.Data.DataColumn("invdet_NetPriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_NetPriceHUF)
            ' No column here has an expression, so invdet_GrossPrice is stored exactly as
            ' assigned. It is never recomputed from invdet_NetPrice, vat_Multiply or any other
            ' column when those change.
            Me.columninvdet_GrossPrice = New Global.System.Data.DataColumn("invdet_GrossPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_GrossPrice)
            Me.columninvdet_GrossPriceHUF = New Global.System.Data.DataColumn("invdet_GrossPriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_GrossPriceHUF)
            Me.columninvdet_Name = New Global.System.Data.DataColumn("invdet_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_Name)
            Me.columninvdet_ft_UniId = New Global.System.Data.DataColumn("invdet_ft_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_ft_UniId)
            Me.columninvdet_fp_UniId = New Global.System.Data.DataColumn("invdet_fp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_fp_UniId)
            ' These two names carry no table prefix and must be looked up exactly as written.
            Me.columnMegnevezes = New Global.System.Data.DataColumn("Megnevezes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Megnevezes and Tipus take ordinals 88 and 89, between the invdet_ group and the
            ' pretence_ group.
            MyBase.Columns.Add(Me.columnMegnevezes)
            Me.columnTipus = New Global.System.Data.DataColumn("Tipus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipus)
            Me.columnpretence_UniId = New Global.System.Data.DataColumn("pretence_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' pretence_UniId is ordinal 90, the first of the twelve pretence_ columns, which end
            ' with pretence_Package at 101.
            MyBase.Columns.Add(Me.columnpretence_UniId)
            ' pretence_TechId is a separate column from realserv_pretence_TechId above; the two
            ' are filled independently.
            Me.columnpretence_TechId = New Global.System.Data.DataColumn("pretence_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_TechId)
            ' Each group has its own SysActive column: realserv_, pretence_, pretype_, vat_,
            ' curr_, currrate_ and client_. They are separate columns, so one row can show a
            ' different value in each.
            Me.columnpretence_SysActive = New Global.System.Data.DataColumn("pretence_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_SysActive)
            Me.columnpretence_pretencetype_UniId = New Global.System.Data.DataColumn("pretence_pretencetype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_pretencetype_UniId)
            Me.columnpretence_Name = New Global.System.Data.DataColumn("pretence_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Name)
            ' The four pretence_LedgerNum columns are String, so their values keep leading zeros
            ' or separators exactly as loaded. Sorting on them orders text, which places 10 before
            ' 9.
            Me.columnpretence_LedgerNumInterior = New Global.System.Data.DataColumn("pretence_LedgerNumInterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumInterior)
            Me.columnpretence_LedgerNumEU = New Global.System.Data.DataColumn("pretence_LedgerNumEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumEU)
            Me.columnpretence_LedgerNumNonEU = New Global.System.Data.DataColumn("pretence_LedgerNumNonEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumNonEU)
            Me.columnpretence_LedgerNumVAT = New Global.System.Data.DataColumn("pretence_LedgerNumVAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumVAT)
            Me.columnpretence_CenterView = New Global.System.Data.DataColumn("pretence_CenterView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_CenterView)
            Me.columnpretence_PlantCode = New Global.System.Data.DataColumn("pretence_PlantCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_PlantCode)
            Me.columnpretence_Package = New Global.System.Data.DataColumn("pretence_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Package)
            ' The three pretype_ columns at ordinals 102 to 104 stand apart from
            ' pretence_pretencetype_UniId, and nothing requires pretype_UniId to equal it.
            Me.columnpretype_UniId = New Global.System.Data.DataColumn("pretype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretype_UniId)
            Me.columnpretype_SysActive = New Global.System.Data.DataColumn("pretype_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretype_SysActive)
            Me.columnpretype_Name = New Global.System.Data.DataColumn("pretype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretype_Name)
            ' vat_UniId and vat_TechId are two independent Integer columns. realserv_vat_TechId
            ' and invdet_vat_UniId carry no link to either one.
            Me.columnvat_UniId = New Global.System.Data.DataColumn("vat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_UniId)
            Me.columnvat_TechId = New Global.System.Data.DataColumn("vat_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_TechId)
            Me.columnvat_SysActive = New Global.System.Data.DataColumn("vat_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_SysActive)
            Me.columnvat_Name = New Global.System.Data.DataColumn("vat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Name)
            ' vat_Multiply is Decimal, so 1.27 multiplied by 100 in Decimal gives exactly 127.00.
            ' Converting the value to Double before the arithmetic brings back binary rounding.
            Me.columnvat_Multiply = New Global.System.Data.DataColumn("vat_Multiply", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Multiply)
            ' curr_UniId, inv_curr_UniId and currrate_curr_UniId are three separate Integer
            ' columns, and no relation ties them together.
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_SysActive = New Global.System.Data.DataColumn("curr_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_SysActive)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columncurr_LongName = New Global.System.Data.DataColumn("curr_LongName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_LongName)
            ' curr_Cent is a String column, not a number, so it holds text as loaded and has to be
            ' converted before any arithmetic.
            Me.columncurr_Cent = New Global.System.Data.DataColumn("curr_Cent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Cent)
            Me.columncurrrate_UniId = New Global.System.Data.DataColumn("currrate_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_UniId)
            Me.columncurrrate_SysActive = New Global.System.Data.DataColumn("currrate_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_SysActive)
            Me.columncurrrate_curr_UniId = New Global.System.Data.DataColumn("currrate_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_curr_UniId)
            Me.columncurrrate_Date = New Global.System.Data.DataColumn("currrate_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_Date)
            ' currrate_Rate is Decimal and currrate_Amount next to it is Byte. Multiplying the two
            ' in Visual Basic widens the Byte to Decimal, so the product keeps Decimal precision.
            Me.columncurrrate_Rate = New Global.System.Data.DataColumn("currrate_Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_Rate)
            ' currrate_Amount is a Byte, so it accepts only whole numbers from 0 to 255. Assigning
            ' 256 or -1 raises an exception instead of storing the value.
            Me.columncurrrate_Amount = New Global.System.Data.DataColumn("currrate_Amount", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_Amount)
            ' client_UniId begins the thirty-eight client_ columns at ordinals 121 to 158, the
            ' largest group in the table.
            Me.columnclient_UniId = New Global.System.Data.DataColumn("client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_UniId)
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_SysActive = New Global.System.Data.DataColumn("client_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_SysActive)
            Me.columnclient_office_TechId = New Global.System.Data.DataColumn("client_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_office_TechId)
            Me.columnclient_user_TechId = New Global.System.Data.DataColumn("client_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_user_TechId)
            Me.columnclient_clienttype_UniId = New Global.System.Data.DataColumn("client_clienttype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_clienttype_UniId)
            Me.columnclient_country_UniId = New Global.System.Data.DataColumn("client_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_country_UniId)
            Me.columnclient_trag_UniId = New Global.System.Data.DataColumn("client_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_trag_UniId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnclient_CompressedName = New Global.System.Data.DataColumn("client_CompressedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_CompressedName)
            Me.columnclient_Code = New Global.System.Data.DataColumn("client_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Code)
            Me.columnclient_Date = New Global.System.Data.DataColumn("client_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Date)
            Me.columnclient_KeepBookingClientCode = New Global.System.Data.DataColumn("client_KeepBookingClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_KeepBookingClientCode)
            Me.columnclient_Active = New Global.System.Data.DataColumn("client_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Active)
            Me.columnclient_TAXNumber = New Global.System.Data.DataColumn("client_TAXNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TAXNumber)
            Me.columnclient_BankName = New Global.System.Data.DataColumn("client_BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_BankName)
            ' client_Client, client_Supplier and the Organizer and Reseller flags after them are
            ' independent Boolean columns. The table allows a row to have several of them True, or
            ' none.
            Me.columnclient_Client = New Global.System.Data.DataColumn("client_Client", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Client)
            Me.columnclient_Supplier = New Global.System.Data.DataColumn("client_Supplier", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Supplier)
            Me.columnclient_ClientBookingCode = New Global.System.Data.DataColumn("client_ClientBookingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ClientBookingCode)
            Me.columnclient_SupplierBookingCode = New Global.System.Data.DataColumn("client_SupplierBookingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_SupplierBookingCode)
            Me.columnclient_Organizer = New Global.System.Data.DataColumn("client_Organizer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Organizer)
            Me.columnclient_Reseller = New Global.System.Data.DataColumn("client_Reseller", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Reseller)
            Me.columnclient_OrganizerAgent = New Global.System.Data.DataColumn("client_OrganizerAgent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerAgent)
            Me.columnclient_OrganizerConsignee = New Global.System.Data.DataColumn("client_OrganizerConsignee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerConsignee)
            Me.columnclient_OrganizerMixed = New Global.System.Data.DataColumn("client_OrganizerMixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerMixed)
            Me.columnclient_ResellerAgent = New Global.System.Data.DataColumn("client_ResellerAgent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerAgent)
            Me.columnclient_ResellerConsignee = New Global.System.Data.DataColumn("client_ResellerConsignee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerConsignee)
            Me.columnclient_ResellerMixed = New Global.System.Data.DataColumn("client_ResellerMixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerMixed)
            Me.columnclient_Representation = New Global.System.Data.DataColumn("client_Representation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Representation)
            ' client_client_TechId is a separate column from client_TechId; the doubled prefix is
            ' part of its name.
            Me.columnclient_client_TechId = New Global.System.Data.DataColumn("client_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_client_TechId)
            Me.columnclient_Comment = New Global.System.Data.DataColumn("client_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Comment)
            ' client_B2C and client_B2B may both be True or both be False in one row, because no
            ' constraint picks one of them.
            Me.columnclient_B2C = New Global.System.Data.DataColumn("client_B2C", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_B2C)
            Me.columnclient_B2B = New Global.System.Data.DataColumn("client_B2B", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_B2B)
            Me.columnclient_ContactName = New Global.System.Data.DataColumn("client_ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ContactName)
            Me.columnclient_ContactPhone = New Global.System.Data.DataColumn("client_ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ContactPhone)
            ' client_Delivered is a separate column from inv_Delivered, and the two may hold
            ' different values in the same row.
            Me.columnclient_Delivered = New Global.System.Data.DataColumn("client_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Delivered)
            Me.columnclient_airline_BSPCode = New Global.System.Data.DataColumn("client_airline_BSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_airline_BSPCode)
            Me.columnclient_PCC = New Global.System.Data.DataColumn("client_PCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_PCC)
            ' paymode_UniId is ordinal 159. With office_TechId at 160 and
            ' cashreg_cashregtype_UniId at 161, these three close the table, so Columns.Count is
            ' 162 once InitClass returns.
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columncashreg_cashregtype_UniId = New Global.System.Data.DataColumn("cashreg_cashregtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Any column added after this one would take ordinal 162 and would have to sit last in
            ' every positional value array as well.
            MyBase.Columns.Add(Me.columncashreg_cashregtype_UniId)
            ' A new row starts with DBNull here, because the column has no default value.
            ' inv_UniId must therefore be assigned before the row is added to the table.
            ' Otherwise, while constraints are enforced, Rows.Add throws NoNullAllowedException.
            Me.columninv_UniId.AllowDBNull = False
            ' Once a row is in the table, assigning to inv_ts throws ReadOnlyException. The value
            ' has to be present before the row is added.
            Me.columninv_ts.ReadOnly = True
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's schema but is not in Rows until it is
        ''' passed to Rows.Add, with inv_UniId set first. The cast holds because NewRow creates rows
        ''' through NewRowFromBuilder below.
        ''' </summary>
        Public Function NewisvBookkeeping_InvoiceCreditedRow() As isvBookkeeping_InvoiceCreditedRow
            ' NewRow fills each field from the column's DefaultValue. None is set in InitClass, so
            ' every field of the new row, inv_UniId included, starts as DBNull, and the row's
            ' RowState is Detached.
            Return CType(Me.NewRow,isvBookkeeping_InvoiceCreditedRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it creates, both through NewRow and while loading
        ''' data, so every row of this table is the typed class. Returning any other type would
        ''' break the cast in NewisvBookkeeping_InvoiceCreditedRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataRowBuilder has no public constructor, so only DataTable can supply the builder.
            ' Rows of this type can therefore be created only by this table.
            Return New isvBookkeeping_InvoiceCreditedRow(builder)
        End Function
        
        ''' <summary>
        ''' DataTable uses this type when it creates row arrays, such as the ones Select returns. It
        ''' must stay the same class that NewRowFromBuilder builds, or filling those arrays fails.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Because Select builds its array with this element type, the DataRow() it returns can
            ' be cast directly to an array of isvBookkeeping_InvoiceCreditedRow without copying.
            Return GetType(isvBookkeeping_InvoiceCreditedRow)
        End Function
        
    End Class
    
End Class
