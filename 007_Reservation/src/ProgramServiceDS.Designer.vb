Partial Public Class ProgramServiceDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istServicePriceRow
        Inherits Global.System.Data.DataRow

        Private tableistServicePrice As istServicePriceDataTable

        Public Property servprice_PriceNet() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_PriceNetColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistServicePrice.servprice_PriceNetColumn) = value
            End Set
        End Property

        Public Property servprice_PriceVat() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_PriceVatColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistServicePrice.servprice_PriceVatColumn) = value
            End Set
        End Property

        Public Property servprice_Margin() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_MarginColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistServicePrice.servprice_MarginColumn) = value
            End Set
        End Property

        Public Property servprice_MarginPercent() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_MarginPercentColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistServicePrice.servprice_MarginPercentColumn) = value
            End Set
        End Property

        Public Property servprice_Brokerage() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_BrokerageColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistServicePrice.servprice_BrokerageColumn) = value
            End Set
        End Property

        Public Property servprice_BrokeragePercent() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_BrokeragePercentColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistServicePrice.servprice_BrokeragePercentColumn) = value
            End Set
        End Property

        Public Property servprice_DateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_DateFromColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistServicePrice.servprice_DateFromColumn) = value
            End Set
        End Property

        Public Property servprice_DateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_DateToColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistServicePrice.servprice_DateToColumn) = value
            End Set
        End Property

        Public Property servprice_Gross() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_GrossColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_GrossColumn) = value
            End Set
        End Property

        Public Property servprice_Net() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_NetColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_NetColumn) = value
            End Set
        End Property

        Public Property servprice_MarginPrecentBit() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_MarginPrecentBitColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_MarginPrecentBitColumn) = value
            End Set
        End Property

        Public Property servprice_BrokeragePercentBit() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_BrokeragePercentBitColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_BrokeragePercentBitColumn) = value
            End Set
        End Property

        Public Property servprice_B2B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_B2BColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_B2BColumn) = value
            End Set
        End Property

        Public Property servprice_B2C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_B2CColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_B2CColumn) = value
            End Set
        End Property

        Public Property servprice_PricePercent() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_PricePercentColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistServicePrice.servprice_PricePercentColumn) = value
            End Set
        End Property

        Public Property servprice_PricePercentBit() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_PricePercentBitColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_PricePercentBitColumn) = value
            End Set
        End Property

        Public Property servprice_Supply() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_SupplyColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_SupplyColumn) = value
            End Set
        End Property

        Public Property servprice_ExtensionFrom() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_ExtensionFromColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistServicePrice.servprice_ExtensionFromColumn) = value
            End Set
        End Property

        Public Property servprice_ExtensionTo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_ExtensionToColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistServicePrice.servprice_ExtensionToColumn) = value
            End Set
        End Property

        Public Property servprice_Monday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_MondayColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_MondayColumn) = value
            End Set
        End Property

        Public Property servprice_Tuesday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_TuesdayColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_TuesdayColumn) = value
            End Set
        End Property

        Public Property servprice_Wednesday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_WednesdayColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_WednesdayColumn) = value
            End Set
        End Property

        Public Property servprice_Thursday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_ThursdayColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_ThursdayColumn) = value
            End Set
        End Property

        Public Property servprice_Friday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_FridayColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_FridayColumn) = value
            End Set
        End Property

        Public Property servprice_Saturday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_SaturdayColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_SaturdayColumn) = value
            End Set
        End Property

        Public Property servprice_Sunday() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_SundayColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistServicePrice.servprice_SundayColumn) = value
            End Set
        End Property

        Public Property servrule_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servrule_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistServicePrice.servrule_NameColumn) = value
            End Set
        End Property

        Public Property servprice_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistServicePrice.servprice_NameColumn) = value
            End Set
        End Property

        Public Property servprice_AgeFrom() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_AgeFromColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistServicePrice.servprice_AgeFromColumn) = value
            End Set
        End Property

        Public Property servprice_AgeTo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_AgeToColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistServicePrice.servprice_AgeToColumn) = value
            End Set
        End Property

        Public Property servprice_HeadCountFree() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_HeadCountFreeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistServicePrice.servprice_HeadCountFreeColumn) = value
            End Set
        End Property

        Public Property servprice_HeadCountBooked() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_HeadCountBookedColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistServicePrice.servprice_HeadCountBookedColumn) = value
            End Set
        End Property

        Public Property servprice_MID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_MIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistServicePrice.servprice_MIDColumn) = value
            End Set
        End Property

        Public Function Isservprice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_TechIdColumn)
        End Function

        Public Sub Setservprice_TechIdNull()
            Me(Me.tableistServicePrice.servprice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_SysActiveColumn)
        End Function

        Public Sub Setservprice_SysActiveNull()
            Me(Me.tableistServicePrice.servprice_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_brokzonename_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_brokzonename_UniIdColumn)
        End Function

        Public Sub Setservprice_brokzonename_UniIdNull()
            Me(Me.tableistServicePrice.servprice_brokzonename_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_progserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_progserv_UniIdColumn)
        End Function

        Public Sub Setservprice_progserv_UniIdNull()
            Me(Me.tableistServicePrice.servprice_progserv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_supplycurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_supplycurr_UniIdColumn)
        End Function

        Public Sub Setservprice_supplycurr_UniIdNull()
            Me(Me.tableistServicePrice.servprice_supplycurr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_supplyunittype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_supplyunittype_UniIdColumn)
        End Function

        Public Sub Setservprice_supplyunittype_UniIdNull()
            Me(Me.tableistServicePrice.servprice_supplyunittype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_pricecurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_pricecurr_UniIdColumn)
        End Function

        Public Sub Setservprice_pricecurr_UniIdNull()
            Me(Me.tableistServicePrice.servprice_pricecurr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_priceunittype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_priceunittype_UniIdColumn)
        End Function

        Public Sub Setservprice_priceunittype_UniIdNull()
            Me(Me.tableistServicePrice.servprice_priceunittype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_servrule_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_servrule_UniIdColumn)
        End Function

        Public Sub Setservprice_servrule_UniIdNull()
            Me(Me.tableistServicePrice.servprice_servrule_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_SupplyPriceNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_SupplyPriceColumn)
        End Function

        Public Sub Setservprice_SupplyPriceNull()
            Me(Me.tableistServicePrice.servprice_SupplyPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_SupplyPriceCurrencyRateNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_SupplyPriceCurrencyRateColumn)
        End Function

        Public Sub Setservprice_SupplyPriceCurrencyRateNull()
            Me(Me.tableistServicePrice.servprice_SupplyPriceCurrencyRateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_PriceGrossColumn)
        End Function

        Public Sub Setservprice_PriceGrossNull()
            Me(Me.tableistServicePrice.servprice_PriceGrossColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_PriceNetNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_PriceNetColumn)
        End Function

        Public Sub Setservprice_PriceNetNull()
            Me(Me.tableistServicePrice.servprice_PriceNetColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_PriceVatNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_PriceVatColumn)
        End Function

        Public Sub Setservprice_PriceVatNull()
            Me(Me.tableistServicePrice.servprice_PriceVatColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_MarginColumn)
        End Function

        Public Sub Setservprice_MarginNull()
            Me(Me.tableistServicePrice.servprice_MarginColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_MarginPercentNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_MarginPercentColumn)
        End Function

        Public Sub Setservprice_MarginPercentNull()
            Me(Me.tableistServicePrice.servprice_MarginPercentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_BrokerageColumn)
        End Function

        Public Sub Setservprice_BrokerageNull()
            Me(Me.tableistServicePrice.servprice_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_BrokeragePercentNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_BrokeragePercentColumn)
        End Function

        Public Sub Setservprice_BrokeragePercentNull()
            Me(Me.tableistServicePrice.servprice_BrokeragePercentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_DateFromColumn)
        End Function

        Public Sub Setservprice_DateFromNull()
            Me(Me.tableistServicePrice.servprice_DateFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_DateToColumn)
        End Function

        Public Sub Setservprice_DateToNull()
            Me(Me.tableistServicePrice.servprice_DateToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_GrossNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_GrossColumn)
        End Function

        Public Sub Setservprice_GrossNull()
            Me(Me.tableistServicePrice.servprice_GrossColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_NetNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_NetColumn)
        End Function

        Public Sub Setservprice_NetNull()
            Me(Me.tableistServicePrice.servprice_NetColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_MarginPrecentBitNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_MarginPrecentBitColumn)
        End Function

        Public Sub Setservprice_MarginPrecentBitNull()
            Me(Me.tableistServicePrice.servprice_MarginPrecentBitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_BrokeragePercentBitNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_BrokeragePercentBitColumn)
        End Function

        Public Sub Setservprice_BrokeragePercentBitNull()
            Me(Me.tableistServicePrice.servprice_BrokeragePercentBitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_B2BNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_B2BColumn)
        End Function

        Public Sub Setservprice_B2BNull()
            Me(Me.tableistServicePrice.servprice_B2BColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_B2CNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_B2CColumn)
        End Function

        Public Sub Setservprice_B2CNull()
            Me(Me.tableistServicePrice.servprice_B2CColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_PricePercentNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_PricePercentColumn)
        End Function

        Public Sub Setservprice_PricePercentNull()
            Me(Me.tableistServicePrice.servprice_PricePercentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isservprice_PricePercentBitNull() As Boolean
            Return Me.IsNull(Me.tableistServicePrice.servprice_PricePercentBitColumn)
        End Function

    End Class
    
End Class
