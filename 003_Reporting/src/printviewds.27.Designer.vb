Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierMediaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event isvSupplierMediaRowDeleting As isvSupplierMediaRowChangeEventHandler
        
        Public Event isvSupplierMediaRowDeleted As isvSupplierMediaRowChangeEventHandler
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvSupplierMediaRowDeleted(Me, New isvSupplierMediaRowChangeEvent(CType(e.Row,isvSupplierMediaRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvSupplierMediaRowDeleting(Me, New isvSupplierMediaRowChangeEvent(CType(e.Row,isvSupplierMediaRow), e.Action))
        End Sub
        
        Public Sub RemoveisvSupplierMediaRow(ByVal row As isvSupplierMediaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvSupplierMediaRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvSupplierMedia = CType(Me.Table,isvSupplierMediaDataTable)
        End Sub
        
        Public Property Szallito() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.SzallitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.SzallitoColumn) = value
            End Set
        End Property
        
        Public Property Valuta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.ValutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.ValutaColumn) = value
            End Set
        End Property
        
        Public Property Iroda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.IrodaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.IrodaColumn) = value
            End Set
        End Property
        
        Public Property office_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvSupplierMedia.office_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property office_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property office_center_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_center_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_center_TechIdColumn) = value
            End Set
        End Property
        
        Public Property office_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_NameColumn) = value
            End Set
        End Property
        
        Public Property office_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property office_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_CityColumn) = value
            End Set
        End Property
        
        Public Property office_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_AddressColumn) = value
            End Set
        End Property
        
        Public Property office_Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_TelephoneColumn) = value
            End Set
        End Property
        
        Public Property office_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_FaxColumn) = value
            End Set
        End Property
        
        Public Property office_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_EmailColumn) = value
            End Set
        End Property
        
        Public Property office_Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_ContactColumn) = value
            End Set
        End Property
        
        Public Property office_NUCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_NUCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_NUCodeColumn) = value
            End Set
        End Property
        
        Public Property office_IATA() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_IATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_IATAColumn) = value
            End Set
        End Property
        
        Public Property office_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_ActiveColumn) = value
            End Set
        End Property
        
        Public Property office_QUALARA_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_QUALARA_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_QUALARA_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_trag_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_PCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_PCCColumn) = value
            End Set
        End Property
        
        Public Property office_FilterFlightTickets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_FilterFlightTicketsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_FilterFlightTicketsColumn) = value
            End Set
        End Property
        
        Public Property office_DefaultDiscountPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_DefaultDiscountPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_DefaultDiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property office_DiscountModifiable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_DiscountModifiableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_DiscountModifiableColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_SmtpHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_SmtpHostColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_SmtpPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_SmtpPortColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_SmtpLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_SmtpLoginColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_SmtpPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_SmtpPasswordColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_SmtpSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_SmtpSubjectColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.office_SmtpToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.office_SmtpToColumn) = value
            End Set
        End Property
        
        Public Property supp_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvSupplierMedia.supp_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_supptype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_supptype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_supptype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property supp_supp_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_supp_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_supp_UniId_StornoColumn) = value
            End Set
        End Property
        
        Public Property supp_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_NumberColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_OriginalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_OriginalNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_NameColumn) = value
            End Set
        End Property
        
        Public Property supp_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property supp_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_CityColumn) = value
            End Set
        End Property
        
        Public Property supp_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_AddressColumn) = value
            End Set
        End Property
        
        Public Property supp_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_MakeOutDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
