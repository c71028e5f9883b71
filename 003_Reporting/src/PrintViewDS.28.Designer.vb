Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierMediaRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvSupplierMedia As isvSupplierMediaDataTable
        
        Public Property supp_OriginalMakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_OriginalMakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_OriginalMakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property supp_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property supp_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_TripDateToColumn) = value
            End Set
        End Property
        
        Public Property supp_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_PriceColumn) = value
            End Set
        End Property
        
        Public Property supp_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        Public Property supp_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalInvoicePdfFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_OriginalInvoicePdfFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_OriginalInvoicePdfFileNameColumn) = value
            End Set
        End Property
        
        Public Property supp_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_PackageColumn) = value
            End Set
        End Property
        
        Public Property supp_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property supp_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property supp_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_GeneratedColumn) = value
            End Set
        End Property
        
        Public Property supp_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_PremiumColumn) = value
            End Set
        End Property
        
        Public Property supp_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property supp_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_VATDateColumn) = value
            End Set
        End Property
        
        Public Property supp_office_TechId_Cost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_office_TechId_CostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_office_TechId_CostColumn) = value
            End Set
        End Property
        
        Public Property supp_Verified() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_VerifiedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_VerifiedColumn) = value
            End Set
        End Property
        
        Public Property supp_pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_pretence_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_Detailed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_DetailedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_DetailedColumn) = value
            End Set
        End Property
        
        Public Property supp_VAT_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_VAT_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_VAT_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_NetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_NetPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_VATPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_VATPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_VATPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_PremiumPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_PremiumPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_PremiumPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_confirmed_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_confirmed_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_confirmed_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property supp_ConfirmedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.supp_ConfirmedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.supp_ConfirmedDateColumn) = value
            End Set
        End Property
        
        Public Property Szamlaszam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.SzamlaszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.SzamlaszamColumn) = value
            End Set
        End Property
        
        Public Property Partner() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.PartnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.PartnerColumn) = value
            End Set
        End Property
        
        Public Property SzamlaKelte() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.SzamlaKelteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.SzamlaKelteColumn) = value
            End Set
        End Property
        
        Public Property TeljesitesDatuma() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.TeljesitesDatumaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.TeljesitesDatumaColumn) = value
            End Set
        End Property
        
        Public Property Foglalasszam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.FoglalasszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.FoglalasszamColumn) = value
            End Set
        End Property
        
        Public Property paymode_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvSupplierMedia.paymode_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvSupplierMedia.paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property paymode_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.paymode_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.paymode_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.paymode_NameHunColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.paymode_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.paymode_NameEngColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameGer() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.paymode_NameGerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.paymode_NameGerColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameFr() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.paymode_NameFrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.paymode_NameFrColumn) = value
            End Set
        End Property
        
        Public Property curr_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvSupplierMedia.curr_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvSupplierMedia.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.curr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property curr_Cent() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.curr_CentColumn) = value
            End Set
        End Property
        
        Public Property res_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_UniIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
