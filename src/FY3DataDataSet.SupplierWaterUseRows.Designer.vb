Option Strict Off
Option Explicit On

Partial Public Class FY3DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMainReservoirTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblDailyClimateRows() As tblDailyClimateRow()
            If (Me.Table.ChildRelations("tblMainReservoirTabletblDailyClimate") Is Nothing) Then
                Return New tblDailyClimateRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMainReservoirTabletblDailyClimate")),tblDailyClimateRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblDailyStreamflowRows() As tblDailyStreamflowRow()
            If (Me.Table.ChildRelations("tblMainReservoirTabletblDailyStreamflow") Is Nothing) Then
                Return New tblDailyStreamflowRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMainReservoirTabletblDailyStreamflow")),tblDailyStreamflowRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPublicWaterSuppliersRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPublicWaterSuppliers As tblPublicWaterSuppliersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPublicWaterSuppliers = CType(Me.Table,tblPublicWaterSuppliersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PWS_ID() As Integer
            Get
                Return CType(Me(Me.tabletblPublicWaterSuppliers.PWS_IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.PWS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PublicWaterSupplierID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.PublicWaterSupplierIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PublicWaterSupplierID' in table 'tblPublicWaterSuppliers' is " &
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.PublicWaterSupplierIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PublicWaterSupplierName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.PublicWaterSupplierNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PublicWaterSupplierName' in table 'tblPublicWaterSuppliers' is " &
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.PublicWaterSupplierNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Town() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.TownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Town' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.TownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.ZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactName1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.ContactName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactName1' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.ContactName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.Phone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone1' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.Phone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.Email1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email1' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.Email1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_Name2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.Contact_Name2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Name2' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.Contact_Name2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.Phone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone2' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.Phone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.Email2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email2' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.Email2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HowSystemConnected() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.HowSystemConnectedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HowSystemConnected' in table 'tblPublicWaterSuppliers' is DBNul" &
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.HowSystemConnectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullPWS_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPublicWaterSuppliers.FullPWS_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullPWS_ID' in table 'tblPublicWaterSuppliers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPublicWaterSuppliers.FullPWS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPublicWaterSupplierIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.PublicWaterSupplierIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPublicWaterSupplierIDNull()
            Me(Me.tabletblPublicWaterSuppliers.PublicWaterSupplierIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPublicWaterSupplierNameNull() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.PublicWaterSupplierNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPublicWaterSupplierNameNull()
            Me(Me.tabletblPublicWaterSuppliers.PublicWaterSupplierNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1Null()
            Me(Me.tabletblPublicWaterSuppliers.Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tabletblPublicWaterSuppliers.Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTownNull() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.TownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTownNull()
            Me(Me.tabletblPublicWaterSuppliers.TownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tabletblPublicWaterSuppliers.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZipCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.ZipCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZipCodeNull()
            Me(Me.tabletblPublicWaterSuppliers.ZipCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactName1Null() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.ContactName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactName1Null()
            Me(Me.tabletblPublicWaterSuppliers.ContactName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone1Null() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.Phone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone1Null()
            Me(Me.tabletblPublicWaterSuppliers.Phone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail1Null() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.Email1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail1Null()
            Me(Me.tabletblPublicWaterSuppliers.Email1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact_Name2Null() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.Contact_Name2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact_Name2Null()
            Me(Me.tabletblPublicWaterSuppliers.Contact_Name2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone2Null() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.Phone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone2Null()
            Me(Me.tabletblPublicWaterSuppliers.Phone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail2Null() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.Email2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail2Null()
            Me(Me.tabletblPublicWaterSuppliers.Email2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tabletblPublicWaterSuppliers.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHowSystemConnectedNull() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.HowSystemConnectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHowSystemConnectedNull()
            Me(Me.tabletblPublicWaterSuppliers.HowSystemConnectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullPWS_IDNull() As Boolean
            Return Me.IsNull(Me.tabletblPublicWaterSuppliers.FullPWS_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullPWS_IDNull()
            Me(Me.tabletblPublicWaterSuppliers.FullPWS_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMainReservoirTableRows() As tblMainReservoirTableRow()
            If (Me.Table.ChildRelations("tblPublicWaterSupplierstblMainReservoirTable") Is Nothing) Then
                Return New tblMainReservoirTableRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPublicWaterSupplierstblMainReservoirTable")),tblMainReservoirTableRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblWaterUseRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblWaterUse As tblWaterUseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWaterUse = CType(Me.Table,tblWaterUseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletblWaterUse.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblWaterUse.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResID() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterUse.ResIDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResID' in table 'tblWaterUse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterUse.ResIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Month() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterUse.MonthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Month' in table 'tblWaterUse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterUse.MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeakUsageFactor() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterUse.PeakUsageFactorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeakUsageFactor' in table 'tblWaterUse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterUse.PeakUsageFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Release_Mgal() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterUse.Release_MgalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Release_Mgal' in table 'tblWaterUse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterUse.Release_MgalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherWd_Mgal() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterUse.OtherWd_MgalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherWd_Mgal' in table 'tblWaterUse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterUse.OtherWd_MgalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResIDNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterUse.ResIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResIDNull()
            Me(Me.tabletblWaterUse.ResIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterUse.MonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthNull()
            Me(Me.tabletblWaterUse.MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeakUsageFactorNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterUse.PeakUsageFactorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeakUsageFactorNull()
            Me(Me.tabletblWaterUse.PeakUsageFactorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelease_MgalNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterUse.Release_MgalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelease_MgalNull()
            Me(Me.tabletblWaterUse.Release_MgalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherWd_MgalNull() As Boolean
            Return Me.IsNull(Me.tabletblWaterUse.OtherWd_MgalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherWd_MgalNull()
            Me(Me.tabletblWaterUse.OtherWd_MgalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSYEBasinCharacteristicsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSYEBasinCharacteristics As tblSYEBasinCharacteristicsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSYEBasinCharacteristics = CType(Me.Table,tblSYEBasinCharacteristicsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYEID() As Integer
            Get
                Return CType(Me(Me.tabletblSYEBasinCharacteristics.SYEIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.SYEIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reservoir_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.Reservoir_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reservoir_ID' in table 'tblSYEBasinCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.Reservoir_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reservoir_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSYEBasinCharacteristics.Reservoir_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reservoir_Name' in table 'tblSYEBasinCharacteristics' is DBNul" &
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSYEBasinCharacteristics.Reservoir_NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
