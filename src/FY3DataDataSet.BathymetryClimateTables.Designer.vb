Option Strict Off
Option Explicit On

Partial Public Class FY3DataDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblBathyHpsoInterpDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBathyHpsoInterpRow)
        
        Private columnReservoir_ID As Global.System.Data.DataColumn
        
        Private columnElevation_ft As Global.System.Data.DataColumn
        
        Private columnVolume_Mgal As Global.System.Data.DataColumn
        
        Private columnArea_sqmi As Global.System.Data.DataColumn
        
        Private columnLInContact_ft As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBathyHpsoInterp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reservoir_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReservoir_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Elevation_ftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElevation_ft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Volume_MgalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVolume_Mgal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Area_sqmiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea_sqmi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LInContact_ftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLInContact_ft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBathyHpsoInterpRow
            Get
                Return CType(Me.Rows(index),tblBathyHpsoInterpRow)
            End Get
        End Property
        
        Public Event tblBathyHpsoInterpRowChanging As tblBathyHpsoInterpRowChangeEventHandler
        
        Public Event tblBathyHpsoInterpRowChanged As tblBathyHpsoInterpRowChangeEventHandler
        
        Public Event tblBathyHpsoInterpRowDeleting As tblBathyHpsoInterpRowChangeEventHandler
        
        Public Event tblBathyHpsoInterpRowDeleted As tblBathyHpsoInterpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblBathyHpsoInterpRow(ByVal row As tblBathyHpsoInterpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblBathyHpsoInterpRow(ByVal parenttblMainReservoirTableRowBytblMainReservoirTabletblBathyHpsoInterp As tblMainReservoirTableRow, ByVal Elevation_ft As Double, ByVal Volume_Mgal As Double, ByVal Area_sqmi As Double, ByVal LInContact_ft As Double) As tblBathyHpsoInterpRow
            Dim rowtblBathyHpsoInterpRow As tblBathyHpsoInterpRow = CType(Me.NewRow,tblBathyHpsoInterpRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Elevation_ft, Volume_Mgal, Area_sqmi, LInContact_ft}
            If (Not (parenttblMainReservoirTableRowBytblMainReservoirTabletblBathyHpsoInterp) Is Nothing) Then
                columnValuesArray(0) = parenttblMainReservoirTableRowBytblMainReservoirTabletblBathyHpsoInterp(0)
            End If
            rowtblBathyHpsoInterpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblBathyHpsoInterpRow)
            Return rowtblBathyHpsoInterpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBathyHpsoInterpDataTable = CType(MyBase.Clone,tblBathyHpsoInterpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBathyHpsoInterpDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnReservoir_ID = MyBase.Columns("Reservoir_ID")
            Me.columnElevation_ft = MyBase.Columns("Elevation_ft")
            Me.columnVolume_Mgal = MyBase.Columns("Volume_Mgal")
            Me.columnArea_sqmi = MyBase.Columns("Area_sqmi")
            Me.columnLInContact_ft = MyBase.Columns("LInContact_ft")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnReservoir_ID = New Global.System.Data.DataColumn("Reservoir_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReservoir_ID)
            Me.columnElevation_ft = New Global.System.Data.DataColumn("Elevation_ft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElevation_ft)
            Me.columnVolume_Mgal = New Global.System.Data.DataColumn("Volume_Mgal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolume_Mgal)
            Me.columnArea_sqmi = New Global.System.Data.DataColumn("Area_sqmi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea_sqmi)
            Me.columnLInContact_ft = New Global.System.Data.DataColumn("LInContact_ft", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLInContact_ft)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblBathyHpsoInterpRow() As tblBathyHpsoInterpRow
            Return CType(Me.NewRow,tblBathyHpsoInterpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBathyHpsoInterpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBathyHpsoInterpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblBathyHpsoInterpRowChanged(Me, New tblBathyHpsoInterpRowChangeEvent(CType(e.Row,tblBathyHpsoInterpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblBathyHpsoInterpRowChanging(Me, New tblBathyHpsoInterpRowChangeEvent(CType(e.Row,tblBathyHpsoInterpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblBathyHpsoInterpRowDeleted(Me, New tblBathyHpsoInterpRowChangeEvent(CType(e.Row,tblBathyHpsoInterpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblBathyHpsoInterpRowDeleting(Me, New tblBathyHpsoInterpRowChangeEvent(CType(e.Row,tblBathyHpsoInterpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblBathyHpsoInterpRow(ByVal row As tblBathyHpsoInterpRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As FY3DataDataSet = New FY3DataDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblBathyHpsoInterpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblDailyClimateDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDailyClimateRow)
        
        Private columnClimateTblID As Global.System.Data.DataColumn
        
        Private columnReservoirID As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnPrecip As Global.System.Data.DataColumn
        
        Private columnEvap As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDailyClimate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClimateTblIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClimateTblID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReservoirIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReservoirID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDailyClimateRow
            Get
                Return CType(Me.Rows(index),tblDailyClimateRow)
            End Get
        End Property
        
        Public Event tblDailyClimateRowChanging As tblDailyClimateRowChangeEventHandler
        
        Public Event tblDailyClimateRowChanged As tblDailyClimateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblDailyClimateRow(ByVal row As tblDailyClimateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblDailyClimateRow(ByVal parenttblMainReservoirTableRowBytblMainReservoirTabletblDailyClimate As tblMainReservoirTableRow, ByVal _Date As Date, ByVal Precip As Double, ByVal Evap As Double) As tblDailyClimateRow
            Dim rowtblDailyClimateRow As tblDailyClimateRow = CType(Me.NewRow,tblDailyClimateRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, _Date, Precip, Evap}
            If (Not (parenttblMainReservoirTableRowBytblMainReservoirTabletblDailyClimate) Is Nothing) Then
                columnValuesArray(1) = parenttblMainReservoirTableRowBytblMainReservoirTabletblDailyClimate(0)
            End If
            rowtblDailyClimateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblDailyClimateRow)
            Return rowtblDailyClimateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByClimateTblID(ByVal ClimateTblID As Integer) As tblDailyClimateRow
            Return CType(Me.Rows.Find(New Object() {ClimateTblID}),tblDailyClimateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblDailyClimateDataTable = CType(MyBase.Clone,tblDailyClimateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblDailyClimateDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClimateTblID = MyBase.Columns("ClimateTblID")
            Me.columnReservoirID = MyBase.Columns("ReservoirID")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnPrecip = MyBase.Columns("Precip")
            Me.columnEvap = MyBase.Columns("Evap")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClimateTblID = New Global.System.Data.DataColumn("ClimateTblID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClimateTblID)
            Me.columnReservoirID = New Global.System.Data.DataColumn("ReservoirID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReservoirID)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnPrecip = New Global.System.Data.DataColumn("Precip", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecip)
            Me.columnEvap = New Global.System.Data.DataColumn("Evap", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvap)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClimateTblID}, true))
            Me.columnClimateTblID.AutoIncrement = true
            Me.columnClimateTblID.AutoIncrementSeed = -1
            Me.columnClimateTblID.AutoIncrementStep = -1
            Me.columnClimateTblID.AllowDBNull = false
            Me.columnClimateTblID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblDailyClimateRow() As tblDailyClimateRow
            Return CType(Me.NewRow,tblDailyClimateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblDailyClimateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDailyClimateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblDailyClimateRowChanged(Me, New tblDailyClimateRowChangeEvent(CType(e.Row,tblDailyClimateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblDailyClimateRowChanging(Me, New tblDailyClimateRowChangeEvent(CType(e.Row,tblDailyClimateRow), e.Action))
        End Sub
        
    End Class
    
End Class
