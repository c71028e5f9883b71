Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierVATDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property supp_PremiumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PremiumPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_confirmed_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_confirmed_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property supp_ConfirmedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ConfirmedDate
            End Get
        End Property
        
        Friend ReadOnly Property vat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_TechId
            End Get
        End Property
        
        Friend ReadOnly Property vat_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property vat_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Name
            End Get
        End Property
        
        Friend ReadOnly Property vat_MultiplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Multiply
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_UniId
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_supp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_VAT_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_VAT_UniId
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_VATPrice
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_Comment
            End Get
        End Property
        
        Friend ReadOnly Property PenznemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenznem
            End Get
        End Property
        
        Friend ReadOnly Property SzamlaAzonositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzamlaAzonosito
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvSupplierVATRow
            Get
                Return CType(Me.Rows(index),isvSupplierVATRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvSupplierVATRow(ByVal row As isvSupplierVATRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddisvSupplierVATRow( _
                    ByVal curr_SysActive As Boolean,  _
                    ByVal curr_Name As String,  _
                    ByVal curr_LongName As String,  _
                    ByVal curr_Cent As String,  _
                    ByVal supp_supptype_UniId As Integer,  _
                    ByVal supp_paymode_UniId As Integer,  _
                    ByVal supp_curr_UniId As Integer,  _
                    ByVal supp_office_UniId As Integer,  _
                    ByVal supp_user_UniId As Integer,  _
                    ByVal supp_client_UniId As Integer,  _
                    ByVal supp_res_TechId As Integer,  _
                    ByVal supp_supp_UniId_Storno As Integer,  _
                    ByVal supp_Number As String,  _
                    ByVal supp_OriginalNumber As String,  _
                    ByVal supp_Name As String,  _
                    ByVal supp_PostCode As String,  _
                    ByVal supp_City As String,  _
                    ByVal supp_Address As String,  _
                    ByVal supp_country_UniId As Integer,  _
                    ByVal supp_MakeOutDate As Date,  _
                    ByVal supp_OriginalMakeOutDate As Date,  _
                    ByVal supp_FulFilmentDate As Date,  _
                    ByVal supp_DeadlineDate As Date,  _
                    ByVal supp_PaymentDate As Date,  _
                    ByVal supp_TripDateFrom As Date,  _
                    ByVal supp_TripDateTo As Date,  _
                    ByVal supp_Price As Decimal,  _
                    ByVal supp_PriceHUF As Decimal,  _
                    ByVal supp_CurrRateFulFill As Decimal,  _
                    ByVal supp_CurrRatePayment As Decimal,  _
                    ByVal supp_CommentHeader As String,  _
                    ByVal supp_OriginalInvoicePdfFileName As String,  _
                    ByVal supp_Package As Boolean,  _
                    ByVal supp_StornoDate As Date,  _
                    ByVal supp_Delivered As Boolean,  _
                    ByVal supp_DeliveredDate As Date,  _
                    ByVal supp_PositionNumber As String,  _
                    ByVal supp_Generated As Boolean,  _
                    ByVal supp_Premium As Boolean,  _
                    ByVal supp_VATClosed As Boolean,  _
                    ByVal supp_VATDate As Date,  _
                    ByVal supp_office_TechId_Cost As Integer,  _
                    ByVal supp_Verified As Boolean,  _
                    ByVal supp_pretence_UniId As Integer,  _
                    ByVal supp_Detailed As Boolean,  _
                    ByVal supp_VAT_UniId As Integer,  _
                    ByVal supp_NetPrice As Decimal,  _
                    ByVal supp_VATPrice As Decimal,  _
                    ByVal supp_PremiumPrice As Decimal,  _
                    ByVal supp_confirmed_user_TechId As Integer,  _
                    ByVal supp_ConfirmedDate As Date,  _
                    ByVal vat_TechId As Integer,  _
                    ByVal vat_SysActive As Boolean,  _
                    ByVal vat_Name As String,  _
                    ByVal vat_Multiply As Decimal,  _
                    ByVal suppdet_supp_UniId As Integer,  _
                    ByVal suppdet_PositionNumber As String,  _
                    ByVal suppdet_VAT_UniId As Integer,  _
                    ByVal suppdet_NetPrice As Decimal,  _
                    ByVal suppdet_VATPrice As Decimal,  _
                    ByVal suppdet_Comment As String,  _
                    ByVal Penznem As String) As isvSupplierVATRow
            Dim rowisvSupplierVATRow As isvSupplierVATRow = CType(Me.NewRow,isvSupplierVATRow)
            rowisvSupplierVATRow.ItemArray = New Object() {Nothing, curr_SysActive, curr_Name, curr_LongName, curr_Cent, Nothing, supp_supptype_UniId, supp_paymode_UniId, supp_curr_UniId, supp_office_UniId, supp_user_UniId, supp_client_UniId, supp_res_TechId, supp_supp_UniId_Storno, supp_Number, supp_OriginalNumber, supp_Name, supp_PostCode, supp_City, supp_Address, supp_country_UniId, supp_MakeOutDate, supp_OriginalMakeOutDate, supp_FulFilmentDate, supp_DeadlineDate, supp_PaymentDate, supp_TripDateFrom, supp_TripDateTo, supp_Price, supp_PriceHUF, supp_CurrRateFulFill, supp_CurrRatePayment, supp_CommentHeader, supp_OriginalInvoicePdfFileName, supp_Package, supp_StornoDate, supp_Delivered, supp_DeliveredDate, supp_PositionNumber, supp_Generated, supp_Premium, supp_VATClosed, supp_VATDate, supp_office_TechId_Cost, supp_Verified, supp_pretence_UniId, supp_Detailed, supp_VAT_UniId, supp_NetPrice, supp_VATPrice, supp_PremiumPrice, supp_confirmed_user_TechId, supp_ConfirmedDate, Nothing, vat_TechId, vat_SysActive, vat_Name, vat_Multiply, Nothing, suppdet_supp_UniId, suppdet_PositionNumber, suppdet_VAT_UniId, suppdet_NetPrice, suppdet_VATPrice, suppdet_Comment, Penznem, Nothing}
            Me.Rows.Add(rowisvSupplierVATRow)
            Return rowisvSupplierVATRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvSupplierVATDataTable = CType(MyBase.Clone,isvSupplierVATDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvSupplierVATDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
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
            Me.columnsupp_VATDate = MyBase.Columns("supp_VATDate")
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
            Me.columnvat_UniId = MyBase.Columns("vat_UniId")
            Me.columnvat_TechId = MyBase.Columns("vat_TechId")
            Me.columnvat_SysActive = MyBase.Columns("vat_SysActive")
            Me.columnvat_Name = MyBase.Columns("vat_Name")
            Me.columnvat_Multiply = MyBase.Columns("vat_Multiply")
            Me.columnsuppdet_UniId = MyBase.Columns("suppdet_UniId")
            Me.columnsuppdet_supp_UniId = MyBase.Columns("suppdet_supp_UniId")
            Me.columnsuppdet_PositionNumber = MyBase.Columns("suppdet_PositionNumber")
            Me.columnsuppdet_VAT_UniId = MyBase.Columns("suppdet_VAT_UniId")
            Me.columnsuppdet_NetPrice = MyBase.Columns("suppdet_NetPrice")
            Me.columnsuppdet_VATPrice = MyBase.Columns("suppdet_VATPrice")
            Me.columnsuppdet_Comment = MyBase.Columns("suppdet_Comment")
            Me.columnPenznem = MyBase.Columns("Penznem")
            Me.columnSzamlaAzonosito = MyBase.Columns("SzamlaAzonosito")
        End Sub
        
        Private Sub InitClass()
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_SysActive = New Global.System.Data.DataColumn("curr_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_SysActive)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columncurr_LongName = New Global.System.Data.DataColumn("curr_LongName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_LongName)
            Me.columncurr_Cent = New Global.System.Data.DataColumn("curr_Cent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Cent)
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
            Me.columnsupp_VATDate = New Global.System.Data.DataColumn("supp_VATDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATDate)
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
            Me.columnvat_UniId = New Global.System.Data.DataColumn("vat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_UniId)
            Me.columnvat_TechId = New Global.System.Data.DataColumn("vat_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_TechId)
            Me.columnvat_SysActive = New Global.System.Data.DataColumn("vat_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_SysActive)
            Me.columnvat_Name = New Global.System.Data.DataColumn("vat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Name)
            Me.columnvat_Multiply = New Global.System.Data.DataColumn("vat_Multiply", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Multiply)
            Me.columnsuppdet_UniId = New Global.System.Data.DataColumn("suppdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_UniId)
            Me.columnsuppdet_supp_UniId = New Global.System.Data.DataColumn("suppdet_supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_supp_UniId)
            Me.columnsuppdet_PositionNumber = New Global.System.Data.DataColumn("suppdet_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_PositionNumber)
            Me.columnsuppdet_VAT_UniId = New Global.System.Data.DataColumn("suppdet_VAT_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_VAT_UniId)
            Me.columnsuppdet_NetPrice = New Global.System.Data.DataColumn("suppdet_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_NetPrice)
            Me.columnsuppdet_VATPrice = New Global.System.Data.DataColumn("suppdet_VATPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_VATPrice)
            Me.columnsuppdet_Comment = New Global.System.Data.DataColumn("suppdet_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_Comment)
            Me.columnPenznem = New Global.System.Data.DataColumn("Penznem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenznem)
            Me.columnSzamlaAzonosito = New Global.System.Data.DataColumn("SzamlaAzonosito", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzamlaAzonosito)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PrintViewDSKey2", New Global.System.Data.DataColumn() {Me.columncurr_UniId, Me.columnsupp_UniId, Me.columnvat_UniId, Me.columnsuppdet_UniId}, false))
            Me.columncurr_UniId.AutoIncrement = true
            Me.columncurr_UniId.AllowDBNull = false
            Me.columncurr_UniId.ReadOnly = true
            Me.columnsupp_UniId.AutoIncrement = true
            Me.columnsupp_UniId.AllowDBNull = false
            Me.columnsupp_UniId.ReadOnly = true
            Me.columnvat_UniId.AutoIncrement = true
            Me.columnvat_UniId.ReadOnly = true
            Me.columnsuppdet_UniId.AutoIncrement = true
            Me.columnsuppdet_UniId.ReadOnly = true
            Me.columnSzamlaAzonosito.AutoIncrement = true
            Me.columnSzamlaAzonosito.AllowDBNull = false
            Me.columnSzamlaAzonosito.ReadOnly = true
        End Sub
        
        Public Function NewisvSupplierVATRow() As isvSupplierVATRow
            Return CType(Me.NewRow,isvSupplierVATRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvSupplierVATRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvSupplierVATRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvSupplierVATRowChanged(Me, New isvSupplierVATRowChangeEvent(CType(e.Row,isvSupplierVATRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvSupplierVATRowChanging(Me, New isvSupplierVATRowChangeEvent(CType(e.Row,isvSupplierVATRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvSupplierVATRowDeleted(Me, New isvSupplierVATRowChangeEvent(CType(e.Row,isvSupplierVATRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvSupplierVATRowDeleting(Me, New isvSupplierVATRowChangeEvent(CType(e.Row,isvSupplierVATRow), e.Action))
        End Sub
        
        Public Sub RemoveisvSupplierVATRow(ByVal row As isvSupplierVATRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class isvSupplierVATRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvSupplierVAT As isvSupplierVATDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvSupplierVAT = CType(Me.Table,isvSupplierVATDataTable)
        End Sub
        
        Public Property curr_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvSupplierVAT.curr_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvSupplierVAT.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.curr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.curr_NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
