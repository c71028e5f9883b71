' Gives report code typed access to one row of the isvSupplierMedia table inside the PrintViewDS
' DataSet. Each property reads or writes a single cell through the column object held by the
' owning table, and each Is…Null/Set…Null pair tests or clears one cell. Reads cast the boxed cell
' value with CType. Most reads wrap the cast so that a failed conversion, typically a DBNull cell,
' surfaces as StrongTypingException, but OsszBe, OsszKi and Azonosito let the bare
' InvalidCastException escape. Writes go through the DataRow indexer, so they take part in the
' row's change tracking and column events. Members share state only through the row's cells, so a
' caller that may meet empty cells should test IsNull first and read the typed value afterwards.
Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierMediaRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Integer read with the StrongTypingException wrapper. If the cell was never filled and
        ''' has no column default, it holds DBNull, CType(…, Integer) throws InvalidCastException,
        ''' and the Catch rethrows it. An empty cell therefore never comes back as 0.
        ''' </summary>
        Public Property res_orgstatus_UniId() As Integer
            Get
                Try 
                    ' The cell is indexed by the DataColumn object rather than by a name string,
                    ' so no name lookup happens per call. DataRow rejects a column that belongs to
                    ' a different table with ArgumentException, so the column must come from this
                    ' row's own table.
                    Return CType(Me(Me.tableisvSupplierMedia.res_orgstatus_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException becomes the InnerException, so whoever
                    ' handles the StrongTypingException can still see the underlying conversion
                    ' message.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. For an attached row whose changes were accepted, it also moves RowState
                ' to Modified. The Integer is boxed before it is stored.
                Me(Me.tableisvSupplierMedia.res_orgstatus_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapped read for a Boolean cell. A stored True or False unboxes directly, but
        ''' DBNull raises StrongTypingException, so an empty cell is never silently treated as
        ''' False.
        ''' </summary>
        Public Property res_Several() As Boolean
            Get
                Try 
                    ' With Option Strict Off the CType still runs at run time against the boxed
                    ' value. The declared type of the column decides what is stored, so only an
                    ' empty cell normally reaches the Catch.
                    Return CType(Me(Me.tableisvSupplierMedia.res_SeveralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_SeveralColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a String cell, a successful cast returns the stored text unchanged. Only a cell
        ''' holding DBNull, or a value the VB conversion cannot turn into a String, takes the Catch
        ''' path.
        ''' </summary>
        Public Property res_Accomodation() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_AccomodationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_AccomodationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The two reseller flags are separate Boolean cells. Nothing in this row keeps them
        ''' mutually exclusive, so a row can report True for both res_ResellerAgent and
        ''' res_ResellerConsignee.
        ''' </summary>
        Public Property res_ResellerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning one flag does not touch the other. Each write raises its own column
                ' events.
                Me(Me.tableisvSupplierMedia.res_ResellerAgentColumn) = value
            End Set
        End Property
        
        Public Property res_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This read has no Try, unlike the wrapped getters. A DBNull cell throws a plain
        ''' InvalidCastException, which a handler catching only StrongTypingException will miss.
        ''' When a value is present, the Decimal comes back exactly, for example 12500.75 stays
        ''' 12500.75 with no rounding.
        ''' </summary>
        Public Property OsszBe() As Decimal
            Get
                Return CType(Me(Me.tableisvSupplierMedia.OsszBeColumn),Decimal)
            End Get
            Set
                Me(Me.tableisvSupplierMedia.OsszBeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unwrapped read as OsszBe. A calculation such as OsszBe minus OsszKi needs both
        ''' cells filled, or the first empty one stops it with InvalidCastException.
        ''' </summary>
        Public Property OsszKi() As Decimal
            Get
                Return CType(Me(Me.tableisvSupplierMedia.OsszKiColumn),Decimal)
            End Get
            Set
                ' The Decimal is stored as given. The row applies no rounding or sign rule, so a
                ' negative amount is accepted unchanged.
                Me(Me.tableisvSupplierMedia.OsszKiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped Integer read. Integer has no null, so the exception, not a sentinel such as 0,
        ''' is the only sign from this property that the cell is empty.
        ''' </summary>
        Public Property media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.media_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped Boolean read. The cell can hold True, False or DBNull, but this property can
        ''' return only the first two and throws for the third.
        ''' </summary>
        Public Property media_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.media_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.media_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped String read of the media name. The text is returned as stored, with no trimming
        ''' or case change.
        ''' </summary>
        Public Property media_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.media_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.media_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike OsszBe and OsszKi, this Decimal read is wrapped. An empty Fizetve cell raises
        ''' StrongTypingException, not InvalidCastException, so callers handling both kinds of
        ''' amount need both catch types.
        ''' </summary>
        Public Property Fizetve() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.FizetveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.FizetveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped Integer read like OsszBe. A DBNull cell throws InvalidCastException directly.
        ''' A stored 42 is returned as 42 after unboxing.
        ''' </summary>
        Public Property Azonosito() As Integer
            Get
                Return CType(Me(Me.tableisvSupplierMedia.AzonositoColumn),Integer)
            End Get
            Set
                ' The setter does not check uniqueness. Whether a duplicate value is rejected
                ' depends only on constraints defined on the table, and if there are any, the
                ' indexer raises a ConstraintException.
                Me(Me.tableisvSupplierMedia.AzonositoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped String read. It behaves like media_Name but reads the Media column.
        ''' </summary>
        Public Property Media() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.MediaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.MediaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull reads the current version of the cell and returns True only for DBNull,
        ''' without throwing on an empty cell. On a deleted row there is no current version, and
        ''' DataRow raises an exception instead of answering.
        ''' </summary>
        Public Function IsSzallitoNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.SzallitoColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value, so this marks the cell empty rather
        ''' than storing Nothing. If the column has AllowDBNull set to False, the indexer rejects
        ''' the write with NoNullAllowedException.
        ''' </summary>
        Public Sub SetSzallitoNull()
            Me(Me.tableisvSupplierMedia.SzallitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after SetValutaNull runs on a row, this returns True. Any later non-null
        ''' assignment to the Valuta cell makes it return False again.
        ''' </summary>
        Public Function IsValutaNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.ValutaColumn)
        End Function
        
        Public Sub SetValutaNull()
            Me(Me.tableisvSupplierMedia.ValutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Iroda pair behaves like the Szallito and Valuta pairs. Each touches only its own
        ''' cell.
        ''' </summary>
        Public Function IsIrodaNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.IrodaColumn)
        End Function
        
        Public Sub SetIrodaNull()
            Me(Me.tableisvSupplierMedia.IrodaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each office_ pair tests or clears exactly one cell. Clearing office_TechId, for
        ''' instance, leaves office_Name, office_City and the other office_ cells as they were.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvSupplierMedia.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a Boolean column this separates the third state, DBNull, from True and False, which
        ''' a plain Boolean value cannot express.
        ''' </summary>
        Public Function Isoffice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_SysActiveColumn)
        End Function
        
        Public Sub Setoffice_SysActiveNull()
            Me(Me.tableisvSupplierMedia.office_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableisvSupplierMedia.office_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Names and contact text can be cleared independently. No pair here clears a group of
        ''' related office_ cells together.
        ''' </summary>
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvSupplierMedia.office_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_PostCodeColumn)
        End Function
        
        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableisvSupplierMedia.office_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull checks only for DBNull, so a cell holding a blank-looking string reports False
        ''' here.
        ''' </summary>
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableisvSupplierMedia.office_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableisvSupplierMedia.office_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableisvSupplierMedia.office_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableisvSupplierMedia.office_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableisvSupplierMedia.office_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableisvSupplierMedia.office_ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableisvSupplierMedia.office_NUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each of the identifier-style office_ cells (IATA, PCC, NUCode) has its own pair.
        ''' Clearing one never affects the others.
        ''' </summary>
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableisvSupplierMedia.office_IATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableisvSupplierMedia.office_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableisvSupplierMedia.office_QUALARA_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_trag_UniIdColumn)
        End Function
        
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableisvSupplierMedia.office_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_PCCColumn)
        End Function
        
        Public Sub Setoffice_PCCNull()
            Me(Me.tableisvSupplierMedia.office_PCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FilterFlightTicketsNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_FilterFlightTicketsColumn)
        End Function
        
        Public Sub Setoffice_FilterFlightTicketsNull()
            Me(Me.tableisvSupplierMedia.office_FilterFlightTicketsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null percentage is distinct from a stored 0. A row holding 0 reports False here, and
        ''' only after Setoffice_DefaultDiscountPercentNull does it report True.
        ''' </summary>
        Public Function Isoffice_DefaultDiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_DefaultDiscountPercentColumn)
        End Function
        
        Public Sub Setoffice_DefaultDiscountPercentNull()
            Me(Me.tableisvSupplierMedia.office_DefaultDiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For this flag, as with office_Active, callers must check this method before reading the
        ''' value, because an empty Boolean cell cannot be read as False.
        ''' </summary>
        Public Function Isoffice_DiscountModifiableNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_DiscountModifiableColumn)
        End Function
        
        Public Sub Setoffice_DiscountModifiableNull()
            Me(Me.tableisvSupplierMedia.office_DiscountModifiableColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpHostNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_SmtpHostColumn)
        End Function
        
        Public Sub Setoffice_SmtpHostNull()
            Me(Me.tableisvSupplierMedia.office_SmtpHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing the port stores DBNull, not a numeric default such as 0. Code that later reads
        ''' this cell must check IsNull first.
        ''' </summary>
        Public Function Isoffice_SmtpPortNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_SmtpPortColumn)
        End Function
        
        Public Sub Setoffice_SmtpPortNull()
            Me(Me.tableisvSupplierMedia.office_SmtpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpLoginNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_SmtpLoginColumn)
        End Function
        
        Public Sub Setoffice_SmtpLoginNull()
            Me(Me.tableisvSupplierMedia.office_SmtpLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_SmtpPasswordColumn)
        End Function
        
        ''' <summary>
        ''' This replaces only the current value. If the row's changes were accepted earlier, the
        ''' Original version still holds the previous value until AcceptChanges or RejectChanges
        ''' runs.
        ''' </summary>
        Public Sub Setoffice_SmtpPasswordNull()
            Me(Me.tableisvSupplierMedia.office_SmtpPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpSubjectNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_SmtpSubjectColumn)
        End Function
        
        Public Sub Setoffice_SmtpSubjectNull()
            Me(Me.tableisvSupplierMedia.office_SmtpSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same cell-level clear for the last office_ column. Like the others, it writes through
        ''' the indexer and raises the column events.
        ''' </summary>
        Public Function Isoffice_SmtpToNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.office_SmtpToColumn)
        End Function
        
        Public Sub Setoffice_SmtpToNull()
            Me(Me.tableisvSupplierMedia.office_SmtpToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The supp_ pairs follow the same pattern for the supplier columns. Clearing one supp_
        ''' cell never changes any office_, media_ or res_ cell.
        ''' </summary>
        Public Function Issupp_supptype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_supptype_UniIdColumn)
        End Function
        
        Public Sub Setsupp_supptype_UniIdNull()
            Me(Me.tableisvSupplierMedia.supp_supptype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_paymode_UniIdColumn)
        End Function
        
        Public Sub Setsupp_paymode_UniIdNull()
            Me(Me.tableisvSupplierMedia.supp_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_curr_UniIdColumn)
        End Function
        
        Public Sub Setsupp_curr_UniIdNull()
            Me(Me.tableisvSupplierMedia.supp_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' supp_office_UniId is a cell of its own, separate from the office_ columns. Clearing it
        ''' leaves every office_ cell in the row unchanged.
        ''' </summary>
        Public Function Issupp_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_office_UniIdColumn)
        End Function
        
        Public Sub Setsupp_office_UniIdNull()
            Me(Me.tableisvSupplierMedia.supp_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_user_UniIdColumn)
        End Function
        
        Public Sub Setsupp_user_UniIdNull()
            Me(Me.tableisvSupplierMedia.supp_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_client_UniIdColumn)
        End Function
        
        Public Sub Setsupp_client_UniIdNull()
            Me(Me.tableisvSupplierMedia.supp_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_res_TechIdColumn)
        End Function
        
        Public Sub Setsupp_res_TechIdNull()
            Me(Me.tableisvSupplierMedia.supp_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This pair only tests or clears the cell; clearing it has no effect on other cells in the
        ''' row.
        ''' </summary>
        Public Function Issupp_supp_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_supp_UniId_StornoColumn)
        End Function
        
        Public Sub Setsupp_supp_UniId_StornoNull()
            Me(Me.tableisvSupplierMedia.supp_supp_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' supp_Number and supp_OriginalNumber are separate cells. Clearing one does not copy into
        ''' or clear the other.
        ''' </summary>
        Public Function Issupp_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_NumberColumn)
        End Function
        
        Public Sub Setsupp_NumberNull()
            Me(Me.tableisvSupplierMedia.supp_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_OriginalNumberColumn)
        End Function
        
        Public Sub Setsupp_OriginalNumberNull()
            Me(Me.tableisvSupplierMedia.supp_OriginalNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_NameColumn)
        End Function
        
        Public Sub Setsupp_NameNull()
            Me(Me.tableisvSupplierMedia.supp_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_PostCodeColumn)
        End Function
        
        Public Sub Setsupp_PostCodeNull()
            Me(Me.tableisvSupplierMedia.supp_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_CityColumn)
        End Function
        
        Public Sub Setsupp_CityNull()
            Me(Me.tableisvSupplierMedia.supp_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_AddressColumn)
        End Function
        
        Public Sub Setsupp_AddressNull()
            Me(Me.tableisvSupplierMedia.supp_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_country_UniIdColumn)
        End Function
        
        Public Sub Setsupp_country_UniIdNull()
            Me(Me.tableisvSupplierMedia.supp_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A cleared date cell holds DBNull, not DateTime.MinValue. IsNull is the reliable
        ''' emptiness test, and comparing a read value with MinValue would not detect it.
        ''' </summary>
        Public Function Issupp_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_MakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_MakeOutDateNull()
            Me(Me.tableisvSupplierMedia.supp_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The original make-out date is independent of supp_MakeOutDate. A row can have either,
        ''' both or neither set.
        ''' </summary>
        Public Function Issupp_OriginalMakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_OriginalMakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_OriginalMakeOutDateNull()
            Me(Me.tableisvSupplierMedia.supp_OriginalMakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_FulFilmentDateColumn)
        End Function
        
        Public Sub Setsupp_FulFilmentDateNull()
            Me(Me.tableisvSupplierMedia.supp_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_DeadlineDateColumn)
        End Function
        
        Public Sub Setsupp_DeadlineDateNull()
            Me(Me.tableisvSupplierMedia.supp_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_PaymentDateColumn)
        End Function
        
        Public Sub Setsupp_PaymentDateNull()
            Me(Me.tableisvSupplierMedia.supp_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each end of the trip range is cleared separately. Nothing here keeps From and To both
        ''' set or both empty, so a row can have one without the other.
        ''' </summary>
        Public Function Issupp_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_TripDateFromColumn)
        End Function
        
        Public Sub Setsupp_TripDateFromNull()
            Me(Me.tableisvSupplierMedia.supp_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_TripDateToColumn)
        End Function
        
        Public Sub Setsupp_TripDateToNull()
            Me(Me.tableisvSupplierMedia.supp_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Price and PriceHUF cells are separate. Clearing one neither clears nor recomputes
        ''' the other, so a row can keep a PriceHUF value with Price empty.
        ''' </summary>
        Public Function Issupp_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_PriceColumn)
        End Function
        
        Public Sub Setsupp_PriceNull()
            Me(Me.tableisvSupplierMedia.supp_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_PriceHUFColumn)
        End Function
        
        Public Sub Setsupp_PriceHUFNull()
            Me(Me.tableisvSupplierMedia.supp_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The two rate cells are independent of each other and of the price cells. Clearing a rate
        ''' leaves any stored amounts as they were.
        ''' </summary>
        Public Function Issupp_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setsupp_CurrRateFulFillNull()
            Me(Me.tableisvSupplierMedia.supp_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setsupp_CurrRatePaymentNull()
            Me(Me.tableisvSupplierMedia.supp_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing the header comment changes only this cell. Other text cells such as supp_Name
        ''' stay as they were.
        ''' </summary>
        Public Function Issupp_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_CommentHeaderColumn)
        End Function
        
        Public Sub Setsupp_CommentHeaderNull()
            Me(Me.tableisvSupplierMedia.supp_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalInvoicePdfFileNameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_OriginalInvoicePdfFileNameColumn)
        End Function
        
        Public Sub Setsupp_OriginalInvoicePdfFileNameNull()
            Me(Me.tableisvSupplierMedia.supp_OriginalInvoicePdfFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_PackageColumn)
        End Function
        
        Public Sub Setsupp_PackageNull()
            Me(Me.tableisvSupplierMedia.supp_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' supp_StornoDate can be null while supp_supp_UniId_Storno is set, or the other way round.
        ''' The row enforces no link between them.
        ''' </summary>
        Public Function Issupp_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_StornoDateColumn)
        End Function
        
        Public Sub Setsupp_StornoDateNull()
            Me(Me.tableisvSupplierMedia.supp_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Delivered flag and supp_DeliveredDate are independent cells. Clearing the flag
        ''' leaves the date, and clearing the date leaves the flag.
        ''' </summary>
        Public Function Issupp_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_DeliveredColumn)
        End Function
        
        Public Sub Setsupp_DeliveredNull()
            Me(Me.tableisvSupplierMedia.supp_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_DeliveredDateColumn)
        End Function
        
        Public Sub Setsupp_DeliveredDateNull()
            Me(Me.tableisvSupplierMedia.supp_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_PositionNumberColumn)
        End Function
        
        Public Sub Setsupp_PositionNumberNull()
            Me(Me.tableisvSupplierMedia.supp_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' As a Boolean-style cell, supp_Generated has True, False and DBNull as distinct states,
        ''' and only DBNull makes this return True.
        ''' </summary>
        Public Function Issupp_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_GeneratedColumn)
        End Function
        
        Public Sub Setsupp_GeneratedNull()
            Me(Me.tableisvSupplierMedia.supp_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_PremiumColumn)
        End Function
        
        Public Sub Setsupp_PremiumNull()
            Me(Me.tableisvSupplierMedia.supp_PremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The VAT-closed flag and supp_VATDate are not kept in step. Each pair affects only its
        ''' own cell.
        ''' </summary>
        Public Function Issupp_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_VATClosedColumn)
        End Function
        
        Public Sub Setsupp_VATClosedNull()
            Me(Me.tableisvSupplierMedia.supp_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_VATDateColumn)
        End Function
        
        Public Sub Setsupp_VATDateNull()
            Me(Me.tableisvSupplierMedia.supp_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every Set…Null here, the matching setter writes through the indexer. A
        ''' ColumnChanging handler on the table can therefore change the proposed value or throw to
        ''' veto the change before it is stored.
        ''' </summary>
        Public Function Issupp_office_TechId_CostNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_office_TechId_CostColumn)
        End Function
        
        Public Sub Setsupp_office_TechId_CostNull()
            Me(Me.tableisvSupplierMedia.supp_office_TechId_CostColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
