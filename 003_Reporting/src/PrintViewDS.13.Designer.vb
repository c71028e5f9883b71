Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceFlightTicketRow
        Inherits Global.System.Data.DataRow
        
        Public Property inv_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_PackageColumn) = value
            End Set
        End Property
        
        Public Property inv_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property inv_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property inv_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property inv_ContractPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_ContractPriceColumn) = value
            End Set
        End Property
        
        Public Property inv_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_GeneratedColumn) = value
            End Set
        End Property
        
        Public Property inv_ReportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_ReportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_ReportFileColumn) = value
            End Set
        End Property
        
        Public Property inv_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_PremiumColumn) = value
            End Set
        End Property
        
        Public Property inv_lang_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_lang_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_lang_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId_Agent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_client_UniId_AgentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_client_UniId_AgentColumn) = value
            End Set
        End Property
        
        Public Property inv_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property inv_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_VATDateColumn) = value
            End Set
        End Property
        
        Public Property inv_ReservationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_ReservationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_ReservationNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_PremiumInvoiceReceived() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_PremiumInvoiceReceivedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_PremiumInvoiceReceivedColumn) = value
            End Set
        End Property
        
        Public Property inv_Report() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.inv_ReportColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.inv_ReportColumn) = value
            End Set
        End Property
        
        Public Property Szamlaszam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.SzamlaszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.SzamlaszamColumn) = value
            End Set
        End Property
        
        Public Property Partner() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.PartnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.PartnerColumn) = value
            End Set
        End Property
        
        Public Property SzamlaKelte() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.SzamlaKelteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.SzamlaKelteColumn) = value
            End Set
        End Property
        
        Public Property TeljesitesDatuma() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.TeljesitesDatumaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.TeljesitesDatumaColumn) = value
            End Set
        End Property
        
        Public Property paymode_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceFlightTicket.paymode_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property paymode_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.paymode_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.paymode_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.paymode_NameHunColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.paymode_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.paymode_NameEngColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameGer() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.paymode_NameGerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.paymode_NameGerColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameFr() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.paymode_NameFrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.paymode_NameFrColumn) = value
            End Set
        End Property
        
        Public Property curr_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceFlightTicket.curr_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.curr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property curr_Cent() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.curr_CentColumn) = value
            End Set
        End Property
        
        Public Property res_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId_TourOperator() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_client_TechId_TourOperatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_client_TechId_TourOperatorColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId_Sales() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_client_TechId_SalesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_client_TechId_SalesColumn) = value
            End Set
        End Property
        
        Public Property res_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_resstat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_resstat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_resstat_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_restype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_restype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_restype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_program_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_program_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_program_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_catalog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_region_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_region_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_region_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_transtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_NumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
