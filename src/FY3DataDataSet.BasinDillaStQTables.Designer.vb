Option Strict Off
Option Explicit On

Partial Public Class FY3DataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSYEBasinCharacteristicsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSYEBasinCharacteristicsRow)
        
        Private columnSYEID As Global.System.Data.DataColumn
        
        Private columnReservoir_ID As Global.System.Data.DataColumn
        
        Private columnReservoir_Name As Global.System.Data.DataColumn
        
        Private columnArea2Mi As Global.System.Data.DataColumn
        
        Private columnElevFT As Global.System.Data.DataColumn
        
        Private columnPrecipIN As Global.System.Data.DataColumn
        
        Private columnALakePct As Global.System.Data.DataColumn
        
        Private columnOutletX As Global.System.Data.DataColumn
        
        Private columnOutletY As Global.System.Data.DataColumn
        
        Private columnTempMAX As Global.System.Data.DataColumn
        
        Private columnWetlandPct As Global.System.Data.DataColumn
        
        Private columnSurfGeoPct As Global.System.Data.DataColumn
        
        Private columnCentroidX As Global.System.Data.DataColumn
        
        Private columnCentroidY As Global.System.Data.DataColumn
        
        Private columnIndex_Gage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSYEBasinCharacteristics"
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
        Public ReadOnly Property SYEIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYEID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reservoir_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReservoir_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reservoir_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReservoir_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Area2MiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea2Mi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ElevFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElevFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecipINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecipIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALakePctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALakePct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutletXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutletX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutletYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutletY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempMAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempMAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WetlandPctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWetlandPct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SurfGeoPctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurfGeoPct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CentroidXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCentroidX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CentroidYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCentroidY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Index_GageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex_Gage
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSYEBasinCharacteristicsRow
            Get
                Return CType(Me.Rows(index),tblSYEBasinCharacteristicsRow)
            End Get
        End Property
        
        Public Event tblSYEBasinCharacteristicsRowChanging As tblSYEBasinCharacteristicsRowChangeEventHandler
        
        Public Event tblSYEBasinCharacteristicsRowChanged As tblSYEBasinCharacteristicsRowChangeEventHandler
        
        Public Event tblSYEBasinCharacteristicsRowDeleting As tblSYEBasinCharacteristicsRowChangeEventHandler
        
        Public Event tblSYEBasinCharacteristicsRowDeleted As tblSYEBasinCharacteristicsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSYEBasinCharacteristicsRow(ByVal row As tblSYEBasinCharacteristicsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSYEBasinCharacteristicsRow( _
                    ByVal SYEID As Integer,  _
                    ByVal Reservoir_ID As Integer,  _
                    ByVal Reservoir_Name As String,  _
                    ByVal Area2Mi As Double,  _
                    ByVal ElevFT As Double,  _
                    ByVal PrecipIN As Double,  _
                    ByVal ALakePct As Double,  _
                    ByVal OutletX As Integer,  _
                    ByVal OutletY As Integer,  _
                    ByVal TempMAX As Double,  _
                    ByVal WetlandPct As Double,  _
                    ByVal SurfGeoPct As Double,  _
                    ByVal CentroidX As Integer,  _
                    ByVal CentroidY As Integer,  _
                    ByVal Index_Gage As String) As tblSYEBasinCharacteristicsRow
            Dim rowtblSYEBasinCharacteristicsRow As tblSYEBasinCharacteristicsRow = CType(Me.NewRow,tblSYEBasinCharacteristicsRow)
            Dim columnValuesArray() As Object = New Object() {SYEID, Reservoir_ID, Reservoir_Name, Area2Mi, ElevFT, PrecipIN, ALakePct, OutletX, OutletY, TempMAX, WetlandPct, SurfGeoPct, CentroidX, CentroidY, Index_Gage}
            rowtblSYEBasinCharacteristicsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSYEBasinCharacteristicsRow)
            Return rowtblSYEBasinCharacteristicsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySYEID(ByVal SYEID As Integer) As tblSYEBasinCharacteristicsRow
            Return CType(Me.Rows.Find(New Object() {SYEID}),tblSYEBasinCharacteristicsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSYEBasinCharacteristicsDataTable = CType(MyBase.Clone,tblSYEBasinCharacteristicsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSYEBasinCharacteristicsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSYEID = MyBase.Columns("SYEID")
            Me.columnReservoir_ID = MyBase.Columns("Reservoir_ID")
            Me.columnReservoir_Name = MyBase.Columns("Reservoir_Name")
            Me.columnArea2Mi = MyBase.Columns("Area2Mi")
            Me.columnElevFT = MyBase.Columns("ElevFT")
            Me.columnPrecipIN = MyBase.Columns("PrecipIN")
            Me.columnALakePct = MyBase.Columns("ALakePct")
            Me.columnOutletX = MyBase.Columns("OutletX")
            Me.columnOutletY = MyBase.Columns("OutletY")
            Me.columnTempMAX = MyBase.Columns("TempMAX")
            Me.columnWetlandPct = MyBase.Columns("WetlandPct")
            Me.columnSurfGeoPct = MyBase.Columns("SurfGeoPct")
            Me.columnCentroidX = MyBase.Columns("CentroidX")
            Me.columnCentroidY = MyBase.Columns("CentroidY")
            Me.columnIndex_Gage = MyBase.Columns("Index Gage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSYEID = New Global.System.Data.DataColumn("SYEID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYEID)
            Me.columnReservoir_ID = New Global.System.Data.DataColumn("Reservoir_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReservoir_ID)
            Me.columnReservoir_Name = New Global.System.Data.DataColumn("Reservoir_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReservoir_Name)
            Me.columnArea2Mi = New Global.System.Data.DataColumn("Area2Mi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea2Mi)
            Me.columnElevFT = New Global.System.Data.DataColumn("ElevFT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElevFT)
            Me.columnPrecipIN = New Global.System.Data.DataColumn("PrecipIN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecipIN)
            Me.columnALakePct = New Global.System.Data.DataColumn("ALakePct", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALakePct)
            Me.columnOutletX = New Global.System.Data.DataColumn("OutletX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutletX)
            Me.columnOutletY = New Global.System.Data.DataColumn("OutletY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutletY)
            Me.columnTempMAX = New Global.System.Data.DataColumn("TempMAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempMAX)
            Me.columnWetlandPct = New Global.System.Data.DataColumn("WetlandPct", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWetlandPct)
            Me.columnSurfGeoPct = New Global.System.Data.DataColumn("SurfGeoPct", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurfGeoPct)
            Me.columnCentroidX = New Global.System.Data.DataColumn("CentroidX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentroidX)
            Me.columnCentroidY = New Global.System.Data.DataColumn("CentroidY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentroidY)
            Me.columnIndex_Gage = New Global.System.Data.DataColumn("Index Gage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex_Gage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSYEID}, true))
            Me.columnSYEID.AllowDBNull = false
            Me.columnSYEID.Unique = true
            Me.columnReservoir_Name.MaxLength = 50
            Me.columnIndex_Gage.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSYEBasinCharacteristicsRow() As tblSYEBasinCharacteristicsRow
            Return CType(Me.NewRow,tblSYEBasinCharacteristicsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSYEBasinCharacteristicsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSYEBasinCharacteristicsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSYEBasinCharacteristicsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSYEBasinCharacteristicsRowChanged(Me, New tblSYEBasinCharacteristicsRowChangeEvent(CType(e.Row,tblSYEBasinCharacteristicsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSYEBasinCharacteristicsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSYEBasinCharacteristicsRowChanging(Me, New tblSYEBasinCharacteristicsRowChangeEvent(CType(e.Row,tblSYEBasinCharacteristicsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSYEBasinCharacteristicsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSYEBasinCharacteristicsRowDeleted(Me, New tblSYEBasinCharacteristicsRowChangeEvent(CType(e.Row,tblSYEBasinCharacteristicsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSYEBasinCharacteristicsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSYEBasinCharacteristicsRowDeleting(Me, New tblSYEBasinCharacteristicsRowChangeEvent(CType(e.Row,tblSYEBasinCharacteristicsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSYEBasinCharacteristicsRow(ByVal row As tblSYEBasinCharacteristicsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FY3DataDataSet = New FY3DataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblSYEBasinCharacteristicsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class tblDillaStQDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDillaStQRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnQmgd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDillaStQ"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QmgdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQmgd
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDillaStQRow
            Get
                Return CType(Me.Rows(index),tblDillaStQRow)
            End Get
        End Property
        
        Public Event tblDillaStQRowChanging As tblDillaStQRowChangeEventHandler
        
        Public Event tblDillaStQRowChanged As tblDillaStQRowChangeEventHandler
        
        Public Event tblDillaStQRowDeleting As tblDillaStQRowChangeEventHandler
        
        Public Event tblDillaStQRowDeleted As tblDillaStQRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblDillaStQRow(ByVal row As tblDillaStQRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblDillaStQRow(ByVal _Date As Date, ByVal Qmgd As Double) As tblDillaStQRow
            Dim rowtblDillaStQRow As tblDillaStQRow = CType(Me.NewRow,tblDillaStQRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _Date, Qmgd}
            rowtblDillaStQRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblDillaStQRow)
            Return rowtblDillaStQRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tblDillaStQRow
            Return CType(Me.Rows.Find(New Object() {ID}),tblDillaStQRow)
        End Function
        
    End Class
    
End Class
