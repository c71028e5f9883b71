Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvPassengerListWithAvailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Both accessors index the row by the DataColumn object held by the row's table. This
        ''' skips a lookup by name and ties each access to that exact column. Passing the indexer a
        ''' column object that belongs to a different table makes it throw.
        ''' </summary>
        Public Property HomeAddress() As String
            Get
                ' Casting DBNull to String raises InvalidCastException, which is rethrown below as
                ' StrongTypingException. Callers that may meet a missing home address should test
                ' IsHomeAddressNull first rather than catch the exception.
                Try 
                    ' When the column holds a string, the conversion returns it unchanged. Only a
                    ' value that the runtime conversion cannot turn into a String, such as DBNull,
                    ' reaches the Catch.
                    Return CType(Me(Me.tableisvPassengerListWithAvail.HomeAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is kept as the inner exception, so it stays visible to
                    ' whatever logs this error.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' A missing address is recorded with SetHomeAddressNull, which the getter then
                ' reports by throwing.
                Me(Me.tableisvPassengerListWithAvail.HomeAddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same DBNull rule as HomeAddress. Test IsHomePhoneNull before reading.
        ''' </summary>
        Public Property HomePhone() As String
            Get
                ' Only InvalidCastException is converted here. Any other exception from the row
                ' indexer passes through unchanged, such as DeletedRowInaccessibleException from
                ' reading a deleted row.
                Try 
                    ' When IsHomePhoneNull has returned False, this returns the stored string. The
                    ' two calls together form the usual test-then-read sequence.
                    Return CType(Me(Me.tableisvPassengerListWithAvail.HomePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Every cast failure gets this same fixed message, whatever value was stored.
                    ' The inner exception carries the original conversion error, which names the
                    ' source type.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside a BeginEdit block the write goes to the proposed version, and constraint
                ' checks wait for EndEdit. Outside one, it lands at once, and an Unchanged row
                ' becomes Modified.
                Me(Me.tableisvPassengerListWithAvail.HomePhoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same DBNull rule as HomeAddress. Test IsMobilePhoneNull before reading.
        ''' </summary>
        Public Property MobilePhone() As String
            Get
                Try 
                    ' The indexer returns the default row version. That is the proposed value
                    ' while an edit is open, and the current value otherwise.
                    Return CType(Me(Me.tableisvPassengerListWithAvail.MobilePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row that was Unchanged, the replaced value stays as the original version
                ' until AcceptChanges. Until then, RejectChanges can bring it back.
                Me(Me.tableisvPassengerListWithAvail.MobilePhoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer cannot hold a missing value, so this property cannot report one. Reading a
        ''' DBNull throws, and writing can only store a number. Use Isres_resstat_UniIdNull and
        ''' Setres_resstat_UniIdNull for the missing case.
        ''' </summary>
        Public Property res_resstat_UniId() As Integer
            Get
                ' The declared type is Integer, so a read that succeeds always yields a number. No
                ' sentinel such as 0 or -1 stands for a missing value.
                Try 
                    ' Unboxing DBNull to Integer raises InvalidCastException. It is caught below
                    ' and rethrown as StrongTypingException.
                    Return CType(Me(Me.tableisvPassengerListWithAvail.res_resstat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' For example, after the property is set to 4, a read returns 4 and
                    ' Isres_resstat_UniIdNull returns False. After Setres_resstat_UniIdNull, the
                    ' next read ends here instead.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer converts the value to the column's type and
                ' checks the column's constraints, so a value the column rejects throws here. On
                ' an unchanged row the write also sets RowState to Modified and raises the table's
                ' column and row change events.
                Me(Me.tableisvPassengerListWithAvail.res_resstat_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair works on its column through DataRow.IsNull and
        ''' DBNull, whatever the column's type. These pairs test for or store a missing value
        ''' without going through the getters, which throw on DBNull.
        ''' </summary>
        Public Function Isprog_NameNull() As Boolean
            ' IsNull reads the default row version. After Setprog_NameNull it therefore returns
            ' True at once, before any AcceptChanges, and inside an open edit it reports the
            ' proposed value.
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.prog_NameColumn)
        End Function
        
        Public Sub Setprog_NameNull()
            ' Convert.DBNull is DBNull.Value. Storing it throws NoNullAllowedException if the
            ' column has AllowDBNull set to False. Like any other write, it marks an unchanged row
            ' as Modified.
            Me(Me.tableisvPassengerListWithAvail.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored zero is a real value, not DBNull. For 0 this returns False, and it returns True
        ''' only once DBNull is stored.
        ''' </summary>
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.res_program_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Like any other write, each Set...Null raises the table's ColumnChanging and
        ''' ColumnChanged events. If a ColumnChanging handler throws, the exception propagates and
        ''' DBNull is not stored.
        ''' </summary>
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a row made by NewRow and not yet given a value, this returns True while the column's
        ''' DefaultValue is DBNull. DBNull is the DataColumn default.
        ''' </summary>
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.res_catalog_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' A second call stores DBNull again rather than toggling anything, and
        ''' Isres_catalog_UniIdNull stays True.
        ''' </summary>
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respass_NameColumn)
        End Function
        
        ''' <summary>
        ''' If this column belongs to the table's primary key, storing DBNull throws, because key
        ''' columns do not allow nulls.
        ''' </summary>
        Public Sub Setrespass_NameNull()
            Me(Me.tableisvPassengerListWithAvail.respass_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This reports only DBNull as missing. A real date such as DateTime.MinValue stored in the
        ''' column counts as present, so this returns False for it.
        ''' </summary>
        Public Function Isrespass_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respass_DateOfBirthColumn)
        End Function
        
        ''' <summary>
        ''' On a column marked ReadOnly, the write throws ReadOnlyException instead of storing
        ''' DBNull.
        ''' </summary>
        Public Sub Setrespass_DateOfBirthNull()
            Me(Me.tableisvPassengerListWithAvail.respass_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_MainNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respass_MainColumn)
        End Function
        
        Public Sub Setrespass_MainNull()
            Me(Me.tableisvPassengerListWithAvail.respass_MainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, a filled row that holds 12 in this column gives False. After
        ''' Setresturn_UniIdNull it gives True. After RejectChanges on that previously Unchanged row
        ''' it gives False again, with 12 restored.
        ''' </summary>
        Public Function Isresturn_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.resturn_UniIdColumn)
        End Function
        
        Public Sub Setresturn_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.resturn_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.resturn_SysActiveColumn)
        End Function
        
        Public Sub Setresturn_SysActiveNull()
            Me(Me.tableisvPassengerListWithAvail.resturn_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.resturn_res_TechIdColumn)
        End Function
        
        Public Sub Setresturn_res_TechIdNull()
            Me(Me.tableisvPassengerListWithAvail.resturn_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.resturn_NameColumn)
        End Function
        
        Public Sub Setresturn_NameNull()
            Me(Me.tableisvPassengerListWithAvail.resturn_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.resturn_DateFromColumn)
        End Function
        
        Public Sub Setresturn_DateFromNull()
            Me(Me.tableisvPassengerListWithAvail.resturn_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Nothing links this column to resturn_DateFrom. Clearing one date leaves the other as it
        ''' was, so each must be tested on its own.
        ''' </summary>
        Public Function Isresturn_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.resturn_DateToColumn)
        End Function
        
        Public Sub Setresturn_DateToNull()
            Me(Me.tableisvPassengerListWithAvail.resturn_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_HeadCountNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.resturn_HeadCountColumn)
        End Function
        
        Public Sub Setresturn_HeadCountNull()
            Me(Me.tableisvPassengerListWithAvail.resturn_HeadCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The test looks only at this row's own column value. No relation, parent row or child row
        ''' is consulted.
        ''' </summary>
        Public Function Isrespassturn_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respassturn_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.respassturn_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respassturn_SysActiveColumn)
        End Function
        
        Public Sub Setrespassturn_SysActiveNull()
            Me(Me.tableisvPassengerListWithAvail.respassturn_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respassturn_res_TechIdColumn)
        End Function
        
        Public Sub Setrespassturn_res_TechIdNull()
            Me(Me.tableisvPassengerListWithAvail.respassturn_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_respass_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respassturn_respass_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_respass_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.respassturn_respass_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_resturn_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respassturn_resturn_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' On a row whose RowState is Added, this write leaves it Added. Only Unchanged rows move
        ''' to Modified.
        ''' </summary>
        Public Sub Setrespassturn_resturn_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.respassturn_resturn_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respassturn_accom_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Outside an edit block, this write also raises the table's RowChanging and RowChanged
        ''' events, with Action set to Change.
        ''' </summary>
        Public Sub Setrespassturn_accom_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.respassturn_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_roomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respassturn_roomtype_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_roomtype_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.respassturn_roomtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_supply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respassturn_supply_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_supply_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.respassturn_supply_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.respassturn_transtype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' None of the Set...Null subs return or check the previous value. A caller that needs the
        ''' old value must read it, after testing with the matching Is...Null, before calling one of
        ''' them.
        ''' </summary>
        Public Sub Setrespassturn_transtype_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.respassturn_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.roomtype_NameColumn)
        End Function
        
        Public Sub Setroomtype_NameNull()
            Me(Me.tableisvPassengerListWithAvail.roomtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.supply_UniIdColumn)
        End Function
        
        Public Sub Setsupply_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.supply_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.supply_SysActiveColumn)
        End Function
        
        Public Sub Setsupply_SysActiveNull()
            Me(Me.tableisvPassengerListWithAvail.supply_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull never throws on DBNull, so these checks are the way to branch on missing data in
        ''' code that walks many rows.
        ''' </summary>
        Public Function Issupply_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.supply_NameHunColumn)
        End Function
        
        Public Sub Setsupply_NameHunNull()
            Me(Me.tableisvPassengerListWithAvail.supply_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_NameEngNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.supply_NameEngColumn)
        End Function
        
        Public Sub Setsupply_NameEngNull()
            Me(Me.tableisvPassengerListWithAvail.supply_NameEngColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_NameGerNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.supply_NameGerColumn)
        End Function
        
        Public Sub Setsupply_NameGerNull()
            Me(Me.tableisvPassengerListWithAvail.supply_NameGerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.supply_CodeColumn)
        End Function
        
        Public Sub Setsupply_CodeNull()
            Me(Me.tableisvPassengerListWithAvail.supply_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.accom_NameColumn)
        End Function
        
        Public Sub Setaccom_NameNull()
            Me(Me.tableisvPassengerListWithAvail.accom_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.accom_UniIdColumn)
        End Function
        
        Public Sub Setaccom_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranstype_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.transtype_NameColumn)
        End Function
        
        Public Sub Settranstype_NameNull()
            Me(Me.tableisvPassengerListWithAvail.transtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranstype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.transtype_UniIdColumn)
        End Function
        
        Public Sub Settranstype_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableisvPassengerListWithAvail.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' While an edit is open on the row, this puts DBNull in the proposed version only.
        ''' CancelEdit discards it, and the column reads its earlier value again.
        ''' </summary>
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableisvPassengerListWithAvail.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableisvPassengerListWithAvail.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each check covers one column. A row where this column is present can still have other
        ''' columns missing, so every column needs its own test before its value is used.
        ''' </summary>
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvPassengerListWithAvail.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvPassengerListWithAvail.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableisvPassengerListWithAvail.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.client_TechIdColumn)
        End Function
        
        Public Sub Setclient_TechIdNull()
            Me(Me.tableisvPassengerListWithAvail.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableisvPassengerListWithAvail.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.city_UniIdColumn)
        End Function
        
        Public Sub Setcity_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.city_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.city_NameColumn)
        End Function
        
        Public Sub Setcity_NameNull()
            Me(Me.tableisvPassengerListWithAvail.city_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTurnDateNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.TurnDateColumn)
        End Function
        
        Public Sub SetTurnDateNull()
            Me(Me.tableisvPassengerListWithAvail.TurnDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.country_UniIdColumn)
        End Function
        
        Public Sub Setcountry_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.country_NameHunColumn)
        End Function
        
        Public Sub Setcountry_NameHunNull()
            Me(Me.tableisvPassengerListWithAvail.country_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isregion_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.region_UniIdColumn)
        End Function
        
        Public Sub Setregion_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.region_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isregion_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.region_NameColumn)
        End Function
        
        Public Sub Setregion_NameNull()
            Me(Me.tableisvPassengerListWithAvail.region_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_ForeignNameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.roomtype_ForeignNameColumn)
        End Function
        
        Public Sub Setroomtype_ForeignNameNull()
            Me(Me.tableisvPassengerListWithAvail.roomtype_ForeignNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranstype_NameEngNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.transtype_NameEngColumn)
        End Function
        
        Public Sub Settranstype_NameEngNull()
            Me(Me.tableisvPassengerListWithAvail.transtype_NameEngColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTurnCountNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.TurnCountColumn)
        End Function
        
        ''' <summary>
        ''' Clearing a count this way differs from writing 0. DBNull makes IsTurnCountNull return
        ''' True, while a stored 0 leaves it False.
        ''' </summary>
        Public Sub SetTurnCountNull()
            Me(Me.tableisvPassengerListWithAvail.TurnCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFoglalasNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.FoglalasColumn)
        End Function
        
        Public Sub SetFoglalasNull()
            Me(Me.tableisvPassengerListWithAvail.FoglalasColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzallasNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.SzallasColumn)
        End Function
        
        Public Sub SetSzallasNull()
            Me(Me.tableisvPassengerListWithAvail.SzallasColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.resdet_DateFromColumn)
        End Function
        
        Public Sub Setresdet_DateFromNull()
            Me(Me.tableisvPassengerListWithAvail.resdet_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.resdet_DateToColumn)
        End Function
        
        Public Sub Setresdet_DateToNull()
            Me(Me.tableisvPassengerListWithAvail.resdet_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A True result here says nothing about InvoiceAddress or HomeAddress, because each
        ''' address column is tested separately.
        ''' </summary>
        Public Function IsPostAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.PostAddressColumn)
        End Function
        
        Public Sub SetPostAddressNull()
            Me(Me.tableisvPassengerListWithAvail.PostAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsInvoiceAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.InvoiceAddressColumn)
        End Function
        
        Public Sub SetInvoiceAddressNull()
            Me(Me.tableisvPassengerListWithAvail.InvoiceAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A True result means HomeAddress would throw on read.
        ''' </summary>
        Public Function IsHomeAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.HomeAddressColumn)
        End Function
        
        ''' <summary>
        ''' Assigning any String through HomeAddress afterwards replaces the DBNull, and
        ''' IsHomeAddressNull then returns False.
        ''' </summary>
        Public Sub SetHomeAddressNull()
            Me(Me.tableisvPassengerListWithAvail.HomeAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHomePhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.HomePhoneColumn)
        End Function
        
        Public Sub SetHomePhoneNull()
            Me(Me.tableisvPassengerListWithAvail.HomePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMobilePhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.MobilePhoneColumn)
        End Function
        
        ''' <summary>
        ''' This changes only the in-memory row. Nothing in this class writes the change anywhere
        ''' else.
        ''' </summary>
        Public Sub SetMobilePhoneNull()
            Me(Me.tableisvPassengerListWithAvail.MobilePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A True result means the res_resstat_UniId getter would throw StrongTypingException. Test
        ''' this first instead of relying on the exception.
        ''' </summary>
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListWithAvail.res_resstat_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' On a row that was Unchanged, the value held before this call stays as the original
        ''' version until AcceptChanges, so reading with DataRowVersion.Original can still recover
        ''' it.
        ''' </summary>
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableisvPassengerListWithAvail.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over this class's members, so stepping through
    ''' event handling does not stop inside its constructor or getters.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvPassengerListWithAvailRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Only the constructor assigns this field, and no member of this class reassigns it, so
        ''' the event data keeps the row it was built with.
        ''' </summary>
        Private eventRow As isvPassengerListWithAvailRow
        
        ''' <summary>
        ''' Holds the DataRowAction passed to the constructor, which Action returns unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Neither argument is checked. A Nothing row is stored and later returned as it was given.
        ''' </summary>
        Public Sub New(ByVal row As isvPassengerListWithAvailRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs carries no state of its own, so this base call does nothing beyond
            ' chaining the constructor.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' This is read-only, so a handler cannot replace the row in the event data. The property
        ''' returns a reference, so value changes a handler makes through it still land on the row
        ''' itself.
        ''' </summary>
        Public ReadOnly Property Row() As isvPassengerListWithAvailRow
            Get
                ' Every read returns the same reference, so all handlers of one event see the same
                ' row object.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' This tells handlers which DataRowAction produced the event, such as Add, Change, Delete
        ''' or Commit. It is fixed when the event data is constructed.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The stored value is returned without being checked, so handlers get whatever
                ' DataRowAction the raiser passed in.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
