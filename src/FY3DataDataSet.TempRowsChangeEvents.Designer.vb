Partial Public Class FY3DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTempSimOptionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTempSimOptions = CType(Me.Table,tblTempSimOptionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTempSimOptions.ResNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResName' in table 'tblTempSimOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempSimOptions.ResNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FailNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTempSimOptions.FailNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FailNum' in table 'tblTempSimOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempSimOptions.FailNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FailPer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTempSimOptions.FailPerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FailPer' in table 'tblTempSimOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempSimOptions.FailPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FailDur() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempSimOptions.FailDurColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FailDur' in table 'tblTempSimOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempSimOptions.FailDurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FailMag() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempSimOptions.FailMagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FailMag' in table 'tblTempSimOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempSimOptions.FailMagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pctRed1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempSimOptions.pctRed1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pctRed1' in table 'tblTempSimOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempSimOptions.pctRed1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pctRed2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempSimOptions.pctRed2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pctRed2' in table 'tblTempSimOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempSimOptions.pctRed2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pctRed3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempSimOptions.pctRed3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pctRed3' in table 'tblTempSimOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempSimOptions.pctRed3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pctStor1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempSimOptions.pctStor1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pctStor1' in table 'tblTempSimOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempSimOptions.pctStor1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pctStor2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempSimOptions.pctStor2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pctStor2' in table 'tblTempSimOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempSimOptions.pctStor2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pctStor3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempSimOptions.pctStor3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pctStor3' in table 'tblTempSimOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempSimOptions.pctStor3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResNameNull() As Boolean
            Return Me.IsNull(Me.tabletblTempSimOptions.ResNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResNameNull()
            Me(Me.tabletblTempSimOptions.ResNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFailNumNull() As Boolean
            Return Me.IsNull(Me.tabletblTempSimOptions.FailNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFailNumNull()
            Me(Me.tabletblTempSimOptions.FailNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFailPerNull() As Boolean
            Return Me.IsNull(Me.tabletblTempSimOptions.FailPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFailPerNull()
            Me(Me.tabletblTempSimOptions.FailPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFailDurNull() As Boolean
            Return Me.IsNull(Me.tabletblTempSimOptions.FailDurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFailDurNull()
            Me(Me.tabletblTempSimOptions.FailDurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFailMagNull() As Boolean
            Return Me.IsNull(Me.tabletblTempSimOptions.FailMagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFailMagNull()
            Me(Me.tabletblTempSimOptions.FailMagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspctRed1Null() As Boolean
            Return Me.IsNull(Me.tabletblTempSimOptions.pctRed1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpctRed1Null()
            Me(Me.tabletblTempSimOptions.pctRed1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspctRed2Null() As Boolean
            Return Me.IsNull(Me.tabletblTempSimOptions.pctRed2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpctRed2Null()
            Me(Me.tabletblTempSimOptions.pctRed2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspctRed3Null() As Boolean
            Return Me.IsNull(Me.tabletblTempSimOptions.pctRed3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpctRed3Null()
            Me(Me.tabletblTempSimOptions.pctRed3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspctStor1Null() As Boolean
            Return Me.IsNull(Me.tabletblTempSimOptions.pctStor1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpctStor1Null()
            Me(Me.tabletblTempSimOptions.pctStor1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspctStor2Null() As Boolean
            Return Me.IsNull(Me.tabletblTempSimOptions.pctStor2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpctStor2Null()
            Me(Me.tabletblTempSimOptions.pctStor2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspctStor3Null() As Boolean
            Return Me.IsNull(Me.tabletblTempSimOptions.pctStor3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpctStor3Null()
            Me(Me.tabletblTempSimOptions.pctStor3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTempResInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTempResInfo As tblTempResInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTempResInfo = CType(Me.Table,tblTempResInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.ResIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResID' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.ResIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.ResNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResName' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.ResNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrainageArea() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.DrainageAreaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrainageArea' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.DrainageAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxCapacity() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.MaxCapacityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxCapacity' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.MaxCapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpillWayElev() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.SpillWayElevColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpillWayElev' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.SpillWayElevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IntakeElev() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.IntakeElevColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntakeElev' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.IntakeElevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BottomElev() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.BottomElevColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BottomElev' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.BottomElevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Transmissivity() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.TransmissivityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transmissivity' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.TransmissivityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StorageCoef() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.StorageCoefColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StorageCoef' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.StorageCoefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AquWidth() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.AquWidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AquWidth' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.AquWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PALIS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.PALISColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PALIS' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.PALISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PWSID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTempResInfo.PWSIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PWSID' in table 'tblTempResInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTempResInfo.PWSIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResIDNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.ResIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResIDNull()
            Me(Me.tabletblTempResInfo.ResIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResNameNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.ResNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResNameNull()
            Me(Me.tabletblTempResInfo.ResNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrainageAreaNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.DrainageAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrainageAreaNull()
            Me(Me.tabletblTempResInfo.DrainageAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxCapacityNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.MaxCapacityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxCapacityNull()
            Me(Me.tabletblTempResInfo.MaxCapacityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpillWayElevNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.SpillWayElevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpillWayElevNull()
            Me(Me.tabletblTempResInfo.SpillWayElevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntakeElevNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.IntakeElevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntakeElevNull()
            Me(Me.tabletblTempResInfo.IntakeElevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBottomElevNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.BottomElevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBottomElevNull()
            Me(Me.tabletblTempResInfo.BottomElevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransmissivityNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.TransmissivityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransmissivityNull()
            Me(Me.tabletblTempResInfo.TransmissivityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStorageCoefNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.StorageCoefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStorageCoefNull()
            Me(Me.tabletblTempResInfo.StorageCoefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAquWidthNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.AquWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAquWidthNull()
            Me(Me.tabletblTempResInfo.AquWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPALISNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.PALISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPALISNull()
            Me(Me.tabletblTempResInfo.PALISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPWSIDNull() As Boolean
            Return Me.IsNull(Me.tabletblTempResInfo.PWSIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPWSIDNull()
            Me(Me.tabletblTempResInfo.PWSIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblBathyHpsoInterpRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblBathyHpsoInterpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblBathyHpsoInterpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblBathyHpsoInterpRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblDailyClimateRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblDailyClimateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblDailyClimateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblDailyClimateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblDailyStreamflowRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblDailyStreamflowRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblDailyStreamflowRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblDailyStreamflowRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMainReservoirTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblMainReservoirTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblMainReservoirTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblMainReservoirTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPublicWaterSuppliersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPublicWaterSuppliersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPublicWaterSuppliersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPublicWaterSuppliersRow
            Get
                Return Me.eventRow
            End Get
        End Property
    End Class
    
End Class
