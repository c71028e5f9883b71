' Provides typed access to one row of the isvReservationWithoutInvoice table in the PrintViewDS
' data set, through typed properties and paired null-check and null-set helpers. Each accessor
' gets its DataColumn from the row's tableisvReservationWithoutInvoice field and goes through the
' DataRow indexer. Nothing is cached, so each read sees the cell as it is at that moment. Most
' getters turn a failed cast from DBNull into a StrongTypingException, so callers that may meet
' empty cells call the matching Is...Null function first. The Set...Null subs write DBNull
' directly, which a value-typed setter cannot do because Nothing becomes 0, False or the minimum
' date.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationWithoutInvoiceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This getter has no Try, unlike every other typed getter here. A DBNull cell therefore
        ''' surfaces as the raw InvalidCastException from CType, not as a StrongTypingException, and
        ''' handlers written only for StrongTypingException will not see it.
        ''' </summary>
        Public Property Valuta() As Integer
            Get
                ' CType on the boxed cell returns a stored Int32 as is. For DBNull, VB's
                ' conversion routine throws instead of returning 0.
                Return CType(Me(Me.tableisvReservationWithoutInvoice.ValutaColumn),Integer)
            End Get
            Set
                ' Writing through the DataRow indexer lets the column check the value against its
                ' data type. On a row that already belongs to a table, the write also raises the
                ' table's column-change events and moves an Unchanged row to Modified.
                Me(Me.tableisvReservationWithoutInvoice.ValutaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull Partner cell is handled in three steps: CType raises InvalidCastException, the
        ''' Catch below wraps it, and the caller receives StrongTypingException with the cast
        ''' failure kept as InnerException.
        ''' </summary>
        Public Property Partner() As Integer
            Get
                ' Only InvalidCastException is caught. Other failures from the indexer, such as
                ' reading a row that has been deleted from its table, pass through unchanged.
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.PartnerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a caller that catches
                    ' DataException also catches this.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to this Integer property stores 0, because Nothing is
                ' converted to the type's default before the setter runs. It never empties the
                ' cell; only writing DBNull to the column does that.
                Me(Me.tableisvReservationWithoutInvoice.PartnerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same cast-and-wrap pattern as Partner. A Program cell holding 17 returns 17,
        ''' and a DBNull cell throws StrongTypingException.
        ''' </summary>
        Public Property Program() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.ProgramColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.ProgramColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String properties follow the same rule as the numeric ones. An empty cell does not come
        ''' back as Nothing or as an empty string but as an exception.
        ''' </summary>
        Public Property ProgName() As String
            Get
                Try 
                    ' VB's CType to String throws InvalidCastException on DBNull, which is why
                    ' empty text cells reach the Catch as well.
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.ProgNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' A String value passes to the indexer unchanged, so an empty string written here
                ' is stored as an empty string, a real value distinct from DBNull.
                Me(Me.tableisvReservationWithoutInvoice.ProgNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date argument of Nothing arrives as #1/1/0001#. This setter stores that date, not an
        ''' empty cell, so a reader cannot tell it from a real value.
        ''' </summary>
        Public Property IndulasIdeje() As Date
            Get
                Try 
                    ' CType unboxes a stored DateTime as is. No time-zone shift or text parsing
                    ' takes place on this path.
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.IndulasIdejeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.IndulasIdejeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads an Integer cell with the same DBNull wrapping. Writing 0 stores zero, which IsNull
        ''' treats as a present value, not an empty one.
        ''' </summary>
        Public Property Ertekesito() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.ErtekesitoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.ErtekesitoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string stored in the Media cell reads back as an empty string. Only DBNull
        ''' takes the exception path.
        ''' </summary>
        Public Property Media() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.MediaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.MediaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Foglalasszam is held as a String, so a value such as "000123" keeps its leading zeros on
        ''' the way in and out.
        ''' </summary>
        Public Property Foglalasszam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.FoglalasszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.FoglalasszamColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the cell holds a wider integer, CType narrows it: 200 returns 200, but 300 raises
        ''' OverflowException. The Catch does not intercept that, because it handles only
        ''' InvalidCastException.
        ''' </summary>
        Public Property FoglalasTipus() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.FoglalasTipusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Callers can only pass a Byte here, so the value written is already limited to 0
                ' through 255.
                Me(Me.tableisvReservationWithoutInvoice.FoglalasTipusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps exact base-10 amounts, so a stored 1234.50 reads back as 1234.50 without
        ''' binary rounding. DBNull still yields StrongTypingException.
        ''' </summary>
        Public Property Fizetendo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.FizetendoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores 0D, so a cleared amount and a real zero look the same
                ' to later reads.
                Me(Me.tableisvReservationWithoutInvoice.FizetendoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each respass_ getter reads its own cell independently. One DBNull cell among them makes
        ''' only its own property throw, and the others still return values.
        ''' </summary>
        Public Property respass_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Boolean throws on DBNull instead of giving False, so an empty cell is never
        ''' silently read as False.
        ''' </summary>
        Public Property respass_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads an Integer cell with the same wrapping as respass_UniId. Nothing here checks the
        ''' value against any other row or table.
        ''' </summary>
        Public Property respass_pass_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_pass_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_pass_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of respass_pass_TechId; setting one leaves the other cell untouched.
        ''' </summary>
        Public Property respass_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_res_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull respass_Name cell throws StrongTypingException, while an empty string reads
        ''' back as an empty string.
        ''' </summary>
        Public Property respass_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with IndulasIdeje, passing Nothing stores #1/1/0001#, not an empty cell.
        ''' </summary>
        Public Property respass_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_DateOfBirthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing stores False, the same as an explicit False.
        ''' </summary>
        Public Property respass_Child() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_ChildColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_ChildColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads a Boolean cell independently of respass_Child. A row may hold True in both, False
        ''' in both, or DBNull in either.
        ''' </summary>
        Public Property respass_Main() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_MainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_MainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The There and Back seat values are separate columns. Each can hold DBNull on its own,
        ''' and writing one does not change the other.
        ''' </summary>
        Public Property respass_seat_UniId_There() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_seat_UniId_ThereColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_seat_UniId_ThereColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this when only the There cell is filled throws StrongTypingException, even
        ''' though respass_seat_UniId_There returns normally.
        ''' </summary>
        Public Property respass_seat_UniId_Back() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_seat_UniId_BackColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_seat_UniId_BackColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same independent pairing as the seat columns, here for respass_busstation_UniIdThere and
        ''' respass_busstation_UniIdBack.
        ''' </summary>
        Public Property respass_busstation_UniIdThere() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_busstation_UniIdThereColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_busstation_UniIdThereColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing 0 stores zero, not DBNull. A cell that has to read as empty must be cleared
        ''' through the indexer with DBNull.
        ''' </summary>
        Public Property respass_busstation_UniIdBack() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_busstation_UniIdBackColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_busstation_UniIdBackColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read with the DBNull-to-StrongTypingException wrapping; Nothing written here
        ''' becomes 0.
        ''' </summary>
        Public Property respass_mister_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_mister_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_mister_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read with the same wrapping as the other respass_ identifier properties.
        ''' </summary>
        Public Property respass_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_accom_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read with the same wrapping as the other respass_ identifier properties; on an
        ''' empty cell, expect StrongTypingException rather than 0.
        ''' </summary>
        Public Property respass_ins_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.respass_ins_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.respass_ins_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only when the cell holds DBNull, so a stored 0 counts as present. Calling
        ''' this first lets a caller avoid the exception that a typed getter raises on an empty
        ''' cell.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' System.Convert.DBNull is the same object as DBNull.Value. After this write,
        ''' Isoffice_TechIdNull returns True. If the column disallows nulls, the DataColumn rejects
        ''' the write with NoNullAllowedException.
        ''' </summary>
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_SysActiveColumn)
        End Function
        
        Public Sub Setoffice_SysActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.office_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.office_center_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty string in the office_Name cell makes this return False. Only DBNull counts as
        ''' null.
        ''' </summary>
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_NameColumn)
        End Function
        
        ''' <summary>
        ''' Clearing one office_ cell leaves every other office_ cell in the row unchanged.
        ''' </summary>
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvReservationWithoutInvoice.office_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_PostCodeColumn)
        End Function
        
        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableisvReservationWithoutInvoice.office_PostCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableisvReservationWithoutInvoice.office_CityColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableisvReservationWithoutInvoice.office_AddressColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableisvReservationWithoutInvoice.office_TelephoneColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableisvReservationWithoutInvoice.office_FaxColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableisvReservationWithoutInvoice.office_EmailColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableisvReservationWithoutInvoice.office_ContactColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableisvReservationWithoutInvoice.office_NUCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableisvReservationWithoutInvoice.office_IATAColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks a Boolean-named cell. False and DBNull are different states here: only DBNull
        ''' gives True.
        ''' </summary>
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.office_ActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.office_QUALARA_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_trag_UniIdColumn)
        End Function
        
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.office_trag_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_PCCColumn)
        End Function
        
        Public Sub Setoffice_PCCNull()
            Me(Me.tableisvReservationWithoutInvoice.office_PCCColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FilterFlightTicketsNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_FilterFlightTicketsColumn)
        End Function
        
        Public Sub Setoffice_FilterFlightTicketsNull()
            Me(Me.tableisvReservationWithoutInvoice.office_FilterFlightTicketsColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored 0 in this cell gives False, because the check is for DBNull, not for zero.
        ''' </summary>
        Public Function Isoffice_DefaultDiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_DefaultDiscountPercentColumn)
        End Function
        
        Public Sub Setoffice_DefaultDiscountPercentNull()
            Me(Me.tableisvReservationWithoutInvoice.office_DefaultDiscountPercentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DiscountModifiableNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_DiscountModifiableColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull through the indexer, so on an attached row it raises the same
        ''' column-change events as a typed setter.
        ''' </summary>
        Public Sub Setoffice_DiscountModifiableNull()
            Me(Me.tableisvReservationWithoutInvoice.office_DiscountModifiableColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpHostNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_SmtpHostColumn)
        End Function
        
        Public Sub Setoffice_SmtpHostNull()
            Me(Me.tableisvReservationWithoutInvoice.office_SmtpHostColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Smtp cell is checked on its own. office_SmtpHost may be filled while
        ''' office_SmtpPort is empty, and each Is...Null call reports only its own cell.
        ''' </summary>
        Public Function Isoffice_SmtpPortNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_SmtpPortColumn)
        End Function
        
        Public Sub Setoffice_SmtpPortNull()
            Me(Me.tableisvReservationWithoutInvoice.office_SmtpPortColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpLoginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_SmtpLoginColumn)
        End Function
        
        Public Sub Setoffice_SmtpLoginNull()
            Me(Me.tableisvReservationWithoutInvoice.office_SmtpLoginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_SmtpPasswordColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to the password cell exactly as the other Set...Null subs do; no other
        ''' cell is touched.
        ''' </summary>
        Public Sub Setoffice_SmtpPasswordNull()
            Me(Me.tableisvReservationWithoutInvoice.office_SmtpPasswordColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpSubjectNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_SmtpSubjectColumn)
        End Function
        
        Public Sub Setoffice_SmtpSubjectNull()
            Me(Me.tableisvReservationWithoutInvoice.office_SmtpSubjectColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_SmtpToColumn)
        End Function
        
        Public Sub Setoffice_SmtpToNull()
            Me(Me.tableisvReservationWithoutInvoice.office_SmtpToColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultPrinterNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_DefaultPrinterNameColumn)
        End Function
        
        Public Sub Setoffice_DefaultPrinterNameNull()
            Me(Me.tableisvReservationWithoutInvoice.office_DefaultPrinterNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with office_DefaultPrinterName only by name. Neither check reads the other cell.
        ''' </summary>
        Public Function Isoffice_DefaultPrinterTrayNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.office_DefaultPrinterTrayColumn)
        End Function
        
        Public Sub Setoffice_DefaultPrinterTrayNull()
            Me(Me.tableisvReservationWithoutInvoice.office_DefaultPrinterTrayColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The user_ helpers follow the same pattern as the office_ ones but address their own
        ''' columns, so clearing user_TechId does not affect office_TechId.
        ''' </summary>
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_TechIdColumn)
        End Function
        
        Public Sub Setuser_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.user_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_SysActiveColumn)
        End Function
        
        Public Sub Setuser_SysActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.user_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks only this row's cell. Nothing here compares it with office_TechId in the same
        ''' row.
        ''' </summary>
        Public Function Isuser_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_office_TechIdColumn)
        End Function
        
        Public Sub Setuser_office_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.user_office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_changeoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_changeoffice_TechIdColumn)
        End Function
        
        Public Sub Setuser_changeoffice_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.user_changeoffice_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The two date bounds are checked separately, so a row can report user_ChangeDateFrom as
        ''' present and user_ChangeDateTo as null.
        ''' </summary>
        Public Function Isuser_ChangeDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_ChangeDateToColumn)
        End Function
        
        Public Sub Setuser_ChangeDateToNull()
            Me(Me.tableisvReservationWithoutInvoice.user_ChangeDateToColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_ChangeDateFromColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the From bound; any value in user_ChangeDateTo stays as it was.
        ''' </summary>
        Public Sub Setuser_ChangeDateFromNull()
            Me(Me.tableisvReservationWithoutInvoice.user_ChangeDateFromColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_LoginColumn)
        End Function
        
        Public Sub Setuser_LoginNull()
            Me(Me.tableisvReservationWithoutInvoice.user_LoginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_PasswordColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to this cell just as the other Set...Null subs do.
        ''' </summary>
        Public Sub Setuser_PasswordNull()
            Me(Me.tableisvReservationWithoutInvoice.user_PasswordColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_NameColumn)
        End Function
        
        Public Sub Setuser_NameNull()
            Me(Me.tableisvReservationWithoutInvoice.user_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NickNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_NickColumn)
        End Function
        
        Public Sub Setuser_NickNull()
            Me(Me.tableisvReservationWithoutInvoice.user_NickColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_ActiveColumn)
        End Function
        
        Public Sub Setuser_ActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.user_ActiveColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every Is...Null function here, this reads the cell through the table's column
        ''' object, so renaming the column in the table definition changes the cell that both
        ''' helpers see.
        ''' </summary>
        Public Function Isuser_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_CodeColumn)
        End Function
        
        ''' <summary>
        ''' After this call, Isuser_CodeNull returns True until a new value is written to the cell.
        ''' </summary>
        Public Sub Setuser_CodeNull()
            Me(Me.tableisvReservationWithoutInvoice.user_CodeColumn) = System.Convert.DBNull
        End Sub
    End Class
    
End Class
