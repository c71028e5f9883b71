Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_CashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Public Sub Setcashrec_pretence_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_StornoColumn)
        End Function
        
        Public Sub Setcashrec_StornoNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_PositionNumberColumn)
        End Function
        
        Public Sub Setcashrec_PositionNumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_CommentColumn)
        End Function
        
        Public Sub Setcashrec_CommentNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_cashreg_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_cashreg_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_cashreg_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_cashreg_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_SysActiveColumn)
        End Function
        
        Public Sub Setcashrec_SysActiveNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_NumberColumn)
        End Function
        
        Public Sub Setcashrec_NumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_UniIdColumn)
        End Function
        
        Public Sub Setcashreg_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_SysActiveColumn)
        End Function
        
        Public Sub Setcashreg_SysActiveNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_center_TechIdColumn)
        End Function
        
        Public Sub Setcashreg_center_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_office_TechIdColumn)
        End Function
        
        Public Sub Setcashreg_office_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_user_TechIdColumn)
        End Function
        
        Public Sub Setcashreg_user_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_curr_UniIdColumn)
        End Function
        
        Public Sub Setcashreg_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_cashregtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_cashregtype_UniIdColumn)
        End Function
        
        Public Sub Setcashreg_cashregtype_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_cashregtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_NameColumn)
        End Function
        
        Public Sub Setcashreg_NameNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_InOutNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_InOutColumn)
        End Function
        
        Public Sub Setcashreg_InOutNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_InOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_PrefixNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_PrefixColumn)
        End Function
        
        Public Sub Setcashreg_PrefixNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_PrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_BookKeepingNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_BookKeepingColumn)
        End Function
        
        Public Sub Setcashreg_BookKeepingNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_BookKeepingColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_TNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_TColumn)
        End Function
        
        Public Sub Setcashreg_TNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_KNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_KColumn)
        End Function
        
        Public Sub Setcashreg_KNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_Number_TNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_Number_TColumn)
        End Function
        
        Public Sub Setcashreg_Number_TNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_Number_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_Number_KNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_Number_KColumn)
        End Function
        
        Public Sub Setcashreg_Number_KNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_Number_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_bankacc_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_bankacc_UniIdColumn)
        End Function
        
        Public Sub Setcashreg_bankacc_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_bankacc_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_in_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_in_UniIdColumn)
        End Function
        
        Public Sub Setcashreg_in_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_in_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_RegisterBookNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_RegisterBookColumn)
        End Function
        
        Public Sub Setcashreg_RegisterBookNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_RegisterBookColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_ReadOnlyNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_ReadOnlyColumn)
        End Function
        
        Public Sub Setcashreg_ReadOnlyNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_ReadOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_NumberBeginNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashreg_NumberBeginColumn)
        End Function
        
        Public Sub Setcashreg_NumberBeginNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashreg_NumberBeginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_UniIdColumn)
        End Function
        
        Public Sub Setpretence_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_TechIdColumn)
        End Function
        
        Public Sub Setpretence_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_SysActiveColumn)
        End Function
        
        Public Sub Setpretence_SysActiveNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_pretencetype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_pretencetype_UniIdColumn)
        End Function
        
        Public Sub Setpretence_pretencetype_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_pretencetype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_NameColumn)
        End Function
        
        Public Sub Setpretence_NameNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumInteriorNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_LedgerNumInteriorColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumInteriorNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_LedgerNumInteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumEUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_LedgerNumEUColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumEUNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_LedgerNumEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumNonEUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_LedgerNumNonEUColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumNonEUNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_LedgerNumNonEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumVATNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_LedgerNumVATColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumVATNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_LedgerNumVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_CenterViewNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_CenterViewColumn)
        End Function
        
        Public Sub Setpretence_CenterViewNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_CenterViewColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_PlantCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_PlantCodeColumn)
        End Function
        
        Public Sub Setpretence_PlantCodeNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_PlantCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.pretence_PackageColumn)
        End Function
        
        Public Sub Setpretence_PackageNull()
            Me(Me.tableisvBookkeeping_CashReceipt.pretence_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_UniIdColumn)
        End Function
        
        Public Sub Setres_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_TechIdColumn)
        End Function
        
        Public Sub Setres_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_SysActiveColumn)
        End Function
        
        Public Sub Setres_SysActiveNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_client_TechId_TourOperatorColumn)
        End Function
        
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_client_TechId_TourOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_client_TechId_SalesColumn)
        End Function
        
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_client_TechId_SalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_curr_UniIdColumn)
        End Function
        
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_restype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_NumberSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ConditionalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_MarginColumn)
        End Function
        
        Public Sub Setres_MarginNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ContractPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ContractPrintedColumn)
        End Function
        
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ContractPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_VoucherPrintedColumn)
        End Function
        
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_VoucherPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_OrderFormPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_TravCondPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_TravelTicketPrintedColumn)
        End Function
        
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_TravelTicketPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ClientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ClientAddressColumn)
        End Function
        
        Public Sub Setres_ClientAddressNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ClientAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ClientCountry_UniIdColumn)
        End Function
        
        Public Sub Setres_ClientCountry_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ClientCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ClientPhoneColumn)
        End Function
        
        Public Sub Setres_ClientPhoneNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ClientPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMobileNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ClientMobileColumn)
        End Function
        
    End Class
    
End Class
