' Defines the row type of the isvTimeTable table inside the typed DataSet PrintViewDS, with each
' column exposed as a strongly typed property or as a pair of null helpers. Each getter reads its
' cell through the DataRow indexer, using the DataColumn object held by the row's
' tableisvTimeTable, and converts it with CType. A DBNull cell makes that conversion fail, and the
' resulting InvalidCastException is rethrown as StrongTypingException. Setters write through the
' same indexer, so the DataRow's own type checks, constraints, events and change tracking apply to
' every assignment. The Is...Null and Set...Null pairs handle the timetab columns, which lets
' callers test for DBNull before a typed read and store DBNull, something an Integer or Boolean
' parameter cannot carry.
Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet

    Partial Public Class isvTimeTableRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Integer column read by unboxing the cell. A cell holding 42 returns 42, and a DBNull
        ''' cell throws StrongTypingException instead of returning 0, so 0 and "no value" stay
        ''' distinct for readers.
        ''' </summary>
        Public Property office_center_TechId() As Integer
            Get
                ' The Try is only there to turn a failed conversion into the DataSet-specific
                ' StrongTypingException, so callers catch one exception type for every typed
                ' column of this row.
                Try
                    ' The indexer returns Object, and CType applies the Visual Basic runtime
                    ' conversion. DBNull.Value has no conversion to Integer, so a null cell raises
                    ' InvalidCastException here. On a row that has been deleted, the indexer
                    ' throws DeletedRowInaccessibleException before CType runs, and the Catch does
                    ' not see it.
                    Return CType(Me(Me.tableisvTimeTable.office_center_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original exception becomes the InnerException. The message is fixed
                    ' text, so any InvalidCastException from the conversion is reported with the
                    ' same words, and the inner exception is where the actual cause can be found.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The value is boxed and handed to the DataRow, which checks it against the
                ' column's DataType and constraints and raises ColumnChanging and ColumnChanged.
                ' An Unchanged row becomes Modified. Inside BeginEdit the value stays proposed
                ' until EndEdit.
                Me(Me.tableisvTimeTable.office_center_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text column with the same read pattern. A DBNull cell does not come back as Nothing or
        ''' an empty string but throws, so text that should read as blank has to be stored as an
        ''' empty string.
        ''' </summary>
        Public Property office_Name() As String
            Get
                Try
                    ' Converting DBNull.Value to String through CType raises InvalidCastException
                    ' in Visual Basic, and that is what sends a null text cell into the Catch
                    ' below.
                    Return CType(Me(Me.tableisvTimeTable.office_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the string as given. Nothing here trims, checks length or rejects an
                ' empty value, so any limits come only from the column definition.
                Me(Me.tableisvTimeTable.office_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read and written exactly like office_Name. No format is checked here, so any text is
        ''' stored as supplied.
        ''' </summary>
        Public Property office_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_PostCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_PostCodeColumn) = value
            End Set
        End Property

        Public Property office_City() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_CityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_CityColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Try, CType and rethrow pattern as the other text columns, so a DBNull address
        ''' throws rather than returning empty text.
        ''' </summary>
        Public Property office_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_AddressColumn) = value
            End Set
        End Property

        Public Property office_Telephone() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_TelephoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_TelephoneColumn) = value
            End Set
        End Property

        Public Property office_Fax() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_FaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_FaxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Plain text column. The value is not parsed or validated as an address here, so whatever
        ''' string is assigned is read back unchanged.
        ''' </summary>
        Public Property office_Email() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_EmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_EmailColumn) = value
            End Set
        End Property

        Public Property office_Contact() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_ContactColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_ContactColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Plain text column with the shared read rule: a DBNull cell throws StrongTypingException.
        ''' </summary>
        Public Property office_NUCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_NUCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_NUCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same text pattern. Any code that uses this value gets exactly the stored string, with no
        ''' normalisation of case or whitespace.
        ''' </summary>
        Public Property office_IATA() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_IATAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_IATAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column. A stored True or False is returned unchanged, but a DBNull cell throws,
        ''' so readers cannot treat a missing value as False through this property.
        ''' </summary>
        Public Property office_Active() As Boolean
            Get
                Try
                    ' CType to Boolean on an Object goes through the Visual Basic runtime
                    ' conversion, and DBNull.Value has no such conversion, which produces the
                    ' InvalidCastException caught below.
                    Return CType(Me(Me.tableisvTimeTable.office_ActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Assigning a Boolean boxes it. Storing DBNull is not possible through this
                ' setter, because the parameter type cannot hold it.
                Me(Me.tableisvTimeTable.office_ActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' office_QUALARA_UniId and office_trag_UniId are plain Integer columns in this row. Nothing
        ''' here checks that either value refers to an existing row elsewhere in the DataSet.
        ''' </summary>
        Public Property office_QUALARA_UniId() As Integer
            Get
                Try
                    ' A null link value throws rather than reading as 0, so code that walks from
                    ' this row by the identifier must handle StrongTypingException or check
                    ' DataRow.IsNull on the column first.
                    Return CType(Me(Me.tableisvTimeTable.office_QUALARA_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvTimeTable.office_QUALARA_UniIdColumn) = value
            End Set
        End Property

        Public Property office_trag_UniId() As Integer
            Get
                Try
                    ' Same unboxing rule as office_QUALARA_UniId: a DBNull cell throws, and a
                    ' stored 0 is returned as 0.
                    Return CType(Me(Me.tableisvTimeTable.office_trag_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvTimeTable.office_trag_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text column using the shared getter pattern. Empty text and DBNull behave differently:
        ''' empty text returns "", while DBNull throws.
        ''' </summary>
        Public Property office_PCC() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_PCCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_PCCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column read the same way as office_Active, so a DBNull cell throws instead of
        ''' defaulting to either value.
        ''' </summary>
        Public Property office_FilterFlightTickets() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_FilterFlightTicketsColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvTimeTable.office_FilterFlightTicketsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as an Integer with no range check here. For example, 150 or -5 is kept as given
        ''' unless a constraint on the column rejects it, so anything applying the percentage must
        ''' bound it itself.
        ''' </summary>
        Public Property office_DefaultDiscountPercent() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_DefaultDiscountPercentColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The value is written unchanged. Nothing here ties it to
                ' office_DiscountModifiable, so both columns can be set independently in any
                ' order.
                Me(Me.tableisvTimeTable.office_DefaultDiscountPercentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column with the shared DBNull rule, independent of office_DefaultDiscountPercent
        ''' in this row.
        ''' </summary>
        Public Property office_DiscountModifiable() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_DiscountModifiableColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvTimeTable.office_DiscountModifiableColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text column read and written without any parsing. The string is returned exactly as
        ''' stored.
        ''' </summary>
        Public Property office_SmtpHost() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_SmtpHostColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_SmtpHostColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column with no range check here. A value such as 0 or 70000 is stored as given
        ''' unless the column definition rejects it.
        ''' </summary>
        Public Property office_SmtpPort() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_SmtpPortColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvTimeTable.office_SmtpPortColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text column with the shared read rule: DBNull throws StrongTypingException rather than
        ''' returning an empty login.
        ''' </summary>
        Public Property office_SmtpLogin() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_SmtpLoginColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_SmtpLoginColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Handled exactly like the other text columns. The string assigned is the string read
        ''' back, with no transformation here.
        ''' </summary>
        Public Property office_SmtpPassword() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_SmtpPasswordColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_SmtpPasswordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text column with the same Try, CType and rethrow pattern as the rest of this row.
        ''' </summary>
        Public Property office_SmtpSubject() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_SmtpSubjectColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_SmtpSubjectColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as one string. Nothing here splits it or checks it as a list of addresses.
        ''' </summary>
        Public Property office_SmtpTo() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_SmtpToColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_SmtpToColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text column. An empty string reads back as "", while a DBNull cell throws, so callers
        ''' that want a fallback must store or test for one of these explicitly.
        ''' </summary>
        Public Property office_DefaultPrinterName() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_DefaultPrinterNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_DefaultPrinterNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same text pattern as office_DefaultPrinterName. The two columns are stored
        ''' independently.
        ''' </summary>
        Public Property office_DefaultPrinterTray() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_DefaultPrinterTrayColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_DefaultPrinterTrayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text column using the shared read rule, returned exactly as stored.
        ''' </summary>
        Public Property office_BookkeepingCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_BookkeepingCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.office_BookkeepingCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column with the shared DBNull rule, so a missing value throws rather than
        ''' counting as False.
        ''' </summary>
        Public Property office_CanInsuranceFromReservation() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_CanInsuranceFromReservationColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvTimeTable.office_CanInsuranceFromReservationColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column, independent of office_CanInsuranceFromReservation. Setting one does not
        ''' change the other.
        ''' </summary>
        Public Property office_CanCancellationInsurance() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.office_CanCancellationInsuranceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvTimeTable.office_CanCancellationInsuranceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' statusname1 to statusname7 are seven separate text columns with identical accessors.
        ''' Nothing here links one slot to another, and a DBNull slot throws on read like any other
        ''' text column.
        ''' </summary>
        Public Property statusname1() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.statusname1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.statusname1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Second of the numbered statusname slots, with the same read and write rules as
        ''' statusname1.
        ''' </summary>
        Public Property statusname2() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.statusname2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.statusname2Column) = value
            End Set
        End Property

        Public Property statusname3() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.statusname3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.statusname3Column) = value
            End Set
        End Property

        Public Property statusname4() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.statusname4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.statusname4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Fifth numbered slot, handled exactly like statusname1.
        ''' </summary>
        Public Property statusname5() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.statusname5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.statusname5Column) = value
            End Set
        End Property

        Public Property statusname6() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.statusname6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.statusname6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the seven numbered statusname slots, with the same rules as statusname1.
        ''' </summary>
        Public Property statusname7() As String
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.statusname7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvTimeTable.statusname7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column read by unboxing. A DBNull cell throws StrongTypingException rather than
        ''' returning 0.
        ''' </summary>
        Public Property Ugyintezo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.UgyintezoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvTimeTable.UgyintezoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column with the same read and write rules as Ugyintezo.
        ''' </summary>
        Public Property Iroda() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.IrodaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvTimeTable.IrodaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column with no range check here. Any Integer value is stored as given unless the
        ''' column definition restricts it.
        ''' </summary>
        Public Property HetSorszam() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvTimeTable.HetSorszamColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvTimeTable.HetSorszamColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull reads the default version of the cell, which is the proposed value during
        ''' BeginEdit, and returns True when that value is DBNull. Call this before a typed read of
        ''' the same column to avoid StrongTypingException.
        ''' </summary>
        Public Function Istimetab_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value through the indexer. If the column's AllowDBNull is False, the
        ''' DataRow throws NoNullAllowedException, and the cell keeps its old value.
        ''' </summary>
        Public Sub Settimetab_SysActiveNull()
            Me(Me.tableisvTimeTable.timetab_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for timetab_user_TechId. It has the same default-version rule as
        ''' Istimetab_SysActiveNull.
        ''' </summary>
        Public Function Istimetab_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_user_TechIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in timetab_user_TechId. Like every setter here, this marks an Unchanged
        ''' row as Modified.
        ''' </summary>
        Public Sub Settimetab_user_TechIdNull()
            Me(Me.tableisvTimeTable.timetab_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for timetab_WeekOfYear, which reads True only when the cell holds DBNull.
        ''' </summary>
        Public Function Istimetab_WeekOfYearNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_WeekOfYearColumn)
        End Function

        ''' <summary>
        ''' Clears timetab_WeekOfYear to DBNull. A later Istimetab_WeekOfYearNull returns True until
        ''' a value is assigned again.
        ''' </summary>
        Public Sub Settimetab_WeekOfYearNull()
            Me(Me.tableisvTimeTable.timetab_WeekOfYearColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for timetab_Date, used to decide whether a typed date read is possible without
        ''' an exception.
        ''' </summary>
        Public Function Istimetab_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_DateColumn)
        End Function

        ''' <summary>
        ''' Sets timetab_Date to DBNull and raises the DataRow's column change events like any other
        ''' assignment.
        ''' </summary>
        Public Sub Settimetab_DateNull()
            Me(Me.tableisvTimeTable.timetab_DateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' StartTime1 to StartTime7 and EndTime1 to EndTime7 each have their own helper pair. Every
        ''' column is tested on its own, so a row can have some slots null and others set.
        ''' </summary>
        Public Function Istimetab_StartTime1Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_StartTime1Column)
        End Function

        ''' <summary>
        ''' Clears only timetab_StartTime1. After this call Istimetab_StartTime1Null returns True
        ''' while Istimetab_StartTime2Null is unaffected.
        ''' </summary>
        Public Sub Settimetab_StartTime1Null()
            Me(Me.tableisvTimeTable.timetab_StartTime1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the second start slot, independent of the first.
        ''' </summary>
        Public Function Istimetab_StartTime2Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_StartTime2Column)
        End Function

        Public Sub Settimetab_StartTime2Null()
            Me(Me.tableisvTimeTable.timetab_StartTime2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the third start slot.
        ''' </summary>
        Public Function Istimetab_StartTime3Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_StartTime3Column)
        End Function

        Public Sub Settimetab_StartTime3Null()
            Me(Me.tableisvTimeTable.timetab_StartTime3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the fourth start slot.
        ''' </summary>
        Public Function Istimetab_StartTime4Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_StartTime4Column)
        End Function

        Public Sub Settimetab_StartTime4Null()
            Me(Me.tableisvTimeTable.timetab_StartTime4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the fifth start slot.
        ''' </summary>
        Public Function Istimetab_StartTime5Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_StartTime5Column)
        End Function

        Public Sub Settimetab_StartTime5Null()
            Me(Me.tableisvTimeTable.timetab_StartTime5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the sixth start slot.
        ''' </summary>
        Public Function Istimetab_StartTime6Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_StartTime6Column)
        End Function

        Public Sub Settimetab_StartTime6Null()
            Me(Me.tableisvTimeTable.timetab_StartTime6Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the last of the seven start slots.
        ''' </summary>
        Public Function Istimetab_StartTime7Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_StartTime7Column)
        End Function

        ''' <summary>
        ''' Clears the seventh start slot only. The matching timetab_EndTime7 cell keeps its value
        ''' unless Settimetab_EndTime7Null is also called.
        ''' </summary>
        Public Sub Settimetab_StartTime7Null()
            Me(Me.tableisvTimeTable.timetab_StartTime7Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the first end slot. Nothing here requires a start and its matching end to
        ''' be both null or both set.
        ''' </summary>
        Public Function Istimetab_EndTime1Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_EndTime1Column)
        End Function

        ''' <summary>
        ''' Clears the first end slot, with the same NoNullAllowedException rule as every Set...Null
        ''' helper in this row.
        ''' </summary>
        Public Sub Settimetab_EndTime1Null()
            Me(Me.tableisvTimeTable.timetab_EndTime1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Istimetab_EndTime2Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_EndTime2Column)
        End Function

        Public Sub Settimetab_EndTime2Null()
            Me(Me.tableisvTimeTable.timetab_EndTime2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the third end slot.
        ''' </summary>
        Public Function Istimetab_EndTime3Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_EndTime3Column)
        End Function

        Public Sub Settimetab_EndTime3Null()
            Me(Me.tableisvTimeTable.timetab_EndTime3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Istimetab_EndTime4Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_EndTime4Column)
        End Function

        Public Sub Settimetab_EndTime4Null()
            Me(Me.tableisvTimeTable.timetab_EndTime4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the fifth end slot.
        ''' </summary>
        Public Function Istimetab_EndTime5Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_EndTime5Column)
        End Function

        Public Sub Settimetab_EndTime5Null()
            Me(Me.tableisvTimeTable.timetab_EndTime5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Istimetab_EndTime6Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_EndTime6Column)
        End Function

        Public Sub Settimetab_EndTime6Null()
            Me(Me.tableisvTimeTable.timetab_EndTime6Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the last end slot.
        ''' </summary>
        Public Function Istimetab_EndTime7Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_EndTime7Column)
        End Function

        ''' <summary>
        ''' Clears the seventh end slot. Inside BeginEdit the DBNull stays proposed until EndEdit,
        ''' and CancelEdit restores the previous value.
        ''' </summary>
        Public Sub Settimetab_EndTime7Null()
            Me(Me.tableisvTimeTable.timetab_EndTime7Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for timetab_workstatus_UniId1, following the same IsNull rule as the other
        ''' timetab helpers.
        ''' </summary>
        Public Function Istimetab_workstatus_UniId1Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_workstatus_UniId1Column)
        End Function

        ''' <summary>
        ''' Stores DBNull in timetab_workstatus_UniId1. It fails with NoNullAllowedException if the
        ''' column disallows nulls.
        ''' </summary>
        Public Sub Settimetab_workstatus_UniId1Null()
            Me(Me.tableisvTimeTable.timetab_workstatus_UniId1Column) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
