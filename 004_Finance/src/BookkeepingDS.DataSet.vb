Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet

    Partial Public Class istBookKeepingConfigDataTable
        Inherits Global.System.Data.DataTable


        Public Sub New()
            MyBase.New
            Me.TableName = "istBookKeepingConfig"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property bookcfg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_UniId
            End Get
        End Property

        Public ReadOnly Property bookcfg_CustomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_Customer
            End Get
        End Property

        Public ReadOnly Property bookcfg_Customer_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_Customer_T
            End Get
        End Property

        Public ReadOnly Property bookcfg_Customer_ElseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_Customer_Else
            End Get
        End Property

        Public ReadOnly Property bookcfg_AdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_Advance
            End Get
        End Property

        Public ReadOnly Property bookcfg_Advance_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_Advance_T
            End Get
        End Property

        Public ReadOnly Property bookcfg_Advance_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_Advance_K
            End Get
        End Property

        Public ReadOnly Property bookcfg_Advance_AFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_Advance_AFA
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalCustomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalCustomer
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalCustomer_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalCustomer_T
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalCustomerRepr_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalCustomerRepr_T
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalAdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalAdvance
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalAdvance_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalAdvance_T
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalAdvance_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalAdvance_K
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalAdvance_AFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalAdvance_AFA
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalAdvanceRepr_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalAdvanceRepr_T
            End Get
        End Property

        Public ReadOnly Property bookcfg_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_Supplier
            End Get
        End Property

        Public ReadOnly Property bookcfg_Supplier_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_Supplier_T
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalSupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalSupplier
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalSupplier_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalSupplier_T
            End Get
        End Property

        Public ReadOnly Property bookcfg_InvoiceOrBookingReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_InvoiceOrBookingReference
            End Get
        End Property

        Public ReadOnly Property bookcfg_CheckBeforeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_CheckBefore
            End Get
        End Property

        Public ReadOnly Property bookcfg_CloseAfterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_CloseAfter
            End Get
        End Property

        Public ReadOnly Property bookcfg_SettlementInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_SettlementInterior
            End Get
        End Property

        Public ReadOnly Property bookcfg_SettlementInterior_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_SettlementInterior_T
            End Get
        End Property

        Public ReadOnly Property bookcfg_SettlementExteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_SettlementExterior
            End Get
        End Property

        Public ReadOnly Property bookcfg_SettlementExterior_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_SettlementExterior_T
            End Get
        End Property

        Public ReadOnly Property bookcfg_CustomerRegisterBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_CustomerRegisterBook
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalCustomerRegisterBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalCustomerRegisterBook
            End Get
        End Property

        Public ReadOnly Property bookcfg_AdvanceRegisterBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_AdvanceRegisterBook
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalAdvanceRegisterBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalAdvanceRegisterBook
            End Get
        End Property

        Public ReadOnly Property bookcfg_SupplierRegisterBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_SupplierRegisterBook
            End Get
        End Property

        Public ReadOnly Property bookcfg_ExternalSupplierRegisterBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_ExternalSupplierRegisterBook
            End Get
        End Property

        Public ReadOnly Property bookcfg_SettlementInteriorRegisterBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_SettlementInteriorRegisterBook
            End Get
        End Property

        Public ReadOnly Property bookcfg_SettlementExteriorRegisterBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_SettlementExteriorRegisterBook
            End Get
        End Property

        Public ReadOnly Property bookcfg_CustomerFlightTicketNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_CustomerFlightTicketNumber
            End Get
        End Property

        Public ReadOnly Property bookcfg_CustomerTaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_CustomerTaxNumber
            End Get
        End Property

        Public ReadOnly Property bookcfg_CustomerRegFeeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_CustomerRegFeeNumber
            End Get
        End Property

        Public ReadOnly Property bookcfg_SupplierFlightTicketNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_SupplierFlightTicketNumber
            End Get
        End Property

        Public ReadOnly Property bookcfg_SupplierTaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_SupplierTaxNumber
            End Get
        End Property

        Public ReadOnly Property bookcfg_SupplierOutFlightTicketNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_SupplierOutFlightTicketNumber
            End Get
        End Property

        Public ReadOnly Property bookcfg_SupplierOutTaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_SupplierOutTaxNumber
            End Get
        End Property

        Public ReadOnly Property bookcfg_AdvanceCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_AdvanceCredit
            End Get
        End Property

        Public ReadOnly Property bookcfg_InsuranceOnReservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbookcfg_InsuranceOnReservation
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istBookKeepingConfigRow
            Get
                Return CType(Me.Rows(index),istBookKeepingConfigRow)
            End Get
        End Property

        Public Overloads Sub AddistBookKeepingConfigRow(ByVal row As istBookKeepingConfigRow)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBookKeepingConfigDataTable = CType(MyBase.Clone,istBookKeepingConfigDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBookKeepingConfigDataTable
        End Function

        Friend Sub InitVars()
            Me.columnbookcfg_UniId = MyBase.Columns("bookcfg_UniId")
            Me.columnbookcfg_Customer = MyBase.Columns("bookcfg_Customer")
            Me.columnbookcfg_Customer_T = MyBase.Columns("bookcfg_Customer_T")
            Me.columnbookcfg_Customer_Else = MyBase.Columns("bookcfg_Customer_Else")
            Me.columnbookcfg_Advance = MyBase.Columns("bookcfg_Advance")
            Me.columnbookcfg_Advance_T = MyBase.Columns("bookcfg_Advance_T")
            Me.columnbookcfg_Advance_K = MyBase.Columns("bookcfg_Advance_K")
            Me.columnbookcfg_Advance_AFA = MyBase.Columns("bookcfg_Advance_AFA")
            Me.columnbookcfg_ExternalCustomer = MyBase.Columns("bookcfg_ExternalCustomer")
            Me.columnbookcfg_ExternalCustomer_T = MyBase.Columns("bookcfg_ExternalCustomer_T")
            Me.columnbookcfg_ExternalCustomerRepr_T = MyBase.Columns("bookcfg_ExternalCustomerRepr_T")
            Me.columnbookcfg_ExternalAdvance = MyBase.Columns("bookcfg_ExternalAdvance")
            Me.columnbookcfg_ExternalAdvance_T = MyBase.Columns("bookcfg_ExternalAdvance_T")
            Me.columnbookcfg_ExternalAdvance_K = MyBase.Columns("bookcfg_ExternalAdvance_K")
            Me.columnbookcfg_ExternalAdvance_AFA = MyBase.Columns("bookcfg_ExternalAdvance_AFA")
            Me.columnbookcfg_ExternalAdvanceRepr_T = MyBase.Columns("bookcfg_ExternalAdvanceRepr_T")
            Me.columnbookcfg_Supplier = MyBase.Columns("bookcfg_Supplier")
            Me.columnbookcfg_Supplier_T = MyBase.Columns("bookcfg_Supplier_T")
            Me.columnbookcfg_ExternalSupplier = MyBase.Columns("bookcfg_ExternalSupplier")
            Me.columnbookcfg_ExternalSupplier_T = MyBase.Columns("bookcfg_ExternalSupplier_T")
            Me.columnbookcfg_InvoiceOrBookingReference = MyBase.Columns("bookcfg_InvoiceOrBookingReference")
            Me.columnbookcfg_CheckBefore = MyBase.Columns("bookcfg_CheckBefore")
            Me.columnbookcfg_CloseAfter = MyBase.Columns("bookcfg_CloseAfter")
            Me.columnbookcfg_SettlementInterior = MyBase.Columns("bookcfg_SettlementInterior")
            Me.columnbookcfg_SettlementInterior_T = MyBase.Columns("bookcfg_SettlementInterior_T")
            Me.columnbookcfg_SettlementExterior = MyBase.Columns("bookcfg_SettlementExterior")
            Me.columnbookcfg_SettlementExterior_T = MyBase.Columns("bookcfg_SettlementExterior_T")
            Me.columnbookcfg_CustomerRegisterBook = MyBase.Columns("bookcfg_CustomerRegisterBook")
            Me.columnbookcfg_ExternalCustomerRegisterBook = MyBase.Columns("bookcfg_ExternalCustomerRegisterBook")
            Me.columnbookcfg_AdvanceRegisterBook = MyBase.Columns("bookcfg_AdvanceRegisterBook")
            Me.columnbookcfg_ExternalAdvanceRegisterBook = MyBase.Columns("bookcfg_ExternalAdvanceRegisterBook")
            Me.columnbookcfg_SupplierRegisterBook = MyBase.Columns("bookcfg_SupplierRegisterBook")
            Me.columnbookcfg_ExternalSupplierRegisterBook = MyBase.Columns("bookcfg_ExternalSupplierRegisterBook")
            Me.columnbookcfg_SettlementInteriorRegisterBook = MyBase.Columns("bookcfg_SettlementInteriorRegisterBook")
            Me.columnbookcfg_SettlementExteriorRegisterBook = MyBase.Columns("bookcfg_SettlementExteriorRegisterBook")
            Me.columnbookcfg_CustomerFlightTicketNumber = MyBase.Columns("bookcfg_CustomerFlightTicketNumber")
            Me.columnbookcfg_CustomerTaxNumber = MyBase.Columns("bookcfg_CustomerTaxNumber")
            Me.columnbookcfg_CustomerRegFeeNumber = MyBase.Columns("bookcfg_CustomerRegFeeNumber")
            Me.columnbookcfg_SupplierFlightTicketNumber = MyBase.Columns("bookcfg_SupplierFlightTicketNumber")
            Me.columnbookcfg_SupplierTaxNumber = MyBase.Columns("bookcfg_SupplierTaxNumber")
            Me.columnbookcfg_SupplierOutFlightTicketNumber = MyBase.Columns("bookcfg_SupplierOutFlightTicketNumber")
            Me.columnbookcfg_SupplierOutTaxNumber = MyBase.Columns("bookcfg_SupplierOutTaxNumber")
            Me.columnbookcfg_AdvanceCredit = MyBase.Columns("bookcfg_AdvanceCredit")
            Me.columnbookcfg_InsuranceOnReservation = MyBase.Columns("bookcfg_InsuranceOnReservation")
        End Sub

        Private Sub InitClass()
            Me.columnbookcfg_UniId = New Global.System.Data.DataColumn("bookcfg_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_UniId)
            Me.columnbookcfg_Customer = New Global.System.Data.DataColumn("bookcfg_Customer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_Customer)
            Me.columnbookcfg_Customer_T = New Global.System.Data.DataColumn("bookcfg_Customer_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_Customer_T)
            Me.columnbookcfg_Customer_Else = New Global.System.Data.DataColumn("bookcfg_Customer_Else", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_Customer_Else)
            Me.columnbookcfg_Advance = New Global.System.Data.DataColumn("bookcfg_Advance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_Advance)
            Me.columnbookcfg_Advance_T = New Global.System.Data.DataColumn("bookcfg_Advance_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_Advance_T)
            Me.columnbookcfg_Advance_K = New Global.System.Data.DataColumn("bookcfg_Advance_K", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_Advance_K)
            Me.columnbookcfg_Advance_AFA = New Global.System.Data.DataColumn("bookcfg_Advance_AFA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_Advance_AFA)
            Me.columnbookcfg_ExternalCustomer = New Global.System.Data.DataColumn("bookcfg_ExternalCustomer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalCustomer)
            Me.columnbookcfg_ExternalCustomer_T = New Global.System.Data.DataColumn("bookcfg_ExternalCustomer_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalCustomer_T)
            Me.columnbookcfg_ExternalCustomerRepr_T = New Global.System.Data.DataColumn("bookcfg_ExternalCustomerRepr_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalCustomerRepr_T)
            Me.columnbookcfg_ExternalAdvance = New Global.System.Data.DataColumn("bookcfg_ExternalAdvance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalAdvance)
            Me.columnbookcfg_ExternalAdvance_T = New Global.System.Data.DataColumn("bookcfg_ExternalAdvance_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalAdvance_T)
            Me.columnbookcfg_ExternalAdvance_K = New Global.System.Data.DataColumn("bookcfg_ExternalAdvance_K", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalAdvance_K)
            Me.columnbookcfg_ExternalAdvance_AFA = New Global.System.Data.DataColumn("bookcfg_ExternalAdvance_AFA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalAdvance_AFA)
            Me.columnbookcfg_ExternalAdvanceRepr_T = New Global.System.Data.DataColumn("bookcfg_ExternalAdvanceRepr_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalAdvanceRepr_T)
            Me.columnbookcfg_Supplier = New Global.System.Data.DataColumn("bookcfg_Supplier", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_Supplier)
            Me.columnbookcfg_Supplier_T = New Global.System.Data.DataColumn("bookcfg_Supplier_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_Supplier_T)
            Me.columnbookcfg_ExternalSupplier = New Global.System.Data.DataColumn("bookcfg_ExternalSupplier", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalSupplier)
            Me.columnbookcfg_ExternalSupplier_T = New Global.System.Data.DataColumn("bookcfg_ExternalSupplier_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalSupplier_T)
            Me.columnbookcfg_InvoiceOrBookingReference = New Global.System.Data.DataColumn("bookcfg_InvoiceOrBookingReference", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_InvoiceOrBookingReference)
            Me.columnbookcfg_CheckBefore = New Global.System.Data.DataColumn("bookcfg_CheckBefore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_CheckBefore)
            Me.columnbookcfg_CloseAfter = New Global.System.Data.DataColumn("bookcfg_CloseAfter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_CloseAfter)
            Me.columnbookcfg_SettlementInterior = New Global.System.Data.DataColumn("bookcfg_SettlementInterior", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_SettlementInterior)
            Me.columnbookcfg_SettlementInterior_T = New Global.System.Data.DataColumn("bookcfg_SettlementInterior_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_SettlementInterior_T)
            Me.columnbookcfg_SettlementExterior = New Global.System.Data.DataColumn("bookcfg_SettlementExterior", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_SettlementExterior)
            Me.columnbookcfg_SettlementExterior_T = New Global.System.Data.DataColumn("bookcfg_SettlementExterior_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_SettlementExterior_T)
            Me.columnbookcfg_CustomerRegisterBook = New Global.System.Data.DataColumn("bookcfg_CustomerRegisterBook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_CustomerRegisterBook)
            Me.columnbookcfg_ExternalCustomerRegisterBook = New Global.System.Data.DataColumn("bookcfg_ExternalCustomerRegisterBook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalCustomerRegisterBook)
            Me.columnbookcfg_AdvanceRegisterBook = New Global.System.Data.DataColumn("bookcfg_AdvanceRegisterBook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_AdvanceRegisterBook)
            Me.columnbookcfg_ExternalAdvanceRegisterBook = New Global.System.Data.DataColumn("bookcfg_ExternalAdvanceRegisterBook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalAdvanceRegisterBook)
            Me.columnbookcfg_SupplierRegisterBook = New Global.System.Data.DataColumn("bookcfg_SupplierRegisterBook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_SupplierRegisterBook)
            Me.columnbookcfg_ExternalSupplierRegisterBook = New Global.System.Data.DataColumn("bookcfg_ExternalSupplierRegisterBook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_ExternalSupplierRegisterBook)
            Me.columnbookcfg_SettlementInteriorRegisterBook = New Global.System.Data.DataColumn("bookcfg_SettlementInteriorRegisterBook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_SettlementInteriorRegisterBook)
            Me.columnbookcfg_SettlementExteriorRegisterBook = New Global.System.Data.DataColumn("bookcfg_SettlementExteriorRegisterBook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_SettlementExteriorRegisterBook)
            Me.columnbookcfg_CustomerFlightTicketNumber = New Global.System.Data.DataColumn("bookcfg_CustomerFlightTicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_CustomerFlightTicketNumber)
            Me.columnbookcfg_CustomerTaxNumber = New Global.System.Data.DataColumn("bookcfg_CustomerTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_CustomerTaxNumber)
            Me.columnbookcfg_CustomerRegFeeNumber = New Global.System.Data.DataColumn("bookcfg_CustomerRegFeeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_CustomerRegFeeNumber)
            Me.columnbookcfg_SupplierFlightTicketNumber = New Global.System.Data.DataColumn("bookcfg_SupplierFlightTicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_SupplierFlightTicketNumber)
            Me.columnbookcfg_SupplierTaxNumber = New Global.System.Data.DataColumn("bookcfg_SupplierTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_SupplierTaxNumber)
            Me.columnbookcfg_SupplierOutFlightTicketNumber = New Global.System.Data.DataColumn("bookcfg_SupplierOutFlightTicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_SupplierOutFlightTicketNumber)
            Me.columnbookcfg_SupplierOutTaxNumber = New Global.System.Data.DataColumn("bookcfg_SupplierOutTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_SupplierOutTaxNumber)
            Me.columnbookcfg_AdvanceCredit = New Global.System.Data.DataColumn("bookcfg_AdvanceCredit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_AdvanceCredit)
            Me.columnbookcfg_InsuranceOnReservation = New Global.System.Data.DataColumn("bookcfg_InsuranceOnReservation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookcfg_InsuranceOnReservation)
        End Sub

        Public Function NewistBookKeepingConfigRow() As istBookKeepingConfigRow
            Return CType(Me.NewRow,istBookKeepingConfigRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBookKeepingConfigRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBookKeepingConfigRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istBookKeepingConfigRowChanged(Me, New istBookKeepingConfigRowChangeEvent(CType(e.Row,istBookKeepingConfigRow), e.Action))
        End Sub

    End Class

    Partial Public Class istBookKeepingConfigRow
        Inherits Global.System.Data.DataRow

        Public Function Isbookcfg_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_UniIdColumn)
        End Function

        Public Sub Setbookcfg_UniIdNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbookcfg_Supplier_TNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_Supplier_TColumn)
        End Function

        Public Sub Setbookcfg_Supplier_TNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_Supplier_TColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istBookKeepingConfigRowChangeEvent
        Inherits Global.System.EventArgs

    End Class

    Partial Public Class istCashReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columncashrec_inv_UniId As Global.System.Data.DataColumn
        Private columncashrec_supp_UniId As Global.System.Data.DataColumn
        Private columncashrec_insinv_UniId As Global.System.Data.DataColumn
        Private columncashrec_tokentype_TechId As Global.System.Data.DataColumn
        Private columncashrec_Number As Global.System.Data.DataColumn
        Private columncashrec_Date As Global.System.Data.DataColumn
        Private columncashrec_Name As Global.System.Data.DataColumn
        Private columncashrec_curr_UniId As Global.System.Data.DataColumn
        Private columncashrec_PriceSum As Global.System.Data.DataColumn
        Private columncashrec_PricePayed As Global.System.Data.DataColumn
        Private columncashrec_PriceBase As Global.System.Data.DataColumn
        Private columncashrec_PriceSumHUF As Global.System.Data.DataColumn
        Private columncashrec_Item1 As Global.System.Data.DataColumn
        Private columncashrec_Item2 As Global.System.Data.DataColumn
        Private columncashrec_Item3 As Global.System.Data.DataColumn
        Private columncashrec_Price1 As Global.System.Data.DataColumn
        Private columncashrec_Price2 As Global.System.Data.DataColumn
        Private columncashrec_Price3 As Global.System.Data.DataColumn
        Private columncashrec_PriceHUF1 As Global.System.Data.DataColumn
        Private columncashrec_PriceHUF2 As Global.System.Data.DataColumn
        Private columncashrec_PriceHUF3 As Global.System.Data.DataColumn
        Private columncashrec_pretence_UniId As Global.System.Data.DataColumn
        Private columncashrec_Printed As Global.System.Data.DataColumn
        Private columncashrec_Storno As Global.System.Data.DataColumn
        Private columncashrec_TransNumber As Global.System.Data.DataColumn
        Private columncashrec_BankAccountNumber As Global.System.Data.DataColumn
        Private columncashrec_TokenNumber As Global.System.Data.DataColumn
        Private columncashrec_TokenMemberNumber As Global.System.Data.DataColumn
        Private columncashrec_Delivered As Global.System.Data.DataColumn
        Private columncashrec_DeliveredDate As Global.System.Data.DataColumn
        Private columncashrec_PositionNumber As Global.System.Data.DataColumn
        Private columncashrec_TokenCardNumber As Global.System.Data.DataColumn
        Private columncashrec_TokenLicenseNumber As Global.System.Data.DataColumn
        Private columncashrec_BankReceiptNumber As Global.System.Data.DataColumn
        Private columncashrec_BankReceiptDate As Global.System.Data.DataColumn
        Private columncashrec_Comment As Global.System.Data.DataColumn
        Private columncashrec_SysActive As Global.System.Data.DataColumn
        Private columncashrec_cashreg_UniId As Global.System.Data.DataColumn
        Private columncashrec_office_TechId As Global.System.Data.DataColumn
        Private columncashrec_user_TechId As Global.System.Data.DataColumn
        Private columncashrec_res_TechId As Global.System.Data.DataColumn
        Public Event istCashReceiptRowChanging As istCashReceiptRowChangeEventHandler
        Public Event istCashReceiptRowChanged As istCashReceiptRowChangeEventHandler
        Public Event istCashReceiptRowDeleting As istCashReceiptRowChangeEventHandler
        Public Event istCashReceiptRowDeleted As istCashReceiptRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "istCashReceipt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property cashrec_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_inv_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_supp_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_insinv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_insinv_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_tokentype_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_tokentype_TechId
            End Get
        End Property

        Public ReadOnly Property cashrec_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Number
            End Get
        End Property

        Public ReadOnly Property cashrec_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Date
            End Get
        End Property

        Public ReadOnly Property cashrec_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Name
            End Get
        End Property

        Public ReadOnly Property cashrec_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_curr_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceSum
            End Get
        End Property

        Public ReadOnly Property cashrec_PricePayedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PricePayed
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceBase
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceSumHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceSumHUF
            End Get
        End Property

        Public ReadOnly Property cashrec_Item1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item1
            End Get
        End Property

        Public ReadOnly Property cashrec_Item2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item2
            End Get
        End Property

        Public ReadOnly Property cashrec_Item3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item3
            End Get
        End Property

        Public ReadOnly Property cashrec_Price1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price1
            End Get
        End Property

        Public ReadOnly Property cashrec_Price2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price2
            End Get
        End Property

        Public ReadOnly Property cashrec_Price3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price3
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceHUF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceHUF1
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceHUF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceHUF2
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceHUF3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceHUF3
            End Get
        End Property

        Public ReadOnly Property cashrec_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_pretence_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Printed
            End Get
        End Property

        Public ReadOnly Property cashrec_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Storno
            End Get
        End Property

        Public ReadOnly Property cashrec_TransNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TransNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_BankAccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_BankAccountNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_TokenNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_TokenMemberNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenMemberNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Delivered
            End Get
        End Property

        Public ReadOnly Property cashrec_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_DeliveredDate
            End Get
        End Property

        Public ReadOnly Property cashrec_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PositionNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_TokenCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenCardNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_TokenLicenseNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenLicenseNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_BankReceiptNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_BankReceiptNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_BankReceiptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_BankReceiptDate
            End Get
        End Property

        Public ReadOnly Property cashrec_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Comment
            End Get
        End Property

        Public ReadOnly Property cashrec_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_SysActive
            End Get
        End Property

        Public ReadOnly Property cashrec_cashreg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_cashreg_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_office_TechId
            End Get
        End Property

        Public ReadOnly Property cashrec_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_user_TechId
            End Get
        End Property

        Public ReadOnly Property cashrec_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_res_TechId
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCashReceiptRow
            Get
                Return CType(Me.Rows(index),istCashReceiptRow)
            End Get
        End Property

        Public Overloads Sub AddistCashReceiptRow(ByVal row As istCashReceiptRow)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCashReceiptDataTable = CType(MyBase.Clone,istCashReceiptDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCashReceiptDataTable
        End Function

        Friend Sub InitVars()
            Me.columncashrec_inv_UniId = MyBase.Columns("cashrec_inv_UniId")
            Me.columncashrec_supp_UniId = MyBase.Columns("cashrec_supp_UniId")
            Me.columncashrec_insinv_UniId = MyBase.Columns("cashrec_insinv_UniId")
            Me.columncashrec_tokentype_TechId = MyBase.Columns("cashrec_tokentype_TechId")
            Me.columncashrec_Number = MyBase.Columns("cashrec_Number")
            Me.columncashrec_Date = MyBase.Columns("cashrec_Date")
            Me.columncashrec_Name = MyBase.Columns("cashrec_Name")
            Me.columncashrec_curr_UniId = MyBase.Columns("cashrec_curr_UniId")
            Me.columncashrec_PriceSum = MyBase.Columns("cashrec_PriceSum")
            Me.columncashrec_PricePayed = MyBase.Columns("cashrec_PricePayed")
            Me.columncashrec_PriceBase = MyBase.Columns("cashrec_PriceBase")
            Me.columncashrec_PriceSumHUF = MyBase.Columns("cashrec_PriceSumHUF")
            Me.columncashrec_Item1 = MyBase.Columns("cashrec_Item1")
            Me.columncashrec_Item2 = MyBase.Columns("cashrec_Item2")
            Me.columncashrec_Item3 = MyBase.Columns("cashrec_Item3")
            Me.columncashrec_Price1 = MyBase.Columns("cashrec_Price1")
            Me.columncashrec_Price2 = MyBase.Columns("cashrec_Price2")
            Me.columncashrec_Price3 = MyBase.Columns("cashrec_Price3")
            Me.columncashrec_PriceHUF1 = MyBase.Columns("cashrec_PriceHUF1")
            Me.columncashrec_PriceHUF2 = MyBase.Columns("cashrec_PriceHUF2")
            Me.columncashrec_PriceHUF3 = MyBase.Columns("cashrec_PriceHUF3")
            Me.columncashrec_pretence_UniId = MyBase.Columns("cashrec_pretence_UniId")
            Me.columncashrec_Printed = MyBase.Columns("cashrec_Printed")
            Me.columncashrec_Storno = MyBase.Columns("cashrec_Storno")
            Me.columncashrec_TransNumber = MyBase.Columns("cashrec_TransNumber")
            Me.columncashrec_BankAccountNumber = MyBase.Columns("cashrec_BankAccountNumber")
            Me.columncashrec_TokenNumber = MyBase.Columns("cashrec_TokenNumber")
            Me.columncashrec_TokenMemberNumber = MyBase.Columns("cashrec_TokenMemberNumber")
            Me.columncashrec_Delivered = MyBase.Columns("cashrec_Delivered")
            Me.columncashrec_DeliveredDate = MyBase.Columns("cashrec_DeliveredDate")
            Me.columncashrec_PositionNumber = MyBase.Columns("cashrec_PositionNumber")
            Me.columncashrec_TokenCardNumber = MyBase.Columns("cashrec_TokenCardNumber")
            Me.columncashrec_TokenLicenseNumber = MyBase.Columns("cashrec_TokenLicenseNumber")
            Me.columncashrec_BankReceiptNumber = MyBase.Columns("cashrec_BankReceiptNumber")
            Me.columncashrec_BankReceiptDate = MyBase.Columns("cashrec_BankReceiptDate")
            Me.columncashrec_Comment = MyBase.Columns("cashrec_Comment")
            Me.columncashrec_SysActive = MyBase.Columns("cashrec_SysActive")
            Me.columncashrec_cashreg_UniId = MyBase.Columns("cashrec_cashreg_UniId")
            Me.columncashrec_office_TechId = MyBase.Columns("cashrec_office_TechId")
            Me.columncashrec_user_TechId = MyBase.Columns("cashrec_user_TechId")
            Me.columncashrec_res_TechId = MyBase.Columns("cashrec_res_TechId")
        End Sub

        Private Sub InitClass()
            Me.columncashrec_inv_UniId = New Global.System.Data.DataColumn("cashrec_inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_inv_UniId)
            Me.columncashrec_supp_UniId = New Global.System.Data.DataColumn("cashrec_supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_supp_UniId)
            Me.columncashrec_insinv_UniId = New Global.System.Data.DataColumn("cashrec_insinv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_insinv_UniId)
            Me.columncashrec_tokentype_TechId = New Global.System.Data.DataColumn("cashrec_tokentype_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_tokentype_TechId)
            Me.columncashrec_Number = New Global.System.Data.DataColumn("cashrec_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Number)
            Me.columncashrec_Date = New Global.System.Data.DataColumn("cashrec_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Date)
            Me.columncashrec_Name = New Global.System.Data.DataColumn("cashrec_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Name)
            Me.columncashrec_curr_UniId = New Global.System.Data.DataColumn("cashrec_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_curr_UniId)
            Me.columncashrec_PriceSum = New Global.System.Data.DataColumn("cashrec_PriceSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceSum)
            Me.columncashrec_PricePayed = New Global.System.Data.DataColumn("cashrec_PricePayed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PricePayed)
            Me.columncashrec_PriceBase = New Global.System.Data.DataColumn("cashrec_PriceBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceBase)
            Me.columncashrec_PriceSumHUF = New Global.System.Data.DataColumn("cashrec_PriceSumHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceSumHUF)
            Me.columncashrec_Item1 = New Global.System.Data.DataColumn("cashrec_Item1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Item1)
            Me.columncashrec_Item2 = New Global.System.Data.DataColumn("cashrec_Item2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Item2)
            Me.columncashrec_Item3 = New Global.System.Data.DataColumn("cashrec_Item3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Item3)
            Me.columncashrec_Price1 = New Global.System.Data.DataColumn("cashrec_Price1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Price1)
            Me.columncashrec_Price2 = New Global.System.Data.DataColumn("cashrec_Price2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Price2)
            Me.columncashrec_Price3 = New Global.System.Data.DataColumn("cashrec_Price3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Price3)
            Me.columncashrec_PriceHUF1 = New Global.System.Data.DataColumn("cashrec_PriceHUF1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceHUF1)
            Me.columncashrec_PriceHUF2 = New Global.System.Data.DataColumn("cashrec_PriceHUF2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceHUF2)
            Me.columncashrec_PriceHUF3 = New Global.System.Data.DataColumn("cashrec_PriceHUF3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceHUF3)
            Me.columncashrec_pretence_UniId = New Global.System.Data.DataColumn("cashrec_pretence_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_pretence_UniId)
            Me.columncashrec_Printed = New Global.System.Data.DataColumn("cashrec_Printed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Printed)
            Me.columncashrec_Storno = New Global.System.Data.DataColumn("cashrec_Storno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Storno)
            Me.columncashrec_TransNumber = New Global.System.Data.DataColumn("cashrec_TransNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_TransNumber)
            Me.columncashrec_BankAccountNumber = New Global.System.Data.DataColumn("cashrec_BankAccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_BankAccountNumber)
            Me.columncashrec_TokenNumber = New Global.System.Data.DataColumn("cashrec_TokenNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_TokenNumber)
            Me.columncashrec_TokenMemberNumber = New Global.System.Data.DataColumn("cashrec_TokenMemberNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_TokenMemberNumber)
            Me.columncashrec_Delivered = New Global.System.Data.DataColumn("cashrec_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Delivered)
            Me.columncashrec_DeliveredDate = New Global.System.Data.DataColumn("cashrec_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_DeliveredDate)
            Me.columncashrec_PositionNumber = New Global.System.Data.DataColumn("cashrec_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PositionNumber)
            Me.columncashrec_TokenCardNumber = New Global.System.Data.DataColumn("cashrec_TokenCardNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_TokenCardNumber)
            Me.columncashrec_TokenLicenseNumber = New Global.System.Data.DataColumn("cashrec_TokenLicenseNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_TokenLicenseNumber)
            Me.columncashrec_BankReceiptNumber = New Global.System.Data.DataColumn("cashrec_BankReceiptNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_BankReceiptNumber)
            Me.columncashrec_BankReceiptDate = New Global.System.Data.DataColumn("cashrec_BankReceiptDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_BankReceiptDate)
            Me.columncashrec_Comment = New Global.System.Data.DataColumn("cashrec_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Comment)
            Me.columncashrec_SysActive = New Global.System.Data.DataColumn("cashrec_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_SysActive)
            Me.columncashrec_cashreg_UniId = New Global.System.Data.DataColumn("cashrec_cashreg_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_cashreg_UniId)
            Me.columncashrec_office_TechId = New Global.System.Data.DataColumn("cashrec_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_office_TechId)
            Me.columncashrec_user_TechId = New Global.System.Data.DataColumn("cashrec_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_user_TechId)
            Me.columncashrec_res_TechId = New Global.System.Data.DataColumn("cashrec_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_res_TechId)
        End Sub

        Public Function NewistCashReceiptRow() As istCashReceiptRow
            Return CType(Me.NewRow,istCashReceiptRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCashReceiptRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCashReceiptRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCashReceiptRowChanged(Me, New istCashReceiptRowChangeEvent(CType(e.Row,istCashReceiptRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCashReceiptRowChanging(Me, New istCashReceiptRowChangeEvent(CType(e.Row,istCashReceiptRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCashReceiptRowDeleted(Me, New istCashReceiptRowChangeEvent(CType(e.Row,istCashReceiptRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCashReceiptRowDeleting(Me, New istCashReceiptRowChangeEvent(CType(e.Row,istCashReceiptRow), e.Action))
        End Sub

        Public Sub RemoveistCashReceiptRow(ByVal row As istCashReceiptRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCashReceiptRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCashReceipt = CType(Me.Table,istCashReceiptDataTable)
        End Sub

        Public Property cashrec_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashReceipt.cashrec_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashReceipt.cashrec_SysActiveColumn) = value
            End Set
        End Property

        Public Property cashrec_cashreg_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashReceipt.cashrec_cashreg_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashReceipt.cashrec_cashreg_UniIdColumn) = value
            End Set
        End Property

        Public Property cashrec_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashReceipt.cashrec_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashReceipt.cashrec_office_TechIdColumn) = value
            End Set
        End Property

        Public Property cashrec_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashReceipt.cashrec_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashReceipt.cashrec_user_TechIdColumn) = value
            End Set
        End Property

        Public Property cashrec_res_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashReceipt.cashrec_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashReceipt.cashrec_res_TechIdColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class istCashReceiptRowChangeEvent
        Inherits Global.System.EventArgs

    End Class

    Partial Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable

        Public Event istCenterRowChanging As istCenterRowChangeEventHandler
        Public Event istCenterRowChanged As istCenterRowChangeEventHandler
        Public Event istCenterRowDeleting As istCenterRowChangeEventHandler
        Public Event istCenterRowDeleted As istCenterRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "istCenter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniId
            End Get
        End Property

        Public ReadOnly Property center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TechId
            End Get
        End Property

        Public ReadOnly Property center_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_SysActive
            End Get
        End Property

        Public ReadOnly Property center_MiteNia_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_MiteNia_UniId
            End Get
        End Property

        Public ReadOnly Property center_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_trag_UniId
            End Get
        End Property

        Public ReadOnly Property center_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Name
            End Get
        End Property

        Public ReadOnly Property center_ShortNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ShortName
            End Get
        End Property

        Public ReadOnly Property center_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PostCode
            End Get
        End Property

        Public ReadOnly Property center_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_City
            End Get
        End Property

        Public ReadOnly Property center_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Address
            End Get
        End Property

        Public ReadOnly Property center_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Country
            End Get
        End Property

        Public ReadOnly Property center_BillPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BillPostCode
            End Get
        End Property

        Public ReadOnly Property center_BillCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BillCity
            End Get
        End Property

        Public ReadOnly Property center_BillAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BillAddress
            End Get
        End Property

        Public ReadOnly Property center_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Telephone
            End Get
        End Property

        Public ReadOnly Property center_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Fax
            End Get
        End Property

        Public ReadOnly Property center_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Email
            End Get
        End Property

        Public ReadOnly Property center_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Web
            End Get
        End Property

        Public ReadOnly Property center_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TaxNumber
            End Get
        End Property

        Public ReadOnly Property center_EUTaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_EUTaxNumber
            End Get
        End Property

        Public ReadOnly Property center_LicenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Licence
            End Get
        End Property

        Public ReadOnly Property center_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Date
            End Get
        End Property

        Public ReadOnly Property center_InvoiceCopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceCopy
            End Get
        End Property

        Public ReadOnly Property center_InvoiceDeadLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceDeadLine
            End Get
        End Property

        Public ReadOnly Property center_GeneralProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_GeneralProfit
            End Get
        End Property

        Public ReadOnly Property center_ModifyFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ModifyFee
            End Get
        End Property

        Public ReadOnly Property center_CancelFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CancelFee
            End Get
        End Property

        Public ReadOnly Property center_StornoFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoFee
            End Get
        End Property

        Public ReadOnly Property center_StornoNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoNone
            End Get
        End Property

        Public ReadOnly Property center_StornoIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoInc
            End Get
        End Property

        Public ReadOnly Property center_StornoAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoAdd
            End Get
        End Property

        Public ReadOnly Property center_StornoDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoDateFrom
            End Get
        End Property

        Public ReadOnly Property center_CurrencyEnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CurrencyEnabled
            End Get
        End Property

        Public ReadOnly Property center_ReceiptRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReceiptRequired
            End Get
        End Property

        Public ReadOnly Property center_DetailedInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DetailedInvoice
            End Get
        End Property

        Public ReadOnly Property center_ShowPaymentInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ShowPaymentInvoice
            End Get
        End Property

        Public ReadOnly Property center_ShowMiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ShowMite
            End Get
        End Property

        Public ReadOnly Property center_defaultcurrency_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_defaultcurrency_UniId
            End Get
        End Property

        Public ReadOnly Property center_bookkeeper_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_bookkeeper_UniId
            End Get
        End Property

        Public ReadOnly Property center_QUALARAFilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_QUALARAFilePath
            End Get
        End Property

        Public ReadOnly Property center_NUraIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NUraIP
            End Get
        End Property

        Public ReadOnly Property center_NALoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NALogin
            End Get
        End Property

        Public ReadOnly Property center_NAPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NAPassword
            End Get
        End Property

        Public ReadOnly Property center_FinancialCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FinancialClose
            End Get
        End Property

        Public ReadOnly Property center_CompanyLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CompanyLogo
            End Get
        End Property

        Public ReadOnly Property center_LockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Lock
            End Get
        End Property

        Public ReadOnly Property center_VersionMajorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VersionMajor
            End Get
        End Property

        Public ReadOnly Property center_VersionMinorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VersionMinor
            End Get
        End Property

        Public ReadOnly Property center_VersionBuildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VersionBuild
            End Get
        End Property

        Public ReadOnly Property center_PdfFilesPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PdfFilesPath
            End Get
        End Property

        Public ReadOnly Property center_BookKeepingMarkDeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BookKeepingMarkDelivered
            End Get
        End Property

        Public ReadOnly Property center_UsePartnerBookingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UsePartnerBookingCode
            End Get
        End Property

        Public ReadOnly Property center_InvoiceAdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceAdvance
            End Get
        End Property

        Public ReadOnly Property center_InvoicePaymentrequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoicePaymentrequest
            End Get
        End Property

        Public ReadOnly Property center_InvoiceOppressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceOppress
            End Get
        End Property

        Public ReadOnly Property center_InvoiceNumberYearlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceNumberYearly
            End Get
        End Property

        Public ReadOnly Property center_CashReceiptNumberYearlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CashReceiptNumberYearly
            End Get
        End Property

        Public ReadOnly Property center_FinancialCloseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FinancialCloseDate
            End Get
        End Property

        Public ReadOnly Property center_InvoiceMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceMargin
            End Get
        End Property

        Public ReadOnly Property center_ClientCodeIsNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ClientCodeIsNumber
            End Get
        End Property

        Public ReadOnly Property center_DefaultSupplierCurrency_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DefaultSupplierCurrency_UniId
            End Get
        End Property

        Public ReadOnly Property center_ReservationDeadlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationDeadline
            End Get
        End Property

        Public ReadOnly Property center_ReservationConditionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationConditional
            End Get
        End Property

        Public ReadOnly Property center_ReservationMaxLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationMaxLength
            End Get
        End Property

        Public ReadOnly Property center_InvoiceCheckFulFilmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceCheckFulFilment
            End Get
        End Property

        Public ReadOnly Property center_GenerateInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_GenerateInvoice
            End Get
        End Property

        Public ReadOnly Property center_GenerateDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_GenerateDays
            End Get
        End Property

        Public ReadOnly Property center_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Ticket
            End Get
        End Property

        Public ReadOnly Property center_VoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Voucher
            End Get
        End Property

        Public ReadOnly Property center_InvoiceWithoutInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceWithoutInsurance
            End Get
        End Property

        Public ReadOnly Property center_DetailedAdvanceInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DetailedAdvanceInvoice
            End Get
        End Property

        Public ReadOnly Property center_InvoiceRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceRequired
            End Get
        End Property

        Public ReadOnly Property center_UniqueOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniqueOrder
            End Get
        End Property

        Public ReadOnly Property center_UniqueOrderFormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniqueOrderForm
            End Get
        End Property

        Public ReadOnly Property center_UniqueVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniqueVoucher
            End Get
        End Property

        Public ReadOnly Property center_UniqueConfirmationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniqueConfirmation
            End Get
        End Property

        Public ReadOnly Property center_UniqueRequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniqueRequest
            End Get
        End Property

        Public ReadOnly Property center_CashReceiptandInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CashReceiptandInvoice
            End Get
        End Property

        Public ReadOnly Property center_InvoiceandCashReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceandCashReceipt
            End Get
        End Property

        Public ReadOnly Property center_ManualCashRegisterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ManualCashRegister
            End Get
        End Property

        Public ReadOnly Property center_CheckonInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CheckonInvoice
            End Get
        End Property

        Public ReadOnly Property center_PackageWithGeneralProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PackageWithGeneralProfit
            End Get
        End Property

        Public ReadOnly Property center_NonPackageWithGeneralProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NonPackageWithGeneralProfit
            End Get
        End Property

        Public ReadOnly Property center_PackageDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PackageDiscount
            End Get
        End Property

        Public ReadOnly Property center_PaySupplierAfterConfirmedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaySupplierAfterConfirmed
            End Get
        End Property

        Public ReadOnly Property center_CurrencyRateImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CurrencyRateImport
            End Get
        End Property

        Public ReadOnly Property center_ReservationStornoInvoiceAdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationStornoInvoiceAdvance
            End Get
        End Property

        Public ReadOnly Property center_ReservationStornoInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationStornoInvoice
            End Get
        End Property

        Public ReadOnly Property center_GenerateAdvanceInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_GenerateAdvanceInvoice
            End Get
        End Property

        Public ReadOnly Property center_ModulesCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ModulesCode
            End Get
        End Property

        Public ReadOnly Property center_EventLogMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_EventLogMonth
            End Get
        End Property

        Public ReadOnly Property center_tokeninvtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_tokeninvtype_UniId
            End Get
        End Property

        Public ReadOnly Property center_StornoAddReqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoAddReq
            End Get
        End Property

        Public ReadOnly Property center_DutyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DutyNumber
            End Get
        End Property

        Public ReadOnly Property center_CollateralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Collateral
            End Get
        End Property

        Public ReadOnly Property center_ProxyHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyHost
            End Get
        End Property

        Public ReadOnly Property center_ProxyPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyPort
            End Get
        End Property

        Public ReadOnly Property center_ProxyLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyLogin
            End Get
        End Property

        Public ReadOnly Property center_ProxyPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyPassword
            End Get
        End Property

        Public ReadOnly Property center_FlightTicketImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FlightTicketImport
            End Get
        End Property

        Public ReadOnly Property center_UpdateDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UpdateDir
            End Get
        End Property

        Public ReadOnly Property center_TokenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TokenCode
            End Get
        End Property

        Public ReadOnly Property center_IndividualCatalogCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_IndividualCatalogCode
            End Get
        End Property

        Public ReadOnly Property center_ReservationRetroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationRetro
            End Get
        End Property

        Public ReadOnly Property center_InvoiceClientTransferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceClientTransfer
            End Get
        End Property

        Public ReadOnly Property center_StornoInvoiceOnResModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoInvoiceOnResMod
            End Get
        End Property

        Public ReadOnly Property center_PaymentDeadlineTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaymentDeadlineText
            End Get
        End Property

        Public ReadOnly Property center_InsuranceInvoiceCopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InsuranceInvoiceCopy
            End Get
        End Property

        Public ReadOnly Property center_MediaOnReportsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_MediaOnReports
            End Get
        End Property

        Public ReadOnly Property center_FlightTicketInvoicingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FlightTicketInvoicing
            End Get
        End Property

        Public ReadOnly Property center_StornoDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoDays
            End Get
        End Property

        Public ReadOnly Property center_PaqReqUseContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaqReqUseContractPrice
            End Get
        End Property

        Public ReadOnly Property center_StornoMustPrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoMustPrint
            End Get
        End Property

        Public ReadOnly Property center_TopMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TopMargin
            End Get
        End Property

        Public ReadOnly Property center_BottomMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BottomMargin
            End Get
        End Property

        Public ReadOnly Property center_LeftMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_LeftMargin
            End Get
        End Property

        Public ReadOnly Property center_RightMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_RightMargin
            End Get
        End Property

        Public ReadOnly Property center_VoucherDoubleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VoucherDouble
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCenterRow
            Get
                Return CType(Me.Rows(index),istCenterRow)
            End Get
        End Property

        Public Overloads Sub AddistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Add(row)
        End Sub

    End Class

    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow

        Public Function Iscenter_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniIdColumn)
        End Function

        Public Sub Setcenter_UniIdNull()
            Me(Me.tableistCenter.center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TechIdColumn)
        End Function

        Public Sub Setcenter_TechIdNull()
            Me(Me.tableistCenter.center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_InvoiceCheckFulFilmentNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceCheckFulFilmentColumn)
        End Function

        Public Sub Setcenter_InvoiceCheckFulFilmentNull()
            Me(Me.tableistCenter.center_InvoiceCheckFulFilmentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_GenerateInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GenerateInvoiceColumn)
        End Function

        Public Sub Setcenter_GenerateInvoiceNull()
            Me(Me.tableistCenter.center_GenerateInvoiceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_GenerateDaysNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GenerateDaysColumn)
        End Function

        Public Sub Setcenter_GenerateDaysNull()
            Me(Me.tableistCenter.center_GenerateDaysColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_TicketNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TicketColumn)
        End Function

        Public Sub Setcenter_TicketNull()
            Me(Me.tableistCenter.center_TicketColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_VoucherNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VoucherColumn)
        End Function

        Public Sub Setcenter_VoucherNull()
            Me(Me.tableistCenter.center_VoucherColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_InvoiceWithoutInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceWithoutInsuranceColumn)
        End Function

        Public Sub Setcenter_InvoiceWithoutInsuranceNull()
            Me(Me.tableistCenter.center_InvoiceWithoutInsuranceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_DetailedAdvanceInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DetailedAdvanceInvoiceColumn)
        End Function

        Public Sub Setcenter_DetailedAdvanceInvoiceNull()
            Me(Me.tableistCenter.center_DetailedAdvanceInvoiceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_InvoiceRequiredNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceRequiredColumn)
        End Function

        Public Sub Setcenter_InvoiceRequiredNull()
            Me(Me.tableistCenter.center_InvoiceRequiredColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_UniqueOrderNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniqueOrderColumn)
        End Function

        Public Sub Setcenter_UniqueOrderNull()
            Me(Me.tableistCenter.center_UniqueOrderColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_UniqueOrderFormNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniqueOrderFormColumn)
        End Function

        Public Sub Setcenter_UniqueOrderFormNull()
            Me(Me.tableistCenter.center_UniqueOrderFormColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_UniqueVoucherNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniqueVoucherColumn)
        End Function

        Public Sub Setcenter_UniqueVoucherNull()
            Me(Me.tableistCenter.center_UniqueVoucherColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_UniqueConfirmationNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniqueConfirmationColumn)
        End Function

        Public Sub Setcenter_UniqueConfirmationNull()
            Me(Me.tableistCenter.center_UniqueConfirmationColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_UniqueRequestNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniqueRequestColumn)
        End Function

        Public Sub Setcenter_UniqueRequestNull()
            Me(Me.tableistCenter.center_UniqueRequestColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_CashReceiptandInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CashReceiptandInvoiceColumn)
        End Function

        Public Sub Setcenter_CashReceiptandInvoiceNull()
            Me(Me.tableistCenter.center_CashReceiptandInvoiceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_InvoiceandCashReceiptNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceandCashReceiptColumn)
        End Function

        Public Sub Setcenter_InvoiceandCashReceiptNull()
            Me(Me.tableistCenter.center_InvoiceandCashReceiptColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_ManualCashRegisterNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ManualCashRegisterColumn)
        End Function

        Public Sub Setcenter_ManualCashRegisterNull()
            Me(Me.tableistCenter.center_ManualCashRegisterColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_CheckonInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CheckonInvoiceColumn)
        End Function

        Public Sub Setcenter_CheckonInvoiceNull()
            Me(Me.tableistCenter.center_CheckonInvoiceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_PackageWithGeneralProfitNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PackageWithGeneralProfitColumn)
        End Function

        Public Sub Setcenter_PackageWithGeneralProfitNull()
            Me(Me.tableistCenter.center_PackageWithGeneralProfitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_NonPackageWithGeneralProfitNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NonPackageWithGeneralProfitColumn)
        End Function

        Public Sub Setcenter_NonPackageWithGeneralProfitNull()
            Me(Me.tableistCenter.center_NonPackageWithGeneralProfitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_PackageDiscountNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PackageDiscountColumn)
        End Function

        Public Sub Setcenter_PackageDiscountNull()
            Me(Me.tableistCenter.center_PackageDiscountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_PaySupplierAfterConfirmedNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaySupplierAfterConfirmedColumn)
        End Function

        Public Sub Setcenter_PaySupplierAfterConfirmedNull()
            Me(Me.tableistCenter.center_PaySupplierAfterConfirmedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_CurrencyRateImportNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CurrencyRateImportColumn)
        End Function

        Public Sub Setcenter_CurrencyRateImportNull()
            Me(Me.tableistCenter.center_CurrencyRateImportColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_ReservationStornoInvoiceAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationStornoInvoiceAdvanceColumn)
        End Function

        Public Sub Setcenter_ReservationStornoInvoiceAdvanceNull()
            Me(Me.tableistCenter.center_ReservationStornoInvoiceAdvanceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_ReservationStornoInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationStornoInvoiceColumn)
        End Function

        Public Sub Setcenter_ReservationStornoInvoiceNull()
            Me(Me.tableistCenter.center_ReservationStornoInvoiceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_GenerateAdvanceInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GenerateAdvanceInvoiceColumn)
        End Function

        Public Sub Setcenter_GenerateAdvanceInvoiceNull()
            Me(Me.tableistCenter.center_GenerateAdvanceInvoiceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_ModulesCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ModulesCodeColumn)
        End Function

        Public Sub Setcenter_ModulesCodeNull()
            Me(Me.tableistCenter.center_ModulesCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_EventLogMonthNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_EventLogMonthColumn)
        End Function

        Public Sub Setcenter_EventLogMonthNull()
            Me(Me.tableistCenter.center_EventLogMonthColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_tokeninvtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_tokeninvtype_UniIdColumn)
        End Function

        Public Sub Setcenter_tokeninvtype_UniIdNull()
            Me(Me.tableistCenter.center_tokeninvtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_StornoAddReqNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoAddReqColumn)
        End Function

        Public Sub Setcenter_StornoAddReqNull()
            Me(Me.tableistCenter.center_StornoAddReqColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_DutyNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DutyNumberColumn)
        End Function

        Public Sub Setcenter_DutyNumberNull()
            Me(Me.tableistCenter.center_DutyNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_CollateralNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CollateralColumn)
        End Function

        Public Sub Setcenter_CollateralNull()
            Me(Me.tableistCenter.center_CollateralColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_ProxyHostNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyHostColumn)
        End Function

        Public Sub Setcenter_ProxyHostNull()
            Me(Me.tableistCenter.center_ProxyHostColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_ProxyPortNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyPortColumn)
        End Function

        Public Sub Setcenter_ProxyPortNull()
            Me(Me.tableistCenter.center_ProxyPortColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_ProxyLoginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyLoginColumn)
        End Function

        Public Sub Setcenter_ProxyLoginNull()
            Me(Me.tableistCenter.center_ProxyLoginColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_ProxyPasswordNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyPasswordColumn)
        End Function

        Public Sub Setcenter_ProxyPasswordNull()
            Me(Me.tableistCenter.center_ProxyPasswordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_FlightTicketImportNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FlightTicketImportColumn)
        End Function

        Public Sub Setcenter_FlightTicketImportNull()
            Me(Me.tableistCenter.center_FlightTicketImportColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_UpdateDirNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UpdateDirColumn)
        End Function

        Public Sub Setcenter_UpdateDirNull()
            Me(Me.tableistCenter.center_UpdateDirColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_TokenCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TokenCodeColumn)
        End Function

        Public Sub Setcenter_TokenCodeNull()
            Me(Me.tableistCenter.center_TokenCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_IndividualCatalogCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_IndividualCatalogCodeColumn)
        End Function

        Public Sub Setcenter_IndividualCatalogCodeNull()
            Me(Me.tableistCenter.center_IndividualCatalogCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_ReservationRetroNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationRetroColumn)
        End Function

        Public Sub Setcenter_ReservationRetroNull()
            Me(Me.tableistCenter.center_ReservationRetroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_InvoiceClientTransferNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceClientTransferColumn)
        End Function

        Public Sub Setcenter_InvoiceClientTransferNull()
            Me(Me.tableistCenter.center_InvoiceClientTransferColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_StornoInvoiceOnResModNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoInvoiceOnResModColumn)
        End Function

        Public Sub Setcenter_StornoInvoiceOnResModNull()
            Me(Me.tableistCenter.center_StornoInvoiceOnResModColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_PaymentDeadlineTextNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaymentDeadlineTextColumn)
        End Function

        Public Sub Setcenter_PaymentDeadlineTextNull()
            Me(Me.tableistCenter.center_PaymentDeadlineTextColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_InsuranceInvoiceCopyNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InsuranceInvoiceCopyColumn)
        End Function

        Public Sub Setcenter_InsuranceInvoiceCopyNull()
            Me(Me.tableistCenter.center_InsuranceInvoiceCopyColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_MediaOnReportsNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_MediaOnReportsColumn)
        End Function

        Public Sub Setcenter_MediaOnReportsNull()
            Me(Me.tableistCenter.center_MediaOnReportsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_FlightTicketInvoicingNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FlightTicketInvoicingColumn)
        End Function

        Public Sub Setcenter_FlightTicketInvoicingNull()
            Me(Me.tableistCenter.center_FlightTicketInvoicingColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_StornoDaysNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoDaysColumn)
        End Function

        Public Sub Setcenter_StornoDaysNull()
            Me(Me.tableistCenter.center_StornoDaysColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_PaqReqUseContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaqReqUseContractPriceColumn)
        End Function

        Public Sub Setcenter_PaqReqUseContractPriceNull()
            Me(Me.tableistCenter.center_PaqReqUseContractPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_StornoMustPrintNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoMustPrintColumn)
        End Function

        Public Sub Setcenter_StornoMustPrintNull()
            Me(Me.tableistCenter.center_StornoMustPrintColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_TopMarginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TopMarginColumn)
        End Function

        Public Sub Setcenter_TopMarginNull()
            Me(Me.tableistCenter.center_TopMarginColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_BottomMarginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_BottomMarginColumn)
        End Function

        Public Sub Setcenter_BottomMarginNull()
            Me(Me.tableistCenter.center_BottomMarginColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_LeftMarginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_LeftMarginColumn)
        End Function

        Public Sub Setcenter_LeftMarginNull()
            Me(Me.tableistCenter.center_LeftMarginColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_RightMarginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_RightMarginColumn)
        End Function

        Public Sub Setcenter_RightMarginNull()
            Me(Me.tableistCenter.center_RightMarginColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_VoucherDoubleNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VoucherDoubleColumn)
        End Function

        Public Sub Setcenter_VoucherDoubleNull()
            Me(Me.tableistCenter.center_VoucherDoubleColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class istCenterRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istCenterRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istCenterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCenterRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istInvoiceDataTable
        Inherits Global.System.Data.DataTable

        Private columninv_UniId As Global.System.Data.DataColumn
        Private columninv_invtype_UniId As Global.System.Data.DataColumn
        Private columninv_paymode_UniId As Global.System.Data.DataColumn
        Private columninv_curr_UniId As Global.System.Data.DataColumn
        Private columninv_office_UniId As Global.System.Data.DataColumn
        Private columninv_center_UniId As Global.System.Data.DataColumn
        Private columninv_user_UniId As Global.System.Data.DataColumn
        Private columninv_client_UniId As Global.System.Data.DataColumn
        Private columninv_res_TechId As Global.System.Data.DataColumn
        Private columninv_inv_UniId_Storno As Global.System.Data.DataColumn
        Private columninv_inv_UniId_Correction As Global.System.Data.DataColumn
        Private columninv_inv_UniId_Advance As Global.System.Data.DataColumn
        Private columninv_country_UniId As Global.System.Data.DataColumn
        Private columninv_Number As Global.System.Data.DataColumn
        Private columninv_Name As Global.System.Data.DataColumn
        Private columninv_PostCode As Global.System.Data.DataColumn
        Private columninv_City As Global.System.Data.DataColumn
        Private columninv_Address As Global.System.Data.DataColumn
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        Private columninv_FulFilmentDate As Global.System.Data.DataColumn
        Private columninv_DeadlineDate As Global.System.Data.DataColumn
        Private columninv_PaymentDate As Global.System.Data.DataColumn
        Private columninv_TripDateFrom As Global.System.Data.DataColumn
        Private columninv_TripDateTo As Global.System.Data.DataColumn
        Private columninv_Price As Global.System.Data.DataColumn
        Private columninv_PriceHUF As Global.System.Data.DataColumn
        Private columninv_CurrRateFulFill As Global.System.Data.DataColumn
        Private columninv_CurrRatePayment As Global.System.Data.DataColumn
        Private columninv_CommentHeader As Global.System.Data.DataColumn
        Private columninv_CommentFooter As Global.System.Data.DataColumn
        Private columninv_Printed As Global.System.Data.DataColumn
        Private columninv_PrintCount As Global.System.Data.DataColumn
        Private columninv_Package As Global.System.Data.DataColumn
        Private columninv_StornoDate As Global.System.Data.DataColumn
        Private columninv_Delivered As Global.System.Data.DataColumn
        Private columninv_DeliveredDate As Global.System.Data.DataColumn
        Private columninv_ContractPrice As Global.System.Data.DataColumn
        Private columninv_PositionNumber As Global.System.Data.DataColumn
        Private columninv_Generated As Global.System.Data.DataColumn
        Private columninv_ReportFile As Global.System.Data.DataColumn
        Private columninv_Premium As Global.System.Data.DataColumn
        Private columninv_lang_UniId As Global.System.Data.DataColumn
        Private columninv_client_UniId_Agent As Global.System.Data.DataColumn
        Private columninv_VATClosed As Global.System.Data.DataColumn
        Private columninv_VATDate As Global.System.Data.DataColumn
        Private columninv_ReservationNumber As Global.System.Data.DataColumn
        Private columninv_PremiumInvoiceReceived As Global.System.Data.DataColumn
        Private columninv_Report As Global.System.Data.DataColumn
        Private columninv_ts As Global.System.Data.DataColumn
        Public Event istInvoiceRowChanging As istInvoiceRowChangeEventHandler
        Public Event istInvoiceRowChanged As istInvoiceRowChangeEventHandler
        Public Event istInvoiceRowDeleting As istInvoiceRowChangeEventHandler
        Public Event istInvoiceRowDeleted As istInvoiceRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "istInvoice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property

        Public ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property

        Public ReadOnly Property inv_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_paymode_UniId
            End Get
        End Property

        Public ReadOnly Property inv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_curr_UniId
            End Get
        End Property

        Public ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property

        Public ReadOnly Property inv_center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_center_UniId
            End Get
        End Property

        Public ReadOnly Property inv_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_user_UniId
            End Get
        End Property

        Public ReadOnly Property inv_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId
            End Get
        End Property

        Public ReadOnly Property inv_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_res_TechId
            End Get
        End Property

        Public ReadOnly Property inv_inv_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Storno
            End Get
        End Property

        Public ReadOnly Property inv_inv_UniId_CorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Correction
            End Get
        End Property

        Public ReadOnly Property inv_inv_UniId_AdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Advance
            End Get
        End Property

        Public ReadOnly Property inv_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_country_UniId
            End Get
        End Property

        Public ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property

        Public ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property

        Public ReadOnly Property inv_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PostCode
            End Get
        End Property

        Public ReadOnly Property inv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_City
            End Get
        End Property

        Public ReadOnly Property inv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Address
            End Get
        End Property

        Public ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property

        Public ReadOnly Property inv_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property

        Public ReadOnly Property inv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeadlineDate
            End Get
        End Property

        Public ReadOnly Property inv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property

        Public ReadOnly Property inv_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateFrom
            End Get
        End Property

        Public ReadOnly Property inv_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateTo
            End Get
        End Property

        Public ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property

        Public ReadOnly Property inv_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PriceHUF
            End Get
        End Property

        Public ReadOnly Property inv_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRateFulFill
            End Get
        End Property

        Public ReadOnly Property inv_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRatePayment
            End Get
        End Property

        Public ReadOnly Property inv_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentHeader
            End Get
        End Property

        Public ReadOnly Property inv_CommentFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentFooter
            End Get
        End Property

        Public ReadOnly Property inv_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Printed
            End Get
        End Property

        Public ReadOnly Property inv_PrintCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PrintCount
            End Get
        End Property

        Public ReadOnly Property inv_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Package
            End Get
        End Property

        Public ReadOnly Property inv_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_StornoDate
            End Get
        End Property

        Public ReadOnly Property inv_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Delivered
            End Get
        End Property

        Public ReadOnly Property inv_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeliveredDate
            End Get
        End Property

        Public ReadOnly Property inv_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ContractPrice
            End Get
        End Property

        Public ReadOnly Property inv_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PositionNumber
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

    End Class

    Partial Public Class istInvoiceRow
        Inherits Global.System.Data.DataRow

        Public Function Isinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_UniIdColumn)
        End Function

        Public Sub Setinv_UniIdNull()
            Me(Me.tableistInvoice.inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub Setinv_PrintedNull()
            Me(Me.tableistInvoice.inv_PrintedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_PrintCountNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PrintCountColumn)
        End Function

        Public Sub Setinv_PrintCountNull()
            Me(Me.tableistInvoice.inv_PrintCountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_PackageNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PackageColumn)
        End Function

        Public Sub Setinv_PackageNull()
            Me(Me.tableistInvoice.inv_PackageColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_StornoDateColumn)
        End Function

        Public Sub Setinv_StornoDateNull()
            Me(Me.tableistInvoice.inv_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_DeliveredColumn)
        End Function

        Public Sub Setinv_DeliveredNull()
            Me(Me.tableistInvoice.inv_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_DeliveredDateColumn)
        End Function

        Public Sub Setinv_DeliveredDateNull()
            Me(Me.tableistInvoice.inv_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_ContractPriceColumn)
        End Function

        Public Sub Setinv_ContractPriceNull()
            Me(Me.tableistInvoice.inv_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PositionNumberColumn)
        End Function

        Public Sub Setinv_PositionNumberNull()
            Me(Me.tableistInvoice.inv_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_GeneratedColumn)
        End Function

        Public Sub Setinv_GeneratedNull()
            Me(Me.tableistInvoice.inv_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_ReportFileNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_ReportFileColumn)
        End Function

        Public Sub Setinv_ReportFileNull()
            Me(Me.tableistInvoice.inv_ReportFileColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PremiumColumn)
        End Function

        Public Sub Setinv_PremiumNull()
            Me(Me.tableistInvoice.inv_PremiumColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_lang_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_lang_UniIdColumn)
        End Function

        Public Sub Setinv_lang_UniIdNull()
            Me(Me.tableistInvoice.inv_lang_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_client_UniId_AgentNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_client_UniId_AgentColumn)
        End Function

        Public Sub Setinv_client_UniId_AgentNull()
            Me(Me.tableistInvoice.inv_client_UniId_AgentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_VATClosedColumn)
        End Function

        Public Sub Setinv_VATClosedNull()
            Me(Me.tableistInvoice.inv_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_VATDateColumn)
        End Function

        Public Sub Setinv_VATDateNull()
            Me(Me.tableistInvoice.inv_VATDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_ReservationNumberColumn)
        End Function

        Public Sub Setinv_ReservationNumberNull()
            Me(Me.tableistInvoice.inv_ReservationNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_PremiumInvoiceReceivedNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PremiumInvoiceReceivedColumn)
        End Function

        Public Sub Setinv_PremiumInvoiceReceivedNull()
            Me(Me.tableistInvoice.inv_PremiumInvoiceReceivedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_ReportNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_ReportColumn)
        End Function

        Public Sub Setinv_ReportNull()
            Me(Me.tableistInvoice.inv_ReportColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_tsNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_tsColumn)
        End Function

        Public Sub Setinv_tsNull()
            Me(Me.tableistInvoice.inv_tsColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class istInvoiceRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istInvoiceRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istInvoiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInvoiceRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istReservationDataTable
        Inherits Global.System.Data.DataTable

        Private columnres_UniId As Global.System.Data.DataColumn
        Private columnres_TechId As Global.System.Data.DataColumn
        Private columnres_SysActive As Global.System.Data.DataColumn
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        Private columnres_user_TechId As Global.System.Data.DataColumn
        Private columnres_office_TechId As Global.System.Data.DataColumn
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        Private columnres_client_TechId As Global.System.Data.DataColumn
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        Private columnres_restype_UniId As Global.System.Data.DataColumn
        Private columnres_program_UniId As Global.System.Data.DataColumn
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        Private columnres_transtype_UniId As Global.System.Data.DataColumn
        Private columnres_Number As Global.System.Data.DataColumn
        Private columnres_NumberSales As Global.System.Data.DataColumn
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        Private columnres_DateFrom As Global.System.Data.DataColumn
        Private columnres_DateTo As Global.System.Data.DataColumn
        Private columnres_BookingDate As Global.System.Data.DataColumn
        Private columnres_ConditionalDate As Global.System.Data.DataColumn
        Private columnres_DeadlineDate As Global.System.Data.DataColumn
        Private columnres_Adult As Global.System.Data.DataColumn
        Private columnres_Child As Global.System.Data.DataColumn
        Private columnres_Infant As Global.System.Data.DataColumn
        Private columnres_Comment As Global.System.Data.DataColumn
        Private columnres_Price As Global.System.Data.DataColumn
        Private columnres_Margin As Global.System.Data.DataColumn
        Private columnres_Brokerage As Global.System.Data.DataColumn
        Private columnres_Discount As Global.System.Data.DataColumn
        Private columnres_ContractPrinted As Global.System.Data.DataColumn
        Private columnres_VoucherPrinted As Global.System.Data.DataColumn
        Private columnres_OrderFormPrinted As Global.System.Data.DataColumn
        Private columnres_TravCondPrinted As Global.System.Data.DataColumn
        Private columnres_TravelTicketPrinted As Global.System.Data.DataColumn
        Private columnres_ClientName As Global.System.Data.DataColumn
        Private columnres_ClientPostCode As Global.System.Data.DataColumn
        Private columnres_ClientCity As Global.System.Data.DataColumn
        Private columnres_ClientAddress As Global.System.Data.DataColumn
        Private columnres_ClientCountry_UniId As Global.System.Data.DataColumn
        Private columnres_ClientPhone As Global.System.Data.DataColumn
        Private columnres_ClientMobile As Global.System.Data.DataColumn
        Private columnres_ClientFax As Global.System.Data.DataColumn
        Private columnres_ClientMail As Global.System.Data.DataColumn
        Private columnres_Program As Global.System.Data.DataColumn
        Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn
        Private columnres_SubNumber As Global.System.Data.DataColumn
        Private columnres_admin_TechId As Global.System.Data.DataColumn
        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn
        Private columnres_Several As Global.System.Data.DataColumn
        Private columnres_Accomodation As Global.System.Data.DataColumn
        Private columnres_ResellerAgent As Global.System.Data.DataColumn
        Private columnres_ResellerConsignee As Global.System.Data.DataColumn
        Private columnres_media_UniId As Global.System.Data.DataColumn
        Private columnres_StornoInsurance As Global.System.Data.DataColumn
        Private columnres_OnlyTransport As Global.System.Data.DataColumn
        Public Event istReservationRowChanging As istReservationRowChangeEventHandler
        Public Event istReservationRowChanged As istReservationRowChangeEventHandler
        Public Event istReservationRowDeleting As istReservationRowChangeEventHandler
        Public Event istReservationRowDeleted As istReservationRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "istReservation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property

        Public ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property

        Public ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property

        Public ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property

        Public ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property

        Public ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property

        Public ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property

        Public ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property

        Public ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property

        Public ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property

        Public ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property

        Public ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property

        Public ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property

        Public ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property

        Public ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property

        Public ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property

        Public ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property

        Public ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property

        Public ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property

        Public ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property

        Public ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property

        Public ReadOnly Property res_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property

        Public ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property

        Public ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property

        Public ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property

        Public ReadOnly Property res_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property

        Public ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property

        Public ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property

        Public ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property

        Public ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property

        Public ReadOnly Property res_ContractPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property

        Public ReadOnly Property res_VoucherPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property

        Public ReadOnly Property res_OrderFormPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property

        Public ReadOnly Property res_TravCondPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property

        Public ReadOnly Property res_TravelTicketPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property

        Public ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property

        Public ReadOnly Property res_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property

        Public ReadOnly Property res_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property

        Public ReadOnly Property res_ClientAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientAddress
            End Get
        End Property

        Public ReadOnly Property res_ClientCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCountry_UniId
            End Get
        End Property

        Public ReadOnly Property res_ClientPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPhone
            End Get
        End Property

        Public ReadOnly Property res_ClientMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMobile
            End Get
        End Property

        Public ReadOnly Property res_ClientFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientFax
            End Get
        End Property

        Public ReadOnly Property res_ClientMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMail
            End Get
        End Property

        Public ReadOnly Property res_ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property

        Public ReadOnly Property res_ConfirmationPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConfirmationPrinted
            End Get
        End Property

        Public ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property

        Public ReadOnly Property res_admin_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_admin_TechId
            End Get
        End Property

        Public ReadOnly Property res_orgstatus_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_orgstatus_UniId
            End Get
        End Property

        Public ReadOnly Property res_SeveralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Several
            End Get
        End Property

        Public ReadOnly Property res_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Accomodation
            End Get
        End Property

        Public ReadOnly Property res_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerAgent
            End Get
        End Property

        Public ReadOnly Property res_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerConsignee
            End Get
        End Property

        Public ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
            End Get
        End Property

        Public ReadOnly Property res_StornoInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoInsurance
            End Get
        End Property

        Public ReadOnly Property res_OnlyTransportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OnlyTransport
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istReservationRow
            Get
                Return CType(Me.Rows(index),istReservationRow)
            End Get
        End Property

        Public Overloads Sub AddistReservationRow(ByVal row As istReservationRow)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationDataTable = CType(MyBase.Clone,istReservationDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationDataTable
        End Function

        Friend Sub InitVars()
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnres_TechId = MyBase.Columns("res_TechId")
            Me.columnres_SysActive = MyBase.Columns("res_SysActive")
            Me.columnres_client_TechId_TourOperator = MyBase.Columns("res_client_TechId_TourOperator")
            Me.columnres_client_TechId_Sales = MyBase.Columns("res_client_TechId_Sales")
            Me.columnres_user_TechId = MyBase.Columns("res_user_TechId")
            Me.columnres_office_TechId = MyBase.Columns("res_office_TechId")
            Me.columnres_curr_UniId = MyBase.Columns("res_curr_UniId")
            Me.columnres_client_TechId = MyBase.Columns("res_client_TechId")
            Me.columnres_resstat_UniId = MyBase.Columns("res_resstat_UniId")
            Me.columnres_restype_UniId = MyBase.Columns("res_restype_UniId")
            Me.columnres_program_UniId = MyBase.Columns("res_program_UniId")
            Me.columnres_catalog_UniId = MyBase.Columns("res_catalog_UniId")
            Me.columnres_transtype_UniId = MyBase.Columns("res_transtype_UniId")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_NumberSales = MyBase.Columns("res_NumberSales")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnres_BookingDate = MyBase.Columns("res_BookingDate")
            Me.columnres_ConditionalDate = MyBase.Columns("res_ConditionalDate")
            Me.columnres_DeadlineDate = MyBase.Columns("res_DeadlineDate")
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
            Me.columnres_Comment = MyBase.Columns("res_Comment")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columnres_Margin = MyBase.Columns("res_Margin")
            Me.columnres_Brokerage = MyBase.Columns("res_Brokerage")
            Me.columnres_Discount = MyBase.Columns("res_Discount")
            Me.columnres_ContractPrinted = MyBase.Columns("res_ContractPrinted")
            Me.columnres_VoucherPrinted = MyBase.Columns("res_VoucherPrinted")
            Me.columnres_OrderFormPrinted = MyBase.Columns("res_OrderFormPrinted")
            Me.columnres_TravCondPrinted = MyBase.Columns("res_TravCondPrinted")
            Me.columnres_TravelTicketPrinted = MyBase.Columns("res_TravelTicketPrinted")
            Me.columnres_ClientName = MyBase.Columns("res_ClientName")
            Me.columnres_ClientPostCode = MyBase.Columns("res_ClientPostCode")
            Me.columnres_ClientCity = MyBase.Columns("res_ClientCity")
            Me.columnres_ClientAddress = MyBase.Columns("res_ClientAddress")
            Me.columnres_ClientCountry_UniId = MyBase.Columns("res_ClientCountry_UniId")
            Me.columnres_ClientPhone = MyBase.Columns("res_ClientPhone")
            Me.columnres_ClientMobile = MyBase.Columns("res_ClientMobile")
            Me.columnres_ClientFax = MyBase.Columns("res_ClientFax")
            Me.columnres_ClientMail = MyBase.Columns("res_ClientMail")
            Me.columnres_Program = MyBase.Columns("res_Program")
            Me.columnres_ConfirmationPrinted = MyBase.Columns("res_ConfirmationPrinted")
            Me.columnres_SubNumber = MyBase.Columns("res_SubNumber")
            Me.columnres_admin_TechId = MyBase.Columns("res_admin_TechId")
            Me.columnres_orgstatus_UniId = MyBase.Columns("res_orgstatus_UniId")
            Me.columnres_Several = MyBase.Columns("res_Several")
            Me.columnres_Accomodation = MyBase.Columns("res_Accomodation")
            Me.columnres_ResellerAgent = MyBase.Columns("res_ResellerAgent")
            Me.columnres_ResellerConsignee = MyBase.Columns("res_ResellerConsignee")
            Me.columnres_media_UniId = MyBase.Columns("res_media_UniId")
            Me.columnres_StornoInsurance = MyBase.Columns("res_StornoInsurance")
            Me.columnres_OnlyTransport = MyBase.Columns("res_OnlyTransport")
        End Sub

    End Class

    Partial Public Class istReservationRow
        Inherits Global.System.Data.DataRow

        Public Function Isres_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_UniIdColumn)
        End Function

        Public Sub Setres_UniIdNull()
            Me(Me.tableistReservation.res_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_ClientFaxNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientFaxColumn)
        End Function

        Public Sub Setres_ClientFaxNull()
            Me(Me.tableistReservation.res_ClientFaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_ClientMailNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientMailColumn)
        End Function

        Public Sub Setres_ClientMailNull()
            Me(Me.tableistReservation.res_ClientMailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ProgramColumn)
        End Function

        Public Sub Setres_ProgramNull()
            Me(Me.tableistReservation.res_ProgramColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_ConfirmationPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ConfirmationPrintedColumn)
        End Function

        Public Sub Setres_ConfirmationPrintedNull()
            Me(Me.tableistReservation.res_ConfirmationPrintedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_SubNumberColumn)
        End Function

        Public Sub Setres_SubNumberNull()
            Me(Me.tableistReservation.res_SubNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_admin_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_admin_TechIdColumn)
        End Function

        Public Sub Setres_admin_TechIdNull()
            Me(Me.tableistReservation.res_admin_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_orgstatus_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_orgstatus_UniIdColumn)
        End Function

        Public Sub Setres_orgstatus_UniIdNull()
            Me(Me.tableistReservation.res_orgstatus_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_SeveralColumn)
        End Function

        Public Sub Setres_SeveralNull()
            Me(Me.tableistReservation.res_SeveralColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_AccomodationColumn)
        End Function

        Public Sub Setres_AccomodationNull()
            Me(Me.tableistReservation.res_AccomodationColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ResellerAgentColumn)
        End Function

        Public Sub Setres_ResellerAgentNull()
            Me(Me.tableistReservation.res_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ResellerConsigneeColumn)
        End Function

        Public Sub Setres_ResellerConsigneeNull()
            Me(Me.tableistReservation.res_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_media_UniIdColumn)
        End Function

        Public Sub Setres_media_UniIdNull()
            Me(Me.tableistReservation.res_media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_StornoInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_StornoInsuranceColumn)
        End Function

        Public Sub Setres_StornoInsuranceNull()
            Me(Me.tableistReservation.res_StornoInsuranceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_OnlyTransportNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_OnlyTransportColumn)
        End Function

        Public Sub Setres_OnlyTransportNull()
            Me(Me.tableistReservation.res_OnlyTransportColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class istReservationRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istReservationRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istReservationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istReservationRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istSupplierDataTable
        Inherits Global.System.Data.DataTable

        Private columnsupp_UniId As Global.System.Data.DataColumn
        Private columnsupp_supptype_UniId As Global.System.Data.DataColumn
        Private columnsupp_paymode_UniId As Global.System.Data.DataColumn
        Private columnsupp_curr_UniId As Global.System.Data.DataColumn
        Private columnsupp_office_UniId As Global.System.Data.DataColumn
        Private columnsupp_user_UniId As Global.System.Data.DataColumn
        Private columnsupp_client_UniId As Global.System.Data.DataColumn
        Private columnsupp_res_TechId As Global.System.Data.DataColumn
        Private columnsupp_supp_UniId_Storno As Global.System.Data.DataColumn
        Private columnsupp_Number As Global.System.Data.DataColumn
        Private columnsupp_OriginalNumber As Global.System.Data.DataColumn
        Private columnsupp_Name As Global.System.Data.DataColumn
        Private columnsupp_PostCode As Global.System.Data.DataColumn
        Private columnsupp_City As Global.System.Data.DataColumn
        Private columnsupp_Address As Global.System.Data.DataColumn
        Private columnsupp_country_UniId As Global.System.Data.DataColumn
        Private columnsupp_MakeOutDate As Global.System.Data.DataColumn
        Private columnsupp_OriginalMakeOutDate As Global.System.Data.DataColumn
        Private columnsupp_FulFilmentDate As Global.System.Data.DataColumn
        Private columnsupp_DeadlineDate As Global.System.Data.DataColumn
        Private columnsupp_PaymentDate As Global.System.Data.DataColumn
        Private columnsupp_TripDateFrom As Global.System.Data.DataColumn
        Private columnsupp_TripDateTo As Global.System.Data.DataColumn
        Private columnsupp_Price As Global.System.Data.DataColumn
        Private columnsupp_PriceHUF As Global.System.Data.DataColumn
        Private columnsupp_CurrRateFulFill As Global.System.Data.DataColumn
        Private columnsupp_CurrRatePayment As Global.System.Data.DataColumn
        Private columnsupp_CommentHeader As Global.System.Data.DataColumn
        Private columnsupp_OriginalInvoicePdfFileName As Global.System.Data.DataColumn
        Private columnsupp_Package As Global.System.Data.DataColumn
        Private columnsupp_StornoDate As Global.System.Data.DataColumn
        Private columnsupp_Delivered As Global.System.Data.DataColumn
        Private columnsupp_DeliveredDate As Global.System.Data.DataColumn
        Private columnsupp_PositionNumber As Global.System.Data.DataColumn
        Private columnsupp_Generated As Global.System.Data.DataColumn
        Private columnsupp_Premium As Global.System.Data.DataColumn
        Private columnsupp_VATClosed As Global.System.Data.DataColumn
        Private columnsupp_VATDate As Global.System.Data.DataColumn
        Private columnsupp_office_TechId_Cost As Global.System.Data.DataColumn
        Private columnsupp_Verified As Global.System.Data.DataColumn
        Private columnsupp_pretence_UniId As Global.System.Data.DataColumn
        Private columnsupp_Detailed As Global.System.Data.DataColumn
        Private columnsupp_VAT_UniId As Global.System.Data.DataColumn
        Private columnsupp_NetPrice As Global.System.Data.DataColumn
        Private columnsupp_VATPrice As Global.System.Data.DataColumn
        Private columnsupp_PremiumPrice As Global.System.Data.DataColumn
        Private columnsupp_confirmed_user_TechId As Global.System.Data.DataColumn
        Private columnsupp_ConfirmedDate As Global.System.Data.DataColumn
        Public Event istSupplierRowChanging As istSupplierRowChangeEventHandler
        Public Event istSupplierRowChanged As istSupplierRowChangeEventHandler
        Public Event istSupplierRowDeleting As istSupplierRowChangeEventHandler
        Public Event istSupplierRowDeleted As istSupplierRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "istSupplier"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_UniId
            End Get
        End Property

        Public ReadOnly Property supp_supptype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supptype_UniId
            End Get
        End Property

        Public ReadOnly Property supp_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_paymode_UniId
            End Get
        End Property

        Public ReadOnly Property supp_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_curr_UniId
            End Get
        End Property

        Public ReadOnly Property supp_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_UniId
            End Get
        End Property

        Public ReadOnly Property supp_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_user_UniId
            End Get
        End Property

        Public ReadOnly Property supp_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_client_UniId
            End Get
        End Property

        Public ReadOnly Property supp_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_res_TechId
            End Get
        End Property

        Public ReadOnly Property supp_supp_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supp_UniId_Storno
            End Get
        End Property

        Public ReadOnly Property supp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property

        Public ReadOnly Property supp_OriginalNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalNumber
            End Get
        End Property

        Public ReadOnly Property supp_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Name
            End Get
        End Property

        Public ReadOnly Property supp_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PostCode
            End Get
        End Property

        Public ReadOnly Property supp_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_City
            End Get
        End Property

        Public ReadOnly Property supp_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Address
            End Get
        End Property

        Public ReadOnly Property supp_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_country_UniId
            End Get
        End Property

        Public ReadOnly Property supp_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MakeOutDate
            End Get
        End Property

        Public ReadOnly Property supp_OriginalMakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalMakeOutDate
            End Get
        End Property

        Public ReadOnly Property supp_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_FulFilmentDate
            End Get
        End Property

        Public ReadOnly Property supp_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeadlineDate
            End Get
        End Property

        Public ReadOnly Property supp_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PaymentDate
            End Get
        End Property

        Public ReadOnly Property supp_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateFrom
            End Get
        End Property

        Public ReadOnly Property supp_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateTo
            End Get
        End Property

        Public ReadOnly Property supp_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Price
            End Get
        End Property

        Public ReadOnly Property supp_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PriceHUF
            End Get
        End Property

        Public ReadOnly Property supp_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRateFulFill
            End Get
        End Property

        Public ReadOnly Property supp_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRatePayment
            End Get
        End Property

        Public ReadOnly Property supp_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CommentHeader
            End Get
        End Property

        Public ReadOnly Property supp_OriginalInvoicePdfFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalInvoicePdfFileName
            End Get
        End Property

        Public ReadOnly Property supp_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Package
            End Get
        End Property

        Public ReadOnly Property supp_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_StornoDate
            End Get
        End Property

        Public ReadOnly Property supp_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Delivered
            End Get
        End Property

        Public ReadOnly Property supp_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeliveredDate
            End Get
        End Property

        Public ReadOnly Property supp_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PositionNumber
            End Get
        End Property

        Public ReadOnly Property supp_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Generated
            End Get
        End Property

        Public ReadOnly Property supp_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Premium
            End Get
        End Property

        Public ReadOnly Property supp_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATClosed
            End Get
        End Property

        Public ReadOnly Property supp_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATDate
            End Get
        End Property

        Public ReadOnly Property supp_office_TechId_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_TechId_Cost
            End Get
        End Property

        Public ReadOnly Property supp_VerifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Verified
            End Get
        End Property

        Public ReadOnly Property supp_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_pretence_UniId
            End Get
        End Property

        Public ReadOnly Property supp_DetailedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Detailed
            End Get
        End Property

        Public ReadOnly Property supp_VAT_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VAT_UniId
            End Get
        End Property

        Public ReadOnly Property supp_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_NetPrice
            End Get
        End Property

        Public ReadOnly Property supp_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATPrice
            End Get
        End Property

        Public ReadOnly Property supp_PremiumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PremiumPrice
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

    End Class

    Partial Public Class istSupplierRow
        Inherits Global.System.Data.DataRow

        Public Function Issupp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_UniIdColumn)
        End Function

        Public Sub Setsupp_UniIdNull()
            Me(Me.tableistSupplier.supp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_DeliveredColumn)
        End Function

        Public Sub Setsupp_DeliveredNull()
            Me(Me.tableistSupplier.supp_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_DeliveredDateColumn)
        End Function

        Public Sub Setsupp_DeliveredDateNull()
            Me(Me.tableistSupplier.supp_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PositionNumberColumn)
        End Function

        Public Sub Setsupp_PositionNumberNull()
            Me(Me.tableistSupplier.supp_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_GeneratedColumn)
        End Function

        Public Sub Setsupp_GeneratedNull()
            Me(Me.tableistSupplier.supp_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PremiumColumn)
        End Function

        Public Sub Setsupp_PremiumNull()
            Me(Me.tableistSupplier.supp_PremiumColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_VATClosedColumn)
        End Function

        Public Sub Setsupp_VATClosedNull()
            Me(Me.tableistSupplier.supp_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_VATDateColumn)
        End Function

        Public Sub Setsupp_VATDateNull()
            Me(Me.tableistSupplier.supp_VATDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_office_TechId_CostNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_office_TechId_CostColumn)
        End Function

        Public Sub Setsupp_office_TechId_CostNull()
            Me(Me.tableistSupplier.supp_office_TechId_CostColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_VerifiedNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_VerifiedColumn)
        End Function

        Public Sub Setsupp_VerifiedNull()
            Me(Me.tableistSupplier.supp_VerifiedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_pretence_UniIdColumn)
        End Function

        Public Sub Setsupp_pretence_UniIdNull()
            Me(Me.tableistSupplier.supp_pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_DetailedNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_DetailedColumn)
        End Function

        Public Sub Setsupp_DetailedNull()
            Me(Me.tableistSupplier.supp_DetailedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_VAT_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_VAT_UniIdColumn)
        End Function

        Public Sub Setsupp_VAT_UniIdNull()
            Me(Me.tableistSupplier.supp_VAT_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_NetPriceColumn)
        End Function

        Public Sub Setsupp_NetPriceNull()
            Me(Me.tableistSupplier.supp_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_VATPriceNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_VATPriceColumn)
        End Function

        Public Sub Setsupp_VATPriceNull()
            Me(Me.tableistSupplier.supp_VATPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_PremiumPriceNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PremiumPriceColumn)
        End Function

        Public Sub Setsupp_PremiumPriceNull()
            Me(Me.tableistSupplier.supp_PremiumPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_confirmed_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_confirmed_user_TechIdColumn)
        End Function

        Public Sub Setsupp_confirmed_user_TechIdNull()
            Me(Me.tableistSupplier.supp_confirmed_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_ConfirmedDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_ConfirmedDateColumn)
        End Function

        Public Sub Setsupp_ConfirmedDateNull()
            Me(Me.tableistSupplier.supp_ConfirmedDateColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class istSupplierRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istSupplierRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istSupplierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istSupplierRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class isvBookkeeping_CashReceiptDataTable
        Inherits Global.System.Data.DataTable

        Private columncashrec_UniId As Global.System.Data.DataColumn
        Private columncashrec_Name As Global.System.Data.DataColumn
        Private columncashrec_Item1 As Global.System.Data.DataColumn
        Private columncashrec_Item2 As Global.System.Data.DataColumn
        Private columncashrec_Item3 As Global.System.Data.DataColumn
        Private columncashrec_Price1 As Global.System.Data.DataColumn
        Private columncashrec_Price2 As Global.System.Data.DataColumn
        Private columncashrec_Price3 As Global.System.Data.DataColumn
        Private columncashrec_PriceHUF1 As Global.System.Data.DataColumn
        Private columncashrec_PriceSum As Global.System.Data.DataColumn
        Private columncashrec_PriceSumHUF As Global.System.Data.DataColumn
        Private columncashrec_user_TechId As Global.System.Data.DataColumn
        Private columncashrec_office_TechId As Global.System.Data.DataColumn
        Private columncashrec_Date As Global.System.Data.DataColumn
        Private columncashrec_BankReceiptDate As Global.System.Data.DataColumn
        Private columncashrec_Delivered As Global.System.Data.DataColumn
        Private columncashrec_DeliveredDate As Global.System.Data.DataColumn
        Private columncashrec_res_TechId As Global.System.Data.DataColumn
        Private columncashrec_inv_UniId As Global.System.Data.DataColumn
        Private columncashrec_supp_UniId As Global.System.Data.DataColumn
        Private columncashrec_insinv_UniId As Global.System.Data.DataColumn
        Private columncashrec_PricePayed As Global.System.Data.DataColumn
        Private columncashrec_PriceBase As Global.System.Data.DataColumn
        Private columncashrec_pretence_UniId As Global.System.Data.DataColumn
        Private columncashrec_Storno As Global.System.Data.DataColumn
        Private columncashrec_PositionNumber As Global.System.Data.DataColumn
        Private columncashrec_Comment As Global.System.Data.DataColumn
        Private columncashrec_cashreg_UniId As Global.System.Data.DataColumn
        Private columncashrec_SysActive As Global.System.Data.DataColumn
        Private columncashrec_Number As Global.System.Data.DataColumn
        Private columncashreg_UniId As Global.System.Data.DataColumn
        Private columncashreg_SysActive As Global.System.Data.DataColumn
        Private columncashreg_center_TechId As Global.System.Data.DataColumn
        Private columncashreg_office_TechId As Global.System.Data.DataColumn
        Private columncashreg_user_TechId As Global.System.Data.DataColumn
        Private columncashreg_curr_UniId As Global.System.Data.DataColumn
        Private columncashreg_cashregtype_UniId As Global.System.Data.DataColumn
        Private columncashreg_Name As Global.System.Data.DataColumn
        Private columncashreg_InOut As Global.System.Data.DataColumn
        Private columncashreg_Prefix As Global.System.Data.DataColumn
        Private columncashreg_BookKeeping As Global.System.Data.DataColumn
        Private columncashreg_T As Global.System.Data.DataColumn
        Private columncashreg_K As Global.System.Data.DataColumn
        Private columncashreg_Number_T As Global.System.Data.DataColumn
        Private columncashreg_Number_K As Global.System.Data.DataColumn
        Private columncashreg_bankacc_UniId As Global.System.Data.DataColumn
        Private columncashreg_in_UniId As Global.System.Data.DataColumn
        Private columncashreg_RegisterBook As Global.System.Data.DataColumn
        Private columncashreg_ReadOnly As Global.System.Data.DataColumn
        Private columncashreg_NumberBegin As Global.System.Data.DataColumn
        Private columnpretence_UniId As Global.System.Data.DataColumn
        Private columnpretence_TechId As Global.System.Data.DataColumn
        Private columnpretence_SysActive As Global.System.Data.DataColumn
        Private columnpretence_pretencetype_UniId As Global.System.Data.DataColumn
        Private columnpretence_Name As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumInterior As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumEU As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumNonEU As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumVAT As Global.System.Data.DataColumn
        Private columnpretence_CenterView As Global.System.Data.DataColumn
        Private columnpretence_PlantCode As Global.System.Data.DataColumn
        Private columnpretence_Package As Global.System.Data.DataColumn
        Private columnres_UniId As Global.System.Data.DataColumn
        Private columnres_TechId As Global.System.Data.DataColumn
        Private columnres_SysActive As Global.System.Data.DataColumn
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        Private columnres_user_TechId As Global.System.Data.DataColumn
        Private columnres_office_TechId As Global.System.Data.DataColumn
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        Private columnres_client_TechId As Global.System.Data.DataColumn
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        Private columnres_restype_UniId As Global.System.Data.DataColumn
        Private columnres_program_UniId As Global.System.Data.DataColumn
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        Private columnres_transtype_UniId As Global.System.Data.DataColumn
        Private columnres_Number As Global.System.Data.DataColumn
        Private columnres_NumberSales As Global.System.Data.DataColumn
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        Private columnres_DateFrom As Global.System.Data.DataColumn
        Private columnres_DateTo As Global.System.Data.DataColumn
        Private columnres_BookingDate As Global.System.Data.DataColumn
        Private columnres_ConditionalDate As Global.System.Data.DataColumn
        Private columnres_DeadlineDate As Global.System.Data.DataColumn
        Private columnres_Adult As Global.System.Data.DataColumn
        Private columnres_Child As Global.System.Data.DataColumn
        Private columnres_Infant As Global.System.Data.DataColumn
        Private columnres_Comment As Global.System.Data.DataColumn
        Private columnres_Price As Global.System.Data.DataColumn
        Private columnres_Margin As Global.System.Data.DataColumn
        Private columnres_Brokerage As Global.System.Data.DataColumn
        Private columnres_Discount As Global.System.Data.DataColumn
        Private columnres_ContractPrinted As Global.System.Data.DataColumn
        Private columnres_VoucherPrinted As Global.System.Data.DataColumn
        Private columnres_OrderFormPrinted As Global.System.Data.DataColumn
        Private columnres_TravCondPrinted As Global.System.Data.DataColumn
        Private columnres_TravelTicketPrinted As Global.System.Data.DataColumn
        Private columnres_ClientName As Global.System.Data.DataColumn
        Private columnres_ClientPostCode As Global.System.Data.DataColumn
        Private columnres_ClientCity As Global.System.Data.DataColumn
        Private columnres_ClientAddress As Global.System.Data.DataColumn
        Private columnres_ClientCountry_UniId As Global.System.Data.DataColumn
        Private columnres_ClientPhone As Global.System.Data.DataColumn
        Private columnres_ClientMobile As Global.System.Data.DataColumn
        Private columnres_ClientFax As Global.System.Data.DataColumn
        Private columnres_ClientMail As Global.System.Data.DataColumn
        Private columnres_Program As Global.System.Data.DataColumn
        Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn
        Private columnres_SubNumber As Global.System.Data.DataColumn
        Private columnres_admin_TechId As Global.System.Data.DataColumn
        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn
        Private columnres_Several As Global.System.Data.DataColumn
        Private columnres_Accomodation As Global.System.Data.DataColumn
        Private columnres_ResellerAgent As Global.System.Data.DataColumn
        Private columnres_ResellerConsignee As Global.System.Data.DataColumn
        Private columnres_media_UniId As Global.System.Data.DataColumn
        Private columnres_StornoInsurance As Global.System.Data.DataColumn
        Private columnres_OnlyTransport As Global.System.Data.DataColumn
        Private columnres_StornoDate As Global.System.Data.DataColumn
        Private columnrealserv_UniId As Global.System.Data.DataColumn
        Private columnrealserv_TechId As Global.System.Data.DataColumn
        Private columnrealserv_SysActive As Global.System.Data.DataColumn
        Private columnrealserv_pretence_TechId As Global.System.Data.DataColumn
        Private columnrealserv_vat_TechId As Global.System.Data.DataColumn
        Private columnrealserv_Name As Global.System.Data.DataColumn
        Private columnrealserv_Code As Global.System.Data.DataColumn
        Private columnrealserv_Sign As Global.System.Data.DataColumn
        Private columnrealserv_Active As Global.System.Data.DataColumn
        Private columnrealserv_CenterView As Global.System.Data.DataColumn
        Private columnrealserv_Margin As Global.System.Data.DataColumn
        Private columnrealserv_Protected As Global.System.Data.DataColumn
        Private columnrealserv_Service As Global.System.Data.DataColumn
        Private columnrealserv_Interior As Global.System.Data.DataColumn
        Private columnrealserv_EU As Global.System.Data.DataColumn
        Private columnrealserv_NonEU As Global.System.Data.DataColumn
        Private columnrealserv_FlightTicket As Global.System.Data.DataColumn
        Private columnrealserv_Tax As Global.System.Data.DataColumn
        Private columnrealserv_InvoiceString As Global.System.Data.DataColumn
        Private columnrealserv_Comment As Global.System.Data.DataColumn
        Private columnrealserv_ts As Global.System.Data.DataColumn
        Private columncurr_UniId As Global.System.Data.DataColumn
        Private columncurr_SysActive As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn
        Private columncurr_LongName As Global.System.Data.DataColumn
        Private columncurr_Cent As Global.System.Data.DataColumn
        Private columncurrrate_UniId As Global.System.Data.DataColumn
        Private columncurrrate_SysActive As Global.System.Data.DataColumn
        Private columncurrrate_curr_UniId As Global.System.Data.DataColumn
        Private columncurrrate_Date As Global.System.Data.DataColumn
        Private columncurrrate_Rate As Global.System.Data.DataColumn
        Private columncurrrate_Amount As Global.System.Data.DataColumn
        Private columncashrec_Date_Only As Global.System.Data.DataColumn
        Private columnsupp_UniId As Global.System.Data.DataColumn
        Private columnsupp_supptype_UniId As Global.System.Data.DataColumn
        Private columnsupp_paymode_UniId As Global.System.Data.DataColumn
        Private columnsupp_curr_UniId As Global.System.Data.DataColumn
        Private columnsupp_office_UniId As Global.System.Data.DataColumn
        Private columnsupp_user_UniId As Global.System.Data.DataColumn
        Private columnsupp_client_UniId As Global.System.Data.DataColumn
        Private columnsupp_res_TechId As Global.System.Data.DataColumn
        Private columnsupp_supp_UniId_Storno As Global.System.Data.DataColumn
        Private columnsupp_Number As Global.System.Data.DataColumn
        Private columnsupp_OriginalNumber As Global.System.Data.DataColumn
        Private columnsupp_Name As Global.System.Data.DataColumn
        Private columnsupp_PostCode As Global.System.Data.DataColumn
        Private columnsupp_City As Global.System.Data.DataColumn
        Private columnsupp_Address As Global.System.Data.DataColumn
        Private columnsupp_country_UniId As Global.System.Data.DataColumn
        Private columnsupp_MakeOutDate As Global.System.Data.DataColumn
        Private columnsupp_OriginalMakeOutDate As Global.System.Data.DataColumn
        Private columnsupp_FulFilmentDate As Global.System.Data.DataColumn
        Private columnsupp_DeadlineDate As Global.System.Data.DataColumn
        Private columnsupp_PaymentDate As Global.System.Data.DataColumn
        Private columnsupp_TripDateFrom As Global.System.Data.DataColumn
        Private columnsupp_TripDateTo As Global.System.Data.DataColumn
        Private columnsupp_Price As Global.System.Data.DataColumn
        Private columnsupp_PriceHUF As Global.System.Data.DataColumn
        Private columnsupp_CurrRateFulFill As Global.System.Data.DataColumn
        Private columnsupp_CurrRatePayment As Global.System.Data.DataColumn
        Private columnsupp_CommentHeader As Global.System.Data.DataColumn
        Private columnsupp_OriginalInvoicePdfFileName As Global.System.Data.DataColumn
        Private columnsupp_Package As Global.System.Data.DataColumn
        Private columnsupp_StornoDate As Global.System.Data.DataColumn
        Private columnsupp_Delivered As Global.System.Data.DataColumn
        Private columnsupp_DeliveredDate As Global.System.Data.DataColumn
        Private columnsupp_PositionNumber As Global.System.Data.DataColumn
        Private columnsupp_Generated As Global.System.Data.DataColumn
        Private columnsupp_Premium As Global.System.Data.DataColumn
        Private columnsupp_VATClosed As Global.System.Data.DataColumn
        Private columnsupp_VATDate As Global.System.Data.DataColumn
        Private columnsupp_office_TechId_Cost As Global.System.Data.DataColumn
        Private columnsupp_Verified As Global.System.Data.DataColumn
        Private columnsupp_pretence_UniId As Global.System.Data.DataColumn
        Private columnsupp_Detailed As Global.System.Data.DataColumn
        Private columnsupp_VAT_UniId As Global.System.Data.DataColumn
        Private columnsupp_NetPrice As Global.System.Data.DataColumn
        Private columnsupp_VATPrice As Global.System.Data.DataColumn
        Private columnsupp_PremiumPrice As Global.System.Data.DataColumn
        Private columnsupp_confirmed_user_TechId As Global.System.Data.DataColumn
        Private columnsupp_ConfirmedDate As Global.System.Data.DataColumn
        Private columnsupp_MainPassanger As Global.System.Data.DataColumn
        Private columnsupp_ContractPrice As Global.System.Data.DataColumn
        Private columnsupp_CustomerName As Global.System.Data.DataColumn
        Private columnsupp_CustomerPostCode As Global.System.Data.DataColumn
        Private columnsupp_CustomerCity As Global.System.Data.DataColumn
        Private columnsupp_CustomerAddress As Global.System.Data.DataColumn
        Private columnsupp_CustomerCountry_UniId As Global.System.Data.DataColumn
        Private columnsupp_Penalty As Global.System.Data.DataColumn
        Private columninv_UniId As Global.System.Data.DataColumn
        Private columninv_invtype_UniId As Global.System.Data.DataColumn
        Private columninv_paymode_UniId As Global.System.Data.DataColumn
        Private columninv_curr_UniId As Global.System.Data.DataColumn
        Private columninv_office_UniId As Global.System.Data.DataColumn
        Private columninv_center_UniId As Global.System.Data.DataColumn
        Private columninv_user_UniId As Global.System.Data.DataColumn
        Private columninv_client_UniId As Global.System.Data.DataColumn
        Private columninv_res_TechId As Global.System.Data.DataColumn
        Private columninv_inv_UniId_Storno As Global.System.Data.DataColumn
        Private columninv_inv_UniId_Correction As Global.System.Data.DataColumn
        Private columninv_inv_UniId_Advance As Global.System.Data.DataColumn
        Private columninv_country_UniId As Global.System.Data.DataColumn
        Private columninv_Number As Global.System.Data.DataColumn
        Private columninv_Name As Global.System.Data.DataColumn
        Private columninv_PostCode As Global.System.Data.DataColumn
        Private columninv_City As Global.System.Data.DataColumn
        Private columninv_Address As Global.System.Data.DataColumn
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        Private columninv_FulFilmentDate As Global.System.Data.DataColumn
        Private columninv_DeadlineDate As Global.System.Data.DataColumn
        Private columninv_PaymentDate As Global.System.Data.DataColumn
        Private columninv_TripDateFrom As Global.System.Data.DataColumn
        Private columninv_TripDateTo As Global.System.Data.DataColumn
        Private columninv_Price As Global.System.Data.DataColumn
        Private columninv_PriceHUF As Global.System.Data.DataColumn
        Private columninv_CurrRateFulFill As Global.System.Data.DataColumn
        Private columninv_CurrRatePayment As Global.System.Data.DataColumn
        Private columninv_CommentHeader As Global.System.Data.DataColumn
        Private columninv_CommentFooter As Global.System.Data.DataColumn
        Private columninv_Printed As Global.System.Data.DataColumn
        Private columninv_PrintCount As Global.System.Data.DataColumn
        Private columninv_Package As Global.System.Data.DataColumn
        Private columninv_StornoDate As Global.System.Data.DataColumn
        Private columninv_Delivered As Global.System.Data.DataColumn
        Private columninv_DeliveredDate As Global.System.Data.DataColumn
        Private columninv_ContractPrice As Global.System.Data.DataColumn
        Private columninv_PositionNumber As Global.System.Data.DataColumn
        Private columninv_Generated As Global.System.Data.DataColumn
        Private columninv_ReportFile As Global.System.Data.DataColumn
        Private columninv_Premium As Global.System.Data.DataColumn
        Private columninv_lang_UniId As Global.System.Data.DataColumn
        Private columninv_client_UniId_Agent As Global.System.Data.DataColumn
        Private columninv_VATClosed As Global.System.Data.DataColumn
        Private columninv_VATDate As Global.System.Data.DataColumn
        Private columninv_ReservationNumber As Global.System.Data.DataColumn
        Private columninv_PremiumInvoiceReceived As Global.System.Data.DataColumn
        Private columninv_Report As Global.System.Data.DataColumn
        Private columninv_ts As Global.System.Data.DataColumn
        Private columninv_AdvanceSum As Global.System.Data.DataColumn
        Private columninv_Discount As Global.System.Data.DataColumn
        Private columninv_Exported As Global.System.Data.DataColumn
        Private columninv_bankacc_UniId As Global.System.Data.DataColumn
        Private columninv_Penalty As Global.System.Data.DataColumn
        Private columninv_CreditedDate As Global.System.Data.DataColumn
        Private columninsinv_UniId As Global.System.Data.DataColumn
        Private columninsinv_SysActive As Global.System.Data.DataColumn
        Private columninsinv_Name As Global.System.Data.DataColumn
        Private columninsinv_Postcode As Global.System.Data.DataColumn
        Private columninsinv_City As Global.System.Data.DataColumn
        Private columninsinv_Address As Global.System.Data.DataColumn
        Private columninsinv_country_UniId As Global.System.Data.DataColumn
        Private columninsinv_MakeOutDate As Global.System.Data.DataColumn
        Private columninsinv_FulfilmentDateFrom As Global.System.Data.DataColumn
        Private columninsinv_FulfilmentDateTo As Global.System.Data.DataColumn
        Private columninsinv_DeadlineDate As Global.System.Data.DataColumn
        Private columninsinv_PaymentDate As Global.System.Data.DataColumn
        Private columninsinv_StornoDate As Global.System.Data.DataColumn
        Private columninsinv_Printed As Global.System.Data.DataColumn
        Private columninsinv_PrintCount As Global.System.Data.DataColumn
        Private columninsinv_Storno As Global.System.Data.DataColumn
        Private columninsinv_Comment As Global.System.Data.DataColumn
        Private columninsinv_StornoNumber As Global.System.Data.DataColumn
        Private columninsinv_Number As Global.System.Data.DataColumn
        Private columninsinv_office_TechId As Global.System.Data.DataColumn
        Private columninsinv_user_TechId As Global.System.Data.DataColumn
        Private columninsinv_payment_UniId As Global.System.Data.DataColumn
        Private columninsinv_Price As Global.System.Data.DataColumn
        Private columninsinv_insco_TechId As Global.System.Data.DataColumn
        Private columninsinv_Paid As Global.System.Data.DataColumn
        Private columninsinv_curr_UniId As Global.System.Data.DataColumn
        Private columninsinv_Delivered As Global.System.Data.DataColumn
        Private columninsinv_DeliveredDate As Global.System.Data.DataColumn
        Private columninsinv_res_TechId As Global.System.Data.DataColumn
        Private columninsinv_ts As Global.System.Data.DataColumn
        Private columnfokonyviszam As Global.System.Data.DataColumn
        Private columnBiztosito As Global.System.Data.DataColumn
        Private columnpaymode_NameHun As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "isvBookkeeping_CashReceipt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property cashrec_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Name
            End Get
        End Property

        Public ReadOnly Property cashrec_Item1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item1
            End Get
        End Property

        Public ReadOnly Property cashrec_Item2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item2
            End Get
        End Property

        Public ReadOnly Property cashrec_Item3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item3
            End Get
        End Property

        Public ReadOnly Property cashrec_Price1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price1
            End Get
        End Property

        Public ReadOnly Property cashrec_Price2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price2
            End Get
        End Property

        Public ReadOnly Property cashrec_Price3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price3
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceHUF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceHUF1
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceSum
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceSumHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceSumHUF
            End Get
        End Property

        Public ReadOnly Property cashrec_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_user_TechId
            End Get
        End Property

        Public ReadOnly Property cashrec_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_office_TechId
            End Get
        End Property

        Public ReadOnly Property cashrec_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Date
            End Get
        End Property

        Public ReadOnly Property cashrec_BankReceiptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_BankReceiptDate
            End Get
        End Property

        Public ReadOnly Property cashrec_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Delivered
            End Get
        End Property

        Public ReadOnly Property cashrec_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_DeliveredDate
            End Get
        End Property

        Public ReadOnly Property cashrec_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_res_TechId
            End Get
        End Property

        Public ReadOnly Property cashrec_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_inv_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_supp_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_insinv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_insinv_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_PricePayedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PricePayed
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceBase
            End Get
        End Property

        Public ReadOnly Property cashrec_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_pretence_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Storno
            End Get
        End Property

        Public ReadOnly Property cashrec_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PositionNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Comment
            End Get
        End Property

        Public ReadOnly Property cashrec_cashreg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_cashreg_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_SysActive
            End Get
        End Property

        Public ReadOnly Property cashrec_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Number
            End Get
        End Property

        Public ReadOnly Property cashreg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_UniId
            End Get
        End Property

        Public ReadOnly Property cashreg_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_SysActive
            End Get
        End Property

        Public ReadOnly Property cashreg_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_center_TechId
            End Get
        End Property

        Public ReadOnly Property cashreg_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_office_TechId
            End Get
        End Property

        Public ReadOnly Property cashreg_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_user_TechId
            End Get
        End Property

        Public ReadOnly Property cashreg_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_curr_UniId
            End Get
        End Property

        Public ReadOnly Property cashreg_cashregtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_cashregtype_UniId
            End Get
        End Property

        Public ReadOnly Property cashreg_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Name
            End Get
        End Property

        Public ReadOnly Property cashreg_InOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_InOut
            End Get
        End Property

        Public ReadOnly Property cashreg_PrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Prefix
            End Get
        End Property

        Public ReadOnly Property cashreg_BookKeepingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_BookKeeping
            End Get
        End Property

        Public ReadOnly Property cashreg_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_T
            End Get
        End Property

        Public ReadOnly Property cashreg_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_K
            End Get
        End Property

        Public ReadOnly Property cashreg_Number_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Number_T
            End Get
        End Property

        Public ReadOnly Property cashreg_Number_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Number_K
            End Get
        End Property

        Public ReadOnly Property cashreg_bankacc_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_bankacc_UniId
            End Get
        End Property

        Public ReadOnly Property cashreg_in_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_in_UniId
            End Get
        End Property

        Public ReadOnly Property cashreg_RegisterBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_RegisterBook
            End Get
        End Property

        Public ReadOnly Property cashreg_ReadOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_ReadOnly
            End Get
        End Property

        Public ReadOnly Property cashreg_NumberBeginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_NumberBegin
            End Get
        End Property

        Public ReadOnly Property pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_UniId
            End Get
        End Property

        Public ReadOnly Property pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_TechId
            End Get
        End Property

        Public ReadOnly Property pretence_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_SysActive
            End Get
        End Property

        Public ReadOnly Property pretence_pretencetype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_pretencetype_UniId
            End Get
        End Property

        Public ReadOnly Property pretence_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Name
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumInterior
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumEU
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumNonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumNonEU
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumVAT
            End Get
        End Property

        Public ReadOnly Property pretence_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_CenterView
            End Get
        End Property

        Public ReadOnly Property pretence_PlantCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_PlantCode
            End Get
        End Property

        Public ReadOnly Property pretence_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Package
            End Get
        End Property

        Public ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property

        Public ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property

        Public ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property

        Public ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property

        Public ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property

        Public ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property

        Public ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property

        Public ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property

        Public ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property

        Public ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property

        Public ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property

        Public ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property

        Public ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property

        Public ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property

        Public ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property

        Public ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

    End Class

    Partial Public Class isvBookkeeping_CashReceiptRow
        Inherits Global.System.Data.DataRow

        Public Function Iscashrec_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_UniIdColumn)
        End Function

        Public Sub Setcashrec_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_UniIdColumn)
        End Function

        Public Sub Setinsinv_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_SysActiveColumn)
        End Function

        Public Sub Setinsinv_SysActiveNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_NameColumn)
        End Function

        Public Sub Setinsinv_NameNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PostcodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_PostcodeColumn)
        End Function

        Public Sub Setinsinv_PostcodeNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_PostcodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_CityColumn)
        End Function

        Public Sub Setinsinv_CityNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_CityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_AddressColumn)
        End Function

        Public Sub Setinsinv_AddressNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_AddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_country_UniIdColumn)
        End Function

        Public Sub Setinsinv_country_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_MakeOutDateColumn)
        End Function

        Public Sub Setinsinv_MakeOutDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_FulfilmentDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_FulfilmentDateFromColumn)
        End Function

        Public Sub Setinsinv_FulfilmentDateFromNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_FulfilmentDateFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_FulfilmentDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_FulfilmentDateToColumn)
        End Function

        Public Sub Setinsinv_FulfilmentDateToNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_FulfilmentDateToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_DeadlineDateColumn)
        End Function

        Public Sub Setinsinv_DeadlineDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_PaymentDateColumn)
        End Function

        Public Sub Setinsinv_PaymentDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_StornoDateColumn)
        End Function

        Public Sub Setinsinv_StornoDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_PrintedColumn)
        End Function

        Public Sub Setinsinv_PrintedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_PrintedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PrintCountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_PrintCountColumn)
        End Function

        Public Sub Setinsinv_PrintCountNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_PrintCountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_StornoColumn)
        End Function

        Public Sub Setinsinv_StornoNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_StornoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_CommentColumn)
        End Function

        Public Sub Setinsinv_CommentNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_CommentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_StornoNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_StornoNumberColumn)
        End Function

        Public Sub Setinsinv_StornoNumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_StornoNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_NumberColumn)
        End Function

        Public Sub Setinsinv_NumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_NumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_office_TechIdColumn)
        End Function

        Public Sub Setinsinv_office_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_user_TechIdColumn)
        End Function

        Public Sub Setinsinv_user_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_payment_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_payment_UniIdColumn)
        End Function

        Public Sub Setinsinv_payment_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_payment_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_PriceColumn)
        End Function

        Public Sub Setinsinv_PriceNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_PriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_insco_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_insco_TechIdColumn)
        End Function

        Public Sub Setinsinv_insco_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_insco_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PaidNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_PaidColumn)
        End Function

        Public Sub Setinsinv_PaidNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_PaidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_curr_UniIdColumn)
        End Function

        Public Sub Setinsinv_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_DeliveredColumn)
        End Function

        Public Sub Setinsinv_DeliveredNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_DeliveredDateColumn)
        End Function

        Public Sub Setinsinv_DeliveredDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_res_TechIdColumn)
        End Function

        Public Sub Setinsinv_res_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_tsNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.insinv_tsColumn)
        End Function

        Public Sub Setinsinv_tsNull()
            Me(Me.tableisvBookkeeping_CashReceipt.insinv_tsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsfokonyviszamNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.fokonyviszamColumn)
        End Function

        Public Sub SetfokonyviszamNull()
            Me(Me.tableisvBookkeeping_CashReceipt.fokonyviszamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBiztositoNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.BiztositoColumn)
        End Function

        Public Sub SetBiztositoNull()
            Me(Me.tableisvBookkeeping_CashReceipt.BiztositoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.paymode_NameHunColumn)
        End Function

        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableisvBookkeeping_CashReceipt.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class isvBookkeeping_CashReceiptRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As isvBookkeeping_CashReceiptRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As isvBookkeeping_CashReceiptRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As isvBookkeeping_CashReceiptRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class isvBookkeeping_InsuranceInvoiceDataTable
        Inherits Global.System.Data.DataTable


    End Class

    Partial Public Class isvBookkeeping_InsuranceInvoiceRow
        Inherits Global.System.Data.DataRow

        Public Function Isinsinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_UniIdColumn)
        End Function

        Public Sub Setinsinv_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub Setinsinvdet_SumPriceNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_SumPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_ConstantNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_ConstantColumn)
        End Function

        Public Sub Setinsinvdet_ConstantNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_ConstantColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_ins_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_ins_UniIdColumn)
        End Function

        Public Sub Setinsinvdet_ins_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_ins_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class isvBookkeeping_InsuranceInvoiceRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As isvBookkeeping_InsuranceInvoiceRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As isvBookkeeping_InsuranceInvoiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As isvBookkeeping_InsuranceInvoiceRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class isvBookkeeping_InvoiceDataTable
        Inherits Global.System.Data.DataTable

        Public Event isvBookkeeping_InvoiceRowChanging As isvBookkeeping_InvoiceRowChangeEventHandler
        Public Event isvBookkeeping_InvoiceRowChanged As isvBookkeeping_InvoiceRowChangeEventHandler
        Public Event isvBookkeeping_InvoiceRowDeleting As isvBookkeeping_InvoiceRowChangeEventHandler
        Public Event isvBookkeeping_InvoiceRowDeleted As isvBookkeeping_InvoiceRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "isvBookkeeping_Invoice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property

        Public ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property

        Public ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property

        Public ReadOnly Property inv_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId
            End Get
        End Property

        Public ReadOnly Property inv_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ContractPrice
            End Get
        End Property

        Public ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property

        Public ReadOnly Property inv_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PriceHUF
            End Get
        End Property

        Public ReadOnly Property inv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_curr_UniId
            End Get
        End Property

        Public ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property

        Public ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property

        Public ReadOnly Property inv_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_res_TechId
            End Get
        End Property

        Public ReadOnly Property inv_inv_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Storno
            End Get
        End Property

        Public ReadOnly Property inv_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_paymode_UniId
            End Get
        End Property

        Public ReadOnly Property inv_client_UniId_AgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId_Agent
            End Get
        End Property

        Public ReadOnly Property inv_inv_UniId_CorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Correction
            End Get
        End Property

        Public ReadOnly Property inv_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_country_UniId
            End Get
        End Property

        Public ReadOnly Property inv_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PostCode
            End Get
        End Property

        Public ReadOnly Property inv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_City
            End Get
        End Property

        Public ReadOnly Property inv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Address
            End Get
        End Property

        Public ReadOnly Property inv_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property

        Public ReadOnly Property inv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeadlineDate
            End Get
        End Property

        Public ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property

        Public ReadOnly Property inv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property

        Public ReadOnly Property inv_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRateFulFill
            End Get
        End Property

        Public ReadOnly Property inv_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRatePayment
            End Get
        End Property

        Public ReadOnly Property inv_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentHeader
            End Get
        End Property

        Public ReadOnly Property inv_CommentFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentFooter
            End Get
        End Property

        Public ReadOnly Property inv_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Package
            End Get
        End Property

        Public ReadOnly Property inv_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_StornoDate
            End Get
        End Property

        Public ReadOnly Property inv_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Delivered
            End Get
        End Property

        Public ReadOnly Property inv_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeliveredDate
            End Get
        End Property

        Public ReadOnly Property inv_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PositionNumber
            End Get
        End Property

        Public ReadOnly Property inv_ReservationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReservationNumber
            End Get
        End Property

        Public ReadOnly Property inv_CreditedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CreditedDate
            End Get
        End Property

        Public ReadOnly Property inv_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATDate
            End Get
        End Property

        Public ReadOnly Property inv_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATClosed
            End Get
        End Property

        Public ReadOnly Property realserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_UniId
            End Get
        End Property

        Public ReadOnly Property realserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_SysActive
            End Get
        End Property

        Public ReadOnly Property realserv_pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_pretence_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_vat_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

    End Class

    Partial Public Class isvBookkeeping_InvoiceRow
        Inherits Global.System.Data.DataRow

        Public Function Isinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_UniIdColumn)
        End Function

        Public Sub Setinv_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class isvBookkeeping_InvoiceRowChangeEvent
        Inherits Global.System.EventArgs

    End Class

    Partial Public Class isvBookkeeping_InvoiceCreditedDataTable
        Inherits Global.System.Data.DataTable

        Private columnrealserv_UniId As Global.System.Data.DataColumn
        Private columnrealserv_TechId As Global.System.Data.DataColumn
        Private columnrealserv_SysActive As Global.System.Data.DataColumn
        Private columnrealserv_pretence_TechId As Global.System.Data.DataColumn
        Private columnrealserv_vat_TechId As Global.System.Data.DataColumn
        Private columnrealserv_Name As Global.System.Data.DataColumn
        Private columnrealserv_Code As Global.System.Data.DataColumn
        Private columnrealserv_Sign As Global.System.Data.DataColumn
        Private columnrealserv_Active As Global.System.Data.DataColumn
        Private columnrealserv_CenterView As Global.System.Data.DataColumn
        Private columnrealserv_Margin As Global.System.Data.DataColumn
        Private columnrealserv_Protected As Global.System.Data.DataColumn
        Private columnrealserv_Service As Global.System.Data.DataColumn
        Private columnrealserv_Interior As Global.System.Data.DataColumn
        Private columnrealserv_EU As Global.System.Data.DataColumn
        Private columnrealserv_NonEU As Global.System.Data.DataColumn
        Private columnrealserv_FlightTicket As Global.System.Data.DataColumn
        Private columnrealserv_Tax As Global.System.Data.DataColumn
        Private columnrealserv_InvoiceString As Global.System.Data.DataColumn
        Private columnrealserv_Comment As Global.System.Data.DataColumn
        Private columninv_UniId As Global.System.Data.DataColumn
        Private columninv_invtype_UniId As Global.System.Data.DataColumn
        Private columninv_paymode_UniId As Global.System.Data.DataColumn
        Private columninv_curr_UniId As Global.System.Data.DataColumn
        Private columninv_office_UniId As Global.System.Data.DataColumn
        Private columninv_center_UniId As Global.System.Data.DataColumn
        Private columninv_user_UniId As Global.System.Data.DataColumn
        Private columninv_client_UniId As Global.System.Data.DataColumn
        Private columninv_res_TechId As Global.System.Data.DataColumn
        Private columninv_inv_UniId_Storno As Global.System.Data.DataColumn
        Private columninv_inv_UniId_Correction As Global.System.Data.DataColumn
        Private columninv_inv_UniId_Advance As Global.System.Data.DataColumn
        Private columninv_country_UniId As Global.System.Data.DataColumn
        Private columninv_Number As Global.System.Data.DataColumn
        Private columninv_Name As Global.System.Data.DataColumn
        Private columninv_PostCode As Global.System.Data.DataColumn
        Private columninv_City As Global.System.Data.DataColumn
        Private columninv_Address As Global.System.Data.DataColumn
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        Private columninv_FulFilmentDate As Global.System.Data.DataColumn
        Private columninv_DeadlineDate As Global.System.Data.DataColumn
        Private columninv_PaymentDate As Global.System.Data.DataColumn
        Private columninv_TripDateFrom As Global.System.Data.DataColumn
        Private columninv_TripDateTo As Global.System.Data.DataColumn
        Private columninv_Price As Global.System.Data.DataColumn
        Private columninv_PriceHUF As Global.System.Data.DataColumn
        Private columninv_CurrRateFulFill As Global.System.Data.DataColumn
        Private columninv_CurrRatePayment As Global.System.Data.DataColumn
        Private columninv_CommentHeader As Global.System.Data.DataColumn
        Private columninv_CommentFooter As Global.System.Data.DataColumn
        Private columninv_Printed As Global.System.Data.DataColumn
        Private columninv_PrintCount As Global.System.Data.DataColumn
        Private columninv_Package As Global.System.Data.DataColumn
        Private columninv_StornoDate As Global.System.Data.DataColumn
        Private columninv_Delivered As Global.System.Data.DataColumn
        Private columninv_DeliveredDate As Global.System.Data.DataColumn
        Private columninv_ContractPrice As Global.System.Data.DataColumn
        Private columninv_PositionNumber As Global.System.Data.DataColumn
        Private columninv_Generated As Global.System.Data.DataColumn
        Private columninv_ReportFile As Global.System.Data.DataColumn
        Private columninv_Premium As Global.System.Data.DataColumn
        Private columninv_lang_UniId As Global.System.Data.DataColumn
        Private columninv_client_UniId_Agent As Global.System.Data.DataColumn
        Private columninv_VATClosed As Global.System.Data.DataColumn
        Private columninv_VATDate As Global.System.Data.DataColumn
        Private columninv_ReservationNumber As Global.System.Data.DataColumn
        Private columninv_PremiumInvoiceReceived As Global.System.Data.DataColumn
        Private columninv_Report As Global.System.Data.DataColumn
        Private columninv_ts As Global.System.Data.DataColumn
        Private columninv_AdvanceSum As Global.System.Data.DataColumn
        Private columninv_Discount As Global.System.Data.DataColumn
        Private columninv_Exported As Global.System.Data.DataColumn
        Private columninv_bankacc_UniId As Global.System.Data.DataColumn
        Private columninv_Penalty As Global.System.Data.DataColumn
        Private columninv_CreditedDate As Global.System.Data.DataColumn
        Private columninvdet_UniId As Global.System.Data.DataColumn
        Private columninvdet_inv_UniId As Global.System.Data.DataColumn
        Private columninvdet_stock_UniId As Global.System.Data.DataColumn
        Private columninvdet_realserv_UniId As Global.System.Data.DataColumn
        Private columninvdet_vat_UniId As Global.System.Data.DataColumn
        Private columninvdet_Amount As Global.System.Data.DataColumn
        Private columninvdet_NetPrice As Global.System.Data.DataColumn
        Private columninvdet_NetPriceHUF As Global.System.Data.DataColumn
        Private columninvdet_GrossPrice As Global.System.Data.DataColumn
        Private columninvdet_GrossPriceHUF As Global.System.Data.DataColumn
        Private columninvdet_Name As Global.System.Data.DataColumn
        Private columninvdet_ft_UniId As Global.System.Data.DataColumn
        Private columninvdet_fp_UniId As Global.System.Data.DataColumn
        Private columnMegnevezes As Global.System.Data.DataColumn
        Private columnTipus As Global.System.Data.DataColumn
        Private columnpretence_UniId As Global.System.Data.DataColumn
        Private columnpretence_TechId As Global.System.Data.DataColumn
        Private columnpretence_SysActive As Global.System.Data.DataColumn
        Private columnpretence_pretencetype_UniId As Global.System.Data.DataColumn
        Private columnpretence_Name As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumInterior As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumEU As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumNonEU As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumVAT As Global.System.Data.DataColumn
        Private columnpretence_CenterView As Global.System.Data.DataColumn
        Private columnpretence_PlantCode As Global.System.Data.DataColumn
        Private columnpretence_Package As Global.System.Data.DataColumn
        Private columnpretype_UniId As Global.System.Data.DataColumn
        Private columnpretype_SysActive As Global.System.Data.DataColumn
        Private columnpretype_Name As Global.System.Data.DataColumn
        Private columnvat_UniId As Global.System.Data.DataColumn
        Private columnvat_TechId As Global.System.Data.DataColumn
        Private columnvat_SysActive As Global.System.Data.DataColumn
        Private columnvat_Name As Global.System.Data.DataColumn
        Private columnvat_Multiply As Global.System.Data.DataColumn
        Private columncurr_UniId As Global.System.Data.DataColumn
        Private columncurr_SysActive As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn
        Private columncurr_LongName As Global.System.Data.DataColumn
        Private columncurr_Cent As Global.System.Data.DataColumn
        Private columncurrrate_UniId As Global.System.Data.DataColumn
        Private columncurrrate_SysActive As Global.System.Data.DataColumn
        Private columncurrrate_curr_UniId As Global.System.Data.DataColumn
        Private columncurrrate_Date As Global.System.Data.DataColumn
        Private columncurrrate_Rate As Global.System.Data.DataColumn
        Private columncurrrate_Amount As Global.System.Data.DataColumn
        Private columnclient_UniId As Global.System.Data.DataColumn
        Private columnclient_TechId As Global.System.Data.DataColumn
        Private columnclient_SysActive As Global.System.Data.DataColumn
        Private columnclient_office_TechId As Global.System.Data.DataColumn
        Private columnclient_user_TechId As Global.System.Data.DataColumn
        Private columnclient_clienttype_UniId As Global.System.Data.DataColumn
        Private columnclient_country_UniId As Global.System.Data.DataColumn
        Private columnclient_trag_UniId As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn
        Private columnclient_CompressedName As Global.System.Data.DataColumn
        Private columnclient_Code As Global.System.Data.DataColumn
        Private columnclient_Date As Global.System.Data.DataColumn
        Private columnclient_KeepBookingClientCode As Global.System.Data.DataColumn
        Private columnclient_Active As Global.System.Data.DataColumn
        Private columnclient_TAXNumber As Global.System.Data.DataColumn
        Private columnclient_BankName As Global.System.Data.DataColumn
        Private columnclient_Client As Global.System.Data.DataColumn
        Private columnclient_Supplier As Global.System.Data.DataColumn
        Private columnclient_ClientBookingCode As Global.System.Data.DataColumn
        Private columnclient_SupplierBookingCode As Global.System.Data.DataColumn
        Private columnclient_Organizer As Global.System.Data.DataColumn
        Private columnclient_Reseller As Global.System.Data.DataColumn
        Private columnclient_OrganizerAgent As Global.System.Data.DataColumn
        Private columnclient_OrganizerConsignee As Global.System.Data.DataColumn
        Private columnclient_OrganizerMixed As Global.System.Data.DataColumn
        Private columnclient_ResellerAgent As Global.System.Data.DataColumn
        Private columnclient_ResellerConsignee As Global.System.Data.DataColumn
        Private columnclient_ResellerMixed As Global.System.Data.DataColumn
        Private columnclient_Representation As Global.System.Data.DataColumn
        Private columnclient_client_TechId As Global.System.Data.DataColumn
        Private columnclient_Comment As Global.System.Data.DataColumn
        Private columnclient_B2C As Global.System.Data.DataColumn
        Private columnclient_B2B As Global.System.Data.DataColumn
        Private columnclient_ContactName As Global.System.Data.DataColumn
        Private columnclient_ContactPhone As Global.System.Data.DataColumn
        Private columnclient_Delivered As Global.System.Data.DataColumn
        Private columnclient_airline_BSPCode As Global.System.Data.DataColumn
        Private columnclient_PCC As Global.System.Data.DataColumn
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        Private columnoffice_TechId As Global.System.Data.DataColumn
        Private columncashreg_cashregtype_UniId As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "isvBookkeeping_InvoiceCredited"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property realserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_UniId
            End Get
        End Property

        Public ReadOnly Property realserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_SysActive
            End Get
        End Property

        Public ReadOnly Property realserv_pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_pretence_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_vat_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Name
            End Get
        End Property

        Public ReadOnly Property realserv_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Code
            End Get
        End Property

        Public ReadOnly Property realserv_SignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Sign
            End Get
        End Property

        Public ReadOnly Property realserv_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Active
            End Get
        End Property

        Public ReadOnly Property realserv_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_CenterView
            End Get
        End Property

        Public ReadOnly Property realserv_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Margin
            End Get
        End Property

        Public ReadOnly Property realserv_ProtectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Protected
            End Get
        End Property

        Public ReadOnly Property realserv_ServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Service
            End Get
        End Property

        Public ReadOnly Property realserv_InteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Interior
            End Get
        End Property

        Public ReadOnly Property realserv_EUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_EU
            End Get
        End Property

        Public ReadOnly Property realserv_NonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_NonEU
            End Get
        End Property

        Public ReadOnly Property realserv_FlightTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_FlightTicket
            End Get
        End Property

        Public ReadOnly Property realserv_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Tax
            End Get
        End Property

        Public ReadOnly Property realserv_InvoiceStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_InvoiceString
            End Get
        End Property

        Public ReadOnly Property realserv_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Comment
            End Get
        End Property

        Public ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property

        Public ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property

        Public ReadOnly Property inv_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_paymode_UniId
            End Get
        End Property

        Public ReadOnly Property inv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_curr_UniId
            End Get
        End Property

        Public ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property

        Public ReadOnly Property inv_center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_center_UniId
            End Get
        End Property

        Public ReadOnly Property inv_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_user_UniId
            End Get
        End Property

        Public ReadOnly Property inv_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId
            End Get
        End Property

        Public ReadOnly Property inv_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_res_TechId
            End Get
        End Property

        Public ReadOnly Property inv_inv_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Storno
            End Get
        End Property

        Public ReadOnly Property inv_inv_UniId_CorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Correction
            End Get
        End Property

        Public ReadOnly Property inv_inv_UniId_AdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Advance
            End Get
        End Property

        Public ReadOnly Property inv_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_country_UniId
            End Get
        End Property

        Public ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property

        Public ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property

        Public ReadOnly Property inv_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PostCode
            End Get
        End Property

        Public ReadOnly Property inv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_City
            End Get
        End Property

        Public ReadOnly Property inv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Address
            End Get
        End Property

        Public ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property

        Public ReadOnly Property inv_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property

        Public ReadOnly Property inv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeadlineDate
            End Get
        End Property

        Public ReadOnly Property inv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property

        Public ReadOnly Property inv_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateFrom
            End Get
        End Property

        Public ReadOnly Property inv_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateTo
            End Get
        End Property

        Public ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property

        Public ReadOnly Property inv_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PriceHUF
            End Get
        End Property

        Public ReadOnly Property inv_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRateFulFill
            End Get
        End Property

        Public ReadOnly Property inv_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRatePayment
            End Get
        End Property

        Public ReadOnly Property inv_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentHeader
            End Get
        End Property

        Public ReadOnly Property inv_CommentFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentFooter
            End Get
        End Property

        Public ReadOnly Property inv_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Printed
            End Get
        End Property

        Public ReadOnly Property inv_PrintCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PrintCount
            End Get
        End Property

        Public ReadOnly Property inv_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Package
            End Get
        End Property

        Public ReadOnly Property inv_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_StornoDate
            End Get
        End Property

        Public ReadOnly Property inv_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Delivered
            End Get
        End Property

        Public ReadOnly Property inv_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeliveredDate
            End Get
        End Property

        Public ReadOnly Property inv_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ContractPrice
            End Get
        End Property

        Public ReadOnly Property inv_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PositionNumber
            End Get
        End Property

        Public ReadOnly Property inv_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Generated
            End Get
        End Property

        Public ReadOnly Property inv_ReportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReportFile
            End Get
        End Property

        Public ReadOnly Property inv_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Premium
            End Get
        End Property

        Public ReadOnly Property inv_lang_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_lang_UniId
            End Get
        End Property

        Public ReadOnly Property inv_client_UniId_AgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId_Agent
            End Get
        End Property

        Public ReadOnly Property inv_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATClosed
            End Get
        End Property

        Public ReadOnly Property inv_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATDate
            End Get
        End Property

        Public ReadOnly Property inv_ReservationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReservationNumber
            End Get
        End Property

        Public ReadOnly Property inv_PremiumInvoiceReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PremiumInvoiceReceived
            End Get
        End Property

        Public ReadOnly Property inv_ReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Report
            End Get
        End Property

        Public ReadOnly Property inv_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ts
            End Get
        End Property

        Public ReadOnly Property inv_AdvanceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_AdvanceSum
            End Get
        End Property

        Public ReadOnly Property inv_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Discount
            End Get
        End Property

        Public ReadOnly Property inv_ExportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Exported
            End Get
        End Property

        Public ReadOnly Property inv_bankacc_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_bankacc_UniId
            End Get
        End Property

        Public ReadOnly Property inv_PenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Penalty
            End Get
        End Property

        Public ReadOnly Property inv_CreditedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CreditedDate
            End Get
        End Property

        Public ReadOnly Property invdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_UniId
            End Get
        End Property

        Public ReadOnly Property invdet_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_inv_UniId
            End Get
        End Property

        Public ReadOnly Property invdet_stock_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_stock_UniId
            End Get
        End Property

        Public ReadOnly Property invdet_realserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_realserv_UniId
            End Get
        End Property

        Public ReadOnly Property invdet_vat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_vat_UniId
            End Get
        End Property

        Public ReadOnly Property invdet_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_Amount
            End Get
        End Property

        Public ReadOnly Property invdet_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_NetPrice
            End Get
        End Property

        Public ReadOnly Property invdet_NetPriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_NetPriceHUF
            End Get
        End Property

        Public ReadOnly Property invdet_GrossPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_GrossPrice
            End Get
        End Property

        Public ReadOnly Property invdet_GrossPriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_GrossPriceHUF
            End Get
        End Property

        Public ReadOnly Property invdet_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_Name
            End Get
        End Property

        Public ReadOnly Property invdet_ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_ft_UniId
            End Get
        End Property

        Public ReadOnly Property invdet_fp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_fp_UniId
            End Get
        End Property

        Public ReadOnly Property MegnevezesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMegnevezes
            End Get
        End Property

        Public ReadOnly Property TipusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipus
            End Get
        End Property

        Public ReadOnly Property pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_UniId
            End Get
        End Property

        Public ReadOnly Property pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_TechId
            End Get
        End Property

        Public ReadOnly Property pretence_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_SysActive
            End Get
        End Property

        Public ReadOnly Property pretence_pretencetype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_pretencetype_UniId
            End Get
        End Property

        Public ReadOnly Property pretence_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Name
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumInterior
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumEU
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumNonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumNonEU
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumVAT
            End Get
        End Property

        Public ReadOnly Property pretence_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_CenterView
            End Get
        End Property

        Public ReadOnly Property pretence_PlantCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_PlantCode
            End Get
        End Property

        Public ReadOnly Property pretence_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Package
            End Get
        End Property

        Public ReadOnly Property pretype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretype_UniId
            End Get
        End Property

        Public ReadOnly Property pretype_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretype_SysActive
            End Get
        End Property

        Public ReadOnly Property pretype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretype_Name
            End Get
        End Property

        Public ReadOnly Property vat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_UniId
            End Get
        End Property

        Public ReadOnly Property vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_TechId
            End Get
        End Property

        Public ReadOnly Property vat_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_SysActive
            End Get
        End Property

        Public ReadOnly Property vat_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Name
            End Get
        End Property

        Public ReadOnly Property vat_MultiplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Multiply
            End Get
        End Property

        Public ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property

        Public ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property

        Public ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        Public ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property

        Public ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property

        Public ReadOnly Property currrate_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_UniId
            End Get
        End Property

        Public ReadOnly Property currrate_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_SysActive
            End Get
        End Property

        Public ReadOnly Property currrate_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_curr_UniId
            End Get
        End Property

        Public ReadOnly Property currrate_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Date
            End Get
        End Property

        Public ReadOnly Property currrate_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Rate
            End Get
        End Property

        Public ReadOnly Property currrate_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Amount
            End Get
        End Property

        Public ReadOnly Property client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_UniId
            End Get
        End Property

        Public ReadOnly Property client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property

        Public ReadOnly Property client_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_SysActive
            End Get
        End Property

        Public ReadOnly Property client_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_office_TechId
            End Get
        End Property

        Public ReadOnly Property client_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_user_TechId
            End Get
        End Property

        Public ReadOnly Property client_clienttype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_clienttype_UniId
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

    End Class

    Partial Public Class isvBookkeeping_InvoiceCreditedRow
        Inherits Global.System.Data.DataRow

        Public Function Isinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_UniIdColumn)
        End Function

        Public Sub Setinv_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class isvBookkeeping_InvoiceCreditedRowChangeEvent
        Inherits Global.System.EventArgs

    End Class

    Partial Public Class isvBookkeeping_SupplierDataTable
        Inherits Global.System.Data.DataTable


        Public Sub New()
            MyBase.New
            Me.TableName = "isvBookkeeping_Supplier"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_UniId
            End Get
        End Property

        Public ReadOnly Property supp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property

        Public ReadOnly Property supp_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Name
            End Get
        End Property

        Public ReadOnly Property supp_OriginalNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalNumber
            End Get
        End Property

        Public ReadOnly Property supp_supptype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supptype_UniId
            End Get
        End Property

        Public ReadOnly Property supp_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_paymode_UniId
            End Get
        End Property

        Public ReadOnly Property supp_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_curr_UniId
            End Get
        End Property

        Public ReadOnly Property supp_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_UniId
            End Get
        End Property

        Public ReadOnly Property supp_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_client_UniId
            End Get
        End Property

        Public ReadOnly Property supp_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_res_TechId
            End Get
        End Property

        Public ReadOnly Property supp_supp_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supp_UniId_Storno
            End Get
        End Property

        Public ReadOnly Property supp_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PostCode
            End Get
        End Property

        Public ReadOnly Property supp_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_City
            End Get
        End Property

        Public ReadOnly Property supp_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Address
            End Get
        End Property

        Public ReadOnly Property supp_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_country_UniId
            End Get
        End Property

        Public ReadOnly Property supp_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_FulFilmentDate
            End Get
        End Property

        Public ReadOnly Property supp_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PaymentDate
            End Get
        End Property

        Public ReadOnly Property supp_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Price
            End Get
        End Property

        Public ReadOnly Property supp_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PriceHUF
            End Get
        End Property

        Public ReadOnly Property supp_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRateFulFill
            End Get
        End Property

        Public ReadOnly Property supp_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRatePayment
            End Get
        End Property

        Public ReadOnly Property supp_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CommentHeader
            End Get
        End Property

        Public ReadOnly Property supp_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Package
            End Get
        End Property

        Public ReadOnly Property supp_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_StornoDate
            End Get
        End Property

        Public ReadOnly Property supp_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Delivered
            End Get
        End Property

        Public ReadOnly Property supp_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeliveredDate
            End Get
        End Property

        Public ReadOnly Property supp_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PositionNumber
            End Get
        End Property

        Public ReadOnly Property supp_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATClosed
            End Get
        End Property

        Public ReadOnly Property supp_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATDate
            End Get
        End Property

        Public ReadOnly Property supp_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_pretence_UniId
            End Get
        End Property

        Public ReadOnly Property supp_DetailedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Detailed
            End Get
        End Property

        Public ReadOnly Property supp_VAT_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VAT_UniId
            End Get
        End Property

        Public ReadOnly Property supp_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATPrice
            End Get
        End Property

        Public ReadOnly Property supp_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_NetPrice
            End Get
        End Property

        Public ReadOnly Property supp_confirmed_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_confirmed_user_TechId
            End Get
        End Property

        Public ReadOnly Property supp_ConfirmedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ConfirmedDate
            End Get
        End Property

        Public ReadOnly Property supp_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ContractPrice
            End Get
        End Property

        Public ReadOnly Property supp_OriginalMakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalMakeOutDate
            End Get
        End Property

        Public ReadOnly Property supp_office_TechId_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_TechId_Cost
            End Get
        End Property

        Public ReadOnly Property supp_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeadlineDate
            End Get
        End Property

        Public ReadOnly Property supp_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MakeOutDate
            End Get
        End Property

        Public ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property

        Public ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property

        Public ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        Public ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property

        Public ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property

        Public ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property

        Public ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property

        Public ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property

        Public ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property

        Public ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property

        Public ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property

        Public ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property

        Public ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property

        Public ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property

        Public ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property

        Public ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property

        Public ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property

        Public ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property

        Public ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property

        Public ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property

        Public ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property

        Public ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property

        Public ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property

        Public ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property

        Public ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property

        Public ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property

        Public ReadOnly Property res_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property

        Public ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property

        Public ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property

        Public ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property

        Public ReadOnly Property res_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property

        Public ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property

        Public ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property

        Public ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property

        Public ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property

        Public ReadOnly Property res_ContractPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property

        Public ReadOnly Property res_VoucherPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property

        Public ReadOnly Property res_OrderFormPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property

        Public ReadOnly Property res_TravCondPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property

        Public ReadOnly Property res_TravelTicketPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property

        Public ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property

        Public ReadOnly Property res_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property

        Public ReadOnly Property res_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property

        Public ReadOnly Property res_ClientAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientAddress
            End Get
        End Property

        Public ReadOnly Property res_ClientCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCountry_UniId
            End Get
        End Property

        Public ReadOnly Property res_ClientPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPhone
            End Get
        End Property

        Public ReadOnly Property res_ClientMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMobile
            End Get
        End Property

        Public ReadOnly Property res_ClientFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientFax
            End Get
        End Property

        Public ReadOnly Property res_ClientMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMail
            End Get
        End Property

        Public ReadOnly Property res_ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property

        Public ReadOnly Property res_ConfirmationPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConfirmationPrinted
            End Get
        End Property

        Public ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property

        Public ReadOnly Property res_admin_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_admin_TechId
            End Get
        End Property

        Public ReadOnly Property res_orgstatus_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_orgstatus_UniId
            End Get
        End Property

        Public ReadOnly Property res_SeveralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Several
            End Get
        End Property

        Public ReadOnly Property res_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Accomodation
            End Get
        End Property

        Public ReadOnly Property res_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerAgent
            End Get
        End Property

        Public ReadOnly Property res_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerConsignee
            End Get
        End Property

        Public ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
            End Get
        End Property

        Public ReadOnly Property res_StornoInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoInsurance
            End Get
        End Property

        Public ReadOnly Property res_OnlyTransportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OnlyTransport
            End Get
        End Property

        Public ReadOnly Property res_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoDate
            End Get
        End Property

        Public ReadOnly Property pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_UniId
            End Get
        End Property

        Public ReadOnly Property pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_TechId
            End Get
        End Property

        Public ReadOnly Property pretence_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_SysActive
            End Get
        End Property

        Public ReadOnly Property pretence_pretencetype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_pretencetype_UniId
            End Get
        End Property

        Public ReadOnly Property pretence_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Name
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumInterior
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumEU
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumNonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumNonEU
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumVAT
            End Get
        End Property

        Public ReadOnly Property pretence_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_CenterView
            End Get
        End Property

        Public ReadOnly Property pretence_PlantCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_PlantCode
            End Get
        End Property

        Public ReadOnly Property pretence_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Package
            End Get
        End Property

        Public ReadOnly Property realserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_UniId
            End Get
        End Property

        Public ReadOnly Property realserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_SysActive
            End Get
        End Property

        Public ReadOnly Property realserv_pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_pretence_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_vat_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Name
            End Get
        End Property

        Public ReadOnly Property realserv_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Code
            End Get
        End Property

        Public ReadOnly Property realserv_SignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Sign
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

    End Class

    Partial Public Class isvBookkeeping_SupplierRow
        Inherits Global.System.Data.DataRow

        Public Property curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.curr_UniIdColumn) = value
            End Set
        End Property

        Public Property curr_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.curr_SysActiveColumn) = value
            End Set
        End Property

        Public Property curr_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.curr_NameColumn) = value
            End Set
        End Property

        Public Property curr_LongName() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.curr_LongNameColumn) = value
            End Set
        End Property

        Public Property curr_Cent() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.curr_CentColumn) = value
            End Set
        End Property

        Public Property res_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_UniIdColumn) = value
            End Set
        End Property

        Public Property res_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_TechIdColumn) = value
            End Set
        End Property

        Public Property res_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_SysActiveColumn) = value
            End Set
        End Property

        Public Property res_client_TechId_TourOperator() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_client_TechId_TourOperatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_client_TechId_TourOperatorColumn) = value
            End Set
        End Property

        Public Property res_client_TechId_Sales() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_client_TechId_SalesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_client_TechId_SalesColumn) = value
            End Set
        End Property

        Public Property res_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_user_TechIdColumn) = value
            End Set
        End Property

        Public Property res_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_office_TechIdColumn) = value
            End Set
        End Property

        Public Property res_curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_curr_UniIdColumn) = value
            End Set
        End Property

        Public Property res_client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_client_TechIdColumn) = value
            End Set
        End Property

        Public Property res_resstat_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_resstat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_resstat_UniIdColumn) = value
            End Set
        End Property

        Public Property res_restype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_restype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_restype_UniIdColumn) = value
            End Set
        End Property

        Public Property res_program_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_program_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_program_UniIdColumn) = value
            End Set
        End Property

        Public Property res_catalog_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_catalog_UniIdColumn) = value
            End Set
        End Property

        Public Property res_transtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_transtype_UniIdColumn) = value
            End Set
        End Property

        Public Property res_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_NumberColumn) = value
            End Set
        End Property

        Public Property res_NumberSales() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_NumberSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_NumberSalesColumn) = value
            End Set
        End Property

        Public Property res_PositionNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_PositionNumberColumn) = value
            End Set
        End Property

        Public Property res_DateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvBookkeeping_Supplier.res_DateFromColumn) = value
            End Set
        End Property

        Public Property res_DateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvBookkeeping_Supplier.res_DateToColumn) = value
            End Set
        End Property

        Public Property res_BookingDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_BookingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvBookkeeping_Supplier.res_BookingDateColumn) = value
            End Set
        End Property

        Public Property res_ConditionalDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ConditionalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvBookkeeping_Supplier.res_ConditionalDateColumn) = value
            End Set
        End Property

        Public Property res_DeadlineDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvBookkeeping_Supplier.res_DeadlineDateColumn) = value
            End Set
        End Property

        Public Property res_Adult() As Byte
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_AdultColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableisvBookkeeping_Supplier.res_AdultColumn) = value
            End Set
        End Property

        Public Property res_Child() As Byte
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ChildColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableisvBookkeeping_Supplier.res_ChildColumn) = value
            End Set
        End Property

        Public Property res_Infant() As Byte
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_InfantColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableisvBookkeeping_Supplier.res_InfantColumn) = value
            End Set
        End Property

        Public Property res_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_CommentColumn) = value
            End Set
        End Property

        Public Property res_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvBookkeeping_Supplier.res_PriceColumn) = value
            End Set
        End Property

        Public Property res_Margin() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvBookkeeping_Supplier.res_MarginColumn) = value
            End Set
        End Property

        Public Property res_Brokerage() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvBookkeeping_Supplier.res_BrokerageColumn) = value
            End Set
        End Property

        Public Property res_Discount() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvBookkeeping_Supplier.res_DiscountColumn) = value
            End Set
        End Property

        Public Property res_ContractPrinted() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ContractPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_ContractPrintedColumn) = value
            End Set
        End Property

        Public Property res_VoucherPrinted() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_VoucherPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_VoucherPrintedColumn) = value
            End Set
        End Property

        Public Property res_OrderFormPrinted() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_OrderFormPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_OrderFormPrintedColumn) = value
            End Set
        End Property

        Public Property res_TravCondPrinted() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_TravCondPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_TravCondPrintedColumn) = value
            End Set
        End Property

        Public Property res_TravelTicketPrinted() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_TravelTicketPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_TravelTicketPrintedColumn) = value
            End Set
        End Property

        Public Property res_ClientName() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_ClientNameColumn) = value
            End Set
        End Property

        Public Property res_ClientPostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ClientPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_ClientPostCodeColumn) = value
            End Set
        End Property

        Public Property res_ClientCity() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_ClientCityColumn) = value
            End Set
        End Property

        Public Property res_ClientAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ClientAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_ClientAddressColumn) = value
            End Set
        End Property

        Public Property res_ClientCountry_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ClientCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_ClientCountry_UniIdColumn) = value
            End Set
        End Property

        Public Property res_ClientPhone() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ClientPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_ClientPhoneColumn) = value
            End Set
        End Property

        Public Property res_ClientMobile() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ClientMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_ClientMobileColumn) = value
            End Set
        End Property

        Public Property res_ClientFax() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ClientFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_ClientFaxColumn) = value
            End Set
        End Property

        Public Property res_ClientMail() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ClientMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_ClientMailColumn) = value
            End Set
        End Property

        Public Property res_Program() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_ProgramColumn) = value
            End Set
        End Property

        Public Property res_ConfirmationPrinted() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ConfirmationPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_ConfirmationPrintedColumn) = value
            End Set
        End Property

        Public Property res_SubNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_SubNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_SubNumberColumn) = value
            End Set
        End Property

        Public Property res_admin_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_admin_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_admin_TechIdColumn) = value
            End Set
        End Property

        Public Property res_orgstatus_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_orgstatus_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_orgstatus_UniIdColumn) = value
            End Set
        End Property

        Public Property res_Several() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_SeveralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_SeveralColumn) = value
            End Set
        End Property

        Public Property res_Accomodation() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_AccomodationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.res_AccomodationColumn) = value
            End Set
        End Property

        Public Property res_ResellerAgent() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_ResellerAgentColumn) = value
            End Set
        End Property

        Public Property res_ResellerConsignee() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_ResellerConsigneeColumn) = value
            End Set
        End Property

        Public Property res_media_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.res_media_UniIdColumn) = value
            End Set
        End Property

        Public Property res_StornoInsurance() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_StornoInsuranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_StornoInsuranceColumn) = value
            End Set
        End Property

        Public Property res_OnlyTransport() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_OnlyTransportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.res_OnlyTransportColumn) = value
            End Set
        End Property

        Public Property res_StornoDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.res_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvBookkeeping_Supplier.res_StornoDateColumn) = value
            End Set
        End Property

        Public Property pretence_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.pretence_UniIdColumn) = value
            End Set
        End Property

        Public Property pretence_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.pretence_TechIdColumn) = value
            End Set
        End Property

        Public Property pretence_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.pretence_SysActiveColumn) = value
            End Set
        End Property

        Public Property pretence_pretencetype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_pretencetype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.pretence_pretencetype_UniIdColumn) = value
            End Set
        End Property

        Public Property pretence_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.pretence_NameColumn) = value
            End Set
        End Property

        Public Property pretence_LedgerNumInterior() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumInteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumInteriorColumn) = value
            End Set
        End Property

        Public Property pretence_LedgerNumEU() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumEUColumn) = value
            End Set
        End Property

        Public Property pretence_LedgerNumNonEU() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumNonEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumNonEUColumn) = value
            End Set
        End Property

        Public Property pretence_LedgerNumVAT() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumVATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumVATColumn) = value
            End Set
        End Property

        Public Property pretence_CenterView() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_CenterViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.pretence_CenterViewColumn) = value
            End Set
        End Property

        Public Property pretence_PlantCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_PlantCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.pretence_PlantCodeColumn) = value
            End Set
        End Property

        Public Property pretence_Package() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.pretence_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.pretence_PackageColumn) = value
            End Set
        End Property

        Public Property realserv_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.realserv_UniIdColumn) = value
            End Set
        End Property

        Public Property realserv_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.realserv_TechIdColumn) = value
            End Set
        End Property

        Public Property realserv_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_SysActiveColumn) = value
            End Set
        End Property

        Public Property realserv_pretence_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.realserv_pretence_TechIdColumn) = value
            End Set
        End Property

        Public Property realserv_vat_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_vat_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.realserv_vat_TechIdColumn) = value
            End Set
        End Property

        Public Property realserv_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.realserv_NameColumn) = value
            End Set
        End Property

        Public Property realserv_Code() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.realserv_CodeColumn) = value
            End Set
        End Property

        Public Property realserv_Sign() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_SignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.realserv_SignColumn) = value
            End Set
        End Property

        Public Property realserv_Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_ActiveColumn) = value
            End Set
        End Property

        Public Property realserv_CenterView() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_CenterViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_CenterViewColumn) = value
            End Set
        End Property

        Public Property realserv_Margin() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_MarginColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_MarginColumn) = value
            End Set
        End Property

        Public Property realserv_Protected() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_ProtectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_ProtectedColumn) = value
            End Set
        End Property

        Public Property realserv_Service() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_ServiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_ServiceColumn) = value
            End Set
        End Property

        Public Property realserv_Interior() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_InteriorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_InteriorColumn) = value
            End Set
        End Property

        Public Property realserv_EU() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_EUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_EUColumn) = value
            End Set
        End Property

        Public Property realserv_NonEU() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_NonEUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_NonEUColumn) = value
            End Set
        End Property

        Public Property realserv_FlightTicket() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_FlightTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_FlightTicketColumn) = value
            End Set
        End Property

        Public Property realserv_Tax() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_TaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_TaxColumn) = value
            End Set
        End Property

        Public Function Issupp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_UniIdColumn)
        End Function

        Public Sub Setsupp_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub Setsuppdet_ReservationNumberNull()
            Me(Me.tableisvBookkeeping_Supplier.suppdet_ReservationNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAFAKulcsNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.AFAKulcsColumn)
        End Function

        Public Sub SetAFAKulcsNull()
            Me(Me.tableisvBookkeeping_Supplier.AFAKulcsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAfaAzonNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.AfaAzonColumn)
        End Function

        Public Sub SetAfaAzonNull()
            Me(Me.tableisvBookkeeping_Supplier.AfaAzonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.office_TechIdColumn)
        End Function

        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvBookkeeping_Supplier.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashreg_cashregtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.cashreg_cashregtype_UniIdColumn)
        End Function

        Public Sub Setcashreg_cashregtype_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.cashreg_cashregtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class isvBookkeeping_SupplierRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As isvBookkeeping_SupplierRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As isvBookkeeping_SupplierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As isvBookkeeping_SupplierRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istDeliveredElementsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnde_UniId As Global.System.Data.DataColumn
        Private columnde_Element_UniId As Global.System.Data.DataColumn
        Private columnde_TableName As Global.System.Data.DataColumn
        Private columnde_DeliveredDate As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "istDeliveredElements"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property de_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnde_UniId
            End Get
        End Property

        Public ReadOnly Property de_Element_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnde_Element_UniId
            End Get
        End Property

        Public ReadOnly Property de_TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnde_TableName
            End Get
        End Property

        Public ReadOnly Property de_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnde_DeliveredDate
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istDeliveredElementsRow
            Get
                Return CType(Me.Rows(index),istDeliveredElementsRow)
            End Get
        End Property

        Public Event istDeliveredElementsRowChanging As istDeliveredElementsRowChangeEventHandler
        Public Event istDeliveredElementsRowChanged As istDeliveredElementsRowChangeEventHandler
        Public Event istDeliveredElementsRowDeleting As istDeliveredElementsRowChangeEventHandler
        Public Event istDeliveredElementsRowDeleted As istDeliveredElementsRowChangeEventHandler

        Public Overloads Sub AddistDeliveredElementsRow(ByVal row As istDeliveredElementsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistDeliveredElementsRow(ByVal de_Element_UniId As Integer, ByVal de_TableName As String, ByVal de_DeliveredDate As Date) As istDeliveredElementsRow
            Dim rowistDeliveredElementsRow As istDeliveredElementsRow = CType(Me.NewRow,istDeliveredElementsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, de_Element_UniId, de_TableName, de_DeliveredDate}
            rowistDeliveredElementsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistDeliveredElementsRow)
            Return rowistDeliveredElementsRow
        End Function

        Public Function FindByde_UniId(ByVal de_UniId As Integer) As istDeliveredElementsRow
            Return CType(Me.Rows.Find(New Object() {de_UniId}),istDeliveredElementsRow)
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istDeliveredElementsDataTable = CType(MyBase.Clone,istDeliveredElementsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istDeliveredElementsDataTable
        End Function

        Friend Sub InitVars()
            Me.columnde_UniId = MyBase.Columns("de_UniId")
            Me.columnde_Element_UniId = MyBase.Columns("de_Element_UniId")
            Me.columnde_TableName = MyBase.Columns("de_TableName")
            Me.columnde_DeliveredDate = MyBase.Columns("de_DeliveredDate")
        End Sub

        Private Sub InitClass()
            Me.columnde_UniId = New Global.System.Data.DataColumn("de_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnde_UniId)
            Me.columnde_Element_UniId = New Global.System.Data.DataColumn("de_Element_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnde_Element_UniId)
            Me.columnde_TableName = New Global.System.Data.DataColumn("de_TableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnde_TableName)
            Me.columnde_DeliveredDate = New Global.System.Data.DataColumn("de_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnde_DeliveredDate)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ElementNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnde_UniId}, true))
            Me.columnde_UniId.AutoIncrement = true
            Me.columnde_UniId.AutoIncrementSeed = -1
            Me.columnde_UniId.AutoIncrementStep = -1
            Me.columnde_UniId.AllowDBNull = false
            Me.columnde_UniId.Unique = true
        End Sub

        Public Function NewistDeliveredElementsRow() As istDeliveredElementsRow
            Return CType(Me.NewRow,istDeliveredElementsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istDeliveredElementsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istDeliveredElementsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istDeliveredElementsRowChanged(Me, New istDeliveredElementsRowChangeEvent(CType(e.Row,istDeliveredElementsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istDeliveredElementsRowChanging(Me, New istDeliveredElementsRowChangeEvent(CType(e.Row,istDeliveredElementsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istDeliveredElementsRowDeleted(Me, New istDeliveredElementsRowChangeEvent(CType(e.Row,istDeliveredElementsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istDeliveredElementsRowDeleting(Me, New istDeliveredElementsRowChangeEvent(CType(e.Row,istDeliveredElementsRow), e.Action))
        End Sub

        Public Sub RemoveistDeliveredElementsRow(ByVal row As istDeliveredElementsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istDeliveredElementsRow
        Inherits Global.System.Data.DataRow

        Private tableistDeliveredElements As istDeliveredElementsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistDeliveredElements = CType(Me.Table,istDeliveredElementsDataTable)
        End Sub

        Public Property de_UniId() As Integer
            Get
                Return CType(Me(Me.tableistDeliveredElements.de_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistDeliveredElements.de_UniIdColumn) = value
            End Set
        End Property

        Public Property de_Element_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistDeliveredElements.de_Element_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistDeliveredElements.de_Element_UniIdColumn) = value
            End Set
        End Property

        Public Property de_TableName() As String
            Get
                Try
                    Return CType(Me(Me.tableistDeliveredElements.de_TableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistDeliveredElements.de_TableNameColumn) = value
            End Set
        End Property

        Public Property de_DeliveredDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistDeliveredElements.de_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistDeliveredElements.de_DeliveredDateColumn) = value
            End Set
        End Property

        Public Function Isde_Element_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistDeliveredElements.de_Element_UniIdColumn)
        End Function

        Public Sub Setde_Element_UniIdNull()
            Me(Me.tableistDeliveredElements.de_Element_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isde_TableNameNull() As Boolean
            Return Me.IsNull(Me.tableistDeliveredElements.de_TableNameColumn)
        End Function

        Public Sub Setde_TableNameNull()
            Me(Me.tableistDeliveredElements.de_TableNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isde_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableistDeliveredElements.de_DeliveredDateColumn)
        End Function

        Public Sub Setde_DeliveredDateNull()
            Me(Me.tableistDeliveredElements.de_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class istDeliveredElementsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istDeliveredElementsRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istDeliveredElementsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istDeliveredElementsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istCashRegisterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable


        Public Sub New()
            MyBase.New
            Me.TableName = "istCashRegister"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCashRegisterRow
            Get
                Return CType(Me.Rows(index),istCashRegisterRow)
            End Get
        End Property

        Public Event istCashRegisterRowChanging As istCashRegisterRowChangeEventHandler
        Public Event istCashRegisterRowChanged As istCashRegisterRowChangeEventHandler
        Public Event istCashRegisterRowDeleting As istCashRegisterRowChangeEventHandler
        Public Event istCashRegisterRowDeleted As istCashRegisterRowChangeEventHandler

        Public Overloads Sub AddistCashRegisterRow(ByVal row As istCashRegisterRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistCashRegisterRow() As istCashRegisterRow
            Dim rowistCashRegisterRow As istCashRegisterRow = CType(Me.NewRow,istCashRegisterRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowistCashRegisterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCashRegisterRow)
            Return rowistCashRegisterRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCashRegisterDataTable = CType(MyBase.Clone,istCashRegisterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCashRegisterDataTable
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewistCashRegisterRow() As istCashRegisterRow
            Return CType(Me.NewRow,istCashRegisterRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCashRegisterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCashRegisterRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCashRegisterRowChanged(Me, New istCashRegisterRowChangeEvent(CType(e.Row,istCashRegisterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCashRegisterRowChanging(Me, New istCashRegisterRowChangeEvent(CType(e.Row,istCashRegisterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCashRegisterRowDeleted(Me, New istCashRegisterRowChangeEvent(CType(e.Row,istCashRegisterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCashRegisterRowDeleting(Me, New istCashRegisterRowChangeEvent(CType(e.Row,istCashRegisterRow), e.Action))
        End Sub

        Public Sub RemoveistCashRegisterRow(ByVal row As istCashRegisterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCashRegisterRow
        Inherits Global.System.Data.DataRow

        Private tableistCashRegister As istCashRegisterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCashRegister = CType(Me.Table,istCashRegisterDataTable)
        End Sub

    End Class

    Public Class istCashRegisterRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istCashRegisterRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istCashRegisterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCashRegisterRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istInvoiceDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable


        Public Sub New()
            MyBase.New
            Me.TableName = "istInvoiceDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istInvoiceDetailRow
            Get
                Return CType(Me.Rows(index),istInvoiceDetailRow)
            End Get
        End Property

        Public Event istInvoiceDetailRowChanging As istInvoiceDetailRowChangeEventHandler
        Public Event istInvoiceDetailRowChanged As istInvoiceDetailRowChangeEventHandler
        Public Event istInvoiceDetailRowDeleting As istInvoiceDetailRowChangeEventHandler
        Public Event istInvoiceDetailRowDeleted As istInvoiceDetailRowChangeEventHandler

        Public Overloads Sub AddistInvoiceDetailRow(ByVal row As istInvoiceDetailRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistInvoiceDetailRow() As istInvoiceDetailRow
            Dim rowistInvoiceDetailRow As istInvoiceDetailRow = CType(Me.NewRow,istInvoiceDetailRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowistInvoiceDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistInvoiceDetailRow)
            Return rowistInvoiceDetailRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istInvoiceDetailDataTable = CType(MyBase.Clone,istInvoiceDetailDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istInvoiceDetailDataTable
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewistInvoiceDetailRow() As istInvoiceDetailRow
            Return CType(Me.NewRow,istInvoiceDetailRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInvoiceDetailRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInvoiceDetailRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInvoiceDetailRowChanged(Me, New istInvoiceDetailRowChangeEvent(CType(e.Row,istInvoiceDetailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInvoiceDetailRowChanging(Me, New istInvoiceDetailRowChangeEvent(CType(e.Row,istInvoiceDetailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInvoiceDetailRowDeleted(Me, New istInvoiceDetailRowChangeEvent(CType(e.Row,istInvoiceDetailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInvoiceDetailRowDeleting(Me, New istInvoiceDetailRowChangeEvent(CType(e.Row,istInvoiceDetailRow), e.Action))
        End Sub

        Public Sub RemoveistInvoiceDetailRow(ByVal row As istInvoiceDetailRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istInvoiceDetailRow
        Inherits Global.System.Data.DataRow

        Private tableistInvoiceDetail As istInvoiceDetailDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInvoiceDetail = CType(Me.Table,istInvoiceDetailDataTable)
        End Sub

    End Class

    Public Class istInvoiceDetailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istInvoiceDetailRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istInvoiceDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInvoiceDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istRealizeServiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable


        Public Sub New()
            MyBase.New
            Me.TableName = "istRealizeService"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istRealizeServiceRow
            Get
                Return CType(Me.Rows(index),istRealizeServiceRow)
            End Get
        End Property

        Public Event istRealizeServiceRowChanging As istRealizeServiceRowChangeEventHandler
        Public Event istRealizeServiceRowChanged As istRealizeServiceRowChangeEventHandler
        Public Event istRealizeServiceRowDeleting As istRealizeServiceRowChangeEventHandler
        Public Event istRealizeServiceRowDeleted As istRealizeServiceRowChangeEventHandler

        Public Overloads Sub AddistRealizeServiceRow(ByVal row As istRealizeServiceRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistRealizeServiceRow() As istRealizeServiceRow
            Dim rowistRealizeServiceRow As istRealizeServiceRow = CType(Me.NewRow,istRealizeServiceRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowistRealizeServiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistRealizeServiceRow)
            Return rowistRealizeServiceRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRealizeServiceDataTable = CType(MyBase.Clone,istRealizeServiceDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRealizeServiceDataTable
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewistRealizeServiceRow() As istRealizeServiceRow
            Return CType(Me.NewRow,istRealizeServiceRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRealizeServiceRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRealizeServiceRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istRealizeServiceRowChanged(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istRealizeServiceRowChanging(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istRealizeServiceRowDeleted(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istRealizeServiceRowDeleting(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
        End Sub

        Public Sub RemoveistRealizeServiceRow(ByVal row As istRealizeServiceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istRealizeServiceRow
        Inherits Global.System.Data.DataRow

        Private tableistRealizeService As istRealizeServiceDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRealizeService = CType(Me.Table,istRealizeServiceDataTable)
        End Sub

    End Class

    Public Class istRealizeServiceRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istRealizeServiceRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istRealizeServiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istRealizeServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istPretenceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable


        Public Sub New()
            MyBase.New
            Me.TableName = "istPretence"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istPretenceRow
            Get
                Return CType(Me.Rows(index),istPretenceRow)
            End Get
        End Property

        Public Event istPretenceRowChanging As istPretenceRowChangeEventHandler
        Public Event istPretenceRowChanged As istPretenceRowChangeEventHandler
        Public Event istPretenceRowDeleting As istPretenceRowChangeEventHandler
        Public Event istPretenceRowDeleted As istPretenceRowChangeEventHandler

        Public Overloads Sub AddistPretenceRow(ByVal row As istPretenceRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistPretenceRow() As istPretenceRow
            Dim rowistPretenceRow As istPretenceRow = CType(Me.NewRow,istPretenceRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowistPretenceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPretenceRow)
            Return rowistPretenceRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPretenceDataTable = CType(MyBase.Clone,istPretenceDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPretenceDataTable
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewistPretenceRow() As istPretenceRow
            Return CType(Me.NewRow,istPretenceRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPretenceRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPretenceRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istPretenceRowChanged(Me, New istPretenceRowChangeEvent(CType(e.Row,istPretenceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istPretenceRowChanging(Me, New istPretenceRowChangeEvent(CType(e.Row,istPretenceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istPretenceRowDeleted(Me, New istPretenceRowChangeEvent(CType(e.Row,istPretenceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istPretenceRowDeleting(Me, New istPretenceRowChangeEvent(CType(e.Row,istPretenceRow), e.Action))
        End Sub

        Public Sub RemoveistPretenceRow(ByVal row As istPretenceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPretenceRow
        Inherits Global.System.Data.DataRow

        Private tableistPretence As istPretenceDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPretence = CType(Me.Table,istPretenceDataTable)
        End Sub

    End Class

    Public Class istPretenceRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istPretenceRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istPretenceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istPretenceRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istInvoiceVATDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable


        Public Sub New()
            MyBase.New
            Me.TableName = "istInvoiceVAT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istInvoiceVATRow
            Get
                Return CType(Me.Rows(index),istInvoiceVATRow)
            End Get
        End Property

        Public Event istInvoiceVATRowChanging As istInvoiceVATRowChangeEventHandler
        Public Event istInvoiceVATRowChanged As istInvoiceVATRowChangeEventHandler
        Public Event istInvoiceVATRowDeleting As istInvoiceVATRowChangeEventHandler
        Public Event istInvoiceVATRowDeleted As istInvoiceVATRowChangeEventHandler

        Public Overloads Sub AddistInvoiceVATRow(ByVal row As istInvoiceVATRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistInvoiceVATRow() As istInvoiceVATRow
            Dim rowistInvoiceVATRow As istInvoiceVATRow = CType(Me.NewRow,istInvoiceVATRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowistInvoiceVATRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistInvoiceVATRow)
            Return rowistInvoiceVATRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istInvoiceVATDataTable = CType(MyBase.Clone,istInvoiceVATDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istInvoiceVATDataTable
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewistInvoiceVATRow() As istInvoiceVATRow
            Return CType(Me.NewRow,istInvoiceVATRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInvoiceVATRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInvoiceVATRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInvoiceVATRowChanged(Me, New istInvoiceVATRowChangeEvent(CType(e.Row,istInvoiceVATRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInvoiceVATRowChanging(Me, New istInvoiceVATRowChangeEvent(CType(e.Row,istInvoiceVATRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInvoiceVATRowDeleted(Me, New istInvoiceVATRowChangeEvent(CType(e.Row,istInvoiceVATRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInvoiceVATRowDeleting(Me, New istInvoiceVATRowChangeEvent(CType(e.Row,istInvoiceVATRow), e.Action))
        End Sub

        Public Sub RemoveistInvoiceVATRow(ByVal row As istInvoiceVATRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istInvoiceVATRow
        Inherits Global.System.Data.DataRow

        Private tableistInvoiceVAT As istInvoiceVATDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInvoiceVAT = CType(Me.Table,istInvoiceVATDataTable)
        End Sub

    End Class

    Public Class istInvoiceVATRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istInvoiceVATRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istInvoiceVATRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInvoiceVATRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istSupplierDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable


        Public Sub New()
            MyBase.New
            Me.TableName = "istSupplierDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istSupplierDetailRow
            Get
                Return CType(Me.Rows(index),istSupplierDetailRow)
            End Get
        End Property

        Public Event istSupplierDetailRowChanging As istSupplierDetailRowChangeEventHandler
        Public Event istSupplierDetailRowChanged As istSupplierDetailRowChangeEventHandler
        Public Event istSupplierDetailRowDeleting As istSupplierDetailRowChangeEventHandler
        Public Event istSupplierDetailRowDeleted As istSupplierDetailRowChangeEventHandler

        Public Overloads Sub AddistSupplierDetailRow(ByVal row As istSupplierDetailRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistSupplierDetailRow() As istSupplierDetailRow
            Dim rowistSupplierDetailRow As istSupplierDetailRow = CType(Me.NewRow,istSupplierDetailRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowistSupplierDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistSupplierDetailRow)
            Return rowistSupplierDetailRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istSupplierDetailDataTable = CType(MyBase.Clone,istSupplierDetailDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istSupplierDetailDataTable
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewistSupplierDetailRow() As istSupplierDetailRow
            Return CType(Me.NewRow,istSupplierDetailRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istSupplierDetailRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istSupplierDetailRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istSupplierDetailRowChanged(Me, New istSupplierDetailRowChangeEvent(CType(e.Row,istSupplierDetailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istSupplierDetailRowChanging(Me, New istSupplierDetailRowChangeEvent(CType(e.Row,istSupplierDetailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istSupplierDetailRowDeleted(Me, New istSupplierDetailRowChangeEvent(CType(e.Row,istSupplierDetailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istSupplierDetailRowDeleting(Me, New istSupplierDetailRowChangeEvent(CType(e.Row,istSupplierDetailRow), e.Action))
        End Sub

        Public Sub RemoveistSupplierDetailRow(ByVal row As istSupplierDetailRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istSupplierDetailRow
        Inherits Global.System.Data.DataRow

        Private tableistSupplierDetail As istSupplierDetailDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistSupplierDetail = CType(Me.Table,istSupplierDetailDataTable)
        End Sub

    End Class

    Public Class istSupplierDetailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istSupplierDetailRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istSupplierDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istSupplierDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istCountryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable


        Public Sub New()
            MyBase.New
            Me.TableName = "istCountry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index),istCountryRow)
            End Get
        End Property

        Public Event istCountryRowChanging As istCountryRowChangeEventHandler
        Public Event istCountryRowChanged As istCountryRowChangeEventHandler
        Public Event istCountryRowDeleting As istCountryRowChangeEventHandler
        Public Event istCountryRowDeleted As istCountryRowChangeEventHandler

        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistCountryRow() As istCountryRow
            Dim rowistCountryRow As istCountryRow = CType(Me.NewRow,istCountryRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowistCountryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCountryRow)
            Return rowistCountryRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone,istCountryDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCountryDataTable
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow,istCountryRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCountryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCountryRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCountryRowChanged(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCountryRowChanging(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCountryRowDeleted(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCountryRowDeleting(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCountryRow
        Inherits Global.System.Data.DataRow

        Private tableistCountry As istCountryDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table,istCountryDataTable)
        End Sub

    End Class

    Public Class istCountryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istCountryRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istCountryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCountryRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable


        Public Sub New()
            MyBase.New
            Me.TableName = "istCurrency"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property

        Public Event istCurrencyRowChanging As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowChanged As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowDeleting As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowDeleted As istCurrencyRowChangeEventHandler

        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistCurrencyRow() As istCurrencyRow
            Dim rowistCurrencyRow As istCurrencyRow = CType(Me.NewRow,istCurrencyRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowistCurrencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCurrencyRow)
            Return rowistCurrencyRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow,istCurrencyRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCurrencyRowChanged(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCurrencyRowChanging(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCurrencyRowDeleted(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCurrencyRowDeleting(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow

        Private tableistCurrency As istCurrencyDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub

    End Class

    Public Class istCurrencyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istCurrencyRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istCurrencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCurrencyRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istCurrencyRateDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable


        Public Sub New()
            MyBase.New
            Me.TableName = "istCurrencyRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRateRow
            Get
                Return CType(Me.Rows(index),istCurrencyRateRow)
            End Get
        End Property

        Public Event istCurrencyRateRowChanging As istCurrencyRateRowChangeEventHandler
        Public Event istCurrencyRateRowChanged As istCurrencyRateRowChangeEventHandler
        Public Event istCurrencyRateRowDeleting As istCurrencyRateRowChangeEventHandler
        Public Event istCurrencyRateRowDeleted As istCurrencyRateRowChangeEventHandler

        Public Overloads Sub AddistCurrencyRateRow(ByVal row As istCurrencyRateRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistCurrencyRateRow() As istCurrencyRateRow
            Dim rowistCurrencyRateRow As istCurrencyRateRow = CType(Me.NewRow,istCurrencyRateRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowistCurrencyRateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCurrencyRateRow)
            Return rowistCurrencyRateRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyRateDataTable = CType(MyBase.Clone,istCurrencyRateDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyRateDataTable
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewistCurrencyRateRow() As istCurrencyRateRow
            Return CType(Me.NewRow,istCurrencyRateRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRateRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRateRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCurrencyRateRowChanged(Me, New istCurrencyRateRowChangeEvent(CType(e.Row,istCurrencyRateRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCurrencyRateRowChanging(Me, New istCurrencyRateRowChangeEvent(CType(e.Row,istCurrencyRateRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCurrencyRateRowDeleted(Me, New istCurrencyRateRowChangeEvent(CType(e.Row,istCurrencyRateRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCurrencyRateRowDeleting(Me, New istCurrencyRateRowChangeEvent(CType(e.Row,istCurrencyRateRow), e.Action))
        End Sub

        Public Sub RemoveistCurrencyRateRow(ByVal row As istCurrencyRateRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCurrencyRateRow
        Inherits Global.System.Data.DataRow

        Private tableistCurrencyRate As istCurrencyRateDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrencyRate = CType(Me.Table,istCurrencyRateDataTable)
        End Sub

    End Class

    Public Class istCurrencyRateRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istCurrencyRateRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istCurrencyRateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCurrencyRateRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istBookKeepingConfigDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istCashReceiptDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istInvoiceDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istReservationDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istSupplierDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class isvBookkeeping_CashReceiptDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class isvBookkeeping_InvoiceDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class isvBookkeeping_InvoiceCreditedDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class isvBookkeeping_SupplierDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istDeliveredElementsDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istCashRegisterDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istInvoiceDetailDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istRealizeServiceDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istPretenceDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istInvoiceVATDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istSupplierDetailDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istCountryDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class istCurrencyRateDataTable
        Inherits Global.System.Data.DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

End Class
