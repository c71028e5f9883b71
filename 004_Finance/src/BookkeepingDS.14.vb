Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_CashReceiptRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every Set...Null method in this class follows the same rules, because the assignment is
        ''' an ordinary column write. Column change events fire. Inside BeginEdit the null stays a
        ''' proposed value until EndEdit or CancelEdit. A column whose AllowDBNull is False rejects
        ''' it with a NoNullAllowedException. A deleted row throws instead of taking the value.
        ''' </summary>
        Public Sub Setsupp_DeliveredNull()
            ' Global. stops System.Convert from binding to a System namespace nested under
            ' Finance. Convert.DBNull is the same object as DBNull.Value, which is the value
            ' IsNull tests for.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A flag and its date are independent columns. Clearing supp_Delivered leaves
        ''' supp_DeliveredDate as it was, and the reverse, so callers that need both empty must
        ''' clear both.
        ''' </summary>
        Public Function Issupp_DeliveredDateNull() As Boolean
            ' The check reads the row's default version. Inside BeginEdit that is the proposed
            ' value, so a Setsupp_DeliveredDateNull made in the same edit already returns True
            ' here, before EndEdit runs.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_DeliveredDateColumn)
        End Function
        
        ''' <summary>
        ''' For a row loaded as Unchanged, this write moves RowState to Modified. The earlier date
        ''' stays readable through DataRowVersion.Original until AcceptChanges.
        ''' </summary>
        Public Sub Setsupp_DeliveredDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull with a DataColumn resolves by column object, not by name, so no name lookup
        ''' happens per call. The column must belong to this row's table, otherwise ADO.NET throws
        ''' an ArgumentException.
        ''' </summary>
        Public Function Issupp_PositionNumberNull() As Boolean
            ' On a deleted row this check throws DeletedRowInaccessibleException instead of
            ' returning False, because a deleted row has no current version to read. Where deleted
            ' rows can appear, test RowState first.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_PositionNumberColumn)
        End Function
        
        ''' <summary>
        ''' Once the row is in its table, a column whose ReadOnly is True rejects this write with a
        ''' ReadOnlyException, and the old value stays.
        ''' </summary>
        Public Sub Setsupp_PositionNumberNull()
            ' A ColumnChanging handler sees DBNull.Value as ProposedValue. It can replace that
            ' value or throw, and whatever it leaves in ProposedValue is what the row stores.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull.Value makes this True. A stored False is a value, so this returns False for
        ''' it, and the two cases must be told apart here, not by the flag's content.
        ''' </summary>
        Public Function Issupp_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_GeneratedColumn)
        End Function
        
        ''' <summary>
        ''' After this call, CBool on the raw item throws InvalidCastException, because DBNull.Value
        ''' has no Boolean conversion. Reads of supp_Generated must check Issupp_GeneratedNull
        ''' first.
        ''' </summary>
        Public Sub Setsupp_GeneratedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null premium is not a zero premium. The raw item holds DBNull.Value, which does not
        ''' convert to a number, so check this before using the value in a sum.
        ''' </summary>
        Public Function Issupp_PremiumNull() As Boolean
            ' Example: premiums of 12.5, null and 7.5 on three rows add to 20 when rows where this
            ' returns True are skipped. Converting all three with CDec throws on the second row.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_PremiumColumn)
        End Function
        
        ''' <summary>
        ''' This clears supp_Premium only. supp_PremiumPrice and inv_Premium keep their values and
        ''' their own null state.
        ''' </summary>
        Public Sub Setsupp_PremiumNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_PremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This looks at supp_VATClosed alone. supp_VATDate and inv_VATClosed have separate null
        ''' flags and need their own checks.
        ''' </summary>
        Public Function Issupp_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_VATClosedColumn)
        End Function
        
        ''' <summary>
        ''' Column change events run in the caller's thread before this method returns. An exception
        ''' thrown by a ColumnChanged handler comes out of this call.
        ''' </summary>
        Public Sub Setsupp_VATClosedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null date is not DateTime.MinValue. CDate on the raw item throws InvalidCastException
        ''' when this returns True, so check before converting.
        ''' </summary>
        Public Function Issupp_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_VATDateColumn)
        End Function
        
        Public Sub Setsupp_VATDateNull()
            ' A DataView whose RowFilter or Sort uses supp_VATDate re-evaluates the row after this
            ' change. The row can drop out of the view or move to a new position.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means no reference is stored in this column. The check makes no lookup in any other
        ''' table and says nothing about whether a referenced row exists.
        ''' </summary>
        Public Function Issupp_office_TechId_CostNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_office_TechId_CostColumn)
        End Function
        
        ''' <summary>
        ''' Where this column is the child side of a ForeignKeyConstraint, the null is accepted,
        ''' because null child values are not checked against the parent table.
        ''' </summary>
        Public Sub Setsupp_office_TechId_CostNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_office_TechId_CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' In practice the flag has three states: True, False, or no value. This method picks out
        ''' only the third.
        ''' </summary>
        Public Function Issupp_VerifiedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_VerifiedColumn)
        End Function
        
        ''' <summary>
        ''' Clearing supp_Verified leaves supp_confirmed_user_TechId and supp_ConfirmedDate
        ''' unchanged. Each of those columns is cleared through its own method.
        ''' </summary>
        Public Sub Setsupp_VerifiedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_VerifiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' When this returns True, the raw item is DBNull.Value, not Nothing. A test with Is
        ''' Nothing returns False for it, so use this method instead.
        ''' </summary>
        Public Function Issupp_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_pretence_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' If the column already holds null, the write still goes through the indexer, and the
        ''' change events fire again for the same column.
        ''' </summary>
        Public Sub Setsupp_pretence_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This check reads only supp_Detailed. Other supp_ flags can still hold values while this
        ''' one is null.
        ''' </summary>
        Public Function Issupp_DetailedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_DetailedColumn)
        End Function
        
        ''' <summary>
        ''' A row in the Added state stays Added after this write. Only an Unchanged row moves to
        ''' Modified.
        ''' </summary>
        Public Sub Setsupp_DetailedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_DetailedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only the reference column is tested here. supp_VATPrice is not read to decide the
        ''' answer.
        ''' </summary>
        Public Function Issupp_VAT_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_VAT_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' If a DataColumn Expression in this table reads supp_VAT_UniId, that computed column is
        ''' recalculated after the null is stored.
        ''' </summary>
        Public Sub Setsupp_VAT_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_VAT_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The net, VAT and premium prices are cleared one column at a time. Clearing the net price
        ''' leaves the VAT price in place, so these methods keep no relation among them.
        ''' </summary>
        Public Function Issupp_NetPriceNull() As Boolean
            ' Example: a row with net 100 and VAT 27. After Setsupp_NetPriceNull this returns
            ' True, while Issupp_VATPriceNull still returns False and the VAT price still reads
            ' 27.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_NetPriceColumn)
        End Function
        
        ''' <summary>
        ''' For a row loaded as Unchanged, RejectChanges after this call brings back the earlier net
        ''' price from the Original version.
        ''' </summary>
        Public Sub Setsupp_NetPriceNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATPriceNull() As Boolean
            ' A VAT total built across rows must skip rows where this returns True. DBNull.Value
            ' does not add like zero, and converting it throws.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_VATPriceColumn)
        End Function
        
        ''' <summary>
        ''' This stores a null VAT price and nothing else. No rate, net price or premium is read to
        ''' recompute it.
        ''' </summary>
        Public Sub Setsupp_VATPriceNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_VATPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PremiumPriceNull() As Boolean
            ' Tests supp_PremiumPrice only. supp_Premium can still hold a value when this returns
            ' True.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_PremiumPriceColumn)
        End Function
        
        Public Sub Setsupp_PremiumPriceNull()
            ' Clearing the premium price leaves supp_NetPrice and supp_VATPrice untouched. Any
            ' total over the three has to handle each null on its own.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_PremiumPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Any stored value returns False here, including zero. Only DBNull.Value counts as null.
        ''' </summary>
        Public Function Issupp_confirmed_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_confirmed_user_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Clearing this reference leaves supp_ConfirmedDate as it was. A row can therefore keep a
        ''' confirmation date with no reference, or a reference with no date.
        ''' </summary>
        Public Sub Setsupp_confirmed_user_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_confirmed_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_ConfirmedDateNull() As Boolean
            ' A null confirmation date does not convert with CDate. Test this first, and treat a
            ' True result as missing, not as an early or default date.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_ConfirmedDateColumn)
        End Function
        
        Public Sub Setsupp_ConfirmedDateNull()
            ' The date column is cleared alone. supp_confirmed_user_TechId keeps its value.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_ConfirmedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_MainPassangerNull() As Boolean
            ' This reads supp_MainPassanger only, under that exact column name. The other supp_
            ' customer columns keep their own null state.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_MainPassangerColumn)
        End Function
        
        Public Sub Setsupp_MainPassangerNull()
            ' Callers that blank a whole supp_ record must call each Set...Null method they need.
            ' This one touches a single column.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_MainPassangerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' supp_ContractPrice and inv_ContractPrice are separate columns; clearing one does not
        ''' touch the other.
        ''' </summary>
        Public Function Issupp_ContractPriceNull() As Boolean
            ' Example: supp_ContractPrice null and inv_ContractPrice 500. This returns True while
            ' Isinv_ContractPriceNull returns False for the same row.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_ContractPriceColumn)
        End Function
        
        Public Sub Setsupp_ContractPriceNull()
            ' For an Added row this write leaves RowState as Added. Clearing before the first save
            ' simply sends no value for the column.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Customer name, post code, city, address and country reference are each cleared on their
        ''' own. Nothing here clears them as a group, so a partly empty address is possible.
        ''' </summary>
        Public Function Issupp_CustomerNameNull() As Boolean
            ' When this returns True the raw item is DBNull.Value, not a String. Trim, Length or
            ' string comparison must come after this test.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_CustomerNameColumn)
        End Function
        
        Public Sub Setsupp_CustomerNameNull()
            ' Clearing the name does not clear the matching inv_Name column. The supp_ and inv_
            ' address groups are kept separately.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CustomerPostCodeNull() As Boolean
            ' Tests the post code column only. supp_CustomerCity can still hold a value when this
            ' returns True.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_CustomerPostCodeColumn)
        End Function
        
        Public Sub Setsupp_CustomerPostCodeNull()
            ' The null is stored as given. No other column is read or changed to keep the address
            ' consistent.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CustomerCityNull() As Boolean
            ' True only for DBNull.Value. Any stored text, however short, returns False.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_CustomerCityColumn)
        End Function
        
        Public Sub Setsupp_CustomerCityNull()
            ' A DataView filtered on the city re-evaluates this row after the change, so the row
            ' can leave that view.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CustomerAddressNull() As Boolean
            ' This reads the address line only. Post code, city and country reference need their
            ' own checks.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_CustomerAddressColumn)
        End Function
        
        Public Sub Setsupp_CustomerAddressNull()
            ' After this write, the Original version still holds the previous address until
            ' AcceptChanges, so the old text stays recoverable.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CustomerCountry_UniIdNull() As Boolean
            ' A null country reference means nothing is stored. The check does not consult any
            ' country table.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_CustomerCountry_UniIdColumn)
        End Function
        
        Public Sub Setsupp_CustomerCountry_UniIdNull()
            ' As a child column of a ForeignKeyConstraint, a null here passes the constraint
            ' check, because null child keys are not matched against parents.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PenaltyNull() As Boolean
            ' supp_Penalty and inv_Penalty are separate columns. This answers for supp_Penalty
            ' alone.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_PenaltyColumn)
        End Function
        
        Public Sub Setsupp_PenaltyNull()
            ' Clearing the supp_ penalty leaves inv_Penalty unchanged. Neither method reads the
            ' other column.
            Me(Me.tableisvBookkeeping_CashReceipt.supp_PenaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_UniId obeys the same AllowDBNull rule as every other column. If the table marks it
        ''' non-nullable, or it belongs to a primary key (which forces AllowDBNull to False), the
        ''' null assignment throws.
        ''' </summary>
        Public Function Isinv_UniIdNull() As Boolean
            ' On a deleted row this throws DeletedRowInaccessibleException instead of returning a
            ' result, like every Is...Null method here.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_UniIdColumn)
        End Function
        
        Public Sub Setinv_UniIdNull()
            ' If a DataRelation with a ForeignKeyConstraint uses inv_UniId as its parent column,
            ' the default Cascade update rule writes the null into the matching child rows as
            ' well.
            Me(Me.tableisvBookkeeping_CashReceipt.inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_invtype_UniIdNull() As Boolean
            ' Tests only inv_invtype_UniId. No check is made that the other inv_ reference columns
            ' are filled.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_invtype_UniIdColumn)
        End Function
        
        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_paymode_UniIdNull() As Boolean
            ' True means no payment mode reference is stored in this column. A stored value
            ' returns False, whatever it is.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_paymode_UniIdColumn)
        End Function
        
        Public Sub Setinv_paymode_UniIdNull()
            ' If this column is a parent key in a relation whose UpdateRule is None, the null
            ' write throws, because the child rows would lose their parent.
            Me(Me.tableisvBookkeeping_CashReceipt.inv_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_curr_UniIdNull() As Boolean
            ' This test says nothing about inv_CurrRateFulFill or inv_CurrRatePayment. Each rate
            ' has its own check.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_curr_UniIdColumn)
        End Function
        
        Public Sub Setinv_curr_UniIdNull()
            ' Clearing the currency reference leaves inv_Price and the rate columns as they were.
            ' No amount is recomputed.
            Me(Me.tableisvBookkeeping_CashReceipt.inv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_office_UniIdNull() As Boolean
            ' inv_office_UniId is a different column from supp_office_TechId_Cost. Each has its
            ' own null check.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_office_UniIdColumn)
        End Function
        
        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_center_UniIdNull() As Boolean
            ' Only DBNull.Value makes this True. Any stored value returns False.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_center_UniIdColumn)
        End Function
        
        Public Sub Setinv_center_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_user_UniIdNull() As Boolean
            ' This reads the inv_user_UniId column only. Other user references are checked
            ' separately.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_user_UniIdColumn)
        End Function
        
        Public Sub Setinv_user_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniIdNull() As Boolean
            ' inv_client_UniId and inv_client_UniId_Agent are independent. This tests the first
            ' alone.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_client_UniIdColumn)
        End Function
        
        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_res_TechIdNull() As Boolean
            ' True means no value is stored in inv_res_TechId. inv_ReservationNumber may still be
            ' set.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_res_TechIdColumn)
        End Function
        
        Public Sub Setinv_res_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The inv_inv_UniId_Storno, inv_inv_UniId_Correction and inv_inv_UniId_Advance columns are
        ''' independent. A row can hold any combination of them as null.
        ''' </summary>
        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            ' Example: a row with inv_inv_UniId_Storno set, and the Correction and Advance columns
            ' null, returns False here and True from the other two checks.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_StornoColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_StornoNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_CorrectionColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_CorrectionNull()
            ' Clearing the correction reference leaves the Storno and Advance columns unchanged.
            Me(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_AdvanceNull() As Boolean
            ' A null advance reference does not imply a null inv_AdvanceSum. Test both where both
            ' matter.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_AdvanceColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_AdvanceNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_AdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_country_UniIdNull() As Boolean
            ' inv_country_UniId is separate from supp_CustomerCountry_UniId. This checks the inv_
            ' column only.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_country_UniIdColumn)
        End Function
        
        Public Sub Setinv_country_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NumberNull() As Boolean
            ' A null number is not zero. When this returns True, the raw item is DBNull.Value and
            ' does not convert.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_NumberColumn)
        End Function
        
        Public Sub Setinv_NumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NameNull() As Boolean
            ' inv_Name, inv_PostCode, inv_City and inv_Address are each tested alone. A partly
            ' empty inv_ address is possible.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_PostCodeColumn)
        End Function
        
        Public Sub Setinv_PostCodeNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CityNull() As Boolean
            ' Only DBNull.Value makes this True. Stored text of any length returns False.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_CityColumn)
        End Function
        
        Public Sub Setinv_CityNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_AddressColumn)
        End Function
        
        Public Sub Setinv_AddressNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_MakeOutDateNull() As Boolean
            ' A null date does not convert with CDate. Test this before formatting or comparing
            ' inv_MakeOutDate.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_MakeOutDateColumn)
        End Function
        
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_FulFilmentDateNull() As Boolean
            ' True only when inv_FulFilmentDate holds DBNull.Value. inv_CurrRateFulFill is tested
            ' separately.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_FulFilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulFilmentDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeadlineDateNull() As Boolean
            ' Before comparing the deadline with another date, test both sides. A null on either
            ' side leaves nothing to compare.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_DeadlineDateColumn)
        End Function
        
        Public Sub Setinv_DeadlineDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PaymentDateNull() As Boolean
            ' A null payment date does not clear inv_CurrRatePayment or inv_CreditedDate. Each
            ' column keeps its own state.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_PaymentDateColumn)
        End Function
        
        Public Sub Setinv_PaymentDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing one end of the trip leaves the other end set. Nothing here keeps
        ''' inv_TripDateFrom and inv_TripDateTo both present or in order.
        ''' </summary>
        Public Function Isinv_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_TripDateFromColumn)
        End Function
        
        Public Sub Setinv_TripDateFromNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateToNull() As Boolean
            ' Example: from set and to null gives False from Isinv_TripDateFromNull and True here,
            ' so any length worked out from both dates must handle the one-sided case.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_TripDateToColumn)
        End Function
        
        Public Sub Setinv_TripDateToNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceNull() As Boolean
            ' Example: prices of 40, null and 60 over three rows sum to 100 when rows where this
            ' returns True are skipped. CDec on the null row throws.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_PriceColumn)
        End Function
        
        Public Sub Setinv_PriceNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_Price and inv_PriceHUF are cleared independently, so one can be null while the other
        ''' still holds a value. Neither method derives one from the other.
        ''' </summary>
        Public Function Isinv_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_PriceHUFColumn)
        End Function
        
        Public Sub Setinv_PriceHUFNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_CurrRateFulFill and inv_CurrRatePayment are separate columns and are nulled
        ''' separately. Clearing a rate leaves the prices that may depend on it unchanged.
        ''' </summary>
        Public Function Isinv_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setinv_CurrRateFulFillNull()
            ' Clearing the rate leaves inv_PriceHUF unchanged. Nothing here recomputes one from
            ' the other.
            Me(Me.tableisvBookkeeping_CashReceipt.inv_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setinv_CurrRatePaymentNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentHeaderNull() As Boolean
            ' inv_CommentHeader and inv_CommentFooter are independent. This checks the header
            ' alone.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_CommentHeaderColumn)
        End Function
        
        Public Sub Setinv_CommentHeaderNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentFooterNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_CommentFooterColumn)
        End Function
        
        Public Sub Setinv_CommentFooterNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_CommentFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For flag columns such as inv_Printed, a null means no value is stored, which is distinct
        ''' from False. Test this before treating the row as not printed.
        ''' </summary>
        Public Function Isinv_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_PrintedColumn)
        End Function
        
        ''' <summary>
        ''' Clearing inv_Printed leaves inv_PrintCount untouched. Those two columns never change
        ''' together through these methods.
        ''' </summary>
        Public Sub Setinv_PrintedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_PrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null print count is distinct from zero, and clearing it does not change inv_Printed.
        ''' </summary>
        Public Function Isinv_PrintCountNull() As Boolean
            ' Example: a stored count of 0 returns False here, and only a cleared count returns
            ' True, so zero and missing stay distinguishable.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_PrintCountColumn)
        End Function
        
        Public Sub Setinv_PrintCountNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_PrintCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_PackageColumn)
        End Function
        
        Public Sub Setinv_PackageNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_StornoDateNull() As Boolean
            ' A null storno date does not clear inv_inv_UniId_Storno. Each column is handled by
            ' its own method.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_StornoDateColumn)
        End Function
        
        Public Sub Setinv_StornoDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredNull() As Boolean
            ' inv_Delivered and supp_Delivered are separate flags with separate null states.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_DeliveredColumn)
        End Function
        
        Public Sub Setinv_DeliveredNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredDateNull() As Boolean
            ' Clearing the delivery flag does not clear this date, and the reverse also holds.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_DeliveredDateColumn)
        End Function
        
        Public Sub Setinv_DeliveredDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_ContractPriceColumn)
        End Function
        
        Public Sub Setinv_ContractPriceNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PositionNumberNull() As Boolean
            ' inv_PositionNumber and supp_PositionNumber are independent. This answers for the
            ' inv_ column only.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_PositionNumberColumn)
        End Function
        
        Public Sub Setinv_PositionNumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_GeneratedColumn)
        End Function
        
        Public Sub Setinv_GeneratedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReportFileNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_ReportFileColumn)
        End Function
        
        Public Sub Setinv_ReportFileNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_ReportFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PremiumNull() As Boolean
            ' inv_Premium is tested alone. supp_Premium and supp_PremiumPrice have their own
            ' checks.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_PremiumColumn)
        End Function
        
        Public Sub Setinv_PremiumNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_PremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_lang_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_lang_UniIdColumn)
        End Function
        
        Public Sub Setinv_lang_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_lang_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniId_AgentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_client_UniId_AgentColumn)
        End Function
        
        Public Sub Setinv_client_UniId_AgentNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_client_UniId_AgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATClosedNull() As Boolean
            ' inv_VATClosed and inv_VATDate are cleared and tested separately, like their supp_
            ' counterparts.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_VATClosedColumn)
        End Function
        
        Public Sub Setinv_VATClosedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_VATDateColumn)
        End Function
        
        Public Sub Setinv_VATDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_ReservationNumberColumn)
        End Function
        
        Public Sub Setinv_ReservationNumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_ReservationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PremiumInvoiceReceivedNull() As Boolean
            ' A null flag is not the same as False. Only DBNull.Value makes this True.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_PremiumInvoiceReceivedColumn)
        End Function
        
        Public Sub Setinv_PremiumInvoiceReceivedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_PremiumInvoiceReceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReportNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_ReportColumn)
        End Function
        
        Public Sub Setinv_ReportNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_ReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_ts gets no special handling here. Clearing it only writes a null into this row.
        ''' </summary>
        Public Function Isinv_tsNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_tsColumn)
        End Function
        
        Public Sub Setinv_tsNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_AdvanceSumNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_AdvanceSumColumn)
        End Function
        
        Public Sub Setinv_AdvanceSumNull()
            ' Clearing the advance sum leaves inv_inv_UniId_Advance as it was.
            Me(Me.tableisvBookkeeping_CashReceipt.inv_AdvanceSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null discount is distinct from a zero discount. Code applying discounts or penalties
        ''' should test these flags rather than assume zero.
        ''' </summary>
        Public Function Isinv_DiscountNull() As Boolean
            ' Example: discounts of 5, null and 10 over three rows total 15 when rows where this
            ' returns True are skipped. Treating the null as a number throws on the second row.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_DiscountColumn)
        End Function
        
        Public Sub Setinv_DiscountNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ExportedNull() As Boolean
            ' When this returns True, CBool on the raw item throws InvalidCastException. Test this
            ' before branching on the flag.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_ExportedColumn)
        End Function
        
        Public Sub Setinv_ExportedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_ExportedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_bankacc_UniIdNull() As Boolean
            ' True means no bank account reference is stored. No lookup is made in any other
            ' table.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_bankacc_UniIdColumn)
        End Function
        
        Public Sub Setinv_bankacc_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_bankacc_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PenaltyNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_PenaltyColumn)
        End Function
        
        Public Sub Setinv_PenaltyNull()
            ' Clearing inv_Penalty leaves supp_Penalty and inv_Discount unchanged.
            Me(Me.tableisvBookkeeping_CashReceipt.inv_PenaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_CreditedDate is cleared on its own. Clearing it leaves inv_PaymentDate and
        ''' inv_StornoDate as they were.
        ''' </summary>
        Public Function Isinv_CreditedDateNull() As Boolean
            ' True only for DBNull.Value in inv_CreditedDate. inv_PaymentDate and inv_StornoDate
            ' are tested separately.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.inv_CreditedDateColumn)
        End Function
        
        Public Sub Setinv_CreditedDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.inv_CreditedDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
