' Builds the column schema of isvInvoiceFlightTicketDataTable, a DataTable nested inside the
' PrintViewDS DataSet. InitClass creates each DataColumn with a name and a .NET type. It keeps
' each column in a field of the table, so code holding the field gets the column directly instead
' of looking it up by name. It then appends the column to the base collection, so the order of the
' calls fixes each column's ordinal. After all columns exist, a closing block makes several
' Integer identifier columns auto-incrementing, non-null and read-only, and makes three Decimal
' columns read-only. Option Strict Off lets this partial class use late binding and implicit
' narrowing conversions, while Option Explicit On still requires declared variables.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvInvoiceFlightTicketDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Every column is built in two steps: construct it, then add it. The null expression makes
        ''' each column store values rather than compute them, and MappingType.Element makes DataSet
        ''' XML write it as a child element. Adding a name that already exists throws
        ''' DuplicateNameException, so every name string here must stay unique. Setting AllowDBNull
        ''' to False throws if the column already holds nulls. The constraint block at the end
        ''' therefore only succeeds while no existing row has DBNull in those columns.
        ''' </summary>
        Private Sub InitClass()
            ' If the column collection is empty when this runs, Legitarsasag becomes ordinal 0 and
            ' each later Add takes the next index: Vevo 1, Valuta 2, Iroda 3, RepjegySzam 4,
            ' ft_UniId 5. Code that reads rows by index depends on this order, so inserting or
            ' moving a column here shifts every later ordinal.
            Me.columnLegitarsasag = New DataColumn("Legitarsasag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegitarsasag)
            ' Vevo is a String column that keeps the default AllowDBNull of True, so rows may
            ' leave it as DBNull. Unlike Legitarsasag and Valuta beside it, nothing below
            ' constrains it.
            Me.columnVevo = New DataColumn("Vevo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVevo)
            ' Valuta is Integer and gets its own auto-increment sequence in the closing block.
            ' That sequence is independent of curr_UniId and ft_curr_UniId, because no relation or
            ' constraint ties these columns together in this method.
            Me.columnValuta = New DataColumn("Valuta", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            ' Iroda stays a plain nullable Integer with no AutoIncrement, so a new row holds
            ' DBNull here unless a value is set.
            Me.columnIroda = New DataColumn("Iroda", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroda)
            ' RepjegySzam is a String, so numeric-looking values are kept as text and compare as
            ' text; for example, "10" sorts before "9" in a DataView sort on this column.
            Me.columnRepjegySzam = New DataColumn("RepjegySzam", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepjegySzam)
            ' ft_UniId starts the ft_ block, which covers ordinals 5 through 37 when the
            ' collection starts empty. The closing block makes ft_UniId this block's
            ' auto-incrementing, non-null, read-only column.
            Me.columnft_UniId = New DataColumn("ft_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_UniId)
            ' Boolean columns such as ft_SysActive accept True, False or DBNull. With AllowDBNull
            ' left at True, a row that never sets the value reads back DBNull, not False, so
            ' callers comparing it must handle DBNull.
            Me.columnft_SysActive = New DataColumn("ft_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_SysActive)
            Me.columnft_Type = New DataColumn("ft_Type", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Type)
            ' ft_airlines_UniId, ft_inv_UniId, ft_curr_UniId and ft_paymode_UniId share the
            ' Integer type of airline_UniId, inv_UniId, curr_UniId and paymode_UniId further down.
            ' This method adds no relation or constraint between the pairs, so nothing forces
            ' their values to agree.
            Me.columnft_airlines_UniId = New DataColumn("ft_airlines_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_airlines_UniId)
            Me.columnft_inv_UniId = New DataColumn("ft_inv_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_inv_UniId)
            ' ft_user_TechId and ft_office_TechId are nullable Integers. ft_office_TechId has the
            ' same type as office_TechId, but they are independent columns of the same table.
            Me.columnft_user_TechId = New DataColumn("ft_user_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_user_TechId)
            Me.columnft_office_TechId = New DataColumn("ft_office_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_office_TechId)
            ' Date columns map to System.DateTime, and DateTimeMode stays at its default,
            ' UnspecifiedLocal. As a result, DataSet XML serialization writes these values with
            ' the local time zone offset added.
            Me.columnft_MakeOutDate = New DataColumn("ft_MakeOutDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_MakeOutDate)
            Me.columnft_Number = New DataColumn("ft_Number", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Number)
            ' ft_Price, ft_SellPrice, ft_TAX and ft_TAXExtra are Decimal, so base-10 amounts such
            ' as 0.1 are stored exactly. Arithmetic that mixes them with nearby Integer columns
            ' such as ft_Discount widens the Integer operand to Decimal.
            Me.columnft_Price = New DataColumn("ft_Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Price)
            ' ft_Discount and ft_DiscountPercent are Integer, whereas ft_ComissionPercent is
            ' Decimal. A fractional value such as 12.5 cannot be kept in these two columns as
            ' typed.
            Me.columnft_Discount = New DataColumn("ft_Discount", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Discount)
            Me.columnft_DiscountPercent = New DataColumn("ft_DiscountPercent", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_DiscountPercent)
            Me.columnft_SellPrice = New DataColumn("ft_SellPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_SellPrice)
            Me.columnft_TAX = New DataColumn("ft_TAX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TAX)
            Me.columnft_TAXExtra = New DataColumn("ft_TAXExtra", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TAXExtra)
            ' Any code that finds a column by its string name must match these names as written,
            ' including ft_PassangerName and ft_PassangerType. Columns("...") returns Nothing for
            ' a name that does not exist, so renaming a string here silently breaks such lookups.
            Me.columnft_PassangerName = New DataColumn("ft_PassangerName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PassangerName)
            Me.columnft_PassangerType = New DataColumn("ft_PassangerType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PassangerType)
            Me.columnft_Route = New DataColumn("ft_Route", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Route)
            ' ft_destcountry_UniId and ft_Distance are Integer. ft_Distance cannot carry a
            ' fractional part, and its range is ±2,147,483,647.
            Me.columnft_destcountry_UniId = New DataColumn("ft_destcountry_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_destcountry_UniId)
            Me.columnft_Distance = New DataColumn("ft_Distance", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Distance)
            Me.columnft_Comment = New DataColumn("ft_Comment", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Comment)
            ' ft_ExtraPrice is Integer while the other price columns of the ft_ block are Decimal.
            ' Sums that include it come out as Decimal, but a fraction assigned to this column
            ' itself is not kept.
            Me.columnft_ExtraPrice = New DataColumn("ft_ExtraPrice", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ExtraPrice)
            ' ft_cashrecdet_TechId and ft_Segments have no DefaultValue, so a fresh row reads
            ' DBNull from both rather than 0.
            Me.columnft_cashrecdet_TechId = New DataColumn("ft_cashrecdet_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_cashrecdet_TechId)
            Me.columnft_Segments = New DataColumn("ft_Segments", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Segments)
            ' ft_ComissionPercent is Decimal, so a value such as 12.5 is kept in full, unlike in
            ' ft_DiscountPercent above.
            Me.columnft_ComissionPercent = New DataColumn("ft_ComissionPercent", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ComissionPercent)
            ' ft_ImportFile pairs a String with the Date column ft_ImportDate. Both stay nullable,
            ' so rows that never set them keep DBNull.
            Me.columnft_ImportFile = New DataColumn("ft_ImportFile", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ImportFile)
            Me.columnft_ImportDate = New DataColumn("ft_ImportDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ImportDate)
            Me.columnft_curr_UniId = New DataColumn("ft_curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_curr_UniId)
            Me.columnft_qualara_UniId = New DataColumn("ft_qualara_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_qualara_UniId)
            Me.columnft_paymode_UniId = New DataColumn("ft_paymode_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_paymode_UniId)
            ' ft_NotInvoice is Boolean and nullable. The DataTable.Select filter "ft_NotInvoice =
            ' False" therefore skips rows where it is DBNull, because a comparison with null is
            ' not true.
            Me.columnft_NotInvoice = New DataColumn("ft_NotInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_NotInvoice)
            Me.columnft_ExchangeType = New DataColumn("ft_ExchangeType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ExchangeType)
            ' ft_RegistrationFee closes the ft_ block at ordinal 37 when the collection starts
            ' empty, and airline_UniId follows at 38.
            Me.columnft_RegistrationFee = New DataColumn("ft_RegistrationFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_RegistrationFee)
            ' airline_UniId through airline_QUALARACode occupy ordinals 38 to 42. Only
            ' airline_UniId is constrained below; the String columns of this block stay nullable.
            Me.columnairline_UniId = New DataColumn("airline_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_UniId)
            Me.columnairline_SysActive = New DataColumn("airline_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_SysActive)
            Me.columnairline_Name = New DataColumn("airline_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_Name)
            Me.columnairline_BSPCode = New DataColumn("airline_BSPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_BSPCode)
            Me.columnairline_QUALARACode = New DataColumn("airline_QUALARACode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_QUALARACode)
            ' The office_ block runs from office_UniId at ordinal 43 to office_trag_UniId at 59
            ' when the collection starts empty. office_UniId is auto-incremented below, while
            ' office_TechId is a separate, unconstrained Integer.
            Me.columnoffice_UniId = New DataColumn("office_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_UniId)
            Me.columnoffice_TechId = New DataColumn("office_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_SysActive = New DataColumn("office_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SysActive)
            Me.columnoffice_center_TechId = New DataColumn("office_center_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_center_TechId)
            ' The office_ String columns set no MaxLength, which stays at -1, so DataColumn
            ' accepts text of any length here.
            Me.columnoffice_Name = New DataColumn("office_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
            Me.columnoffice_PostCode = New DataColumn("office_PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PostCode)
            Me.columnoffice_City = New DataColumn("office_City", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_City)
            Me.columnoffice_Address = New DataColumn("office_Address", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Address)
            Me.columnoffice_Telephone = New DataColumn("office_Telephone", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Telephone)
            Me.columnoffice_Fax = New DataColumn("office_Fax", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Fax)
            Me.columnoffice_Email = New DataColumn("office_Email", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Email)
            Me.columnoffice_Contact = New DataColumn("office_Contact", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Contact)
            Me.columnoffice_NUCode = New DataColumn("office_NUCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_NUCode)
            Me.columnoffice_IATA = New DataColumn("office_IATA", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_IATA)
            ' office_Active is a second Boolean next to office_SysActive. The two are independent
            ' and both nullable.
            Me.columnoffice_Active = New DataColumn("office_Active", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Active)
            Me.columnoffice_QUALARA_UniId = New DataColumn("office_QUALARA_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_QUALARA_UniId)
            Me.columnoffice_trag_UniId = New DataColumn("office_trag_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_trag_UniId)
            ' The inv_ block starts here at ordinal 60 and ends with inv_Report at 106 when the
            ' collection starts empty. inv_UniId is the auto-incremented column of this block.
            Me.columninv_UniId = New DataColumn("inv_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_UniId)
            Me.columninv_invtype_UniId = New DataColumn("inv_invtype_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_invtype_UniId)
            Me.columninv_paymode_UniId = New DataColumn("inv_paymode_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_paymode_UniId)
            Me.columninv_curr_UniId = New DataColumn("inv_curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_curr_UniId)
            Me.columninv_office_UniId = New DataColumn("inv_office_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_office_UniId)
            Me.columninv_center_UniId = New DataColumn("inv_center_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_center_UniId)
            Me.columninv_user_UniId = New DataColumn("inv_user_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_user_UniId)
            Me.columninv_client_UniId = New DataColumn("inv_client_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId)
            Me.columninv_res_TechId = New DataColumn("inv_res_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_res_TechId)
            ' inv_inv_UniId_Storno and inv_inv_UniId_Correction have the same type as inv_UniId.
            ' No self-relation is defined in this method, so their values are not checked against
            ' existing inv_UniId values.
            Me.columninv_inv_UniId_Storno = New DataColumn("inv_inv_UniId_Storno", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Storno)
            Me.columninv_inv_UniId_Correction = New DataColumn("inv_inv_UniId_Correction", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Correction)
            Me.columninv_country_UniId = New DataColumn("inv_country_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_country_UniId)
            Me.columninv_Number = New DataColumn("inv_Number", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_Name = New DataColumn("inv_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Name)
            Me.columninv_PostCode = New DataColumn("inv_PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PostCode)
            Me.columninv_City = New DataColumn("inv_City", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_City)
            Me.columninv_Address = New DataColumn("inv_Address", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Address)
            ' Six nullable Date columns follow, from inv_MakeOutDate to inv_TripDateTo. The schema
            ' enforces no order between them; for example, inv_TripDateFrom may be later than
            ' inv_TripDateTo.
            Me.columninv_MakeOutDate = New DataColumn("inv_MakeOutDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.columninv_FulFilmentDate = New DataColumn("inv_FulFilmentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_FulFilmentDate)
            Me.columninv_DeadlineDate = New DataColumn("inv_DeadlineDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeadlineDate)
            Me.columninv_PaymentDate = New DataColumn("inv_PaymentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PaymentDate)
            Me.columninv_TripDateFrom = New DataColumn("inv_TripDateFrom", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_TripDateFrom)
            Me.columninv_TripDateTo = New DataColumn("inv_TripDateTo", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_TripDateTo)
            ' inv_Price, inv_PriceHUF and the two inv_CurrRate columns are Decimal with a null
            ' expression. None is derived from the others; for example, no column holds inv_Price
            ' times inv_CurrRateFulFill unless other code stores it.
            Me.columninv_Price = New DataColumn("inv_Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Price)
            Me.columninv_PriceHUF = New DataColumn("inv_PriceHUF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PriceHUF)
            Me.columninv_CurrRateFulFill = New DataColumn("inv_CurrRateFulFill", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRateFulFill)
            Me.columninv_CurrRatePayment = New DataColumn("inv_CurrRatePayment", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRatePayment)
            Me.columninv_CommentHeader = New DataColumn("inv_CommentHeader", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CommentHeader)
            Me.columninv_CommentFooter = New DataColumn("inv_CommentFooter", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CommentFooter)
            ' inv_Printed is Boolean and inv_PrintCount is Integer. Nothing in the schema keeps
            ' them consistent, so a row may hold inv_Printed False together with a count of 3.
            Me.columninv_Printed = New DataColumn("inv_Printed", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Printed)
            Me.columninv_PrintCount = New DataColumn("inv_PrintCount", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PrintCount)
            Me.columninv_Package = New DataColumn("inv_Package", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Package)
            Me.columninv_StornoDate = New DataColumn("inv_StornoDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_StornoDate)
            Me.columninv_Delivered = New DataColumn("inv_Delivered", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Delivered)
            Me.columninv_DeliveredDate = New DataColumn("inv_DeliveredDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeliveredDate)
            Me.columninv_ContractPrice = New DataColumn("inv_ContractPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ContractPrice)
            Me.columninv_PositionNumber = New DataColumn("inv_PositionNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PositionNumber)
            Me.columninv_Generated = New DataColumn("inv_Generated", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Generated)
            Me.columninv_ReportFile = New DataColumn("inv_ReportFile", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReportFile)
            Me.columninv_Premium = New DataColumn("inv_Premium", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Premium)
            ' inv_lang_UniId and inv_client_UniId_Agent are further nullable Integer columns with
            ' no constraint in this method.
            Me.columninv_lang_UniId = New DataColumn("inv_lang_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_lang_UniId)
            Me.columninv_client_UniId_Agent = New DataColumn("inv_client_UniId_Agent", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId_Agent)
            Me.columninv_VATClosed = New DataColumn("inv_VATClosed", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATClosed)
            Me.columninv_VATDate = New DataColumn("inv_VATDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATDate)
            Me.columninv_ReservationNumber = New DataColumn("inv_ReservationNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReservationNumber)
            Me.columninv_PremiumInvoiceReceived = New DataColumn("inv_PremiumInvoiceReceived", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PremiumInvoiceReceived)
            ' inv_Report is typed Byte(), so it accepts a byte array or DBNull. DataSet XML writes
            ' such values as base64 text inside the element.
            Me.columninv_Report = New DataColumn("inv_Report", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Report)
            ' Szamlaszam, Partner, SzamlaKelte and TeljesitesDatuma take ordinals 107 to 110,
            ' between the inv_ and paymode_ blocks. SzamlaKelte and TeljesitesDatuma have the same
            ' Date type as inv_MakeOutDate and inv_FulFilmentDate, but they are separate columns.
            Me.columnSzamlaszam = New DataColumn("Szamlaszam", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzamlaszam)
            Me.columnPartner = New DataColumn("Partner", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartner)
            Me.columnSzamlaKelte = New DataColumn("SzamlaKelte", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzamlaKelte)
            Me.columnTeljesitesDatuma = New DataColumn("TeljesitesDatuma", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeljesitesDatuma)
            ' paymode_UniId opens the paymode_ block at ordinal 111 and is auto-incremented below.
            ' The four name columns, paymode_NameHun to paymode_NameFr at ordinals 113 to 116, are
            ' separate nullable Strings.
            Me.columnpaymode_UniId = New DataColumn("paymode_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_SysActive = New DataColumn("paymode_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_SysActive)
            Me.columnpaymode_NameHun = New DataColumn("paymode_NameHun", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
            Me.columnpaymode_NameEng = New DataColumn("paymode_NameEng", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameEng)
            Me.columnpaymode_NameGer = New DataColumn("paymode_NameGer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameGer)
            Me.columnpaymode_NameFr = New DataColumn("paymode_NameFr", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameFr)
            ' The curr_ block spans ordinals 117 to 121. curr_Cent is typed String, so numeric use
            ' needs a conversion; with Option Strict Off, VB converts implicitly and throws
            ' InvalidCastException on non-numeric text.
            Me.columncurr_UniId = New DataColumn("curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_SysActive = New DataColumn("curr_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_SysActive)
            Me.columncurr_Name = New DataColumn("curr_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columncurr_LongName = New DataColumn("curr_LongName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_LongName)
            Me.columncurr_Cent = New DataColumn("curr_Cent", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Cent)
            ' The res_ block runs from res_UniId at ordinal 122 to res_admin_TechId at 171 when
            ' the collection starts empty.
            Me.columnres_UniId = New DataColumn("res_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_UniId)
            ' res_TechId is an unconstrained Integer. inv_res_TechId above has the same type, and
            ' this method does not link the two.
            Me.columnres_TechId = New DataColumn("res_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TechId)
            Me.columnres_SysActive = New DataColumn("res_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_SysActive)
            ' res_client_TechId_TourOperator, res_client_TechId_Sales and res_client_TechId are
            ' three separate nullable Integer columns; setting one leaves the others untouched.
            Me.columnres_client_TechId_TourOperator = New DataColumn("res_client_TechId_TourOperator", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId_TourOperator)
            Me.columnres_client_TechId_Sales = New DataColumn("res_client_TechId_Sales", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId_Sales)
            Me.columnres_user_TechId = New DataColumn("res_user_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_user_TechId)
            Me.columnres_office_TechId = New DataColumn("res_office_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_office_TechId)
            Me.columnres_curr_UniId = New DataColumn("res_curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_curr_UniId)
            Me.columnres_client_TechId = New DataColumn("res_client_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId)
            Me.columnres_resstat_UniId = New DataColumn("res_resstat_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_resstat_UniId)
            Me.columnres_restype_UniId = New DataColumn("res_restype_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_restype_UniId)
            Me.columnres_program_UniId = New DataColumn("res_program_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_program_UniId)
            Me.columnres_catalog_UniId = New DataColumn("res_catalog_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_catalog_UniId)
            Me.columnres_region_UniId = New DataColumn("res_region_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_region_UniId)
            Me.columnres_transtype_UniId = New DataColumn("res_transtype_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_transtype_UniId)
            Me.columnres_Number = New DataColumn("res_Number", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnres_NumberSales = New DataColumn("res_NumberSales", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_NumberSales)
            Me.columnres_PositionNumber = New DataColumn("res_PositionNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_PositionNumber)
            ' The res_ dates, from res_DateFrom to res_DeadlineDate, are nullable DateTime columns
            ' with no ordering rule between them.
            Me.columnres_DateFrom = New DataColumn("res_DateFrom", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New DataColumn("res_DateTo", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateTo)
            Me.columnres_BookingDate = New DataColumn("res_BookingDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_BookingDate)
            Me.columnres_ConditionalDate = New DataColumn("res_ConditionalDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ConditionalDate)
            Me.columnres_DeadlineDate = New DataColumn("res_DeadlineDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DeadlineDate)
            ' res_Adult, res_Child and res_Infant are Byte, so each holds 0 to 255. Assigning 256
            ' or -1 fails the column's type conversion and throws ArgumentException instead of
            ' wrapping around.
            Me.columnres_Adult = New DataColumn("res_Adult", GetType(Byte), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Adult)
            Me.columnres_Child = New DataColumn("res_Child", GetType(Byte), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Child)
            Me.columnres_Infant = New DataColumn("res_Infant", GetType(Byte), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Infant)
            Me.columnres_Comment = New DataColumn("res_Comment", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Comment)
            ' res_Price, res_Margin, res_Brokerage and res_Discount are Decimal, while ft_Discount
            ' is Integer, so sums across both blocks come out as Decimal.
            Me.columnres_Price = New DataColumn("res_Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Price)
            Me.columnres_Margin = New DataColumn("res_Margin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Margin)
            Me.columnres_Brokerage = New DataColumn("res_Brokerage", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Brokerage)
            Me.columnres_Discount = New DataColumn("res_Discount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Discount)
            ' The res_*Printed flags at ordinals 153 to 157 are independent nullable Booleans.
            ' res_ConfirmationPrinted is added later, at 169, so it is not adjacent to them.
            Me.columnres_ContractPrinted = New DataColumn("res_ContractPrinted", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ContractPrinted)
            Me.columnres_VoucherPrinted = New DataColumn("res_VoucherPrinted", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_VoucherPrinted)
            Me.columnres_OrderFormPrinted = New DataColumn("res_OrderFormPrinted", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_OrderFormPrinted)
            Me.columnres_TravCondPrinted = New DataColumn("res_TravCondPrinted", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TravCondPrinted)
            Me.columnres_TravelTicketPrinted = New DataColumn("res_TravelTicketPrinted", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TravelTicketPrinted)
            ' res_ClientName through res_ClientMail are nullable Strings, except
            ' res_ClientCountry_UniId, which is an Integer. None has a MaxLength or uniqueness
            ' constraint.
            Me.columnres_ClientName = New DataColumn("res_ClientName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientName)
            Me.columnres_ClientPostCode = New DataColumn("res_ClientPostCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientPostCode)
            Me.columnres_ClientCity = New DataColumn("res_ClientCity", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientCity)
            Me.columnres_ClientAddress = New DataColumn("res_ClientAddress", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientAddress)
            Me.columnres_ClientCountry_UniId = New DataColumn("res_ClientCountry_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientCountry_UniId)
            Me.columnres_ClientPhone = New DataColumn("res_ClientPhone", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientPhone)
            Me.columnres_ClientMobile = New DataColumn("res_ClientMobile", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientMobile)
            Me.columnres_ClientFax = New DataColumn("res_ClientFax", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientFax)
            Me.columnres_ClientMail = New DataColumn("res_ClientMail", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientMail)
            ' res_Accomodation keeps this spelling as its column name, so lookups by string must
            ' match it exactly.
            Me.columnres_Accomodation = New DataColumn("res_Accomodation", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Accomodation)
            Me.columnres_Program = New DataColumn("res_Program", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Program)
            Me.columnres_ConfirmationPrinted = New DataColumn("res_ConfirmationPrinted", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ConfirmationPrinted)
            Me.columnres_SubNumber = New DataColumn("res_SubNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_SubNumber)
            Me.columnres_admin_TechId = New DataColumn("res_admin_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_admin_TechId)
            ' OsszBe, OsszKi and Fizetve end the list at ordinals 172, 173 and 174, so this method
            ' adds 175 columns. All three are Decimal with no expression and become read-only
            ' below. Their values can only be assigned while a row is still detached, before
            ' Rows.Add.
            Me.columnOsszBe = New DataColumn("OsszBe", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsszBe)
            Me.columnOsszKi = New DataColumn("OsszKi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsszKi)
            Me.columnFizetve = New DataColumn("Fizetve", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetve)
            ' Constraints are applied only after every column exists. AutoIncrementSeed and
            ' AutoIncrementStep are left at their defaults of 0 and 1, so the first new row gets
            ' Legitarsasag 0, the second gets 1, and so on. AllowDBNull False holds because each
            ' new row already receives a generated value.
            Me.columnLegitarsasag.AutoIncrement = true
            Me.columnLegitarsasag.AllowDBNull = false
            ' Once a row belongs to the table, setting Legitarsasag throws ReadOnlyException. A
            ' detached row from NewRow can still be given a value before Rows.Add.
            Me.columnLegitarsasag.ReadOnly = true
            ' Valuta receives the same three settings and keeps its own counter, also starting at
            ' 0, so on the first new row both Valuta and Legitarsasag hold 0.
            Me.columnValuta.AutoIncrement = true
            Me.columnValuta.AllowDBNull = false
            Me.columnValuta.ReadOnly = true
            ' ft_UniId gets the same three settings, as do airline_UniId, office_UniId, inv_UniId
            ' and paymode_UniId below. Each counter advances once per new row, so in a table
            ' filled only through NewRow all of them show the same sequence: 0, 1, 2.
            Me.columnft_UniId.AutoIncrement = true
            Me.columnft_UniId.AllowDBNull = false
            Me.columnft_UniId.ReadOnly = true
            ' airline_UniId is numbered independently of ft_airlines_UniId, so a new row gets the
            ' next generated airline_UniId whatever ft_airlines_UniId holds.
            Me.columnairline_UniId.AutoIncrement = true
            Me.columnairline_UniId.AllowDBNull = false
            Me.columnairline_UniId.ReadOnly = true
            Me.columnoffice_UniId.AutoIncrement = true
            Me.columnoffice_UniId.AllowDBNull = false
            Me.columnoffice_UniId.ReadOnly = true
            ' inv_UniId is likewise independent of ft_inv_UniId; a first new row with ft_inv_UniId
            ' 7 still receives inv_UniId 0.
            Me.columninv_UniId.AutoIncrement = true
            Me.columninv_UniId.AllowDBNull = false
            Me.columninv_UniId.ReadOnly = true
            Me.columnpaymode_UniId.AutoIncrement = true
            Me.columnpaymode_UniId.AllowDBNull = false
            Me.columnpaymode_UniId.ReadOnly = true
            Me.columncurr_UniId.AutoIncrement = true
            Me.columncurr_UniId.AllowDBNull = false
            Me.columncurr_UniId.ReadOnly = true
            ' res_UniId gets AutoIncrement and ReadOnly but not AllowDBNull False, so unlike the
            ' other auto-incremented columns it keeps the default of True. Assigning DBNull to it
            ' on a detached row is therefore accepted.
            Me.columnres_UniId.AutoIncrement = true
            Me.columnres_UniId.ReadOnly = true
            ' OsszBe, OsszKi and Fizetve are only made read-only. AutoIncrement is off and
            ' AllowDBNull stays True, so a row added without values keeps DBNull in each, and
            ' later edits to them throw.
            Me.columnOsszBe.ReadOnly = true
            Me.columnOsszKi.ReadOnly = true
            Me.columnFizetve.ReadOnly = true
        End Sub
        
    End Class
    
End Class
