Partial Public Class PrintViewDS
    Inherits DataSet

    Partial Public Class isvPassengerEmailsRow
        Inherits DataRow

        ''' <summary>
        ''' Reseller flag as a typed Boolean. It has no Nothing state, so a DBNull cell cannot be
        ''' returned: reading one throws instead of giving False.
        ''' </summary>
        Public Property res_ResellerAgent() As Boolean
            Get
                ' The indexer reads the row's default version, which is the proposed value while
                ' BeginEdit is open and the current value otherwise. For example, a cell holding
                ' True returns True, and a DBNull cell ends in StrongTypingException. On a Deleted
                ' row the indexer throws DeletedRowInaccessibleException instead. This catch
                ' handles only InvalidCastException, so that exception reaches the caller
                ' unchanged.
                Try
                    ' CType from Object to Boolean fails with InvalidCastException when the cell
                    ' holds DBNull. The catch turns that into the typed-dataset exception, so null
                    ' reads surface as one error type.
                    Return CType(Me(Me.tableisvPassengerEmails.res_ResellerAgentColumn), Boolean)
                Catch e As InvalidCastException
                    ' The cast failure is kept as the inner exception, so the underlying cause
                    ' stays visible when this is logged.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Assigning Nothing to this property stores False, not DBNull, because a VB
                ' Boolean parameter cannot be null. The write goes through the row indexer, so
                ' column validation and ColumnChanging/ColumnChanged events run, and an Unchanged
                ' row becomes Modified.
                Me(Me.tableisvPassengerEmails.res_ResellerAgentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This second reseller flag is independent of res_ResellerAgent. Each reads and writes its
        ''' own column, and nothing here stops both from being True at once.
        ''' </summary>
        Public Property res_ResellerConsignee() As Boolean
            Get
                ' Each call reads the cell again through the indexer and nothing is cached. A
                ' write, CancelEdit or RejectChanges made between two reads shows on the next one.
                ' A Deleted row throws DeletedRowInaccessibleException here as well, outside the
                ' catch.
                Try
                    ' Same rule as the agent flag: a DBNull cell surfaces as
                    ' StrongTypingException, never as False.
                    Return CType(Me(Me.tableisvPassengerEmails.res_ResellerConsigneeColumn), Boolean)
                Catch e As InvalidCastException
                    ' The message text is the same as in the agent getter, so only the stack trace
                    ' shows which of the two flags held DBNull.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Same write rules as the agent flag. Nothing becomes False, and row state and
                ' column events change as for any indexer write.
                Me(Me.tableisvPassengerEmails.res_ResellerConsigneeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Is...Null checks below return true only for DBNull. An empty string, zero or False
        ''' is a value and returns false, so report code that treats blank text as empty must test
        ''' for that separately.
        ''' </summary>
        Public Function IsTorzsszamNull() As Boolean
            ' DataRow.IsNull gets the column object, not a name, so no lookup by name runs. The
            ' column must belong to this row's table, or IsNull throws ArgumentException. On a
            ' fresh NewRow whose column has no DefaultValue set, the cell starts as DBNull and
            ' this returns True.
            Return Me.IsNull(Me.tableisvPassengerEmails.TorzsszamColumn)
        End Function

        ''' <summary>
        ''' The Set...Null methods write DBNull.Value through the indexer. If the column disallows
        ''' nulls this throws NoNullAllowedException. Inside BeginEdit the change stays pending
        ''' until EndEdit or CancelEdit.
        ''' </summary>
        Public Sub SetTorzsszamNull()
            ' System.Convert.DBNull is the same object as DBNull.Value. For example, on an
            ' Unchanged row this call makes the row Modified and makes IsTorzsszamNull return
            ' True. RejectChanges brings back the earlier value, while AcceptChanges keeps DBNull
            ' as the new original.
            Me(Me.tableisvPassengerEmails.TorzsszamColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_TechIdNull() As Boolean
            ' The check reads the default version, so after Setpass_TechIdNull inside an open
            ' BeginEdit it already returns True. After CancelEdit it reports whatever the cell
            ' held before.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_TechIdColumn)
        End Function

        Public Sub Setpass_TechIdNull()
            ' On a Detached row this write succeeds and the row stays Detached. On a Deleted row
            ' the indexer throws DeletedRowInaccessibleException.
            Me(Me.tableisvPassengerEmails.pass_TechIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null here is distinct from False, so check it before treating the flag as a Boolean.
        ''' </summary>
        Public Function Ispass_SysActiveNull() As Boolean
            ' Only DBNull gives True here. A stored False gives false, and that is how a caller
            ' tells an unset flag from one set to False.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_SysActiveColumn)
        End Function

        Public Sub Setpass_SysActiveNull()
            ' After this call the cell holds DBNull, not False. Any code that casts the cell
            ' straight to Boolean will then get InvalidCastException, as the reseller getters
            ' above do.
            Me(Me.tableisvPassengerEmails.pass_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_Office_TechIdNull() As Boolean
            ' The check only reads, so RowState stays as it was and no column or row event is
            ' raised.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_Office_TechIdColumn)
        End Function

        Public Sub Setpass_Office_TechIdNull()
            ' Clearing this cell leaves pass_User_TechId and pass_TechId as they are. Each
            ' Set...Null here writes exactly one column.
            Me(Me.tableisvPassengerEmails.pass_Office_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_User_TechIdNull() As Boolean
            ' pass_User_TechId and pass_Office_TechId are checked separately, so one can be null
            ' while the other holds a value.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_User_TechIdColumn)
        End Function

        Public Sub Setpass_User_TechIdNull()
            ' If the column is ReadOnly and the row belongs to a table, this write throws
            ' ReadOnlyException and the cell keeps its value.
            Me(Me.tableisvPassengerEmails.pass_User_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_CodeNull() As Boolean
            ' A pass_Code holding blank text counts as a value and returns false. Only a DBNull
            ' cell returns True.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_CodeColumn)
        End Function

        Public Sub Setpass_CodeNull()
            ' A ColumnChanging handler receives DBNull as ProposedValue and may replace it. In
            ' that case the cell ends up holding the handler's value, not null.
            Me(Me.tableisvPassengerEmails.pass_CodeColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' First name, last name, pass_Name and pass_CompressedName are separate columns. Clearing
        ''' one leaves the others unchanged.
        ''' </summary>
        Public Function Ispass_FirstNameNull() As Boolean
            ' Only pass_FirstNameColumn is tested. The result says nothing about the other name
            ' columns of the row.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_FirstNameColumn)
        End Function

        Public Sub Setpass_FirstNameNull()
            ' Only this cell changes, so pass_Name and pass_CompressedName keep their stored text.
            ' The row can then hold a full name while its first-name cell is null.
            Me(Me.tableisvPassengerEmails.pass_FirstNameColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_LastNameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_LastNameColumn)
        End Function

        Public Sub Setpass_LastNameNull()
            ' The row can be left with a first name and a null last name. Nothing here requires
            ' both to be set or both to be null.
            Me(Me.tableisvPassengerEmails.pass_LastNameColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_MotherNameNull() As Boolean
            ' The pattern is the same as the other checks: one IsNull call on one column object,
            ' and no other cell is read.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_MotherNameColumn)
        End Function

        Public Sub Setpass_MotherNameNull()
            ' Calling this on a cell that is already DBNull still performs the write. The column
            ' events fire again, and an Unchanged row becomes Modified anyway.
            Me(Me.tableisvPassengerEmails.pass_MotherNameColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_NameColumn)
        End Function

        Public Sub Setpass_NameNull()
            ' The earlier value of pass_Name stays available through DataRowVersion.Original until
            ' AcceptChanges runs. After that, DBNull becomes the original.
            Me(Me.tableisvPassengerEmails.pass_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_CompressedNameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_CompressedNameColumn)
        End Function

        Public Sub Setpass_CompressedNameNull()
            ' This write does not recompute pass_CompressedName from the other name columns. It
            ' only stores DBNull in this one cell.
            Me(Me.tableisvPassengerEmails.pass_CompressedNameColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_CertNumberNull() As Boolean
            ' A True result means the certificate number cell is DBNull. It does not mean the row
            ' lacks the other certificate columns.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_CertNumberColumn)
        End Function

        Public Sub Setpass_CertNumberNull()
            Me(Me.tableisvPassengerEmails.pass_CertNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Date columns hold DBNull when no date is set. This check is the only way here to tell an
        ''' unset date from any real DateTime value, including DateTime.MinValue.
        ''' </summary>
        Public Function Ispass_CertFillOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_CertFillOutDateColumn)
        End Function

        Public Sub Setpass_CertFillOutDateNull()
            ' This clears only the fill-out date. pass_CertExpDate is untouched, so a row may keep
            ' an expiry while its fill-out date is null.
            Me(Me.tableisvPassengerEmails.pass_CertFillOutDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_CertExpDateNull() As Boolean
            ' pass_CertExpDate is tested on its own, so a null expiry may sit beside a set
            ' fill-out date.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_CertExpDateColumn)
        End Function

        Public Sub Setpass_CertExpDateNull()
            ' During an open BeginEdit this change stays with the proposed version. CancelEdit
            ' restores the previous expiry.
            Me(Me.tableisvPassengerEmails.pass_CertExpDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_CommentColumn)
        End Function

        Public Sub Setpass_CommentNull()
            ' Clearing pass_Comment leaves res_Comment as it is. Both must be cleared separately
            ' if a row should have no comment at all.
            Me(Me.tableisvPassengerEmails.pass_CommentColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_DateOfBirthNull() As Boolean
            ' A pass_DateOfBirth that is DBNull returns True. Any stored DateTime, however
            ' unusual, returns false.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_DateOfBirthColumn)
        End Function

        Public Sub Setpass_DateOfBirthNull()
            ' The row becomes Modified, so DataTable.GetChanges(DataRowState.Modified) includes it
            ' until AcceptChanges or RejectChanges runs.
            Me(Me.tableisvPassengerEmails.pass_DateOfBirthColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_EtiquetteNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_EtiquetteColumn)
        End Function

        Public Sub Setpass_EtiquetteNull()
            ' Like every Set...Null here, this goes through the indexer, so it raises RowChanging
            ' and RowChanged for the row, besides the column events.
            Me(Me.tableisvPassengerEmails.pass_EtiquetteColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_DateNull() As Boolean
            ' pass_Date is checked independently of pass_FirstTripDate and pass_LastTripDate, and
            ' none of them is derived from another here.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_DateColumn)
        End Function

        Public Sub Setpass_DateNull()
            Me(Me.tableisvPassengerEmails.pass_DateColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_SexNull() As Boolean
            ' Only DBNull counts as null. An empty or placeholder value stored in pass_Sex returns
            ' false.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_SexColumn)
        End Function

        Public Sub Setpass_SexNull()
            Me(Me.tableisvPassengerEmails.pass_SexColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_Mister_UniIdNull() As Boolean
            ' A null pass_Mister_UniId is reported independently of pass_Sex. The two cells are
            ' not kept in step here.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_Mister_UniIdColumn)
        End Function

        Public Sub Setpass_Mister_UniIdNull()
            Me(Me.tableisvPassengerEmails.pass_Mister_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_MembershipCardNull() As Boolean
            ' The check reads only pass_MembershipCardColumn and never changes row state.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_MembershipCardColumn)
        End Function

        Public Sub Setpass_MembershipCardNull()
            Me(Me.tableisvPassengerEmails.pass_MembershipCardColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' pass_Media_UniId, media_UniId and res_media_UniId are three separate columns. Nulling
        ''' one does not null the others, so code reading the medium must choose which one it uses.
        ''' </summary>
        Public Function Ispass_Media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_Media_UniIdColumn)
        End Function

        Public Sub Setpass_Media_UniIdNull()
            ' After this, pass_Media_UniId is DBNull while media_UniId and res_media_UniId keep
            ' their values.
            Me(Me.tableisvPassengerEmails.pass_Media_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' pass_Child and res_Child are different columns of the same row. Clearing the passenger
        ''' value leaves the reservation count in place.
        ''' </summary>
        Public Function Ispass_ChildNull() As Boolean
            ' pass_Child is tested alone. res_Child must be checked through Isres_ChildNull.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_ChildColumn)
        End Function

        Public Sub Setpass_ChildNull()
            ' On a Detached row this changes only the stored cell. On an attached Unchanged row it
            ' also makes the row Modified.
            Me(Me.tableisvPassengerEmails.pass_ChildColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_BannedNull() As Boolean
            ' A null ban flag is neither True nor False, so a report filtering on pass_Banned must
            ' decide how to treat True from this check.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_BannedColumn)
        End Function

        Public Sub Setpass_BannedNull()
            ' Writing DBNull here leaves the flag unset rather than cleared to False.
            Me(Me.tableisvPassengerEmails.pass_BannedColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_FirstTripDateNull() As Boolean
            ' pass_FirstTripDate and pass_LastTripDate are checked separately. A row may have one
            ' set and the other null.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_FirstTripDateColumn)
        End Function

        Public Sub Setpass_FirstTripDateNull()
            Me(Me.tableisvPassengerEmails.pass_FirstTripDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_LastTripDateNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_LastTripDateColumn)
        End Function

        Public Sub Setpass_LastTripDateNull()
            ' Only the last trip date is cleared. The first trip date and pass_TripCount keep
            ' their values.
            Me(Me.tableisvPassengerEmails.pass_LastTripDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null trip count means no value, not zero. A report that sums counts should check this
        ''' first rather than read the cell as 0.
        ''' </summary>
        Public Function Ispass_TripCountNull() As Boolean
            ' The check reads the default version, so during an open BeginEdit it reflects a
            ' pending Setpass_TripCountNull.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_TripCountColumn)
        End Function

        Public Sub Setpass_TripCountNull()
            ' After AcceptChanges the null becomes the original value, and RejectChanges can no
            ' longer bring back the former count.
            Me(Me.tableisvPassengerEmails.pass_TripCountColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_Client_TechIdNull() As Boolean
            ' pass_Client_TechId is independent of res_client_TechId. Nulling one here does not
            ' null the other.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_Client_TechIdColumn)
        End Function

        Public Sub Setpass_Client_TechIdNull()
            Me(Me.tableisvPassengerEmails.pass_Client_TechIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' pass_Price and res_Price are separate columns, as are pass_Comment and res_Comment.
        ''' Clearing one of a pair never touches the other.
        ''' </summary>
        Public Function Ispass_PriceNull() As Boolean
            ' Only pass_PriceColumn is tested. A null here says nothing about res_Price.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_PriceColumn)
        End Function

        Public Sub Setpass_PriceNull()
            ' A ColumnChanging handler can still substitute another value for DBNull before it is
            ' stored.
            Me(Me.tableisvPassengerEmails.pass_PriceColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispass_prefix_UniIdNull() As Boolean
            ' The check is a plain IsNull on pass_prefix_UniIdColumn and does not touch
            ' avail_Prefix.
            Return Me.IsNull(Me.tableisvPassengerEmails.pass_prefix_UniIdColumn)
        End Function

        Public Sub Setpass_prefix_UniIdNull()
            Me(Me.tableisvPassengerEmails.pass_prefix_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function IsUtasnevNull() As Boolean
            ' A blank Utasnev is a value and returns false. Only DBNull returns True.
            Return Me.IsNull(Me.tableisvPassengerEmails.UtasnevColumn)
        End Function

        Public Sub SetUtasnevNull()
            ' Only the Utasnev cell is cleared. The pass_ name columns keep their contents.
            Me(Me.tableisvPassengerEmails.UtasnevColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_AvailTypeNull() As Boolean
            ' avail_AvailType is read alone. A True result does not mean the other avail_ cells
            ' are null.
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_AvailTypeColumn)
        End Function

        Public Sub Setavail_AvailTypeNull()
            Me(Me.tableisvPassengerEmails.avail_AvailTypeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_ForeignTableNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_ForeignTableColumn)
        End Function

        Public Sub Setavail_ForeignTableNull()
            ' Clearing avail_ForeignTable leaves avail_ForeignId as it is, so the row may end up
            ' with one of the pair null.
            Me(Me.tableisvPassengerEmails.avail_ForeignTableColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_ForeignIdNull() As Boolean
            ' avail_ForeignId can be null while avail_ForeignTable holds a value, and the reverse
            ' can happen too. Check both before using them together.
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_ForeignIdColumn)
        End Function

        Public Sub Setavail_ForeignIdNull()
            Me(Me.tableisvPassengerEmails.avail_ForeignIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_PostCodeNull() As Boolean
            ' The check works the same for every avail_ address cell: one column, one IsNull call.
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_PostCodeColumn)
        End Function

        Public Sub Setavail_PostCodeNull()
            ' A cleared post code leaves avail_City and avail_Address unchanged.
            Me(Me.tableisvPassengerEmails.avail_PostCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_CityColumn)
        End Function

        Public Sub Setavail_CityNull()
            ' If the column is ReadOnly and the row is attached, this throws ReadOnlyException and
            ' the city keeps its value.
            Me(Me.tableisvPassengerEmails.avail_CityColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_AddressColumn)
        End Function

        Public Sub Setavail_AddressNull()
            Me(Me.tableisvPassengerEmails.avail_AddressColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' avail_Country_BackUp and avail_Country are separate columns. Clearing one neither clears
        ''' nor fills the other.
        ''' </summary>
        Public Function Isavail_Country_BackUpNull() As Boolean
            ' A null backup column does not mean avail_Country is null, because each is tested on
            ' its own.
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_Country_BackUpColumn)
        End Function

        Public Sub Setavail_Country_BackUpNull()
            Me(Me.tableisvPassengerEmails.avail_Country_BackUpColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_CountryNull() As Boolean
            ' The two country columns are not kept in step, so check avail_Country itself rather
            ' than its backup.
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_CountryColumn)
        End Function

        Public Sub Setavail_CountryNull()
            Me(Me.tableisvPassengerEmails.avail_CountryColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_PrefixNull() As Boolean
            ' avail_Prefix and avail_Number are separate cells, so a row can hold a number with a
            ' null prefix.
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_PrefixColumn)
        End Function

        Public Sub Setavail_PrefixNull()
            Me(Me.tableisvPassengerEmails.avail_PrefixColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_NumberColumn)
        End Function

        Public Sub Setavail_NumberNull()
            ' Clearing the number leaves avail_Prefix as it is. A caller rebuilding a full number
            ' must check both cells.
            Me(Me.tableisvPassengerEmails.avail_NumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_InternetNull() As Boolean
            ' Blank text in avail_Internet counts as a value. Only DBNull returns True.
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_InternetColumn)
        End Function

        Public Sub Setavail_InternetNull()
            Me(Me.tableisvPassengerEmails.avail_InternetColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_ContactNull() As Boolean
            ' avail_Contact is tested alone, apart from the contact flags that follow.
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_ContactColumn)
        End Function

        Public Sub Setavail_ContactNull()
            Me(Me.tableisvPassengerEmails.avail_ContactColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Contact flags such as avail_Spam are nullable cells, so null here is neither True nor
        ''' False.
        ''' </summary>
        Public Function Isavail_SpamNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_SpamColumn)
        End Function

        Public Sub Setavail_SpamNull()
            ' Writing DBNull leaves the flag unset rather than False, and a direct Boolean cast of
            ' the cell then fails.
            Me(Me.tableisvPassengerEmails.avail_SpamColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_HomeNull() As Boolean
            ' Each contact flag (Home, Work, Invoice, Post, Mobile, Fax) has its own check. No
            ' combined test exists here.
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_HomeColumn)
        End Function

        Public Sub Setavail_HomeNull()
            Me(Me.tableisvPassengerEmails.avail_HomeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_WorkNull() As Boolean
            ' A null avail_Work is independent of avail_Home. One can be null while the other is
            ' True or False.
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_WorkColumn)
        End Function

        Public Sub Setavail_WorkNull()
            Me(Me.tableisvPassengerEmails.avail_WorkColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_InvoiceNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_InvoiceColumn)
        End Function

        Public Sub Setavail_InvoiceNull()
            ' Only avail_Invoice changes. The other contact flags keep their stored values.
            Me(Me.tableisvPassengerEmails.avail_InvoiceColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_PostNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_PostColumn)
        End Function

        Public Sub Setavail_PostNull()
            ' Writing DBNull again to a cell that is already null still raises the column events.
            Me(Me.tableisvPassengerEmails.avail_PostColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_MobileNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_MobileColumn)
        End Function

        Public Sub Setavail_MobileNull()
            ' During an open BeginEdit this stays pending, and Isavail_MobileNull already sees it
            ' as null.
            Me(Me.tableisvPassengerEmails.avail_MobileColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_FaxColumn)
        End Function

        Public Sub Setavail_FaxNull()
            Me(Me.tableisvPassengerEmails.avail_FaxColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_WebPageNull() As Boolean
            ' avail_WebPage and avail_Mail are separate cells, so each needs its own check.
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_WebPageColumn)
        End Function

        Public Sub Setavail_WebPageNull()
            Me(Me.tableisvPassengerEmails.avail_WebPageColumn) = System.Convert.DBNull
        End Sub

        Public Function Isavail_MailNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.avail_MailColumn)
        End Function

        Public Sub Setavail_MailNull()
            ' Clearing avail_Mail raises ColumnChanging and ColumnChanged for that column. A
            ' handler there can observe or replace the null.
            Me(Me.tableisvPassengerEmails.avail_MailColumn) = System.Convert.DBNull
        End Sub

        Public Function Ismedia_UniIdNull() As Boolean
            ' media_UniId is tested alone. pass_Media_UniId and res_media_UniId need their own
            ' checks.
            Return Me.IsNull(Me.tableisvPassengerEmails.media_UniIdColumn)
        End Function

        Public Sub Setmedia_UniIdNull()
            Me(Me.tableisvPassengerEmails.media_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Ismedia_SysActiveNull() As Boolean
            ' A null media_SysActive is neither True nor False. Test it before any Boolean use.
            Return Me.IsNull(Me.tableisvPassengerEmails.media_SysActiveColumn)
        End Function

        Public Sub Setmedia_SysActiveNull()
            Me(Me.tableisvPassengerEmails.media_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Ismedia_NameNull() As Boolean
            ' Blank text in media_Name returns false. Only DBNull counts.
            Return Me.IsNull(Me.tableisvPassengerEmails.media_NameColumn)
        End Function

        Public Sub Setmedia_NameNull()
            Me(Me.tableisvPassengerEmails.media_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_UniIdNull() As Boolean
            ' res_UniId is checked on its own, and the result does not depend on res_TechId.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_UniIdColumn)
        End Function

        Public Sub Setres_UniIdNull()
            ' The former res_UniId remains readable through DataRowVersion.Original until
            ' AcceptChanges runs.
            Me(Me.tableisvPassengerEmails.res_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_TechIdColumn)
        End Function

        Public Sub Setres_TechIdNull()
            Me(Me.tableisvPassengerEmails.res_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_SysActiveNull() As Boolean
            ' A null res_SysActive is kept apart from False, so check it before casting the cell.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_SysActiveColumn)
        End Function

        Public Sub Setres_SysActiveNull()
            Me(Me.tableisvPassengerEmails.res_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            ' The tour-operator and sales client columns are separate. Each can be null while the
            ' other is set.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_client_TechId_TourOperatorColumn)
        End Function

        Public Sub Setres_client_TechId_TourOperatorNull()
            ' Only the tour-operator cell is cleared. res_client_TechId_Sales and
            ' res_client_TechId keep their values.
            Me(Me.tableisvPassengerEmails.res_client_TechId_TourOperatorColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_client_TechId_SalesColumn)
        End Function

        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableisvPassengerEmails.res_client_TechId_SalesColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_user_TechIdNull() As Boolean
            ' res_user_TechId and res_office_TechId are independent, and either may be null alone.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_user_TechIdColumn)
        End Function

        Public Sub Setres_user_TechIdNull()
            Me(Me.tableisvPassengerEmails.res_user_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_office_TechIdColumn)
        End Function

        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvPassengerEmails.res_office_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_curr_UniIdNull() As Boolean
            ' A True result means the currency cell is DBNull. Any amounts on the row keep their
            ' own null state.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_curr_UniIdColumn)
        End Function

        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableisvPassengerEmails.res_curr_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_client_TechIdNull() As Boolean
            ' res_client_TechId is a third client cell, checked apart from the tour-operator and
            ' sales ones.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_client_TechIdColumn)
        End Function

        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvPassengerEmails.res_client_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_resstat_UniIdNull() As Boolean
            ' res_resstat_UniId and res_restype_UniId are tested separately, and neither check
            ' reads the other.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_resstat_UniIdColumn)
        End Function

        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableisvPassengerEmails.res_resstat_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_restype_UniIdColumn)
        End Function

        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableisvPassengerEmails.res_restype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_program_UniIdNull() As Boolean
            ' res_program_UniId and res_catalog_UniId may each be null independently.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_program_UniIdColumn)
        End Function

        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvPassengerEmails.res_program_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_catalog_UniIdColumn)
        End Function

        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvPassengerEmails.res_catalog_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_transtype_UniIdNull() As Boolean
            ' The check reads only res_transtype_UniIdColumn and leaves RowState unchanged.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_transtype_UniIdColumn)
        End Function

        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableisvPassengerEmails.res_transtype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_media_UniIdNull() As Boolean
            ' res_media_UniId is the reservation's own column and is tested apart from media_UniId
            ' and pass_Media_UniId.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_media_UniIdColumn)
        End Function

        Public Sub Setres_media_UniIdNull()
            ' On a Deleted row this write throws DeletedRowInaccessibleException and nothing is
            ' stored.
            Me(Me.tableisvPassengerEmails.res_media_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' res_Number, res_NumberSales and res_PositionNumber are independent columns. Any of them
        ''' may be null while the others hold values.
        ''' </summary>
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_NumberColumn)
        End Function

        Public Sub Setres_NumberNull()
            ' Clearing res_Number leaves res_NumberSales and res_PositionNumber as they are.
            Me(Me.tableisvPassengerEmails.res_NumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_NumberSalesColumn)
        End Function

        Public Sub Setres_NumberSalesNull()
            Me(Me.tableisvPassengerEmails.res_NumberSalesColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_PositionNumberNull() As Boolean
            ' During an open BeginEdit this reflects a pending Setres_PositionNumberNull before
            ' EndEdit.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_PositionNumberColumn)
        End Function

        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvPassengerEmails.res_PositionNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' res_DateFrom and res_DateTo can each be null on their own. Check both before computing a
        ''' duration, because a range may have only one end set.
        ''' </summary>
        Public Function Isres_DateFromNull() As Boolean
            ' For example, with res_DateFrom set and res_DateTo DBNull, this returns false and
            ' Isres_DateToNull returns True. The range is then open at one end.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_DateFromColumn)
        End Function

        Public Sub Setres_DateFromNull()
            ' Only the start date is cleared. res_DateTo keeps its value.
            Me(Me.tableisvPassengerEmails.res_DateFromColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_DateToColumn)
        End Function

        Public Sub Setres_DateToNull()
            ' After this, a caller computing res_DateTo minus res_DateFrom must handle a missing
            ' end date.
            Me(Me.tableisvPassengerEmails.res_DateToColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_BookingDateNull() As Boolean
            ' res_BookingDate is tested apart from the other reservation dates, and none is
            ' derived from another here.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_BookingDateColumn)
        End Function

        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvPassengerEmails.res_BookingDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_ConditionalDateColumn)
        End Function

        Public Sub Setres_ConditionalDateNull()
            ' Clearing the conditional date does not touch res_DeadlineDate.
            Me(Me.tableisvPassengerEmails.res_ConditionalDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_DeadlineDateColumn)
        End Function

        Public Sub Setres_DeadlineDateNull()
            ' If the column is ReadOnly and the row is attached, this throws ReadOnlyException.
            Me(Me.tableisvPassengerEmails.res_DeadlineDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Adult, child and infant counts can each be null independently. A null count must not be
        ''' read as zero when totalling a party; for example, 2 adults with a null child count is
        ''' not a known total of 2.
        ''' </summary>
        Public Function Isres_AdultNull() As Boolean
            ' For example, res_Adult 2, res_Child DBNull and res_Infant 0 give False, True and
            ' False from the three checks.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_AdultColumn)
        End Function

        Public Sub Setres_AdultNull()
            ' Only the adult count is cleared. The child and infant counts stay as they are.
            Me(Me.tableisvPassengerEmails.res_AdultColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_ChildColumn)
        End Function

        Public Sub Setres_ChildNull()
            ' res_Child is cleared on its own and pass_Child is left untouched.
            Me(Me.tableisvPassengerEmails.res_ChildColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_InfantNull() As Boolean
            ' The check reads only res_InfantColumn. It does not total or compare the counts.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_InfantColumn)
        End Function

        Public Sub Setres_InfantNull()
            Me(Me.tableisvPassengerEmails.res_InfantColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_CommentNull() As Boolean
            ' res_Comment is tested apart from pass_Comment.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_CommentColumn)
        End Function

        Public Sub Setres_CommentNull()
            ' Blank text would be a value. This writes DBNull so that Isres_CommentNull returns
            ' True.
            Me(Me.tableisvPassengerEmails.res_CommentColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Price, margin, brokerage and discount are each nullable. A null discount is not a zero
        ''' discount, so check each before any arithmetic.
        ''' </summary>
        Public Function Isres_PriceNull() As Boolean
            ' res_Price is checked separately from pass_Price and from the margin, brokerage and
            ' discount cells.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_PriceColumn)
        End Function

        Public Sub Setres_PriceNull()
            ' On an Unchanged row this makes the row Modified. RejectChanges restores the former
            ' price.
            Me(Me.tableisvPassengerEmails.res_PriceColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_MarginColumn)
        End Function

        Public Sub Setres_MarginNull()
            ' Clearing the margin leaves res_Price, res_Brokerage and res_Discount unchanged.
            Me(Me.tableisvPassengerEmails.res_MarginColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerEmails.res_BrokerageColumn)
        End Function

        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvPassengerEmails.res_BrokerageColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_DiscountNull() As Boolean
            ' For example, a stored discount of 0 returns false, while DBNull returns True.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_DiscountColumn)
        End Function

        Public Sub Setres_DiscountNull()
            ' During an open BeginEdit the null stays pending. CancelEdit restores the former
            ' discount.
            Me(Me.tableisvPassengerEmails.res_DiscountColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This tests the contract-printed cell for DBNull without reading its value, so no cast or
        ''' conversion runs.
        ''' </summary>
        Public Function Isres_ContractPrintedNull() As Boolean
            ' On a Deleted row this check throws DeletedRowInaccessibleException, like the other
            ' reads in this class.
            Return Me.IsNull(Me.tableisvPassengerEmails.res_ContractPrintedColumn)
        End Function
    End Class

End Class
