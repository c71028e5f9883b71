' Exposes the columns of an invoice row, isvInvoiceRow, as typed properties inside the PrintViewDS
' DataSet, so report code can read and write cells without casting. Every property goes through
' the DataRow indexer with a column object taken from the row's tableisvInvoice field, so that
' field must hold the columns of the table the row belongs to. Getters convert the stored Object
' with CType. Most of them wrap that read in Try and turn an InvalidCastException, which is what a
' DBNull cell produces, into a StrongTypingException that keeps the original as its inner
' exception; paymode_UniId and curr_UniId read without that wrapper. Setters write the value
' straight back through the indexer, so the DataTable's column rules and change events apply to
' every assignment.
Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The wrapped getters in this class share one shape: index the row by the column object,
        ''' cast the result, and translate a failed cast. For example, reading this property when
        ''' the cell holds DBNull.Value makes CType run the Visual Basic Boolean conversion. That
        ''' conversion throws InvalidCastException, and the Catch rethrows it as
        ''' StrongTypingException with e kept as InnerException.
        ''' </summary>
        Public Property inv_Generated() As Boolean
            Get
                ' Only InvalidCastException is caught here. Other exceptions from the indexer pass
                ' through unchanged, such as DeletedRowInaccessibleException when the row has been
                ' deleted.
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' Callers can check the cell first with the IsNull method inherited from
                    ' DataRow, passing the same column, and so never reach this exception path.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment goes through the DataRow indexer, so the column's read-only and
                ' type checks run there and the column-changing events fire. If an edit was opened
                ' with BeginEdit, the value goes into the proposed version until EndEdit.
                Me(Me.tableisvInvoice.inv_GeneratedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String getter: the Visual Basic String conversion rejects DBNull, so a missing file name
        ''' throws StrongTypingException rather than returning a value, while any stored string is
        ''' returned as it is.
        ''' </summary>
        Public Property inv_ReportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_ReportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_ReportFileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored False comes back as False. An unset DBNull cell does not default to False; it
        ''' throws StrongTypingException.
        ''' </summary>
        Public Property inv_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_PremiumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType from Object to Integer uses the Visual Basic Integer conversion, so a cell holding
        ''' a boxed 7 returns 7 and a DBNull cell throws.
        ''' </summary>
        Public Property inv_lang_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_lang_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer value is boxed before the indexer stores it. Assigning Nothing to
                ' this property stores 0, not DBNull, because Integer is a value type.
                Me(Me.tableisvInvoice.inv_lang_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId_Agent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_client_UniId_AgentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_client_UniId_AgentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_VATClosed and inv_VATDate are separate columns. Setting this flag does not set or
        ''' clear the date, and the reverse holds too.
        ''' </summary>
        Public Property inv_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_VATClosedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date maps to System.DateTime. A DBNull cell cannot become a Date, so it takes the
        ''' exception path instead of yielding a default date.
        ''' </summary>
        Public Property inv_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing here stores the Date default value, midnight on 1/1/0001, not
                ' DBNull, because Date is a value type.
                Me(Me.tableisvInvoice.inv_VATDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_ReservationNumber, Foglalasszam and res_Number each read their own column. Nothing
        ''' in this class copies one into another or keeps them in step.
        ''' </summary>
        Public Property inv_ReservationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_ReservationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_ReservationNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is stored independently of inv_Premium. Neither setter checks or changes the
        ''' other column.
        ''' </summary>
        Public Property inv_PremiumInvoiceReceived() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_PremiumInvoiceReceivedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_PremiumInvoiceReceivedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Byte() getter needs the stored object to already be a Byte array, because CType to an
        ''' array type performs no element conversion. A DBNull cell therefore fails the cast and is
        ''' reported as StrongTypingException.
        ''' </summary>
        Public Property inv_Report() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_ReportColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Only assigning through this setter counts as a change to the row. Changing the
                ' elements of an array obtained from the getter does not go through the indexer,
                ' so it raises no column events and leaves RowState as it was.
                Me(Me.tableisvInvoice.inv_ReportColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_ts is handled exactly like inv_Report: a Byte array cell, with DBNull translated to
        ''' StrongTypingException.
        ''' </summary>
        Public Property inv_ts() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_tsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_tsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Szamlaszam, Partner and Foglalasszam take the String conversion path, while SzamlaKelte
        ''' and TeljesitesDatuma take the Date path. All five are wrapped the same way.
        ''' </summary>
        Public Property Szamlaszam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.SzamlaszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.SzamlaszamColumn) = value
            End Set
        End Property
        
        Public Property Partner() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.PartnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.PartnerColumn) = value
            End Set
        End Property
        
        Public Property SzamlaKelte() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.SzamlaKelteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date assignment stores the full DateTime, including any time of day. This
                ' setter does no truncation or time-zone conversion.
                Me(Me.tableisvInvoice.SzamlaKelteColumn) = value
            End Set
        End Property
        
        Public Property TeljesitesDatuma() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.TeljesitesDatumaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.TeljesitesDatumaColumn) = value
            End Set
        End Property
        
        Public Property Foglalasszam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.FoglalasszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.FoglalasszamColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter has no Try block, unlike the wrapped ones. A DBNull cell therefore surfaces
        ''' as the raw InvalidCastException from the Integer conversion, and a handler that catches
        ''' only StrongTypingException around row reads will not intercept it.
        ''' </summary>
        Public Property paymode_UniId() As Integer
            Get
                ' Trace: for a cell holding a boxed 12 this returns 12. For DBNull.Value the
                ' Integer conversion throws InvalidCastException directly to the caller.
                Return CType(Me(Me.tableisvInvoice.paymode_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoice.paymode_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Among the paymode_ properties, only paymode_UniId reads unwrapped. This one and the four
        ''' name properties all translate DBNull into StrongTypingException.
        ''' </summary>
        Public Property paymode_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.paymode_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.paymode_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four paymode_Name properties each read a separate String column. None of them falls
        ''' back to another when its own cell is DBNull, so choosing among them is left to the
        ''' caller.
        ''' </summary>
        Public Property paymode_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.paymode_NameHunColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.paymode_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.paymode_NameEngColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameGer() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.paymode_NameGerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.paymode_NameGerColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameFr() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.paymode_NameFrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.paymode_NameFrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unwrapped read as paymode_UniId: DBNull here raises InvalidCastException, not
        ''' StrongTypingException.
        ''' </summary>
        Public Property curr_UniId() As Integer
            Get
                ' A stored value such as 3 is returned as 3. Any non-Integer object the Visual
                ' Basic conversion cannot handle also escapes as InvalidCastException.
                Return CType(Me(Me.tableisvInvoice.curr_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoice.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.curr_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' curr_Name, curr_LongName and curr_Cent are all String columns with the wrapped read.
        ''' curr_Cent is declared String here, not a numeric type.
        ''' </summary>
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property curr_Cent() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.curr_CentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_UniId and res_TechId are wrapped, unlike the two unwrapped UniId properties above,
        ''' so DBNull in either of them produces StrongTypingException.
        ''' </summary>
        Public Property res_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_client_TechId_TourOperator, res_client_TechId_Sales and res_client_TechId are three
        ''' distinct columns read independently. Setting one leaves the other two unchanged.
        ''' </summary>
        Public Property res_client_TechId_TourOperator() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_client_TechId_TourOperatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_client_TechId_TourOperatorColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId_Sales() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_client_TechId_SalesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_client_TechId_SalesColumn) = value
            End Set
        End Property
        
        Public Property res_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_office_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_curr_UniId and curr_UniId are separate columns. Reading one never consults the
        ''' other, and only this one translates DBNull into StrongTypingException.
        ''' </summary>
        Public Property res_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_client_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The res_ UniId properties from here through res_media_UniId share the wrapped Integer
        ''' read. A stored 5 comes back as 5, and DBNull throws StrongTypingException.
        ''' </summary>
        Public Property res_resstat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_resstat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_resstat_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_restype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_restype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_restype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_program_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_program_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_program_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_catalog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_transtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_media_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_Number, res_NumberSales and res_PositionNumber are plain String columns. Their
        ''' values are returned exactly as stored, with no trimming or formatting applied here.
        ''' </summary>
        Public Property res_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_NumberColumn) = value
            End Set
        End Property
        
        Public Property res_NumberSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_NumberSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_NumberSalesColumn) = value
            End Set
        End Property
        
        Public Property res_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_PositionNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_DateFrom and res_DateTo are independent Date columns. Neither getter nor setter
        ''' compares them, so a DateTo earlier than DateFrom is stored as given.
        ''' </summary>
        Public Property res_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_DateFromColumn) = value
            End Set
        End Property
        
        Public Property res_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_DateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The booking, conditional and deadline dates are three more independent Date columns. No
        ''' ordering between them is checked in this class.
        ''' </summary>
        Public Property res_BookingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_BookingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_BookingDateColumn) = value
            End Set
        End Property
        
        Public Property res_ConditionalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ConditionalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ConditionalDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every Date property here, this one returns the stored DateTime unchanged and throws
        ''' StrongTypingException when the cell is DBNull.
        ''' </summary>
        Public Property res_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores the Date default value, not DBNull. Use the DataRow
                ' indexer with DBNull.Value directly to clear this cell.
                Me(Me.tableisvInvoice.res_DeadlineDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
