Option Strict Off
Option Explicit On

Partial Public Class FY3DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSYEBasinCharacteristicsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area2Mi() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.Area2MiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area2Mi' in table 'tblSYEBasinCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.Area2MiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ElevFT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.ElevFTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElevFT' in table 'tblSYEBasinCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.ElevFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecipIN() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.PrecipINColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecipIN' in table 'tblSYEBasinCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.PrecipINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALakePct() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.ALakePctColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALakePct' in table 'tblSYEBasinCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.ALakePctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutletX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.OutletXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutletX' in table 'tblSYEBasinCharacteristics' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.OutletXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutletY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.OutletYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutletY' in table 'tblSYEBasinCharacteristics' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.OutletYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempMAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.TempMAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TempMAX' in table 'tblSYEBasinCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.TempMAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WetlandPct() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.WetlandPctColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WetlandPct' in table 'tblSYEBasinCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.WetlandPctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SurfGeoPct() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.SurfGeoPctColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurfGeoPct' in table 'tblSYEBasinCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.SurfGeoPctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CentroidX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.CentroidXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentroidX' in table 'tblSYEBasinCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.CentroidXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CentroidY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.CentroidYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentroidY' in table 'tblSYEBasinCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.CentroidYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Index_Gage() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.Index_GageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Index Gage' in table 'tblSYEBasinCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.Index_GageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReservoir_IDNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.Reservoir_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReservoir_IDNull()
            Me(Me.tabletblSYEBasinCharacteristics.Reservoir_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReservoir_NameNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.Reservoir_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReservoir_NameNull()
            Me(Me.tabletblSYEBasinCharacteristics.Reservoir_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArea2MiNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.Area2MiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArea2MiNull()
            Me(Me.tabletblSYEBasinCharacteristics.Area2MiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsElevFTNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.ElevFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetElevFTNull()
            Me(Me.tabletblSYEBasinCharacteristics.ElevFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecipINNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.PrecipINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecipINNull()
            Me(Me.tabletblSYEBasinCharacteristics.PrecipINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALakePctNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.ALakePctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALakePctNull()
            Me(Me.tabletblSYEBasinCharacteristics.ALakePctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutletXNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.OutletXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutletXNull()
            Me(Me.tabletblSYEBasinCharacteristics.OutletXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutletYNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.OutletYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutletYNull()
            Me(Me.tabletblSYEBasinCharacteristics.OutletYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempMAXNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.TempMAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempMAXNull()
            Me(Me.tabletblSYEBasinCharacteristics.TempMAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWetlandPctNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.WetlandPctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWetlandPctNull()
            Me(Me.tabletblSYEBasinCharacteristics.WetlandPctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSurfGeoPctNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.SurfGeoPctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSurfGeoPctNull()
            Me(Me.tabletblSYEBasinCharacteristics.SurfGeoPctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCentroidXNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.CentroidXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCentroidXNull()
            Me(Me.tabletblSYEBasinCharacteristics.CentroidXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCentroidYNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.CentroidYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCentroidYNull()
            Me(Me.tabletblSYEBasinCharacteristics.CentroidYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndex_GageNull() As Boolean
            Return Me.IsNull(Me.tabletblSYEBasinCharacteristics.Index_GageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndex_GageNull()
            Me(Me.tabletblSYEBasinCharacteristics.Index_GageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblDillaStQRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDillaStQ As tblDillaStQDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDillaStQ = CType(Me.Table,tblDillaStQDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletblDillaStQ.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblDillaStQ.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDillaStQ.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'tblDillaStQ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDillaStQ.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qmgd() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblDillaStQ.QmgdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qmgd' in table 'tblDillaStQ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDillaStQ.QmgdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tabletblDillaStQ.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tabletblDillaStQ.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQmgdNull() As Boolean
            Return Me.IsNull(Me.tabletblDillaStQ.QmgdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQmgdNull()
            Me(Me.tabletblDillaStQ.QmgdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTempConfigurationTableRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTempConfigurationTable As tblTempConfigurationTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTempConfigurationTable = CType(Me.Table,tblTempConfigurationTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTempConfigurationTable.ResNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResName' in table 'tblTempConfigurationTable' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempConfigurationTable.ResNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransferMEthod() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTempConfigurationTable.TransferMEthodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransferMEthod' in table 'tblTempConfigurationTable' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempConfigurationTable.TransferMEthodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PumpCap() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempConfigurationTable.PumpCapColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpCap' in table 'tblTempConfigurationTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempConfigurationTable.PumpCapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FeedsInto() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTempConfigurationTable.FeedsIntoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeedsInto' in table 'tblTempConfigurationTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempConfigurationTable.FeedsIntoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResNameNull() As Boolean
            Return Me.IsNull(Me.tabletblTempConfigurationTable.ResNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResNameNull()
            Me(Me.tabletblTempConfigurationTable.ResNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransferMEthodNull() As Boolean
            Return Me.IsNull(Me.tabletblTempConfigurationTable.TransferMEthodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransferMEthodNull()
            Me(Me.tabletblTempConfigurationTable.TransferMEthodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPumpCapNull() As Boolean
            Return Me.IsNull(Me.tabletblTempConfigurationTable.PumpCapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPumpCapNull()
            Me(Me.tabletblTempConfigurationTable.PumpCapColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFeedsIntoNull() As Boolean
            Return Me.IsNull(Me.tabletblTempConfigurationTable.FeedsIntoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFeedsIntoNull()
            Me(Me.tabletblTempConfigurationTable.FeedsIntoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTempWURow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTempWU As tblTempWUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTempWU = CType(Me.Table,tblTempWUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTempWU.ResIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResID' in table 'tblTempWU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempWU.ResIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Month() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTempWU.MonthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Month' in table 'tblTempWU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempWU.MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempWU.PUFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PUF' in table 'tblTempWU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempWU.PUFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherUsers() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempWU.OtherUsersColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherUsers' in table 'tblTempWU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempWU.OtherUsersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Releases() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempWU.ReleasesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Releases' in table 'tblTempWU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempWU.ReleasesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTempWU.ResNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResName' in table 'tblTempWU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempWU.ResNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResIDNull() As Boolean
            Return Me.IsNull(Me.tabletblTempWU.ResIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResIDNull()
            Me(Me.tabletblTempWU.ResIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthNull() As Boolean
            Return Me.IsNull(Me.tabletblTempWU.MonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthNull()
            Me(Me.tabletblTempWU.MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUFNull() As Boolean
            Return Me.IsNull(Me.tabletblTempWU.PUFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUFNull()
            Me(Me.tabletblTempWU.PUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherUsersNull() As Boolean
            Return Me.IsNull(Me.tabletblTempWU.OtherUsersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherUsersNull()
            Me(Me.tabletblTempWU.OtherUsersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleasesNull() As Boolean
            Return Me.IsNull(Me.tabletblTempWU.ReleasesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleasesNull()
            Me(Me.tabletblTempWU.ReleasesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResNameNull() As Boolean
            Return Me.IsNull(Me.tabletblTempWU.ResNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResNameNull()
            Me(Me.tabletblTempWU.ResNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblTempSimOptionsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTempSimOptions As tblTempSimOptionsDataTable
        
    End Class
    
End Class
