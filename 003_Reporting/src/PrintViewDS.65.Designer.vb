Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvPassengerListSupplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event isvPassengerListSupplierRowChanged As isvPassengerListSupplierRowChangeEventHandler
        
        Public Event isvPassengerListSupplierRowChanging As isvPassengerListSupplierRowChangeEventHandler
        
        Public Event isvPassengerListSupplierRowDeleted As isvPassengerListSupplierRowChangeEventHandler
        
        Public Event isvPassengerListSupplierRowDeleting As isvPassengerListSupplierRowChangeEventHandler
        
        Public Overloads Function NewisvPassengerListSupplierRow() As isvPassengerListSupplierRow
            Return CType(Me.NewRow,isvPassengerListSupplierRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvPassengerListSupplierRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvPassengerListSupplierRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvPassengerListSupplierRowChanged(Me, New isvPassengerListSupplierRowChangeEvent(CType(e.Row,isvPassengerListSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvPassengerListSupplierRowChanging(Me, New isvPassengerListSupplierRowChangeEvent(CType(e.Row,isvPassengerListSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvPassengerListSupplierRowDeleted(Me, New isvPassengerListSupplierRowChangeEvent(CType(e.Row,isvPassengerListSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvPassengerListSupplierRowDeleting(Me, New isvPassengerListSupplierRowChangeEvent(CType(e.Row,isvPassengerListSupplierRow), e.Action))
        End Sub
        
        Public Sub RemoveisvPassengerListSupplierRow(ByVal row As isvPassengerListSupplierRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvPassengerListSupplierRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvPassengerListSupplier As isvPassengerListSupplierDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvPassengerListSupplier = CType(Me.Table,isvPassengerListSupplierDataTable)
        End Sub
        
        Public Property respass_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerListSupplier.respass_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respass_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property respass_pass_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_pass_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_pass_TechIdColumn) = value
            End Set
        End Property
        
        Public Property respass_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property respass_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_NameColumn) = value
            End Set
        End Property
        
        Public Property respass_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_DateOfBirthColumn) = value
            End Set
        End Property
        
        Public Property respass_Child() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_ChildColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_ChildColumn) = value
            End Set
        End Property
        
        Public Property respass_Main() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_MainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_MainColumn) = value
            End Set
        End Property
        
        Public Property respass_seat_UniId_There() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_seat_UniId_ThereColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_seat_UniId_ThereColumn) = value
            End Set
        End Property
        
        Public Property respass_seat_UniId_Back() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_seat_UniId_BackColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_seat_UniId_BackColumn) = value
            End Set
        End Property
        
        Public Property respass_busstation_UniIdThere() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_busstation_UniIdThereColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_busstation_UniIdThereColumn) = value
            End Set
        End Property
        
        Public Property respass_busstation_UniIdBack() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_busstation_UniIdBackColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_busstation_UniIdBackColumn) = value
            End Set
        End Property
        
        Public Property respass_mister_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_mister_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_mister_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respass_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respass_insdet_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respass_insdet_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respass_insdet_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerListSupplier.office_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property office_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property office_center_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_center_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_center_TechIdColumn) = value
            End Set
        End Property
        
        Public Property office_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_NameColumn) = value
            End Set
        End Property
        
        Public Property office_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property office_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_CityColumn) = value
            End Set
        End Property
        
        Public Property office_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_AddressColumn) = value
            End Set
        End Property
        
        Public Property office_Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_TelephoneColumn) = value
            End Set
        End Property
        
        Public Property office_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_FaxColumn) = value
            End Set
        End Property
        
        Public Property office_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_EmailColumn) = value
            End Set
        End Property
        
        Public Property office_Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_ContactColumn) = value
            End Set
        End Property
        
        Public Property office_NUCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_NUCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_NUCodeColumn) = value
            End Set
        End Property
        
        Public Property office_IATA() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_IATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_IATAColumn) = value
            End Set
        End Property
        
        Public Property office_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_ActiveColumn) = value
            End Set
        End Property
        
        Public Property office_QUALARA_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_QUALARA_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_QUALARA_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_trag_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_PCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_PCCColumn) = value
            End Set
        End Property
        
        Public Property office_FilterFlightTickets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_FilterFlightTicketsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_FilterFlightTicketsColumn) = value
            End Set
        End Property
        
        Public Property office_DefaultDiscountPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_DefaultDiscountPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_DefaultDiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property office_DiscountModifiable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_DiscountModifiableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_DiscountModifiableColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_SmtpHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_SmtpHostColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_SmtpPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_SmtpPortColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_SmtpLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_SmtpLoginColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_SmtpPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_SmtpPasswordColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_SmtpSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_SmtpSubjectColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_SmtpToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_SmtpToColumn) = value
            End Set
        End Property
        
        Public Property office_DefaultPrinterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_DefaultPrinterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_DefaultPrinterNameColumn) = value
            End Set
        End Property
        
        Public Property office_DefaultPrinterTray() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.office_DefaultPrinterTrayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.office_DefaultPrinterTrayColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
