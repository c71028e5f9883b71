' Exposes one reservation data row as typed properties, and adds test-and-clear method pairs for
' columns that may hold DBNull. Each getter reads the row through the owning table's column object
' and casts the boxed value to the property's type. Each setter writes back through the same
' indexer, so DataRow validation, change events and row-state tracking all apply. Getters wrapped
' in Try turn a failed cast into StrongTypingException, so callers expecting gaps test first with
' an Is...Null method. The test-and-clear pairs here all address office_ and user_ columns, and
' storing DBNull goes through their Set...Null methods.
Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvReservationRow
        Inherits DataRow
        
        ''' <summary>
        ''' CType on the Object returned by the row indexer uses Visual Basic's runtime conversion,
        ''' which throws InvalidCastException for DBNull.Value. A stored 1200.50 comes back as
        ''' 1200.50D with no rounding.
        ''' </summary>
        Public Property SupplyPrice() As Decimal
            Get
                ' Only the read and the cast are inside the Try, so only an InvalidCastException
                ' raised there is rewrapped, and any other exception type passes through
                ' unchanged.
                Try 
                    Return CType(Me(Me.tableisvReservation.SupplyPriceColumn),Decimal)
                Catch e As InvalidCastException
                    ' The cast failure is kept as the inner exception. The message assumes DBNull,
                    ' but any InvalidCastException from the cast ends up here, including one
                    ' caused by a stored value of a type that cannot convert.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer lets DataRow check the value against the column and
                ' raise its column-change events. On an unchanged row outside an edit, this also
                ' moves RowState to Modified.
                Me(Me.tableisvReservation.SupplyPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here supplies a default. A caller computing Price minus SupplyPrice, say 150 -
        ''' 120 = 30, gets StrongTypingException from whichever of the two holds DBNull first.
        ''' </summary>
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.PriceColumn),Decimal)
                Catch e As InvalidCastException
                    ' Same wrapping as SupplyPrice, so a handler written for one Decimal property
                    ' covers this one too.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing 0 stores a real value, not DBNull, so a later IsNull test on this column
                ' answers False.
                Me(Me.tableisvReservation.PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no way to read a missing value through this property; DBNull surfaces only as
        ''' the exception below.
        ''' </summary>
        Public Property media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.media_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    ' The exception type matches the Decimal getters, so one StrongTypingException
                    ' handler covers numeric and key columns alike.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.media_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull raises an exception here instead of being read as False, so a missing flag is
        ''' never silently treated as inactive.
        ''' </summary>
        Public Property media_SysActive() As Boolean
            Get
                Try 
                    ' VB's Boolean conversion also accepts numeric values: a stored 1 would read
                    ' as True and 0 as False.
                    Return CType(Me(Me.tableisvReservation.media_SysActiveColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.media_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Even this String getter throws on DBNull rather than returning Nothing, because VB's
        ''' conversion from DBNull to String fails with InvalidCastException.
        ''' </summary>
        Public Property media_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.media_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The value goes to media_Name, which is a separate column from the one behind the
                ' Media property further down.
                Me(Me.tableisvReservation.media_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PayIn and PayOut are read independently. For a row with PayIn 500 and PayOut DBNull,
        ''' reading PayIn succeeds and the PayOut read then throws.
        ''' </summary>
        Public Property PayIn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.PayInColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Only the PayIn column is changed; PayOut and any other amount keep their values,
                ' since nothing here recomputes related columns.
                Me(Me.tableisvReservation.PayInColumn) = value
            End Set
        End Property
        
        Public Property PayOut() As Decimal
            Get
                Try 
                    ' Same Decimal cast and wrapping as PayIn.
                    Return CType(Me(Me.tableisvReservation.PayOutColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.PayOutColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column, with the same DBNull handling as the other Integer getters.
        ''' </summary>
        Public Property Ugyintezo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.UgyintezoColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The indexer converts and checks the Integer against the column's data type
                ' before storing it.
                Me(Me.tableisvReservation.UgyintezoColumn) = value
            End Set
        End Property
        
        Public Property Iroda() As Integer
            Get
                Try 
                    ' A stored 7 returns 7; DBNull ends in the StrongTypingException below.
                    Return CType(Me(Me.tableisvReservation.IrodaColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.IrodaColumn) = value
            End Set
        End Property
        
        Public Property Valuta() As Integer
            Get
                ' This getter has no Try. DBNull here surfaces as the InvalidCastException from
                ' CType itself, so code catching only StrongTypingException around these
                ' properties will not catch a Valuta failure.
                Return CType(Me(Me.tableisvReservation.ValutaColumn),Integer)
            End Get
            Set
                ' The setter matches every other one: a direct write through the indexer with the
                ' usual DataRow events.
                Me(Me.tableisvReservation.ValutaColumn) = value
            End Set
        End Property
        
        Public Property Partner() As Integer
            Get
                Try 
                    ' Partner, Program and Ertekesito all use the same Integer cast-and-wrap
                    ' pattern.
                    Return CType(Me(Me.tableisvReservation.PartnerColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.PartnerColumn) = value
            End Set
        End Property
        
        Public Property Program() As Integer
            Get
                Try 
                    ' A stored Program value is returned as-is; it is not looked up against
                    ' ProgName or any other column.
                    Return CType(Me(Me.tableisvReservation.ProgramColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.ProgramColumn) = value
            End Set
        End Property
        
        Public Property ProgName() As String
            Get
                Try 
                    ' ProgName is read independently of Program, so the two can disagree or be
                    ' DBNull separately.
                    Return CType(Me(Me.tableisvReservation.ProgNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.ProgNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored DateTime with its time part intact. DBNull throws instead of yielding
        ''' Date.MinValue.
        ''' </summary>
        Public Property IndulasIdeje() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.IndulasIdejeColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Any Date, including one with a time of day, is stored unchanged through the
                ' indexer.
                Me(Me.tableisvReservation.IndulasIdejeColumn) = value
            End Set
        End Property
        
        Public Property Ertekesito() As Integer
            Get
                Try 
                    ' Same Integer pattern as Partner and Program above.
                    Return CType(Me(Me.tableisvReservation.ErtekesitoColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.ErtekesitoColumn) = value
            End Set
        End Property
        
        Public Property Media() As String
            Get
                Try 
                    ' Media is read from its own column, separate from media_Name, so setting one
                    ' leaves the other untouched.
                    Return CType(Me(Me.tableisvReservation.MediaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.MediaColumn) = value
            End Set
        End Property
        
        Public Property Foglalasszam() As String
            Get
                Try 
                    ' Returned exactly as stored, with no trimming or formatting.
                    Return CType(Me(Me.tableisvReservation.FoglalasszamColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.FoglalasszamColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte range is 0 to 255. The setter cannot be handed a value outside it, because the
        ''' parameter is already a Byte.
        ''' </summary>
        Public Property FoglalasTipus() As Byte
            Get
                Try 
                    ' If the column ever held a wider number outside 0 to 255, VB's conversion
                    ' would throw OverflowException. That is not an InvalidCastException, so it
                    ' would escape the Catch unwrapped.
                    Return CType(Me(Me.tableisvReservation.FoglalasTipusColumn),Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.FoglalasTipusColumn) = value
            End Set
        End Property
        
        Public Property Fizetendo() As Decimal
            Get
                Try 
                    ' Same Decimal pattern as the price and pay columns. A caller summing
                    ' Fizetendo across rows must test for DBNull per row, or one gap aborts the
                    ' loop.
                    Return CType(Me(Me.tableisvReservation.FizetendoColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.FizetendoColumn) = value
            End Set
        End Property
        
        Public Property Rogzito() As String
            Get
                Try 
                    ' String getter that throws on DBNull, like media_Name.
                    Return CType(Me(Me.tableisvReservation.RogzitoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.RogzitoColumn) = value
            End Set
        End Property
        
        Public Property ErtekesitoIroda() As String
            Get
                Try 
                    ' String read of its own column; it is not derived from Ertekesito or Iroda.
                    Return CType(Me(Me.tableisvReservation.ErtekesitoIrodaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.ErtekesitoIrodaColumn) = value
            End Set
        End Property
        
        Public Property Szamlazando() As Decimal
            Get
                Try 
                    ' Decimal read. Szamlazando and Fizetendo are separate columns, and neither
                    ' getter consults the other.
                    Return CType(Me(Me.tableisvReservation.SzamlazandoColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.SzamlazandoColumn) = value
            End Set
        End Property
        
        Public Property country_UniId() As Integer
            Get
                Try 
                    ' Integer column with the standard cast and StrongTypingException wrapping.
                    Return CType(Me(Me.tableisvReservation.country_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Utasletszam() As Integer
            Get
                Try 
                    ' A stored 4 returns 4. The getter does no range check, so zero or negative
                    ' counts pass through as stored.
                    Return CType(Me(Me.tableisvReservation.UtasletszamColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.UtasletszamColumn) = value
            End Set
        End Property
        
        Public Property VendegEjszakak() As Integer
            Get
                Try 
                    ' Like Utasletszam, returned as stored. Multiplying or summing these per row
                    ' needs a DBNull test first.
                    Return CType(Me(Me.tableisvReservation.VendegEjszakakColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the Integer directly; no other column is recalculated from it.
                Me(Me.tableisvReservation.VendegEjszakakColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull with a DataColumn tests the row's current value and answers True only for DBNull.
        ''' A stored 0 or False answers False.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            ' System.Convert.DBNull is the DBNull.Value singleton. After this call,
            ' Isoffice_TechIdNull returns True, and the usual column-change events fire.
            Me(Me.tableisvReservation.office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SysActiveNull() As Boolean
            ' The same null test pattern is repeated for each office_ column below.
            Return Me.IsNull(Me.tableisvReservation.office_SysActiveColumn)
        End Function
        
        Public Sub Setoffice_SysActiveNull()
            ' Clearing one office_ column leaves every other office_ column as it was.
            Me(Me.tableisvReservation.office_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableisvReservation.office_center_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvReservation.office_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            ' True only when the postcode column holds DBNull, not when it holds some other value.
            Return Me.IsNull(Me.tableisvReservation.office_PostCodeColumn)
        End Function
        
        Public Sub Setoffice_PostCodeNull()
            ' Storing DBNull is the only way shown here to blank this column; there is no typed
            ' setter for it in this code.
            Me(Me.tableisvReservation.office_PostCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableisvReservation.office_CityColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableisvReservation.office_AddressColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableisvReservation.office_TelephoneColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableisvReservation.office_FaxColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            ' Testing first and reading only when this returns False avoids the exceptions that
            ' typed getters raise on DBNull.
            Return Me.IsNull(Me.tableisvReservation.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableisvReservation.office_EmailColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableisvReservation.office_ContactColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableisvReservation.office_NUCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableisvReservation.office_IATAColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableisvReservation.office_ActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableisvReservation.office_QUALARA_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_trag_UniIdColumn)
        End Function
        
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableisvReservation.office_trag_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_PCCColumn)
        End Function
        
        Public Sub Setoffice_PCCNull()
            Me(Me.tableisvReservation.office_PCCColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FilterFlightTicketsNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_FilterFlightTicketsColumn)
        End Function
        
        Public Sub Setoffice_FilterFlightTicketsNull()
            Me(Me.tableisvReservation.office_FilterFlightTicketsColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultDiscountPercentNull() As Boolean
            ' A cleared DefaultDiscountPercent is distinct from one set to 0: after the clear,
            ' this test returns True, while a stored 0 would return False.
            Return Me.IsNull(Me.tableisvReservation.office_DefaultDiscountPercentColumn)
        End Function
        
        Public Sub Setoffice_DefaultDiscountPercentNull()
            ' Clears only the percentage; office_DiscountModifiable keeps its own value and has
            ' its own pair.
            Me(Me.tableisvReservation.office_DefaultDiscountPercentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DiscountModifiableNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_DiscountModifiableColumn)
        End Function
        
        Public Sub Setoffice_DiscountModifiableNull()
            Me(Me.tableisvReservation.office_DiscountModifiableColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpHostNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_SmtpHostColumn)
        End Function
        
        Public Sub Setoffice_SmtpHostNull()
            Me(Me.tableisvReservation.office_SmtpHostColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPortNull() As Boolean
            ' SmtpHost, SmtpPort, SmtpLogin, SmtpPassword, SmtpSubject and SmtpTo are tested and
            ' cleared one column at a time, with no method covering them as a group.
            Return Me.IsNull(Me.tableisvReservation.office_SmtpPortColumn)
        End Function
        
        Public Sub Setoffice_SmtpPortNull()
            Me(Me.tableisvReservation.office_SmtpPortColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpLoginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_SmtpLoginColumn)
        End Function
        
        Public Sub Setoffice_SmtpLoginNull()
            Me(Me.tableisvReservation.office_SmtpLoginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_SmtpPasswordColumn)
        End Function
        
        Public Sub Setoffice_SmtpPasswordNull()
            ' Clearing this column does not touch office_SmtpLogin; each must be cleared
            ' separately.
            Me(Me.tableisvReservation.office_SmtpPasswordColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpSubjectNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_SmtpSubjectColumn)
        End Function
        
        Public Sub Setoffice_SmtpSubjectNull()
            Me(Me.tableisvReservation.office_SmtpSubjectColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_SmtpToColumn)
        End Function
        
        Public Sub Setoffice_SmtpToNull()
            Me(Me.tableisvReservation.office_SmtpToColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultPrinterNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_DefaultPrinterNameColumn)
        End Function
        
        Public Sub Setoffice_DefaultPrinterNameNull()
            Me(Me.tableisvReservation.office_DefaultPrinterNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultPrinterTrayNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_DefaultPrinterTrayColumn)
        End Function
        
        Public Sub Setoffice_DefaultPrinterTrayNull()
            Me(Me.tableisvReservation.office_DefaultPrinterTrayColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_BookkeepingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_BookkeepingCodeColumn)
        End Function
        
        Public Sub Setoffice_BookkeepingCodeNull()
            Me(Me.tableisvReservation.office_BookkeepingCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CanInsuranceFromReservationNull() As Boolean
            ' These insurance-related office_ columns can each be DBNull independently of one
            ' another.
            Return Me.IsNull(Me.tableisvReservation.office_CanInsuranceFromReservationColumn)
        End Function
        
        Public Sub Setoffice_CanInsuranceFromReservationNull()
            Me(Me.tableisvReservation.office_CanInsuranceFromReservationColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CanCancellationInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_CanCancellationInsuranceColumn)
        End Function
        
        Public Sub Setoffice_CanCancellationInsuranceNull()
            Me(Me.tableisvReservation.office_CanCancellationInsuranceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AtlasCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_AtlasCodeColumn)
        End Function
        
        Public Sub Setoffice_AtlasCodeNull()
            Me(Me.tableisvReservation.office_AtlasCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NorrivikCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.office_NorrivikCodeColumn)
        End Function
        
        Public Sub Setoffice_NorrivikCodeNull()
            Me(Me.tableisvReservation.office_NorrivikCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_UniIdNull() As Boolean
            ' The user_ columns follow the same pattern; user_UniId can be DBNull even while
            ' office_ columns on the same row hold values.
            Return Me.IsNull(Me.tableisvReservation.user_UniIdColumn)
        End Function
        
        Public Sub Setuser_UniIdNull()
            Me(Me.tableisvReservation.user_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_TechIdColumn)
        End Function
        
        Public Sub Setuser_TechIdNull()
            Me(Me.tableisvReservation.user_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_SysActiveColumn)
        End Function
        
        Public Sub Setuser_SysActiveNull()
            Me(Me.tableisvReservation.user_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_office_TechIdNull() As Boolean
            ' user_office_TechId is a separate column from office_TechId, so the two tests can
            ' give different answers for the same row.
            Return Me.IsNull(Me.tableisvReservation.user_office_TechIdColumn)
        End Function
        
        Public Sub Setuser_office_TechIdNull()
            Me(Me.tableisvReservation.user_office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_changeoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_changeoffice_TechIdColumn)
        End Function
        
        Public Sub Setuser_changeoffice_TechIdNull()
            Me(Me.tableisvReservation.user_changeoffice_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateToNull() As Boolean
            ' ChangeDateTo and ChangeDateFrom are tested separately. One can be DBNull while the
            ' other holds a date, and no check here ties them together.
            Return Me.IsNull(Me.tableisvReservation.user_ChangeDateToColumn)
        End Function
        
        Public Sub Setuser_ChangeDateToNull()
            Me(Me.tableisvReservation.user_ChangeDateToColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_ChangeDateFromColumn)
        End Function
        
        Public Sub Setuser_ChangeDateFromNull()
            ' Clears only the From side; a ChangeDateTo value stays in place.
            Me(Me.tableisvReservation.user_ChangeDateFromColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_LoginColumn)
        End Function
        
        Public Sub Setuser_LoginNull()
            Me(Me.tableisvReservation.user_LoginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_PasswordColumn)
        End Function
        
        Public Sub Setuser_PasswordNull()
            Me(Me.tableisvReservation.user_PasswordColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_NameColumn)
        End Function
        
        Public Sub Setuser_NameNull()
            Me(Me.tableisvReservation.user_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NickNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_NickColumn)
        End Function
        
        Public Sub Setuser_NickNull()
            Me(Me.tableisvReservation.user_NickColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActiveNull() As Boolean
            ' True for DBNull only; a stored False counts as a value, so this returns False for
            ' it.
            Return Me.IsNull(Me.tableisvReservation.user_ActiveColumn)
        End Function
        
        Public Sub Setuser_ActiveNull()
            Me(Me.tableisvReservation.user_ActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_CodeColumn)
        End Function
        
        Public Sub Setuser_CodeNull()
            Me(Me.tableisvReservation.user_CodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActivityNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_ActivityColumn)
        End Function
        
        Public Sub Setuser_ActivityNull()
            Me(Me.tableisvReservation.user_ActivityColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfBirthNull() As Boolean
            ' DateOfBirth is tested like every other nullable column, with no date validation.
            Return Me.IsNull(Me.tableisvReservation.user_DateOfBirthColumn)
        End Function
        
        Public Sub Setuser_DateOfBirthNull()
            ' After this call, Isuser_DateOfBirthNull returns True until a new value is written
            ' into the column.
            Me(Me.tableisvReservation.user_DateOfBirthColumn) = System.Convert.DBNull
        End Sub
    End Class
    
End Class
