Option Strict Off
Option Explicit On

Partial Public Class SupplierDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istSupplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As istSupplierRow
            Get
                Return CType(Me.Rows(index),istSupplierRow)
            End Get
        End Property
        
        Public Overloads Sub AddistSupplierRow(ByVal row As istSupplierRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddistSupplierRow(ByVal supp_supptype_UniId As Integer, ByVal supp_paymode_UniId As Integer, ByVal supp_curr_UniId As Integer, ByVal supp_office_UniId As Integer, ByVal supp_user_UniId As Integer, ByVal supp_client_UniId As Integer, ByVal supp_res_TechId As Integer, ByVal supp_supp_UniId_Storno As Integer, ByVal supp_Number As String, ByVal supp_OriginalNumber As String, ByVal supp_Name As String, ByVal supp_PostCode As String, ByVal supp_City As String, ByVal supp_Address As String, ByVal supp_country_UniId As Integer, ByVal supp_MakeOutDate As Date, ByVal supp_OriginalMakeOutDate As Date, ByVal supp_FulFilmentDate As Date, ByVal supp_DeadlineDate As Date, ByVal supp_PaymentDate As Date, ByVal supp_TripDateFrom As Date, ByVal supp_TripDateTo As Date, ByVal supp_Price As Decimal, ByVal supp_PriceHUF As Decimal, ByVal supp_CurrRateFulFill As Decimal, ByVal supp_CurrRatePayment As Decimal, ByVal supp_CommentHeader As String, ByVal supp_OriginalInvoicePdfFileName As String, ByVal supp_Package As Boolean, ByVal supp_StornoDate As Date, ByVal supp_Delivered As Boolean, ByVal supp_DeliveredDate As Date, ByVal supp_PositionNumber As String, ByVal supp_Generated As Boolean, ByVal supp_Premium As Boolean, ByVal supp_VATClosed As Boolean, ByVal supp_office_TechId_Cost As Integer, ByVal supp_Verified As Boolean, ByVal supp_pretence_UniId As Integer, ByVal supp_Detailed As Boolean, ByVal supp_VAT_UniId As Integer, ByVal supp_NetPrice As Decimal, ByVal supp_VATPrice As Decimal, ByVal supp_PremiumPrice As Decimal, ByVal supp_confirmed_user_TechId As Integer, ByVal supp_ConfirmedDate As Date, ByVal supp_VATDate As Date, ByVal supp_ContractPrice As Decimal, ByVal supp_MainPassanger As String, ByVal supp_CustomerName As String, ByVal supp_CustomerPostCode As String, ByVal supp_CustomerCity As String, ByVal supp_CustomerAddress As String, ByVal supp_CustomerCountry_UniId As Integer, ByVal supp_Penalty As Boolean, ByVal supp_fp_UniId As Integer) As istSupplierRow
            Dim rowistSupplierRow As istSupplierRow = CType(Me.NewRow,istSupplierRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, supp_supptype_UniId, supp_paymode_UniId, supp_curr_UniId, supp_office_UniId, supp_user_UniId, supp_client_UniId, supp_res_TechId, supp_supp_UniId_Storno, supp_Number, supp_OriginalNumber, supp_Name, supp_PostCode, supp_City, supp_Address, supp_country_UniId, supp_MakeOutDate, supp_OriginalMakeOutDate, supp_FulFilmentDate, supp_DeadlineDate, supp_PaymentDate, supp_TripDateFrom, supp_TripDateTo, supp_Price, supp_PriceHUF, supp_CurrRateFulFill, supp_CurrRatePayment, supp_CommentHeader, supp_OriginalInvoicePdfFileName, supp_Package, supp_StornoDate, supp_Delivered, supp_DeliveredDate, supp_PositionNumber, supp_Generated, supp_Premium, supp_VATClosed, supp_office_TechId_Cost, supp_Verified, supp_pretence_UniId, supp_Detailed, supp_VAT_UniId, supp_NetPrice, supp_VATPrice, supp_PremiumPrice, supp_confirmed_user_TechId, supp_ConfirmedDate, supp_VATDate, supp_ContractPrice, supp_MainPassanger, supp_CustomerName, supp_CustomerPostCode, supp_CustomerCity, supp_CustomerAddress, supp_CustomerCountry_UniId, supp_Penalty, supp_fp_UniId}
            rowistSupplierRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistSupplierRow)
            Return rowistSupplierRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istSupplierDataTable = CType(MyBase.Clone,istSupplierDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istSupplierDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnsupp_UniId = MyBase.Columns("supp_UniId")
            Me.columnsupp_supptype_UniId = MyBase.Columns("supp_supptype_UniId")
            Me.columnsupp_paymode_UniId = MyBase.Columns("supp_paymode_UniId")
            Me.columnsupp_curr_UniId = MyBase.Columns("supp_curr_UniId")
            Me.columnsupp_office_UniId = MyBase.Columns("supp_office_UniId")
            Me.columnsupp_user_UniId = MyBase.Columns("supp_user_UniId")
            Me.columnsupp_client_UniId = MyBase.Columns("supp_client_UniId")
            Me.columnsupp_res_TechId = MyBase.Columns("supp_res_TechId")
            Me.columnsupp_supp_UniId_Storno = MyBase.Columns("supp_supp_UniId_Storno")
            Me.columnsupp_Number = MyBase.Columns("supp_Number")
            Me.columnsupp_OriginalNumber = MyBase.Columns("supp_OriginalNumber")
            Me.columnsupp_Name = MyBase.Columns("supp_Name")
            Me.columnsupp_PostCode = MyBase.Columns("supp_PostCode")
            Me.columnsupp_City = MyBase.Columns("supp_City")
            Me.columnsupp_Address = MyBase.Columns("supp_Address")
            Me.columnsupp_country_UniId = MyBase.Columns("supp_country_UniId")
            Me.columnsupp_MakeOutDate = MyBase.Columns("supp_MakeOutDate")
            Me.columnsupp_OriginalMakeOutDate = MyBase.Columns("supp_OriginalMakeOutDate")
            Me.columnsupp_FulFilmentDate = MyBase.Columns("supp_FulFilmentDate")
            Me.columnsupp_DeadlineDate = MyBase.Columns("supp_DeadlineDate")
            Me.columnsupp_PaymentDate = MyBase.Columns("supp_PaymentDate")
            Me.columnsupp_TripDateFrom = MyBase.Columns("supp_TripDateFrom")
            Me.columnsupp_TripDateTo = MyBase.Columns("supp_TripDateTo")
            Me.columnsupp_Price = MyBase.Columns("supp_Price")
            Me.columnsupp_PriceHUF = MyBase.Columns("supp_PriceHUF")
            Me.columnsupp_CurrRateFulFill = MyBase.Columns("supp_CurrRateFulFill")
            Me.columnsupp_CurrRatePayment = MyBase.Columns("supp_CurrRatePayment")
            Me.columnsupp_CommentHeader = MyBase.Columns("supp_CommentHeader")
            Me.columnsupp_OriginalInvoicePdfFileName = MyBase.Columns("supp_OriginalInvoicePdfFileName")
            Me.columnsupp_Package = MyBase.Columns("supp_Package")
            Me.columnsupp_StornoDate = MyBase.Columns("supp_StornoDate")
            Me.columnsupp_Delivered = MyBase.Columns("supp_Delivered")
            Me.columnsupp_DeliveredDate = MyBase.Columns("supp_DeliveredDate")
            Me.columnsupp_PositionNumber = MyBase.Columns("supp_PositionNumber")
            Me.columnsupp_Generated = MyBase.Columns("supp_Generated")
            Me.columnsupp_Premium = MyBase.Columns("supp_Premium")
            Me.columnsupp_VATClosed = MyBase.Columns("supp_VATClosed")
            Me.columnsupp_office_TechId_Cost = MyBase.Columns("supp_office_TechId_Cost")
            Me.columnsupp_Verified = MyBase.Columns("supp_Verified")
            Me.columnsupp_pretence_UniId = MyBase.Columns("supp_pretence_UniId")
            Me.columnsupp_Detailed = MyBase.Columns("supp_Detailed")
            Me.columnsupp_VAT_UniId = MyBase.Columns("supp_VAT_UniId")
            Me.columnsupp_NetPrice = MyBase.Columns("supp_NetPrice")
            Me.columnsupp_VATPrice = MyBase.Columns("supp_VATPrice")
            Me.columnsupp_PremiumPrice = MyBase.Columns("supp_PremiumPrice")
            Me.columnsupp_confirmed_user_TechId = MyBase.Columns("supp_confirmed_user_TechId")
            Me.columnsupp_ConfirmedDate = MyBase.Columns("supp_ConfirmedDate")
            Me.columnsupp_VATDate = MyBase.Columns("supp_VATDate")
            Me.columnsupp_ContractPrice = MyBase.Columns("supp_ContractPrice")
            Me.columnsupp_MainPassanger = MyBase.Columns("supp_MainPassanger")
            Me.columnsupp_CustomerName = MyBase.Columns("supp_CustomerName")
            Me.columnsupp_CustomerPostCode = MyBase.Columns("supp_CustomerPostCode")
            Me.columnsupp_CustomerCity = MyBase.Columns("supp_CustomerCity")
            Me.columnsupp_CustomerAddress = MyBase.Columns("supp_CustomerAddress")
            Me.columnsupp_CustomerCountry_UniId = MyBase.Columns("supp_CustomerCountry_UniId")
            Me.columnsupp_Penalty = MyBase.Columns("supp_Penalty")
            Me.columnsupp_fp_UniId = MyBase.Columns("supp_fp_UniId")
        End Sub
        
        Private Sub InitClass()
            Me.columnsupp_UniId = New Global.System.Data.DataColumn("supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_UniId)
            Me.columnsupp_supptype_UniId = New Global.System.Data.DataColumn("supp_supptype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_supptype_UniId)
            Me.columnsupp_paymode_UniId = New Global.System.Data.DataColumn("supp_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_paymode_UniId)
            Me.columnsupp_curr_UniId = New Global.System.Data.DataColumn("supp_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_curr_UniId)
            Me.columnsupp_office_UniId = New Global.System.Data.DataColumn("supp_office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_office_UniId)
            Me.columnsupp_user_UniId = New Global.System.Data.DataColumn("supp_user_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_user_UniId)
            Me.columnsupp_client_UniId = New Global.System.Data.DataColumn("supp_client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_client_UniId)
            Me.columnsupp_res_TechId = New Global.System.Data.DataColumn("supp_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_res_TechId)
            Me.columnsupp_supp_UniId_Storno = New Global.System.Data.DataColumn("supp_supp_UniId_Storno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_supp_UniId_Storno)
            Me.columnsupp_Number = New Global.System.Data.DataColumn("supp_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Number)
            Me.columnsupp_OriginalNumber = New Global.System.Data.DataColumn("supp_OriginalNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_OriginalNumber)
            Me.columnsupp_Name = New Global.System.Data.DataColumn("supp_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Name)
            Me.columnsupp_PostCode = New Global.System.Data.DataColumn("supp_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PostCode)
            Me.columnsupp_City = New Global.System.Data.DataColumn("supp_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_City)
            Me.columnsupp_Address = New Global.System.Data.DataColumn("supp_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Address)
            Me.columnsupp_country_UniId = New Global.System.Data.DataColumn("supp_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_country_UniId)
            Me.columnsupp_MakeOutDate = New Global.System.Data.DataColumn("supp_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_MakeOutDate)
            Me.columnsupp_OriginalMakeOutDate = New Global.System.Data.DataColumn("supp_OriginalMakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_OriginalMakeOutDate)
            Me.columnsupp_FulFilmentDate = New Global.System.Data.DataColumn("supp_FulFilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_FulFilmentDate)
            Me.columnsupp_DeadlineDate = New Global.System.Data.DataColumn("supp_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_DeadlineDate)
            Me.columnsupp_PaymentDate = New Global.System.Data.DataColumn("supp_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PaymentDate)
            Me.columnsupp_TripDateFrom = New Global.System.Data.DataColumn("supp_TripDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_TripDateFrom)
            Me.columnsupp_TripDateTo = New Global.System.Data.DataColumn("supp_TripDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_TripDateTo)
            Me.columnsupp_Price = New Global.System.Data.DataColumn("supp_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Price)
            Me.columnsupp_PriceHUF = New Global.System.Data.DataColumn("supp_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PriceHUF)
            Me.columnsupp_CurrRateFulFill = New Global.System.Data.DataColumn("supp_CurrRateFulFill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CurrRateFulFill)
            Me.columnsupp_CurrRatePayment = New Global.System.Data.DataColumn("supp_CurrRatePayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CurrRatePayment)
            Me.columnsupp_CommentHeader = New Global.System.Data.DataColumn("supp_CommentHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CommentHeader)
            Me.columnsupp_OriginalInvoicePdfFileName = New Global.System.Data.DataColumn("supp_OriginalInvoicePdfFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_OriginalInvoicePdfFileName)
            Me.columnsupp_Package = New Global.System.Data.DataColumn("supp_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Package)
            Me.columnsupp_StornoDate = New Global.System.Data.DataColumn("supp_StornoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_StornoDate)
            Me.columnsupp_Delivered = New Global.System.Data.DataColumn("supp_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Delivered)
            Me.columnsupp_DeliveredDate = New Global.System.Data.DataColumn("supp_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_DeliveredDate)
            Me.columnsupp_PositionNumber = New Global.System.Data.DataColumn("supp_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PositionNumber)
            Me.columnsupp_Generated = New Global.System.Data.DataColumn("supp_Generated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Generated)
            Me.columnsupp_Premium = New Global.System.Data.DataColumn("supp_Premium", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Premium)
            Me.columnsupp_VATClosed = New Global.System.Data.DataColumn("supp_VATClosed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATClosed)
            Me.columnsupp_office_TechId_Cost = New Global.System.Data.DataColumn("supp_office_TechId_Cost", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_office_TechId_Cost)
            Me.columnsupp_Verified = New Global.System.Data.DataColumn("supp_Verified", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Verified)
            Me.columnsupp_pretence_UniId = New Global.System.Data.DataColumn("supp_pretence_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_pretence_UniId)
            Me.columnsupp_Detailed = New Global.System.Data.DataColumn("supp_Detailed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Detailed)
            Me.columnsupp_VAT_UniId = New Global.System.Data.DataColumn("supp_VAT_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VAT_UniId)
            Me.columnsupp_NetPrice = New Global.System.Data.DataColumn("supp_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_NetPrice)
            Me.columnsupp_VATPrice = New Global.System.Data.DataColumn("supp_VATPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATPrice)
            Me.columnsupp_PremiumPrice = New Global.System.Data.DataColumn("supp_PremiumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PremiumPrice)
            Me.columnsupp_confirmed_user_TechId = New Global.System.Data.DataColumn("supp_confirmed_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_confirmed_user_TechId)
            Me.columnsupp_ConfirmedDate = New Global.System.Data.DataColumn("supp_ConfirmedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_ConfirmedDate)
            Me.columnsupp_VATDate = New Global.System.Data.DataColumn("supp_VATDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATDate)
            Me.columnsupp_ContractPrice = New Global.System.Data.DataColumn("supp_ContractPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_ContractPrice)
            Me.columnsupp_MainPassanger = New Global.System.Data.DataColumn("supp_MainPassanger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_MainPassanger)
            Me.columnsupp_CustomerName = New Global.System.Data.DataColumn("supp_CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CustomerName)
            Me.columnsupp_CustomerPostCode = New Global.System.Data.DataColumn("supp_CustomerPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CustomerPostCode)
            Me.columnsupp_CustomerCity = New Global.System.Data.DataColumn("supp_CustomerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CustomerCity)
            Me.columnsupp_CustomerAddress = New Global.System.Data.DataColumn("supp_CustomerAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CustomerAddress)
            Me.columnsupp_CustomerCountry_UniId = New Global.System.Data.DataColumn("supp_CustomerCountry_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CustomerCountry_UniId)
            Me.columnsupp_Penalty = New Global.System.Data.DataColumn("supp_Penalty", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Penalty)
            Me.columnsupp_fp_UniId = New Global.System.Data.DataColumn("supp_fp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_fp_UniId)
            Me.columnsupp_UniId.AutoIncrement = true
            Me.columnsupp_UniId.AutoIncrementSeed = -1
            Me.columnsupp_UniId.AutoIncrementStep = -1
            Me.columnsupp_UniId.AllowDBNull = false
            Me.columnsupp_UniId.ReadOnly = true
            Me.columnsupp_supptype_UniId.DefaultValue = CType(0,Integer)
            Me.columnsupp_paymode_UniId.DefaultValue = CType(1,Integer)
            Me.columnsupp_curr_UniId.DefaultValue = CType(1,Integer)
            Me.columnsupp_office_UniId.DefaultValue = CType(0,Integer)
            Me.columnsupp_user_UniId.DefaultValue = CType(0,Integer)
            Me.columnsupp_client_UniId.DefaultValue = CType(0,Integer)
            Me.columnsupp_res_TechId.DefaultValue = CType(0,Integer)
            Me.columnsupp_supp_UniId_Storno.DefaultValue = CType(0,Integer)
            Me.columnsupp_Number.DefaultValue = CType("",String)
            Me.columnsupp_OriginalNumber.DefaultValue = CType("",String)
            Me.columnsupp_Name.DefaultValue = CType("",String)
            Me.columnsupp_PostCode.DefaultValue = CType("",String)
            Me.columnsupp_City.DefaultValue = CType("",String)
            Me.columnsupp_Address.DefaultValue = CType("",String)
            Me.columnsupp_country_UniId.DefaultValue = CType(1,Integer)
            Me.columnsupp_Price.DefaultValue = CType(0,Decimal)
            Me.columnsupp_PriceHUF.DefaultValue = CType(0,Decimal)
            Me.columnsupp_CurrRateFulFill.DefaultValue = CType(1,Decimal)
            Me.columnsupp_CommentHeader.DefaultValue = CType("",String)
            Me.columnsupp_OriginalInvoicePdfFileName.DefaultValue = CType("",String)
            Me.columnsupp_Package.DefaultValue = CType(false,Boolean)
            Me.columnsupp_Delivered.DefaultValue = CType(false,Boolean)
            Me.columnsupp_PositionNumber.DefaultValue = CType("",String)
            Me.columnsupp_Generated.DefaultValue = CType(false,Boolean)
            Me.columnsupp_Premium.DefaultValue = CType(false,Boolean)
            Me.columnsupp_VATClosed.DefaultValue = CType(false,Boolean)
            Me.columnsupp_office_TechId_Cost.DefaultValue = CType(0,Integer)
            Me.columnsupp_Verified.DefaultValue = CType(false,Boolean)
            Me.columnsupp_pretence_UniId.DefaultValue = CType(0,Integer)
            Me.columnsupp_Detailed.DefaultValue = CType(false,Boolean)
            Me.columnsupp_VAT_UniId.DefaultValue = CType(1,Integer)
            Me.columnsupp_NetPrice.DefaultValue = CType(0,Decimal)
            Me.columnsupp_VATPrice.DefaultValue = CType(0,Decimal)
            Me.columnsupp_PremiumPrice.DefaultValue = CType(0,Decimal)
            Me.columnsupp_confirmed_user_TechId.DefaultValue = CType(0,Integer)
            Me.columnsupp_ContractPrice.DefaultValue = CType(0,Decimal)
            Me.columnsupp_CustomerName.DefaultValue = CType("",String)
            Me.columnsupp_CustomerPostCode.DefaultValue = CType("",String)
            Me.columnsupp_CustomerCity.DefaultValue = CType("",String)
            Me.columnsupp_CustomerAddress.DefaultValue = CType("",String)
            Me.columnsupp_CustomerCountry_UniId.DefaultValue = CType(0,Integer)
            Me.columnsupp_Penalty.DefaultValue = CType(false,Boolean)
            Me.columnsupp_fp_UniId.DefaultValue = CType(0,Integer)
        End Sub
        
        Public Function NewistSupplierRow() As istSupplierRow
            Return CType(Me.NewRow,istSupplierRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istSupplierRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istSupplierRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istSupplierRowChanged(Me, New istSupplierRowChangeEvent(CType(e.Row,istSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istSupplierRowChanging(Me, New istSupplierRowChangeEvent(CType(e.Row,istSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istSupplierRowDeleted(Me, New istSupplierRowChangeEvent(CType(e.Row,istSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istSupplierRowDeleting(Me, New istSupplierRowChangeEvent(CType(e.Row,istSupplierRow), e.Action))
        End Sub
        
        Public Sub RemoveistSupplierRow(ByVal row As istSupplierRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class istSupplierRow
        Inherits Global.System.Data.DataRow
        
        Private tableistSupplier As istSupplierDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistSupplier = CType(Me.Table,istSupplierDataTable)
        End Sub
        
        Public Property supp_UniId() As Integer
            Get
                Return CType(Me(Me.tableistSupplier.supp_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistSupplier.supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_supptype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_supptype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_supptype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_res_TechIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
