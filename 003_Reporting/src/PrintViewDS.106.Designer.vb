Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInsuranceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnTermek = New Global.System.Data.DataColumn("Termek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermek)
            Me.columnins_UniId = New Global.System.Data.DataColumn("ins_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_UniId)
            Me.columnins_user_TechId = New Global.System.Data.DataColumn("ins_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_user_TechId)
            Me.columnins_office_TechId = New Global.System.Data.DataColumn("ins_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_office_TechId)
            Me.columnins_insprod_UniId = New Global.System.Data.DataColumn("ins_insprod_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_insprod_UniId)
            Me.columnins_client_TechId = New Global.System.Data.DataColumn("ins_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_client_TechId)
            Me.columnins_pass_TechId = New Global.System.Data.DataColumn("ins_pass_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_pass_TechId)
            Me.columnins_PaybackNumber = New Global.System.Data.DataColumn("ins_PaybackNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_PaybackNumber)
            Me.columnins_insinv_UniId = New Global.System.Data.DataColumn("ins_insinv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_insinv_UniId)
            Me.columnins_cashrec_UniId = New Global.System.Data.DataColumn("ins_cashrec_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_cashrec_UniId)
            Me.columnins_LengthenNumber = New Global.System.Data.DataColumn("ins_LengthenNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_LengthenNumber)
            Me.columnins_Number = New Global.System.Data.DataColumn("ins_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Number)
            Me.columnins_Date = New Global.System.Data.DataColumn("ins_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Date)
            Me.columnins_DateFrom = New Global.System.Data.DataColumn("ins_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_DateFrom)
            Me.columnins_DateTo = New Global.System.Data.DataColumn("ins_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_DateTo)
            Me.columnins_ClientName = New Global.System.Data.DataColumn("ins_ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_ClientName)
            Me.columnins_ClientPostCode = New Global.System.Data.DataColumn("ins_ClientPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_ClientPostCode)
            Me.columnins_ClientCity = New Global.System.Data.DataColumn("ins_ClientCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_ClientCity)
            Me.columnins_ClientAddress = New Global.System.Data.DataColumn("ins_ClientAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_ClientAddress)
            Me.columnins_ClientCountry_UniId = New Global.System.Data.DataColumn("ins_ClientCountry_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_ClientCountry_UniId)
            Me.columnins_Manual = New Global.System.Data.DataColumn("ins_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Manual)
            Me.columnins_Price = New Global.System.Data.DataColumn("ins_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Price)
            Me.columnins_PriceBase = New Global.System.Data.DataColumn("ins_PriceBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_PriceBase)
            Me.columnins_Comment = New Global.System.Data.DataColumn("ins_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Comment)
            Me.columnins_Storno = New Global.System.Data.DataColumn("ins_Storno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Storno)
            Me.columnins_Printed = New Global.System.Data.DataColumn("ins_Printed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Printed)
            Me.columnins_PrintCount = New Global.System.Data.DataColumn("ins_PrintCount", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_PrintCount)
            Me.columnins_SheetNumber = New Global.System.Data.DataColumn("ins_SheetNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_SheetNumber)
            Me.columnins_GeoDateFrom = New Global.System.Data.DataColumn("ins_GeoDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_GeoDateFrom)
            Me.columnins_GeoDateTo = New Global.System.Data.DataColumn("ins_GeoDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_GeoDateTo)
            Me.columnins_Strength = New Global.System.Data.DataColumn("ins_Strength", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Strength)
            Me.columnins_Strength65 = New Global.System.Data.DataColumn("ins_Strength65", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Strength65)
            Me.columnins_Group = New Global.System.Data.DataColumn("ins_Group", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Group)
            Me.columnins_Destination = New Global.System.Data.DataColumn("ins_Destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Destination)
            Me.columnins_Lengthen = New Global.System.Data.DataColumn("ins_Lengthen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Lengthen)
            Me.columnins_PositionNumber = New Global.System.Data.DataColumn("ins_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_PositionNumber)
            Me.columnins_geo_UniId = New Global.System.Data.DataColumn("ins_geo_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_geo_UniId)
            Me.columnins_CarPlate = New Global.System.Data.DataColumn("ins_CarPlate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_CarPlate)
            Me.columnins_TrafficPutDate = New Global.System.Data.DataColumn("ins_TrafficPutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_TrafficPutDate)
            Me.columnins_Paybacked = New Global.System.Data.DataColumn("ins_Paybacked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Paybacked)
            Me.columnins_TravelDateFrom = New Global.System.Data.DataColumn("ins_TravelDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_TravelDateFrom)
            Me.columnins_TravelDateTo = New Global.System.Data.DataColumn("ins_TravelDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_TravelDateTo)
            Me.columnins_FlightNumber = New Global.System.Data.DataColumn("ins_FlightNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_FlightNumber)
            Me.columnins_FlightTicketNumber = New Global.System.Data.DataColumn("ins_FlightTicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_FlightTicketNumber)
            Me.columnins_CancelDateFrom = New Global.System.Data.DataColumn("ins_CancelDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_CancelDateFrom)
            Me.columnins_CancelDateTo = New Global.System.Data.DataColumn("ins_CancelDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_CancelDateTo)
            Me.columnins_Imported = New Global.System.Data.DataColumn("ins_Imported", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Imported)
            Me.columnins_SysActive = New Global.System.Data.DataColumn("ins_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_SysActive)
            Me.columnins_ts = New Global.System.Data.DataColumn("ins_ts", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_ts)
            Me.columninscomm_UniId = New Global.System.Data.DataColumn("inscomm_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninscomm_UniId)
            Me.columninscomm_insprod_UniId = New Global.System.Data.DataColumn("inscomm_insprod_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninscomm_insprod_UniId)
            Me.columninscomm_Commission = New Global.System.Data.DataColumn("inscomm_Commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninscomm_Commission)
            Me.columninscomm_Charge = New Global.System.Data.DataColumn("inscomm_Charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninscomm_Charge)
            Me.columninsprod_UniId = New Global.System.Data.DataColumn("insprod_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_UniId)
            Me.columninsprod_SysActive = New Global.System.Data.DataColumn("insprod_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_SysActive)
            Me.columninsprod_insco_TechId = New Global.System.Data.DataColumn("insprod_insco_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_insco_TechId)
            Me.columninspord_insgeo_UniId = New Global.System.Data.DataColumn("inspord_insgeo_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninspord_insgeo_UniId)
            Me.columninsprod_Name = New Global.System.Data.DataColumn("insprod_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Name)
            Me.columninsprod_Code = New Global.System.Data.DataColumn("insprod_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Code)
            Me.columninsprod_Single = New Global.System.Data.DataColumn("insprod_Single", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Single)
            Me.columninsprod_Family = New Global.System.Data.DataColumn("insprod_Family", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Family)
            Me.columninsprod_Group = New Global.System.Data.DataColumn("insprod_Group", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Group)
            Me.columninsprod_MinimumStrength = New Global.System.Data.DataColumn("insprod_MinimumStrength", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MinimumStrength)
            Me.columninsprod_MaximumStrength = New Global.System.Data.DataColumn("insprod_MaximumStrength", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MaximumStrength)
            Me.columninsprod_MinimumDays = New Global.System.Data.DataColumn("insprod_MinimumDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MinimumDays)
            Me.columninsprod_MaximumDays = New Global.System.Data.DataColumn("insprod_MaximumDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MaximumDays)
            Me.columninsprod_MinimumAge = New Global.System.Data.DataColumn("insprod_MinimumAge", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MinimumAge)
            Me.columninsprod_MaximumAge = New Global.System.Data.DataColumn("insprod_MaximumAge", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MaximumAge)
            Me.columninsprod_OrderBy = New Global.System.Data.DataColumn("insprod_OrderBy", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_OrderBy)
            Me.columninsprod_DateFrom = New Global.System.Data.DataColumn("insprod_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_DateFrom)
            Me.columninsprod_DateTo = New Global.System.Data.DataColumn("insprod_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_DateTo)
            Me.columninsprod_Manual = New Global.System.Data.DataColumn("insprod_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Manual)
            Me.columninsprod_Auto = New Global.System.Data.DataColumn("insprod_Auto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Auto)
            Me.columninsprod_ChildNumber = New Global.System.Data.DataColumn("insprod_ChildNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_ChildNumber)
            Me.columninsprod_ChildMinAge = New Global.System.Data.DataColumn("insprod_ChildMinAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_ChildMinAge)
            Me.columninsprod_ChildMaxAge = New Global.System.Data.DataColumn("insprod_ChildMaxAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_ChildMaxAge)
            Me.columninsprod_IsFreq = New Global.System.Data.DataColumn("insprod_IsFreq", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_IsFreq)
            Me.columninsprod_Frequency = New Global.System.Data.DataColumn("insprod_Frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Frequency)
            Me.columninsprod_NameOnPolicy = New Global.System.Data.DataColumn("insprod_NameOnPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_NameOnPolicy)
            Me.columninsprod_DeliveryCode = New Global.System.Data.DataColumn("insprod_DeliveryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_DeliveryCode)
            Me.columninsprod_ColombusCode = New Global.System.Data.DataColumn("insprod_ColombusCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_ColombusCode)
            Me.columnkieg_bizt_price = New Global.System.Data.DataColumn("kieg_bizt_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkieg_bizt_price)
            Me.columnkieg_sport_price = New Global.System.Data.DataColumn("kieg_sport_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkieg_sport_price)
            Me.columnjutalek = New Global.System.Data.DataColumn("jutalek", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjutalek)
            Me.columnkoltseg = New Global.System.Data.DataColumn("koltseg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkoltseg)
            Me.columnErtekesito = New Global.System.Data.DataColumn("Ertekesito", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErtekesito)
            Me.columnFirstPassenger = New Global.System.Data.DataColumn("FirstPassenger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstPassenger)
            Me.columnauto_extra = New Global.System.Data.DataColumn("auto_extra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauto_extra)
            Me.columnauto_extra_ossz = New Global.System.Data.DataColumn("auto_extra_ossz", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauto_extra_ossz)
            Me.columnMonogram = New Global.System.Data.DataColumn("Monogram", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonogram)
            Me.columnins_UniId.AllowDBNull = false
            Me.columninsprod_UniId.AllowDBNull = false
            Me.columnjutalek.ReadOnly = true
            Me.columnkoltseg.ReadOnly = true
            Me.columnFirstPassenger.ReadOnly = true
            Me.columnauto_extra.ReadOnly = true
            Me.columnauto_extra_ossz.ReadOnly = true
            Me.columnMonogram.ReadOnly = true
        End Sub
        
        Public Function NewisvInsuranceRow() As isvInsuranceRow
            Return CType(Me.NewRow,isvInsuranceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInsuranceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInsuranceRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvInsuranceRowChanged(Me, New isvInsuranceRowChangeEvent(CType(e.Row,isvInsuranceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvInsuranceRowChanging(Me, New isvInsuranceRowChangeEvent(CType(e.Row,isvInsuranceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvInsuranceRowDeleted(Me, New isvInsuranceRowChangeEvent(CType(e.Row,isvInsuranceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvInsuranceRowDeleting(Me, New isvInsuranceRowChangeEvent(CType(e.Row,isvInsuranceRow), e.Action))
        End Sub
        
        Public Sub RemoveisvInsuranceRow(ByVal row As isvInsuranceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvInsuranceRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvInsurance As isvInsuranceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInsurance = CType(Me.Table,isvInsuranceDataTable)
        End Sub
        
        Public Property Termek() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.TermekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.TermekColumn) = value
            End Set
        End Property
        
        Public Property ins_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInsurance.ins_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInsurance.ins_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ins_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ins_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ins_insprod_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_insprod_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_insprod_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ins_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ins_pass_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_pass_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_pass_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ins_PaybackNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_PaybackNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_PaybackNumberColumn) = value
            End Set
        End Property
        
        Public Property ins_insinv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_insinv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_insinv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ins_cashrec_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_cashrec_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_cashrec_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ins_LengthenNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_LengthenNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_LengthenNumberColumn) = value
            End Set
        End Property
        
        Public Property ins_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_NumberColumn) = value
            End Set
        End Property
        
        Public Property ins_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_DateColumn) = value
            End Set
        End Property
        
        Public Property ins_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_DateFromColumn) = value
            End Set
        End Property
        
        Public Property ins_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_DateToColumn) = value
            End Set
        End Property
        
        Public Property ins_ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_ClientNameColumn) = value
            End Set
        End Property
        
        Public Property ins_ClientPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_ClientPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_ClientPostCodeColumn) = value
            End Set
        End Property
        
        Public Property ins_ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_ClientCityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
