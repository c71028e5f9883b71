Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationDebitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event isvReservationDebitRowChanging As isvReservationDebitRowChangeEventHandler
        
        Public Event isvReservationDebitRowChanged As isvReservationDebitRowChangeEventHandler
        
        Public Event isvReservationDebitRowDeleting As isvReservationDebitRowChangeEventHandler
        
        Public Event isvReservationDebitRowDeleted As isvReservationDebitRowChangeEventHandler
        
        Public Overloads Function NewisvReservationDebitRow() As isvReservationDebitRow
            Return CType(Me.NewRow,isvReservationDebitRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvReservationDebitRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvReservationDebitRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvReservationDebitRowChanged(Me, New isvReservationDebitRowChangeEvent(CType(e.Row,isvReservationDebitRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvReservationDebitRowChanging(Me, New isvReservationDebitRowChangeEvent(CType(e.Row,isvReservationDebitRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvReservationDebitRowDeleted(Me, New isvReservationDebitRowChangeEvent(CType(e.Row,isvReservationDebitRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvReservationDebitRowDeleting(Me, New isvReservationDebitRowChangeEvent(CType(e.Row,isvReservationDebitRow), e.Action))
        End Sub
        
        Public Sub RemoveisvReservationDebitRow(ByVal row As isvReservationDebitRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvReservationDebitRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvReservationDebit As isvReservationDebitDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvReservationDebit = CType(Me.Table,isvReservationDebitDataTable)
        End Sub
        
        Public Property Iroda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.IrodaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.IrodaColumn) = value
            End Set
        End Property
        
        Public Property Valuta() As Integer
            Get
                Return CType(Me(Me.tableisvReservationDebit.ValutaColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationDebit.ValutaColumn) = value
            End Set
        End Property
        
        Public Property office_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservationDebit.office_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property office_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property office_center_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_center_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_center_TechIdColumn) = value
            End Set
        End Property
        
        Public Property office_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_NameColumn) = value
            End Set
        End Property
        
        Public Property office_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property office_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_CityColumn) = value
            End Set
        End Property
        
        Public Property office_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_AddressColumn) = value
            End Set
        End Property
        
        Public Property office_Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_TelephoneColumn) = value
            End Set
        End Property
        
        Public Property office_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_FaxColumn) = value
            End Set
        End Property
        
        Public Property office_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_EmailColumn) = value
            End Set
        End Property
        
        Public Property office_Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_ContactColumn) = value
            End Set
        End Property
        
        Public Property office_NUCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_NUCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_NUCodeColumn) = value
            End Set
        End Property
        
        Public Property office_IATA() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_IATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_IATAColumn) = value
            End Set
        End Property
        
        Public Property office_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_ActiveColumn) = value
            End Set
        End Property
        
        Public Property office_QUALARA_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_QUALARA_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_QUALARA_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_trag_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_PCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_PCCColumn) = value
            End Set
        End Property
        
        Public Property office_FilterFlightTickets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_FilterFlightTicketsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_FilterFlightTicketsColumn) = value
            End Set
        End Property
        
        Public Property office_DefaultDiscountPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_DefaultDiscountPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_DefaultDiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property office_DiscountModifiable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_DiscountModifiableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_DiscountModifiableColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_SmtpHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_SmtpHostColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_SmtpPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_SmtpPortColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_SmtpLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_SmtpLoginColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_SmtpPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_SmtpPasswordColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_SmtpSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_SmtpSubjectColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_SmtpToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_SmtpToColumn) = value
            End Set
        End Property
        
        Public Property office_DefaultPrinterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_DefaultPrinterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_DefaultPrinterNameColumn) = value
            End Set
        End Property
        
        Public Property office_DefaultPrinterTray() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_DefaultPrinterTrayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_DefaultPrinterTrayColumn) = value
            End Set
        End Property
        
        Public Property office_BookkeepingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_BookkeepingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_BookkeepingCodeColumn) = value
            End Set
        End Property
        
        Public Property office_CanInsuranceFromReservation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_CanInsuranceFromReservationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_CanInsuranceFromReservationColumn) = value
            End Set
        End Property
        
        Public Property office_CanCancellationInsurance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_CanCancellationInsuranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_CanCancellationInsuranceColumn) = value
            End Set
        End Property
        
        Public Property office_AtlasCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_AtlasCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_AtlasCodeColumn) = value
            End Set
        End Property
        
        Public Property office_NorrivikCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.office_NorrivikCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.office_NorrivikCodeColumn) = value
            End Set
        End Property
        
        Public Property user_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservationDebit.user_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property user_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_changeoffice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_changeoffice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_changeoffice_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_ChangeDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_ChangeDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_ChangeDateToColumn) = value
            End Set
        End Property
        
        Public Property user_ChangeDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_ChangeDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_ChangeDateFromColumn) = value
            End Set
        End Property
        
        Public Property user_Login() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_LoginColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_LoginColumn) = value
            End Set
        End Property
        
        Public Property user_Password() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_PasswordColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_PasswordColumn) = value
            End Set
        End Property
        
        Public Property user_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
