Option Strict Off
Option Explicit On

Partial Public Class CashReceiptDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istCashReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub InitVars()
            Me.columncashrec_UniId = MyBase.Columns("cashrec_UniId")
            Me.columncashrec_SysActive = MyBase.Columns("cashrec_SysActive")
            Me.columncashrec_cashreg_UniId = MyBase.Columns("cashrec_cashreg_UniId")
            Me.columncashrec_office_TechId = MyBase.Columns("cashrec_office_TechId")
            Me.columncashrec_user_TechId = MyBase.Columns("cashrec_user_TechId")
            Me.columncashrec_res_TechId = MyBase.Columns("cashrec_res_TechId")
            Me.columncashrec_inv_UniId = MyBase.Columns("cashrec_inv_UniId")
            Me.columncashrec_supp_UniId = MyBase.Columns("cashrec_supp_UniId")
            Me.columncashrec_insinv_UniId = MyBase.Columns("cashrec_insinv_UniId")
            Me.columncashrec_tokentype_TechId = MyBase.Columns("cashrec_tokentype_TechId")
            Me.columncashrec_Number = MyBase.Columns("cashrec_Number")
            Me.columncashrec_Date = MyBase.Columns("cashrec_Date")
            Me.columncashrec_Name = MyBase.Columns("cashrec_Name")
            Me.columncashrec_curr_UniId = MyBase.Columns("cashrec_curr_UniId")
            Me.columncashrec_PriceSum = MyBase.Columns("cashrec_PriceSum")
            Me.columncashrec_PricePayed = MyBase.Columns("cashrec_PricePayed")
            Me.columncashrec_PriceSumHUF = MyBase.Columns("cashrec_PriceSumHUF")
            Me.columncashrec_Item1 = MyBase.Columns("cashrec_Item1")
            Me.columncashrec_Item2 = MyBase.Columns("cashrec_Item2")
            Me.columncashrec_Item3 = MyBase.Columns("cashrec_Item3")
            Me.columncashrec_Price1 = MyBase.Columns("cashrec_Price1")
            Me.columncashrec_Price2 = MyBase.Columns("cashrec_Price2")
            Me.columncashrec_Price3 = MyBase.Columns("cashrec_Price3")
            Me.columncashrec_PriceHUF1 = MyBase.Columns("cashrec_PriceHUF1")
            Me.columncashrec_PriceHUF2 = MyBase.Columns("cashrec_PriceHUF2")
            Me.columncashrec_PriceHUF3 = MyBase.Columns("cashrec_PriceHUF3")
            Me.columncashrec_pretence_UniId = MyBase.Columns("cashrec_pretence_UniId")
            Me.columncashrec_Printed = MyBase.Columns("cashrec_Printed")
            Me.columncashrec_Storno = MyBase.Columns("cashrec_Storno")
            Me.columncashrec_TransNumber = MyBase.Columns("cashrec_TransNumber")
            Me.columncashrec_BankAccountNumber = MyBase.Columns("cashrec_BankAccountNumber")
            Me.columncashrec_TokenNumber = MyBase.Columns("cashrec_TokenNumber")
            Me.columncashrec_TokenMemberNumber = MyBase.Columns("cashrec_TokenMemberNumber")
            Me.columncashrec_Delivered = MyBase.Columns("cashrec_Delivered")
            Me.columncashrec_DeliveredDate = MyBase.Columns("cashrec_DeliveredDate")
            Me.columncashrec_PositionNumber = MyBase.Columns("cashrec_PositionNumber")
            Me.columncashrec_TokenCardNumber = MyBase.Columns("cashrec_TokenCardNumber")
            Me.columncashrec_TokenLicenseNumber = MyBase.Columns("cashrec_TokenLicenseNumber")
            Me.columncashrec_BankReceiptNumber = MyBase.Columns("cashrec_BankReceiptNumber")
            Me.columncashrec_BankReceiptDate = MyBase.Columns("cashrec_BankReceiptDate")
            Me.columncashrec_Comment = MyBase.Columns("cashrec_Comment")
            Me.columncashrec_PriceBase = MyBase.Columns("cashrec_PriceBase")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnBankName = MyBase.Columns("BankName")
        End Sub
        
        Private Sub InitClass()
            Me.columncashrec_UniId = New Global.System.Data.DataColumn("cashrec_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_UniId)
            Me.columncashrec_SysActive = New Global.System.Data.DataColumn("cashrec_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_SysActive)
            Me.columncashrec_cashreg_UniId = New Global.System.Data.DataColumn("cashrec_cashreg_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_cashreg_UniId)
            Me.columncashrec_office_TechId = New Global.System.Data.DataColumn("cashrec_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_office_TechId)
            Me.columncashrec_user_TechId = New Global.System.Data.DataColumn("cashrec_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_user_TechId)
            Me.columncashrec_res_TechId = New Global.System.Data.DataColumn("cashrec_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_res_TechId)
            Me.columncashrec_inv_UniId = New Global.System.Data.DataColumn("cashrec_inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_inv_UniId)
            Me.columncashrec_supp_UniId = New Global.System.Data.DataColumn("cashrec_supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_supp_UniId)
            Me.columncashrec_insinv_UniId = New Global.System.Data.DataColumn("cashrec_insinv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_insinv_UniId)
            Me.columncashrec_tokentype_TechId = New Global.System.Data.DataColumn("cashrec_tokentype_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_tokentype_TechId)
            Me.columncashrec_Number = New Global.System.Data.DataColumn("cashrec_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Number)
            Me.columncashrec_Date = New Global.System.Data.DataColumn("cashrec_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Date)
            Me.columncashrec_Name = New Global.System.Data.DataColumn("cashrec_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Name)
            Me.columncashrec_curr_UniId = New Global.System.Data.DataColumn("cashrec_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_curr_UniId)
            Me.columncashrec_PriceSum = New Global.System.Data.DataColumn("cashrec_PriceSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceSum)
            Me.columncashrec_PricePayed = New Global.System.Data.DataColumn("cashrec_PricePayed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PricePayed)
            Me.columncashrec_PriceSumHUF = New Global.System.Data.DataColumn("cashrec_PriceSumHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceSumHUF)
            Me.columncashrec_Item1 = New Global.System.Data.DataColumn("cashrec_Item1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Item1)
            Me.columncashrec_Item2 = New Global.System.Data.DataColumn("cashrec_Item2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Item2)
            Me.columncashrec_Item3 = New Global.System.Data.DataColumn("cashrec_Item3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Item3)
            Me.columncashrec_Price1 = New Global.System.Data.DataColumn("cashrec_Price1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Price1)
            Me.columncashrec_Price2 = New Global.System.Data.DataColumn("cashrec_Price2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Price2)
            Me.columncashrec_Price3 = New Global.System.Data.DataColumn("cashrec_Price3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Price3)
            Me.columncashrec_PriceHUF1 = New Global.System.Data.DataColumn("cashrec_PriceHUF1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceHUF1)
            Me.columncashrec_PriceHUF2 = New Global.System.Data.DataColumn("cashrec_PriceHUF2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceHUF2)
            Me.columncashrec_PriceHUF3 = New Global.System.Data.DataColumn("cashrec_PriceHUF3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceHUF3)
            Me.columncashrec_pretence_UniId = New Global.System.Data.DataColumn("cashrec_pretence_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_pretence_UniId)
            Me.columncashrec_Printed = New Global.System.Data.DataColumn("cashrec_Printed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Printed)
            Me.columncashrec_Storno = New Global.System.Data.DataColumn("cashrec_Storno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Storno)
            Me.columncashrec_TransNumber = New Global.System.Data.DataColumn("cashrec_TransNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_TransNumber)
            Me.columncashrec_BankAccountNumber = New Global.System.Data.DataColumn("cashrec_BankAccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_BankAccountNumber)
            Me.columncashrec_TokenNumber = New Global.System.Data.DataColumn("cashrec_TokenNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_TokenNumber)
            Me.columncashrec_TokenMemberNumber = New Global.System.Data.DataColumn("cashrec_TokenMemberNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_TokenMemberNumber)
            Me.columncashrec_Delivered = New Global.System.Data.DataColumn("cashrec_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Delivered)
            Me.columncashrec_DeliveredDate = New Global.System.Data.DataColumn("cashrec_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_DeliveredDate)
            Me.columncashrec_PositionNumber = New Global.System.Data.DataColumn("cashrec_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PositionNumber)
            Me.columncashrec_TokenCardNumber = New Global.System.Data.DataColumn("cashrec_TokenCardNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_TokenCardNumber)
            Me.columncashrec_TokenLicenseNumber = New Global.System.Data.DataColumn("cashrec_TokenLicenseNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_TokenLicenseNumber)
            Me.columncashrec_BankReceiptNumber = New Global.System.Data.DataColumn("cashrec_BankReceiptNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_BankReceiptNumber)
            Me.columncashrec_BankReceiptDate = New Global.System.Data.DataColumn("cashrec_BankReceiptDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_BankReceiptDate)
            Me.columncashrec_Comment = New Global.System.Data.DataColumn("cashrec_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Comment)
            Me.columncashrec_PriceBase = New Global.System.Data.DataColumn("cashrec_PriceBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceBase)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncashrec_UniId}, true))
            Me.columncashrec_UniId.AutoIncrement = true
            Me.columncashrec_UniId.AllowDBNull = false
            Me.columncashrec_UniId.ReadOnly = true
            Me.columncashrec_UniId.Unique = true
            Me.columncashrec_SysActive.DefaultValue = true
            Me.columncashrec_cashreg_UniId.DefaultValue = CType(0,Integer)
            Me.columncashrec_office_TechId.DefaultValue = CType(0,Integer)
            Me.columncashrec_user_TechId.DefaultValue = CType(0,Integer)
            Me.columncashrec_res_TechId.DefaultValue = CType(0,Integer)
            Me.columncashrec_inv_UniId.DefaultValue = CType(0,Integer)
            Me.columncashrec_supp_UniId.DefaultValue = CType(0,Integer)
            Me.columncashrec_insinv_UniId.DefaultValue = CType(0,Integer)
            Me.columncashrec_Number.DefaultValue = CType("",String)
            Me.columncashrec_Name.DefaultValue = CType("",String)
            Me.columncashrec_curr_UniId.DefaultValue = CType(0,Integer)
            Me.columncashrec_PriceSum.DefaultValue = 0
            Me.columncashrec_PricePayed.DefaultValue = 0
            Me.columncashrec_PriceSumHUF.DefaultValue = 0
            Me.columncashrec_Item1.DefaultValue = CType("",String)
            Me.columncashrec_Item2.DefaultValue = CType("",String)
            Me.columncashrec_Item3.DefaultValue = CType("",String)
            Me.columncashrec_Price1.DefaultValue = 0
            Me.columncashrec_Price2.DefaultValue = 0
            Me.columncashrec_Price3.DefaultValue = 0
            Me.columncashrec_PriceHUF1.DefaultValue = 0
            Me.columncashrec_PriceHUF2.DefaultValue = 0
            Me.columncashrec_PriceHUF3.DefaultValue = 0
            Me.columncashrec_pretence_UniId.DefaultValue = CType(0,Integer)
            Me.columncashrec_Printed.DefaultValue = false
            Me.columncashrec_Storno.DefaultValue = false
            Me.columncashrec_TransNumber.DefaultValue = CType("",String)
            Me.columncashrec_BankAccountNumber.DefaultValue = CType("",String)
            Me.columncashrec_TokenNumber.DefaultValue = CType("",String)
            Me.columncashrec_TokenMemberNumber.DefaultValue = CType("",String)
            Me.columncashrec_Delivered.DefaultValue = false
            Me.columncashrec_PositionNumber.DefaultValue = CType("",String)
            Me.columncashrec_TokenCardNumber.DefaultValue = CType("",String)
            Me.columncashrec_TokenLicenseNumber.DefaultValue = CType("",String)
            Me.columncashrec_BankReceiptNumber.DefaultValue = CType("",String)
            Me.columncashrec_Comment.DefaultValue = CType("",String)
            Me.columncashrec_PriceBase.DefaultValue = 0
            Me.columnres_Number.DefaultValue = CType("",String)
            Me.columnBankName.DefaultValue = CType("",String)
        End Sub
        
        Public Function NewistCashReceiptRow() As istCashReceiptRow
            Return CType(Me.NewRow,istCashReceiptRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCashReceiptRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCashReceiptRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCashReceiptRowChanged(Me, New istCashReceiptRowChangeEvent(CType(e.Row,istCashReceiptRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCashReceiptRowChanging(Me, New istCashReceiptRowChangeEvent(CType(e.Row,istCashReceiptRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCashReceiptRowDeleted(Me, New istCashReceiptRowChangeEvent(CType(e.Row,istCashReceiptRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCashReceiptRowDeleting(Me, New istCashReceiptRowChangeEvent(CType(e.Row,istCashReceiptRow), e.Action))
        End Sub
        
        Public Sub RemoveistCashReceiptRow(ByVal row As istCashReceiptRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istCashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCashReceipt As istCashReceiptDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCashReceipt = CType(Me.Table,istCashReceiptDataTable)
        End Sub
        
        Public Property cashrec_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCashReceipt.cashrec_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property cashrec_cashreg_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_cashreg_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_cashreg_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_supp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_supp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_insinv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_insinv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_insinv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_tokentype_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_tokentype_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_tokentype_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_NumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_DateColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_NameColumn) = value
            End Set
        End Property
        
        Public Property cashrec_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_PriceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceSumColumn) = value
            End Set
        End Property
        
        Public Property cashrec_PricePayed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PricePayedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PricePayedColumn) = value
            End Set
        End Property
        
        Public Property cashrec_PriceSumHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceSumHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceSumHUFColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Item1() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Item1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Item1Column) = value
            End Set
        End Property
        
        Public Property cashrec_Item2() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Item2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Item2Column) = value
            End Set
        End Property
        
        Public Property cashrec_Item3() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Item3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Item3Column) = value
            End Set
        End Property
        
        Public Property cashrec_Price1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Price1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Price1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
