Partial Public Class FY3DataDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblDailyClimateRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDailyClimate As tblDailyClimateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDailyClimate = CType(Me.Table,tblDailyClimateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClimateTblID() As  Integer
            Get
                Return CType(Me(Me.tabletblDailyClimate.ClimateTblIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblDailyClimate.ClimateTblIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReservoirID() As  Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDailyClimate.ReservoirIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReservoirID' in table 'tblDailyClimate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDailyClimate.ReservoirIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As  Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDailyClimate.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'tblDailyClimate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDailyClimate.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Precip() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblDailyClimate.PrecipColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precip' in table 'tblDailyClimate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDailyClimate.PrecipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evap() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblDailyClimate.EvapColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Evap' in table 'tblDailyClimate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDailyClimate.EvapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMainReservoirTableRow() As  tblMainReservoirTableRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMainReservoirTabletblDailyClimate")),tblMainReservoirTableRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMainReservoirTabletblDailyClimate"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReservoirIDNull() As Boolean
            Return Me.IsNull(Me.tabletblDailyClimate.ReservoirIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReservoirIDNull()
            Me(Me.tabletblDailyClimate.ReservoirIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tabletblDailyClimate.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tabletblDailyClimate.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecipNull() As Boolean
            Return Me.IsNull(Me.tabletblDailyClimate.PrecipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecipNull()
            Me(Me.tabletblDailyClimate.PrecipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvapNull() As Boolean
            Return Me.IsNull(Me.tabletblDailyClimate.EvapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvapNull()
            Me(Me.tabletblDailyClimate.EvapColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblDailyStreamflowRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDailyStreamflow As tblDailyStreamflowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDailyStreamflow = CType(Me.Table,tblDailyStreamflowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlowtblID() As  Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDailyStreamflow.FlowtblIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlowtblID' in table 'tblDailyStreamflow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDailyStreamflow.FlowtblIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResID() As  Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDailyStreamflow.ResIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResID' in table 'tblDailyStreamflow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDailyStreamflow.ResIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As  Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDailyStreamflow.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'tblDailyStreamflow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDailyStreamflow.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Streamflow() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblDailyStreamflow.StreamflowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Streamflow' in table 'tblDailyStreamflow' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDailyStreamflow.StreamflowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMainReservoirTableRow() As  tblMainReservoirTableRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMainReservoirTabletblDailyStreamflow")),tblMainReservoirTableRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMainReservoirTabletblDailyStreamflow"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlowtblIDNull() As Boolean
            Return Me.IsNull(Me.tabletblDailyStreamflow.FlowtblIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlowtblIDNull()
            Me(Me.tabletblDailyStreamflow.FlowtblIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResIDNull() As Boolean
            Return Me.IsNull(Me.tabletblDailyStreamflow.ResIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResIDNull()
            Me(Me.tabletblDailyStreamflow.ResIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tabletblDailyStreamflow.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tabletblDailyStreamflow.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStreamflowNull() As Boolean
            Return Me.IsNull(Me.tabletblDailyStreamflow.StreamflowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStreamflowNull()
            Me(Me.tabletblDailyStreamflow.StreamflowColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblMainReservoirTableRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMainReservoirTable As tblMainReservoirTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMainReservoirTable = CType(Me.Table,tblMainReservoirTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reservoir_ID() As  Integer
            Get
                Return CType(Me(Me.tabletblMainReservoirTable.Reservoir_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.Reservoir_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullPWSID() As  String
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.FullPWSIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullPWSID' in table 'tblMainReservoirTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.FullPWSIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SupplierID() As  Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.SupplierIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierID' in table 'tblMainReservoirTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.SupplierIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PalisCode() As  Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.PalisCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PalisCode' in table 'tblMainReservoirTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.PalisCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReservoirName() As  String
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.ReservoirNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReservoirName' in table 'tblMainReservoirTable' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.ReservoirNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WatershedArea() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.WatershedAreaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WatershedArea' in table 'tblMainReservoirTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.WatershedAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpillwayElevation() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.SpillwayElevationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpillwayElevation' in table 'tblMainReservoirTable' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.SpillwayElevationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LowestIntakeElevation() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.LowestIntakeElevationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LowestIntakeElevation' in table 'tblMainReservoirTable"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.LowestIntakeElevationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flashboards() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.FlashboardsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flashboards' in table 'tblMainReservoirTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.FlashboardsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BottomResElevation() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.BottomResElevationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BottomResElevation' in table 'tblMainReservoirTable' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.BottomResElevationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsableReservoirCapacity() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.UsableReservoirCapacityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsableReservoirCapacity' in table 'tblMainReservoirTab"& _ 
                            "le' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.UsableReservoirCapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Longitude() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.LongitudeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Longitude' in table 'tblMainReservoirTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.LongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HasGroundWater() As  Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.HasGroundWaterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HasGroundWater' in table 'tblMainReservoirTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.HasGroundWaterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Transmissivity() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.TransmissivityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transmissivity' in table 'tblMainReservoirTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.TransmissivityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StorageCoefficient() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.StorageCoefficientColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StorageCoefficient' in table 'tblMainReservoirTable' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.StorageCoefficientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WidthOfAquifer() As  Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMainReservoirTable.WidthOfAquiferColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthOfAquifer' in table 'tblMainReservoirTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMainReservoirTable.WidthOfAquiferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPublicWaterSuppliersRow() As  tblPublicWaterSuppliersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPublicWaterSupplierstblMainReservoirTable")),tblPublicWaterSuppliersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPublicWaterSupplierstblMainReservoirTable"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullPWSIDNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.FullPWSIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullPWSIDNull()
            Me(Me.tabletblMainReservoirTable.FullPWSIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSupplierIDNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.SupplierIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSupplierIDNull()
            Me(Me.tabletblMainReservoirTable.SupplierIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPalisCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.PalisCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPalisCodeNull()
            Me(Me.tabletblMainReservoirTable.PalisCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReservoirNameNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.ReservoirNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReservoirNameNull()
            Me(Me.tabletblMainReservoirTable.ReservoirNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWatershedAreaNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.WatershedAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWatershedAreaNull()
            Me(Me.tabletblMainReservoirTable.WatershedAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpillwayElevationNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.SpillwayElevationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpillwayElevationNull()
            Me(Me.tabletblMainReservoirTable.SpillwayElevationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLowestIntakeElevationNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.LowestIntakeElevationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLowestIntakeElevationNull()
            Me(Me.tabletblMainReservoirTable.LowestIntakeElevationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlashboardsNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.FlashboardsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlashboardsNull()
            Me(Me.tabletblMainReservoirTable.FlashboardsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBottomResElevationNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.BottomResElevationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBottomResElevationNull()
            Me(Me.tabletblMainReservoirTable.BottomResElevationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsableReservoirCapacityNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.UsableReservoirCapacityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsableReservoirCapacityNull()
            Me(Me.tabletblMainReservoirTable.UsableReservoirCapacityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLongitudeNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.LongitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLongitudeNull()
            Me(Me.tabletblMainReservoirTable.LongitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHasGroundWaterNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.HasGroundWaterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHasGroundWaterNull()
            Me(Me.tabletblMainReservoirTable.HasGroundWaterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransmissivityNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.TransmissivityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransmissivityNull()
            Me(Me.tabletblMainReservoirTable.TransmissivityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStorageCoefficientNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.StorageCoefficientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStorageCoefficientNull()
            Me(Me.tabletblMainReservoirTable.StorageCoefficientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWidthOfAquiferNull() As Boolean
            Return Me.IsNull(Me.tabletblMainReservoirTable.WidthOfAquiferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWidthOfAquiferNull()
            Me(Me.tabletblMainReservoirTable.WidthOfAquiferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblBathyHpsoInterpRows() As tblBathyHpsoInterpRow()
            If (Me.Table.ChildRelations("tblMainReservoirTabletblBathyHpsoInterp") Is Nothing) Then
                Return New tblBathyHpsoInterpRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMainReservoirTabletblBathyHpsoInterp")),tblBathyHpsoInterpRow())
            End If
        End Function
        
    End Class
    
End Class
