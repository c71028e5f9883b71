' Gives each column of the isvCashReceipt typed row a pair of members. One is a Boolean test that
' asks DataRow.IsNull whether the stored value is DBNull, and the other is a Sub that stores
' System.Convert.DBNull into that column. The columns fall into the prefixed groups user_,
' cashrec_ and office_, and all of them live in one row of one table. Every member reaches its
' column through the row's tableisvCashReceipt reference, so the column is looked up by DataColumn
' object, not by name or position. The pairs share no state apart from the row's own storage, so
' they can be called in any order and repeated freely.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data

Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvCashReceiptRow
        Inherits DataRow
        
        ''' <summary>
        ''' Stores the same DBNull.Value marker that DataRow.IsNull tests for, so after this call a
        ''' null test on user_Active in the same row reads True.
        ''' </summary>
        Public Sub Setuser_ActiveNull()
            ' Writing through the row indexer raises the table's ColumnChanging and ColumnChanged
            ' events. On a row whose RowState is Unchanged, it also switches the state to
            ' Modified, so a later GetChanges includes the row.
            Me(Me.tableisvCashReceipt.user_ActiveColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the stored value is DBNull. A user_Code holding an empty string
        ''' reads False, so a blank code and an absent code stay distinguishable.
        ''' </summary>
        Public Function Isuser_CodeNull() As Boolean
            ' The DataColumn overload reads the row's default version, which is the proposed value
            ' during an open edit and otherwise the current one. On a row marked Deleted, this
            ' read throws DeletedRowInaccessibleException.
            Return Me.IsNull(Me.tableisvCashReceipt.user_CodeColumn)
        End Function
        
        ''' <summary>
        ''' If user_CodeColumn has AllowDBNull set to False, ADO.NET rejects this null with
        ''' NoNullAllowedException instead of storing it.
        ''' </summary>
        Public Sub Setuser_CodeNull()
            Me(Me.tableisvCashReceipt.user_CodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null here; a zero or empty value stored in user_Activity reads as
        ''' present.
        ''' </summary>
        Public Function Isuser_ActivityNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_ActivityColumn)
        End Function
        
        ''' <summary>
        ''' Touches user_Activity alone; every other column of the row keeps its value.
        ''' </summary>
        Public Sub Setuser_ActivityNull()
            Me(Me.tableisvCashReceipt.user_ActivityColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored DateTime.MinValue is still a real value and reads False here; only DBNull means
        ''' the birth date is absent.
        ''' </summary>
        Public Function Isuser_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_DateOfBirthColumn)
        End Function
        
        ''' <summary>
        ''' Inside a BeginEdit block, this DBNull stays a proposed value until EndEdit, and
        ''' CancelEdit brings back the earlier birth date.
        ''' </summary>
        Public Sub Setuser_DateOfBirthNull()
            ' A later assignment of a real date to the same column overrides this null, and a
            ' later call here overrides that date again; the last write wins.
            Me(Me.tableisvCashReceipt.user_DateOfBirthColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A whitespace-only birthplace string is not DBNull, so this returns False for it.
        ''' </summary>
        Public Function Isuser_BirthPlaceNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_BirthPlaceColumn)
        End Function
        
        Public Sub Setuser_BirthPlaceNull()
            Me(Me.tableisvCashReceipt.user_BirthPlaceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads only user_MotherName. user_MaidenName is tested separately, so either, both or
        ''' neither of the two can be null.
        ''' </summary>
        Public Function Isuser_MotherNameNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_MotherNameColumn)
        End Function
        
        Public Sub Setuser_MotherNameNull()
            Me(Me.tableisvCashReceipt.user_MotherNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MaidenNameNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_MaidenNameColumn)
        End Function
        
        ''' <summary>
        ''' Leaves user_MotherName untouched, because each setter in this class writes exactly one
        ''' column.
        ''' </summary>
        Public Sub Setuser_MaidenNameNull()
            Me(Me.tableisvCashReceipt.user_MaidenNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored identity card number of any length, including an empty string, counts as
        ''' present; only DBNull returns True.
        ''' </summary>
        Public Function Isuser_IDCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_IDCardNumberColumn)
        End Function
        
        Public Sub Setuser_IDCardNumberNull()
            Me(Me.tableisvCashReceipt.user_IDCardNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests user_TAJNumber independently of user_TaxNumber, even though both hold numbers
        ''' about the same user.
        ''' </summary>
        Public Function Isuser_TAJNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_TAJNumberColumn)
        End Function
        
        ''' <summary>
        ''' If an Expression column in the same table uses user_TAJNumber, it is recalculated with
        ''' the null after this write.
        ''' </summary>
        Public Sub Setuser_TAJNumberNull()
            Me(Me.tableisvCashReceipt.user_TAJNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_TaxNumberColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the tax number does not clear user_TAJNumber or user_IDCardNumber; each
        ''' identifier has its own pair of members.
        ''' </summary>
        Public Sub Setuser_TaxNumberNull()
            Me(Me.tableisvCashReceipt.user_TaxNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionOrgNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_PensionOrgColumn)
        End Function
        
        Public Sub Setuser_PensionOrgNull()
            Me(Me.tableisvCashReceipt.user_PensionOrgColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, in a row with user_PensionOrg filled and user_PensionNumber holding DBNull,
        ''' Isuser_PensionOrgNull returns False while this returns True.
        ''' </summary>
        Public Function Isuser_PensionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_PensionNumberColumn)
        End Function
        
        Public Sub Setuser_PensionNumberNull()
            Me(Me.tableisvCashReceipt.user_PensionNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks user_DateOfJoin alone; no member here compares it with user_DateOfLeave.
        ''' </summary>
        Public Function Isuser_DateOfJoinNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_DateOfJoinColumn)
        End Function
        
        Public Sub Setuser_DateOfJoinNull()
            Me(Me.tableisvCashReceipt.user_DateOfJoinColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, for a user with a join date and DBNull as the leave date, this returns True
        ''' and Isuser_DateOfJoinNull returns False.
        ''' </summary>
        Public Function Isuser_DateOfLeaveNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_DateOfLeaveColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull is allowed even when user_DateOfJoin is also null, because no check
        ''' between the two dates happens here.
        ''' </summary>
        Public Sub Setuser_DateOfLeaveNull()
            Me(Me.tableisvCashReceipt.user_DateOfLeaveColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored 0 in user_Holidays reads False; only DBNull makes this True, so zero days and
        ''' an unknown count differ.
        ''' </summary>
        Public Function Isuser_HolidaysNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_HolidaysColumn)
        End Function
        
        Public Sub Setuser_HolidaysNull()
            Me(Me.tableisvCashReceipt.user_HolidaysColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' user_Locale counts as present for any non-DBNull value, empty text included.
        ''' </summary>
        Public Function Isuser_LocaleNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_LocaleColumn)
        End Function
        
        Public Sub Setuser_LocaleNull()
            Me(Me.tableisvCashReceipt.user_LocaleColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests user_Organizer in this row only, whatever other rows of the table hold.
        ''' </summary>
        Public Function Isuser_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_OrganizerColumn)
        End Function
        
        Public Sub Setuser_OrganizerNull()
            Me(Me.tableisvCashReceipt.user_OrganizerColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the other user_ tests, reading this on a deleted row throws instead of returning
        ''' False.
        ''' </summary>
        Public Function Isuser_DivisionNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_DivisionColumn)
        End Function
        
        Public Sub Setuser_DivisionNull()
            Me(Me.tableisvCashReceipt.user_DivisionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A timestamp of DateTime.MinValue still reads False; only DBNull makes
        ''' user_RelnotesTimestamp null.
        ''' </summary>
        Public Function Isuser_RelnotesTimestampNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_RelnotesTimestampColumn)
        End Function
        
        Public Sub Setuser_RelnotesTimestampNull()
            Me(Me.tableisvCashReceipt.user_RelnotesTimestampColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The last of the user_ group; the cashrec_ columns below follow the same IsNull pattern.
        ''' </summary>
        Public Function Isuser_AllOfficeNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_AllOfficeColumn)
        End Function
        
        ''' <summary>
        ''' Changing user_AllOffice marks an Unchanged row as Modified, just as every other setter
        ''' here does.
        ''' </summary>
        Public Sub Setuser_AllOfficeNull()
            Me(Me.tableisvCashReceipt.user_AllOfficeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads cashrec_SysActive, which is a separate column from office_SysActive further down;
        ''' each has its own test.
        ''' </summary>
        Public Function Iscashrec_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_SysActiveColumn)
        End Function
        
        Public Sub Setcashrec_SysActiveNull()
            Me(Me.tableisvCashReceipt.cashrec_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' If a DataRelation uses cashrec_cashreg_UniId as a child column, DBNull here leaves the
        ''' row without a parent: GetParentRow returns Nothing, and a ForeignKeyConstraint lets the
        ''' null through.
        ''' </summary>
        Public Function Iscashrec_cashreg_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_cashreg_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_cashreg_UniIdNull()
            Me(Me.tableisvCashReceipt.cashrec_cashreg_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' cashrec_office_TechId is a column of its own, distinct from office_TechId; their null
        ''' states are tested separately.
        ''' </summary>
        Public Function Iscashrec_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_office_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_office_TechIdNull()
            Me(Me.tableisvCashReceipt.cashrec_office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only the receipt's user reference column; the user_ columns keep their own values
        ''' and null states.
        ''' </summary>
        Public Function Iscashrec_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_user_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_user_TechIdNull()
            Me(Me.tableisvCashReceipt.cashrec_user_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_res_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_res_TechIdNull()
            Me(Me.tableisvCashReceipt.cashrec_res_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The cashrec_ reference columns (inv, supp, insinv, tokentype and the rest) are each
        ''' tested on their own column object.
        ''' </summary>
        Public Function Iscashrec_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_inv_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_inv_UniIdNull()
            Me(Me.tableisvCashReceipt.cashrec_inv_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_supp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_supp_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_supp_UniIdNull()
            Me(Me.tableisvCashReceipt.cashrec_supp_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_insinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_insinv_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_insinv_UniIdNull()
            Me(Me.tableisvCashReceipt.cashrec_insinv_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_tokentype_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_tokentype_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_tokentype_TechIdNull()
            Me(Me.tableisvCashReceipt.cashrec_tokentype_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A receipt number stored as 0 or as an empty string is present; only DBNull returns True.
        ''' </summary>
        Public Function Iscashrec_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_NumberColumn)
        End Function
        
        Public Sub Setcashrec_NumberNull()
            Me(Me.tableisvCashReceipt.cashrec_NumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DateTime.MinValue receipt date reads False here; only DBNull returns True.
        ''' </summary>
        Public Function Iscashrec_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_DateColumn)
        End Function
        
        Public Sub Setcashrec_DateNull()
            Me(Me.tableisvCashReceipt.cashrec_DateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns False for an empty cashrec_Name string.
        ''' </summary>
        Public Function Iscashrec_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_NameColumn)
        End Function
        
        Public Sub Setcashrec_NameNull()
            Me(Me.tableisvCashReceipt.cashrec_NameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the currency reference alone; the price columns keep their values whatever this
        ''' returns.
        ''' </summary>
        Public Function Iscashrec_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_curr_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_curr_UniIdNull()
            Me(Me.tableisvCashReceipt.cashrec_curr_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, with cashrec_PriceSum holding 0, this returns False; after
        ''' Setcashrec_PriceSumNull it returns True, so a zero total and a missing total differ.
        ''' </summary>
        Public Function Iscashrec_PriceSumNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_PriceSumColumn)
        End Function
        
        Public Sub Setcashrec_PriceSumNull()
            Me(Me.tableisvCashReceipt.cashrec_PriceSumColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' cashrec_PricePayed is tested independently of cashrec_PriceSum; neither test compares
        ''' the two amounts.
        ''' </summary>
        Public Function Iscashrec_PricePayedNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_PricePayedColumn)
        End Function
        
        Public Sub Setcashrec_PricePayedNull()
            Me(Me.tableisvCashReceipt.cashrec_PricePayedColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A base price of 0 counts as present, like the other price columns.
        ''' </summary>
        Public Function Iscashrec_PriceBaseNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_PriceBaseColumn)
        End Function
        
        Public Sub Setcashrec_PriceBaseNull()
            Me(Me.tableisvCashReceipt.cashrec_PriceBaseColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing or testing cashrec_PriceSumHUF never affects cashrec_PriceSum; they are two
        ''' stored columns.
        ''' </summary>
        Public Function Iscashrec_PriceSumHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_PriceSumHUFColumn)
        End Function
        
        Public Sub Setcashrec_PriceSumHUFNull()
            Me(Me.tableisvCashReceipt.cashrec_PriceSumHUFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Item, Price and PriceHUF each come as three numbered columns. For example,
        ''' Setcashrec_Item2Null clears only Item2, while Item1, Item3, Price2 and PriceHUF2 keep
        ''' their values.
        ''' </summary>
        Public Function Iscashrec_Item1Null() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_Item1Column)
        End Function
        
        Public Sub Setcashrec_Item1Null()
            Me(Me.tableisvCashReceipt.cashrec_Item1Column) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Item2Null() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_Item2Column)
        End Function
        
        Public Sub Setcashrec_Item2Null()
            Me(Me.tableisvCashReceipt.cashrec_Item2Column) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Item3Null() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_Item3Column)
        End Function
        
        Public Sub Setcashrec_Item3Null()
            Me(Me.tableisvCashReceipt.cashrec_Item3Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A Price1 of 0 reads False; only DBNull makes this True.
        ''' </summary>
        Public Function Iscashrec_Price1Null() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_Price1Column)
        End Function
        
        Public Sub Setcashrec_Price1Null()
            Me(Me.tableisvCashReceipt.cashrec_Price1Column) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Price2Null() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_Price2Column)
        End Function
        
        Public Sub Setcashrec_Price2Null()
            Me(Me.tableisvCashReceipt.cashrec_Price2Column) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Price3Null() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_Price3Column)
        End Function
        
        Public Sub Setcashrec_Price3Null()
            Me(Me.tableisvCashReceipt.cashrec_Price3Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PriceHUF1 without looking at Price1, so one can be null while the other holds a
        ''' value.
        ''' </summary>
        Public Function Iscashrec_PriceHUF1Null() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_PriceHUF1Column)
        End Function
        
        Public Sub Setcashrec_PriceHUF1Null()
            Me(Me.tableisvCashReceipt.cashrec_PriceHUF1Column) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceHUF2Null() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_PriceHUF2Column)
        End Function
        
        Public Sub Setcashrec_PriceHUF2Null()
            Me(Me.tableisvCashReceipt.cashrec_PriceHUF2Column) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceHUF3Null() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_PriceHUF3Column)
        End Function
        
        Public Sub Setcashrec_PriceHUF3Null()
            Me(Me.tableisvCashReceipt.cashrec_PriceHUF3Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the cashrec_pretence_UniId reference column alone.
        ''' </summary>
        Public Function Iscashrec_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_pretence_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_pretence_UniIdNull()
            Me(Me.tableisvCashReceipt.cashrec_pretence_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored False in cashrec_Printed is a value and reads False here; only DBNull returns
        ''' True.
        ''' </summary>
        Public Function Iscashrec_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_PrintedColumn)
        End Function
        
        Public Sub Setcashrec_PrintedNull()
            Me(Me.tableisvCashReceipt.cashrec_PrintedColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like cashrec_Printed, a False in cashrec_Storno is distinct from a missing value.
        ''' </summary>
        Public Function Iscashrec_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_StornoColumn)
        End Function
        
        Public Sub Setcashrec_StornoNull()
            Me(Me.tableisvCashReceipt.cashrec_StornoColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_TransNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_TransNumberColumn)
        End Function
        
        Public Sub Setcashrec_TransNumberNull()
            Me(Me.tableisvCashReceipt.cashrec_TransNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty bank account string is present; only DBNull returns True.
        ''' </summary>
        Public Function Iscashrec_BankAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_BankAccountNumberColumn)
        End Function
        
        Public Sub Setcashrec_BankAccountNumberNull()
            Me(Me.tableisvCashReceipt.cashrec_BankAccountNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_TokenNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_TokenNumberColumn)
        End Function
        
        Public Sub Setcashrec_TokenNumberNull()
            Me(Me.tableisvCashReceipt.cashrec_TokenNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_TokenMemberNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_TokenMemberNumberColumn)
        End Function
        
        Public Sub Setcashrec_TokenMemberNumberNull()
            Me(Me.tableisvCashReceipt.cashrec_TokenMemberNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' cashrec_Delivered and cashrec_DeliveredDate are separate columns, so clearing one leaves
        ''' the other as it was.
        ''' </summary>
        Public Function Iscashrec_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_DeliveredColumn)
        End Function
        
        Public Sub Setcashrec_DeliveredNull()
            Me(Me.tableisvCashReceipt.cashrec_DeliveredColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DateTime.MinValue delivery date still reads False here.
        ''' </summary>
        Public Function Iscashrec_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_DeliveredDateColumn)
        End Function
        
        Public Sub Setcashrec_DeliveredDateNull()
            Me(Me.tableisvCashReceipt.cashrec_DeliveredDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_PositionNumberColumn)
        End Function
        
        Public Sub Setcashrec_PositionNumberNull()
            Me(Me.tableisvCashReceipt.cashrec_PositionNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_TokenCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_TokenCardNumberColumn)
        End Function
        
        Public Sub Setcashrec_TokenCardNumberNull()
            Me(Me.tableisvCashReceipt.cashrec_TokenCardNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_TokenLicenseNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_TokenLicenseNumberColumn)
        End Function
        
        Public Sub Setcashrec_TokenLicenseNumberNull()
            Me(Me.tableisvCashReceipt.cashrec_TokenLicenseNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_BankReceiptNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_BankReceiptNumberColumn)
        End Function
        
        Public Sub Setcashrec_BankReceiptNumberNull()
            Me(Me.tableisvCashReceipt.cashrec_BankReceiptNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the bank receipt date independently of cashrec_BankReceiptNumber; either can be
        ''' null alone.
        ''' </summary>
        Public Function Iscashrec_BankReceiptDateNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_BankReceiptDateColumn)
        End Function
        
        Public Sub Setcashrec_BankReceiptDateNull()
            Me(Me.tableisvCashReceipt.cashrec_BankReceiptDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, after AcceptChanges, Setcashrec_CommentNull, then RejectChanges, this
        ''' returns False again if the comment had a value, because the original version is
        ''' restored.
        ''' </summary>
        Public Function Iscashrec_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashrec_CommentColumn)
        End Function
        
        ''' <summary>
        ''' A DataView over this table whose RowFilter or Sort uses cashrec_Comment re-evaluates the
        ''' row after this write, so the row may drop out of the view or move within it.
        ''' </summary>
        Public Sub Setcashrec_CommentNull()
            Me(Me.tableisvCashReceipt.cashrec_CommentColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Starts the office_ group, which is read from the same row as the user_ and cashrec_
        ''' groups.
        ''' </summary>
        Public Function Isoffice_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' If office_UniId is part of the table's PrimaryKey, ADO.NET sets its AllowDBNull to
        ''' False, and this write then throws NoNullAllowedException.
        ''' </summary>
        Public Sub Setoffice_UniIdNull()
            Me(Me.tableisvCashReceipt.office_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' office_TechId and cashrec_office_TechId are two columns of this row; this tests only the
        ''' first.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvCashReceipt.office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Independent of cashrec_SysActive, even though the names share a suffix.
        ''' </summary>
        Public Function Isoffice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_SysActiveColumn)
        End Function
        
        Public Sub Setoffice_SysActiveNull()
            Me(Me.tableisvCashReceipt.office_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableisvCashReceipt.office_center_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty office name string reads False.
        ''' </summary>
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvCashReceipt.office_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_PostCodeColumn)
        End Function
        
        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableisvCashReceipt.office_PostCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableisvCashReceipt.office_CityColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A whitespace-only office address is not DBNull and reads as present.
        ''' </summary>
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableisvCashReceipt.office_AddressColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableisvCashReceipt.office_TelephoneColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableisvCashReceipt.office_FaxColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableisvCashReceipt.office_EmailColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableisvCashReceipt.office_ContactColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableisvCashReceipt.office_NUCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests office_IATA alone; no format is checked here.
        ''' </summary>
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableisvCashReceipt.office_IATAColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' office_Active is separate from user_Active; each has its own null test and setter.
        ''' </summary>
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableisvCashReceipt.office_ActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableisvCashReceipt.office_QUALARA_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_trag_UniIdColumn)
        End Function
        
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableisvCashReceipt.office_trag_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_PCCColumn)
        End Function
        
        Public Sub Setoffice_PCCNull()
            Me(Me.tableisvCashReceipt.office_PCCColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored False reads as present; only DBNull counts as null.
        ''' </summary>
        Public Function Isoffice_FilterFlightTicketsNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_FilterFlightTicketsColumn)
        End Function
        
        Public Sub Setoffice_FilterFlightTicketsNull()
            Me(Me.tableisvCashReceipt.office_FilterFlightTicketsColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A default discount of 0 reads False here, so a zero percent and an unset percent differ.
        ''' </summary>
        Public Function Isoffice_DefaultDiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_DefaultDiscountPercentColumn)
        End Function
        
        Public Sub Setoffice_DefaultDiscountPercentNull()
            Me(Me.tableisvCashReceipt.office_DefaultDiscountPercentColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests office_DiscountModifiable on its own, whatever office_DefaultDiscountPercent
        ''' holds.
        ''' </summary>
        Public Function Isoffice_DiscountModifiableNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_DiscountModifiableColumn)
        End Function
        
        Public Sub Setoffice_DiscountModifiableNull()
            Me(Me.tableisvCashReceipt.office_DiscountModifiableColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty host string is not DBNull and returns False.
        ''' </summary>
        Public Function Isoffice_SmtpHostNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_SmtpHostColumn)
        End Function
        
        Public Sub Setoffice_SmtpHostNull()
            Me(Me.tableisvCashReceipt.office_SmtpHostColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored port of 0 is present; only DBNull returns True.
        ''' </summary>
        Public Function Isoffice_SmtpPortNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_SmtpPortColumn)
        End Function
        
        Public Sub Setoffice_SmtpPortNull()
            Me(Me.tableisvCashReceipt.office_SmtpPortColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpLoginNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_SmtpLoginColumn)
        End Function
        
        Public Sub Setoffice_SmtpLoginNull()
            Me(Me.tableisvCashReceipt.office_SmtpLoginColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports only whether office_SmtpPassword holds DBNull; the stored value itself is never
        ''' read out.
        ''' </summary>
        Public Function Isoffice_SmtpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_SmtpPasswordColumn)
        End Function
        
        ''' <summary>
        ''' Changes only the in-memory row; this call sends nothing anywhere.
        ''' </summary>
        Public Sub Setoffice_SmtpPasswordNull()
            Me(Me.tableisvCashReceipt.office_SmtpPasswordColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpSubjectNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.office_SmtpSubjectColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull on an already null column is harmless, because the column simply stays
        ''' null.
        ''' </summary>
        Public Sub Setoffice_SmtpSubjectNull()
            Me(Me.tableisvCashReceipt.office_SmtpSubjectColumn) = System.Convert.DBNull
        End Sub
    End Class
    
End Class
