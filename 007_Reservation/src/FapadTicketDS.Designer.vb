Partial Public Class FapadTicketDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFapadTicketRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvFapadTicket As isvFapadTicketDataTable
        
        Public Property fp_curr_UniId_Foreign() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_curr_UniId_ForeignColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_curr_UniId_ForeignColumn) = value
            End Set
        End Property

        Public Property fp_Route() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_RouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_RouteColumn) = value
            End Set
        End Property

        Public Property fp_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_CommentColumn) = value
            End Set
        End Property

        Public Property fp_Segments() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_SegmentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_SegmentsColumn) = value
            End Set
        End Property

        Public Property fp_ImportDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_ImportDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_ImportDateColumn) = value
            End Set
        End Property

        Public Property fp_NotInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_NotInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_NotInvoiceColumn) = value
            End Set
        End Property

        Public Property fp_RecordLocator() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_RecordLocatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_RecordLocatorColumn) = value
            End Set
        End Property

        Public Property fp_Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_ReferenceColumn) = value
            End Set
        End Property

        Public Property fp_LCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_LCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_LCCColumn) = value
            End Set
        End Property

        Public Property fp_Way() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_WayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_WayColumn) = value
            End Set
        End Property

        Public Property fp_LTkDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_LTkDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_LTkDayColumn) = value
            End Set
        End Property

        Public Property fp_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_office_TechIdColumn) = value
            End Set
        End Property

        Public Property fp_ElectronicTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_ElectronicTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_ElectronicTicketColumn) = value
            End Set
        End Property

        Public Property fp_BookerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_BookerNameColumn) = value
            End Set
        End Property

        Public Property fp_BookerZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_BookerZipColumn) = value
            End Set
        End Property

        Public Property fp_BookerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_BookerCityColumn) = value
            End Set
        End Property

        Public Property fp_BookerAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_BookerAddressColumn) = value
            End Set
        End Property

        Public Property fp_BookerPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_BookerPhoneColumn) = value
            End Set
        End Property

        Public Property fp_BookerCell() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerCellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_BookerCellColumn) = value
            End Set
        End Property

        Public Property fp_BookerFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_BookerFaxColumn) = value
            End Set
        End Property

        Public Property fp_BookerEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_BookerEmailColumn) = value
            End Set
        End Property

        Public Property fp_InvoiceName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_InvoiceNameColumn) = value
            End Set
        End Property

        Public Property fp_InvoiceZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_InvoiceZipColumn) = value
            End Set
        End Property

        Public Property fp_InvoiceCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_InvoiceCityColumn) = value
            End Set
        End Property

        Public Property fp_InvoiceAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_InvoiceAddressColumn) = value
            End Set
        End Property

        Public Property fp_InvoicePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoicePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_InvoicePhoneColumn) = value
            End Set
        End Property

        Public Property fp_InvoiceCell() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceCellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_InvoiceCellColumn) = value
            End Set
        End Property

        Public Property fp_InvoiceFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_InvoiceFaxColumn) = value
            End Set
        End Property

        Public Property fp_InvoiceBill() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceBillColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_InvoiceBillColumn) = value
            End Set
        End Property

        Public Property selected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.selectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.selectedColumn) = value
            End Set
        End Property

        Public Property inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.inv_UniIdColumn) = value
            End Set
        End Property

        Public Property inv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.inv_NumberColumn) = value
            End Set
        End Property

        Public Property inv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.inv_MakeOutDateColumn) = value
            End Set
        End Property

        Public Property supp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.supp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.supp_UniIdColumn) = value
            End Set
        End Property

        Public Property supp_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.supp_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.supp_NumberColumn) = value
            End Set
        End Property

        Public Property supp_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.supp_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.supp_MakeOutDateColumn) = value
            End Set
        End Property

        Public Function Isfp_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_SysActiveColumn)
        End Function

        Public Sub Setfp_SysActiveNull()
            Me(Me.tableisvFapadTicket.fp_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_paymode_UniIdColumn)
        End Function

        Public Sub Setfp_paymode_UniIdNull()
            Me(Me.tableisvFapadTicket.fp_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_TrIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_TrIdColumn)
        End Function

        Public Sub Setfp_TrIdNull()
            Me(Me.tableisvFapadTicket.fp_TrIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_AuthNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_AuthColumn)
        End Function

        Public Sub Setfp_AuthNull()
            Me(Me.tableisvFapadTicket.fp_AuthColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_ApproveNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_ApproveColumn)
        End Function

        Public Sub Setfp_ApproveNull()
            Me(Me.tableisvFapadTicket.fp_ApproveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_airline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_airline_UniIdColumn)
        End Function

        Public Sub Setfp_airline_UniIdNull()
            Me(Me.tableisvFapadTicket.fp_airline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_BookDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_BookDateColumn)
        End Function

        Public Sub Setfp_BookDateNull()
            Me(Me.tableisvFapadTicket.fp_BookDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_curr_UniIdColumn)
        End Function

        Public Sub Setfp_curr_UniIdNull()
            Me(Me.tableisvFapadTicket.fp_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_GTotalNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_GTotalColumn)
        End Function

        Public Sub Setfp_GTotalNull()
            Me(Me.tableisvFapadTicket.fp_GTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_TAXNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_TAXColumn)
        End Function

        Public Sub Setfp_TAXNull()
            Me(Me.tableisvFapadTicket.fp_TAXColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_ServiceFeeNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_ServiceFeeColumn)
        End Function

        Public Sub Setfp_ServiceFeeNull()
            Me(Me.tableisvFapadTicket.fp_ServiceFeeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_ForeignGTotalNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_ForeignGTotalColumn)
        End Function

        Public Sub Setfp_ForeignGTotalNull()
            Me(Me.tableisvFapadTicket.fp_ForeignGTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_curr_UniId_ForeignNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_curr_UniId_ForeignColumn)
        End Function

        Public Sub Setfp_curr_UniId_ForeignNull()
            Me(Me.tableisvFapadTicket.fp_curr_UniId_ForeignColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_RouteNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_RouteColumn)
        End Function

        Public Sub Setfp_RouteNull()
            Me(Me.tableisvFapadTicket.fp_RouteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_CommentColumn)
        End Function

        Public Sub Setfp_CommentNull()
            Me(Me.tableisvFapadTicket.fp_CommentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_SegmentsNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_SegmentsColumn)
        End Function

        Public Sub Setfp_SegmentsNull()
            Me(Me.tableisvFapadTicket.fp_SegmentsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_ImportDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_ImportDateColumn)
        End Function

        Public Sub Setfp_ImportDateNull()
            Me(Me.tableisvFapadTicket.fp_ImportDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_NotInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_NotInvoiceColumn)
        End Function

        Public Sub Setfp_NotInvoiceNull()
            Me(Me.tableisvFapadTicket.fp_NotInvoiceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_RecordLocatorNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_RecordLocatorColumn)
        End Function

        Public Sub Setfp_RecordLocatorNull()
            Me(Me.tableisvFapadTicket.fp_RecordLocatorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_ReferenceNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_ReferenceColumn)
        End Function

        Public Sub Setfp_ReferenceNull()
            Me(Me.tableisvFapadTicket.fp_ReferenceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_LCCNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_LCCColumn)
        End Function

        Public Sub Setfp_LCCNull()
            Me(Me.tableisvFapadTicket.fp_LCCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_WayNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_WayColumn)
        End Function

        Public Sub Setfp_WayNull()
            Me(Me.tableisvFapadTicket.fp_WayColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfp_LTkDayNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_LTkDayColumn)
        End Function

        Public Sub Setfp_LTkDayNull()
            Me(Me.tableisvFapadTicket.fp_LTkDayColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
