Partial Public Class UniqueReportDS
    Inherits Global.System.Data.DataSet

    Partial Public Class istUniqueReportRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Reading a string column that holds DBNull does not give Nothing or an empty string. It
        ''' throws, so callers check Isunirep_NameNull first. The same rule holds for every typed
        ''' property below.
        ''' </summary>
        Public Property unirep_Name() As String
            Get
                ' The cast from DBNull raises InvalidCastException. It is rethrown as
                ' StrongTypingException with the original kept as the inner exception, so callers
                ' see one exception type for a missing value in any column.
                Try
                    ' Indexing with the DataColumn object avoids a lookup by name. The read
                    ' returns the row's default version. That is the proposed value while
                    ' BeginEdit is open and the current value otherwise, so a getter called
                    ' mid-edit sees the uncommitted value.
                    Return CType(Me(Me.tableistUniqueReport.unirep_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated here. Any other exception from the
                    ' indexer reaches the caller unchanged, such as
                    ' DeletedRowInaccessibleException when the row has been deleted.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' Assigning through the row indexer marks an Unchanged row as Modified once the
                ' edit ends, so a later DataAdapter update picks the row up for writing back.
                Me(Me.tableistUniqueReport.unirep_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Held as a String, so a postcode such as "01234" keeps its leading zero, and codes with
        ''' letters or spaces are stored exactly as typed.
        ''' </summary>
        Public Property unirep_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_PostCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' Nothing here trims or checks the format. Whatever string the caller passes is
                ' exactly what the row holds.
                Me(Me.tableistUniqueReport.unirep_PostCodeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' City and PostCode are independent columns. Nothing keeps them consistent with each
        ''' other, and clearing one leaves the other as it was.
        ''' </summary>
        Public Property unirep_City() As String
            Get
                Try
                    ' An empty-string city reads back as an empty string without throwing. Only
                    ' DBNull in the column reaches the Catch.
                    Return CType(Me(Me.tableistUniqueReport.unirep_CityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' Each assignment through the indexer raises the table's ColumnChanging event
                ' before the value is stored and ColumnChanged after it. An exception thrown by a
                ' ColumnChanging handler stops the write and surfaces from this setter.
                Me(Me.tableistUniqueReport.unirep_CityColumn) = Value
            End Set
        End Property

        Public Property unirep_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' When the column has a MaxLength, ADO.NET refuses a longer string with an
                ' exception from this assignment instead of cutting it to fit. The row keeps its
                ' previous address.
                Me(Me.tableistUniqueReport.unirep_AddressColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The address text is stored verbatim. No check that it is a well-formed email address
        ''' happens on write or on read.
        ''' </summary>
        Public Property unirep_Email() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_EmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' Surrounding spaces and letter case are kept as given, so code that matches
                ' addresses must normalise them itself.
                Me(Me.tableistUniqueReport.unirep_EmailColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The head count is a Byte, so it holds only 0 to 255. A caller converting a larger number
        ''' to Byte fails before this setter runs. Adding it to the child and infant counts as Byte
        ''' values is Byte arithmetic in Visual Basic and overflows past 255, for example 200 adults
        ''' plus 60 children. Widen to Integer before summing.
        ''' </summary>
        Public Property unirep_Headcount() As Byte
            Get
                Try
                    ' Worked sum: with 200 adults, 60 children and 10 infants, adding CInt of each
                    ' gives 270. Adding the three Byte values instead throws OverflowException
                    ' under Visual Basic's default overflow checking.
                    Return CType(Me(Me.tableistUniqueReport.unirep_HeadcountColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte)
                ' The Byte is boxed before it reaches the column, and the column's own DataType
                ' governs how it is held. Writing 12 and reading back gives 12.
                Me(Me.tableistUniqueReport.unirep_HeadcountColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Free text. Any length limit comes from the column definition, not from this property,
        ''' and line breaks or other characters are kept as written.
        ''' </summary>
        Public Property unirep_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_CommentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_CommentColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' A missing date is not read back as a placeholder such as Date.MinValue. The getter
        ''' throws, so test Isunirep_DateNull before formatting the date onto a report.
        ''' </summary>
        Public Property unirep_Date() As Date
            Get
                ' A Date carries a time of day. A row stamped 14:30 and one at midnight on the
                ' same day differ under =, so compare the .Date parts when only the day matters.
                Try
                    ' The getter hands back the DateTime with whatever Kind it was stored with. No
                    ' conversion to local time or UTC happens here.
                    Return CType(Me(Me.tableistUniqueReport.unirep_DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' The full value is stored with its time part. Writing Today stores midnight;
                ' writing Now keeps the hours, minutes and seconds.
                Me(Me.tableistUniqueReport.unirep_DateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Printed has three states: True, False and DBNull. The getter throws rather than
        ''' returning False for an empty column, so Isunirep_PrintedNull is the only way to tell
        ''' "never set" apart from False.
        ''' </summary>
        Public Property unirep_Printed() As Boolean
            Get
                ' Worked states: after Setunirep_PrintedNull, Isunirep_PrintedNull gives True and
                ' this getter throws. After writing False, the test gives False and the getter
                ' returns False. After writing True, the test gives False and the getter returns
                ' True.
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_PrintedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistUniqueReport.unirep_PrintedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The passenger contact columns are separate from the customer ones above. Writing or
        ''' clearing one set never changes the other.
        ''' </summary>
        Public Property unirep_PassName() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_PassNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_PassNameColumn) = Value
            End Set
        End Property

        Public Property unirep_PassPostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_PassPostCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_PassPostCodeColumn) = Value
            End Set
        End Property

        Public Property unirep_PassCity() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_PassCityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_PassCityColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Passenger address text is stored as given. If a MaxLength is set on this column, an
        ''' over-long value throws here just as it does for the customer address.
        ''' </summary>
        Public Property unirep_PassAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_PassAddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_PassAddressColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Both email columns can be DBNull independently. Code reading either one needs its own
        ''' IsNull test, because one being set says nothing about the other.
        ''' </summary>
        Public Property unirep_PassEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_PassEmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_PassEmailColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Fax is plain text like the telephone columns. Punctuation and spacing are kept exactly
        ''' as written.
        ''' </summary>
        Public Property unirep_Fax() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_FaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_FaxColumn) = Value
            End Set
        End Property

        Public Property unirep_PassFax() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_PassFaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_PassFaxColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored as a String rather than a number, so a leading + or 0 and separators such as
        ''' spaces or hyphens survive a round trip unchanged.
        ''' </summary>
        Public Property unirep_Telephone() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_TelephoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_TelephoneColumn) = Value
            End Set
        End Property

        Public Property unirep_PassTelephone() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_PassTelephoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_PassTelephoneColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same 0 to 255 range as the head count. A stored zero is a real value and differs from an
        ''' empty column, which throws on read.
        ''' </summary>
        Public Property unirep_ChildCount() As Byte
            Get
                ' Worked case: a stored 0 makes Isunirep_ChildCountNull False and this getter
                ' return 0. A cleared column makes the test True and the getter throw, so treating
                ' "no children" and "unknown" alike needs both checks.
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_ChildCountColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte)
                ' A Byte can never be DBNull, so this setter always leaves a value in the column.
                ' Setunirep_ChildCountNull is the only way back to an empty field.
                Me(Me.tableistUniqueReport.unirep_ChildCountColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same Byte range and DBNull rule as the child count. Infants are held apart from both the
        ''' adult head count and the child count.
        ''' </summary>
        Public Property unirep_Infantcount() As Byte
            Get
                ' Read it the same way as the other counts: test Isunirep_InfantcountNull first,
                ' then read. Widen the Byte result with CInt before adding it to the adult and
                ' child counts.
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_InfantcountColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte)
                Me(Me.tableistUniqueReport.unirep_InfantcountColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Services is a single String column. Whatever list or separators a caller puts into it
        ''' are stored verbatim and not parsed here.
        ''' </summary>
        Public Property unirep_Services() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_ServicesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_ServicesColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' This column and res_Number are separate fields of the row. Writing or clearing one
        ''' leaves the other untouched.
        ''' </summary>
        Public Property unirep_ReservationNumber() As String
            Get
                Try
                    ' The text comes back exactly as stored. Comparing it with res_Number needs
                    ' the caller to rule out DBNull in either column first, since either getter
                    ' can throw on its own.
                    Return CType(Me(Me.tableistUniqueReport.unirep_ReservationNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.unirep_ReservationNumberColumn) = Value
            End Set
        End Property

        Public Property Ugyeletitel() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.UgyeletitelColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.UgyeletitelColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' A missing id is not read back as 0. The getter throws, so
        ''' Isunirep_ClientAgent_TechIdNull decides whether an id is present.
        ''' </summary>
        Public Property unirep_ClientAgent_TechId() As Integer
            Get
                ' An Integer id covers -2,147,483,648 to 2,147,483,647. The setter takes any of
                ' them, including 0 and negatives, with no check that a matching record exists.
                Try
                    Return CType(Me(Me.tableistUniqueReport.unirep_ClientAgent_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistUniqueReport.unirep_ClientAgent_TechIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' res_Number is a String, so a reservation number with leading zeros or letters keeps its
        ''' exact text.
        ''' </summary>
        Public Property res_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableistUniqueReport.res_NumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUniqueReport.res_NumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' These IsNull tests only look at the stored value and do not throw on DBNull. That is why
        ''' they are the check to run before any typed getter.
        ''' </summary>
        Public Function Isunirep_SysActiveNull() As Boolean
            ' IsNull with a DataColumn reads the row's default version. On a row in the Deleted
            ' state it therefore throws DeletedRowInaccessibleException instead of returning a
            ' result.
            Return Me.IsNull(Me.tableistUniqueReport.unirep_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Writing System.Convert.DBNull clears the field. If the column disallows nulls, ADO.NET
        ''' rejects this assignment with an exception. After a successful clear, the matching getter
        ''' throws until a new value is written.
        ''' </summary>
        Public Sub Setunirep_SysActiveNull()
            ' System.Convert.DBNull and DBNull.Value are the same single instance, so this writes
            ' the ordinary database null marker.
            Me(Me.tableistUniqueReport.unirep_SysActiveColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only for DBNull. Any stored value, 0 included, counts as present.
        ''' </summary>
        Public Function Isunirep_unireptype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_unireptype_UniIdColumn)
        End Function

        ''' <summary>
        ''' After this call, Isunirep_unireptype_UniIdNull gives True until a value is written to
        ''' the column again through the row indexer.
        ''' </summary>
        Public Sub Setunirep_unireptype_UniIdNull()
            Me(Me.tableistUniqueReport.unirep_unireptype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_resstat_UniIdColumn)
        End Function

        ''' <summary>
        ''' The clear passes through the indexer, so ColumnChanging and ColumnChanged fire for it as
        ''' for a normal write, with DBNull as the proposed value.
        ''' </summary>
        Public Sub Setunirep_resstat_UniIdNull()
            Me(Me.tableistUniqueReport.unirep_resstat_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A newly created row holds the column's DefaultValue, which is DBNull unless the column
        ''' sets another. So this can already return True before anything is written.
        ''' </summary>
        Public Function Isunirep_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_user_TechIdColumn)
        End Function

        Public Sub Setunirep_user_TechIdNull()
            Me(Me.tableistUniqueReport.unirep_user_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_office_TechIdColumn)
        End Function

        ''' <summary>
        ''' Calling this twice changes nothing further. The second call writes DBNull over DBNull
        ''' and the field stays empty.
        ''' </summary>
        Public Sub Setunirep_office_TechIdNull()
            Me(Me.tableistUniqueReport.unirep_office_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_res_TechIdColumn)
        End Function

        ''' <summary>
        ''' On a Deleted row this assignment throws DeletedRowInaccessibleException, as any indexer
        ''' write does.
        ''' </summary>
        Public Sub Setunirep_res_TechIdNull()
            Me(Me.tableistUniqueReport.unirep_res_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_country_UniIdColumn)
        End Function

        ''' <summary>
        ''' Only the customer country column is cleared. unirep_PassCountry_UniId is a separate
        ''' field and keeps its value.
        ''' </summary>
        Public Sub Setunirep_country_UniIdNull()
            Me(Me.tableistUniqueReport.unirep_country_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_PassCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_PassCountry_UniIdColumn)
        End Function

        Public Sub Setunirep_PassCountry_UniIdNull()
            Me(Me.tableistUniqueReport.unirep_PassCountry_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_language_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_language_UniIdColumn)
        End Function

        Public Sub Setunirep_language_UniIdNull()
            Me(Me.tableistUniqueReport.unirep_language_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_pass_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_pass_UniIdColumn)
        End Function

        Public Sub Setunirep_pass_UniIdNull()
            Me(Me.tableistUniqueReport.unirep_pass_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Client and ClientAgent ids are tested by different methods. This one looks only at the
        ''' client column.
        ''' </summary>
        Public Function Isunirep_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_client_UniIdColumn)
        End Function

        Public Sub Setunirep_client_UniIdNull()
            Me(Me.tableistUniqueReport.unirep_client_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks unirep_Number, which is separate from unirep_ReservationNumber and res_Number.
        ''' Each of the three has its own null test.
        ''' </summary>
        Public Function Isunirep_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_NumberColumn)
        End Function

        Public Sub Setunirep_NumberNull()
            Me(Me.tableistUniqueReport.unirep_NumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_ProgramNameNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_ProgramNameColumn)
        End Function

        Public Sub Setunirep_ProgramNameNull()
            Me(Me.tableistUniqueReport.unirep_ProgramNameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' TripFrom and TripTo are tested separately, and one may be set while the other is DBNull.
        ''' A range check needs both results before reading either end.
        ''' </summary>
        Public Function Isunirep_TripFromNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_TripFromColumn)
        End Function

        Public Sub Setunirep_TripFromNull()
            Me(Me.tableistUniqueReport.unirep_TripFromColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_TripToNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_TripToColumn)
        End Function

        Public Sub Setunirep_TripToNull()
            Me(Me.tableistUniqueReport.unirep_TripToColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_PositionNumberColumn)
        End Function

        Public Sub Setunirep_PositionNumberNull()
            Me(Me.tableistUniqueReport.unirep_PositionNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' An empty string is a stored value and reports False here. Only DBNull counts as empty.
        ''' </summary>
        Public Function Isunirep_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_NameColumn)
        End Function

        ''' <summary>
        ''' Clearing with DBNull is not the same as assigning an empty string. Only this form makes
        ''' Isunirep_NameNull return True and makes the getter throw.
        ''' </summary>
        Public Sub Setunirep_NameNull()
            Me(Me.tableistUniqueReport.unirep_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_PostCodeColumn)
        End Function

        Public Sub Setunirep_PostCodeNull()
            Me(Me.tableistUniqueReport.unirep_PostCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_CityNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_CityColumn)
        End Function

        Public Sub Setunirep_CityNull()
            Me(Me.tableistUniqueReport.unirep_CityColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_AddressColumn)
        End Function

        Public Sub Setunirep_AddressNull()
            Me(Me.tableistUniqueReport.unirep_AddressColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_EmailNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_EmailColumn)
        End Function

        Public Sub Setunirep_EmailNull()
            Me(Me.tableistUniqueReport.unirep_EmailColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading unirep_Headcount. A Byte property cannot express "no value",
        ''' so the getter throws instead.
        ''' </summary>
        Public Function Isunirep_HeadcountNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_HeadcountColumn)
        End Function

        Public Sub Setunirep_HeadcountNull()
            ' After this call, Isunirep_HeadcountNull returns True and the getter throws. Writing
            ' any Byte, 0 included, makes the column present again.
            Me(Me.tableistUniqueReport.unirep_HeadcountColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_CommentColumn)
        End Function

        Public Sub Setunirep_CommentNull()
            Me(Me.tableistUniqueReport.unirep_CommentColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_DateNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_DateColumn)
        End Function

        ''' <summary>
        ''' Clearing is the only way to express "no date". Writing Date.MinValue through the setter
        ''' stores a real date that Isunirep_DateNull reports as present.
        ''' </summary>
        Public Sub Setunirep_DateNull()
            Me(Me.tableistUniqueReport.unirep_DateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_PrintedColumn)
        End Function

        ''' <summary>
        ''' After this call, Isunirep_PrintedNull is True again, returning the field to its third
        ''' state rather than to False.
        ''' </summary>
        Public Sub Setunirep_PrintedNull()
            Me(Me.tableistUniqueReport.unirep_PrintedColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_PassNameNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_PassNameColumn)
        End Function

        Public Sub Setunirep_PassNameNull()
            Me(Me.tableistUniqueReport.unirep_PassNameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_PassPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_PassPostCodeColumn)
        End Function

        Public Sub Setunirep_PassPostCodeNull()
            Me(Me.tableistUniqueReport.unirep_PassPostCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_PassCityNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_PassCityColumn)
        End Function

        Public Sub Setunirep_PassCityNull()
            Me(Me.tableistUniqueReport.unirep_PassCityColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_PassAddressNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_PassAddressColumn)
        End Function

        Public Sub Setunirep_PassAddressNull()
            Me(Me.tableistUniqueReport.unirep_PassAddressColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_PassEmailNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_PassEmailColumn)
        End Function

        Public Sub Setunirep_PassEmailNull()
            Me(Me.tableistUniqueReport.unirep_PassEmailColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_FaxNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_FaxColumn)
        End Function

        Public Sub Setunirep_FaxNull()
            Me(Me.tableistUniqueReport.unirep_FaxColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_PassFaxNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_PassFaxColumn)
        End Function

        Public Sub Setunirep_PassFaxNull()
            Me(Me.tableistUniqueReport.unirep_PassFaxColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True here says nothing about unirep_PassTelephone. The two telephone fields are
        ''' null-tested separately.
        ''' </summary>
        Public Function Isunirep_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_TelephoneColumn)
        End Function

        Public Sub Setunirep_TelephoneNull()
            Me(Me.tableistUniqueReport.unirep_TelephoneColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_PassTelephoneNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_PassTelephoneColumn)
        End Function

        Public Sub Setunirep_PassTelephoneNull()
            Me(Me.tableistUniqueReport.unirep_PassTelephoneColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_ChildCountNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_ChildCountColumn)
        End Function

        Public Sub Setunirep_ChildCountNull()
            Me(Me.tableistUniqueReport.unirep_ChildCountColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_InfantcountNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_InfantcountColumn)
        End Function

        Public Sub Setunirep_InfantcountNull()
            Me(Me.tableistUniqueReport.unirep_InfantcountColumn) = System.Convert.DBNull
        End Sub

        Public Function Isunirep_ServicesNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_ServicesColumn)
        End Function

        Public Sub Setunirep_ServicesNull()
            Me(Me.tableistUniqueReport.unirep_ServicesColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Looks only at unirep_ReservationNumber. res_Number has its own test, Isres_NumberNull.
        ''' </summary>
        Public Function Isunirep_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_ReservationNumberColumn)
        End Function

        Public Sub Setunirep_ReservationNumberNull()
            Me(Me.tableistUniqueReport.unirep_ReservationNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Ugyeletitel follows the same DBNull rule as the other string columns. Check this before
        ''' reading it.
        ''' </summary>
        Public Function IsUgyeletitelNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.UgyeletitelColumn)
        End Function

        Public Sub SetUgyeletitelNull()
            Me(Me.tableistUniqueReport.UgyeletitelColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True for DBNull only. A stored 0 is a present id and reads back as 0.
        ''' </summary>
        Public Function Isunirep_ClientAgent_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.unirep_ClientAgent_TechIdColumn)
        End Function

        Public Sub Setunirep_ClientAgent_TechIdNull()
            Me(Me.tableistUniqueReport.unirep_ClientAgent_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueReport.res_NumberColumn)
        End Function

        Public Sub Setres_NumberNull()
            Me(Me.tableistUniqueReport.res_NumberColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUniqueReportRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Both fields are set once in the constructor and only exposed read-only. The event always
        ''' reports the row and action it was created with.
        ''' </summary>
        Private eventRow As istUniqueReportRow

        ''' <summary>
        ''' DataRowAction is a flags enum. Besides Add, Change and Delete, it can carry Commit,
        ''' Rollback, ChangeOriginal, ChangeCurrentAndOriginal or Nothing.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Neither argument is checked. A Nothing row is stored as is and handed on to handlers.
        ''' </summary>
        Public Sub New(ByVal row As istUniqueReportRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs carries no data of its own, so the base constructor sets nothing. All of
            ' this event's state lives in the two fields.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the same row instance passed to the constructor. Changes a handler makes through
        ''' it land on that row.
        ''' </summary>
        Public ReadOnly Property Row() As istUniqueReportRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction value tells handlers what happened to the row, for example Add, Change
        ''' or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Compare with = for a single action. Because the enum is flags, testing one bit
                ' uses And, for example (Action And DataRowAction.Change) <> 0.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
