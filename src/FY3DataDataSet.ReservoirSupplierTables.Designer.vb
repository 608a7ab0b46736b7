Partial Public Class FY3DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMainReservoirTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMainReservoirTableRow)
        
        Public Event tblMainReservoirTableRowDeleting As tblMainReservoirTableRowChangeEventHandler
        
        Public Event tblMainReservoirTableRowDeleted As tblMainReservoirTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblMainReservoirTableRow(ByVal row As tblMainReservoirTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblMainReservoirTableRow(ByVal FullPWSID As String, ByVal parenttblPublicWaterSuppliersRowBytblPublicWaterSupplierstblMainReservoirTable As tblPublicWaterSuppliersRow, ByVal PalisCode As Integer, ByVal ReservoirName As String, ByVal WatershedArea As Double, ByVal SpillwayElevation As Double, ByVal LowestIntakeElevation As Double, ByVal Flashboards As Double, ByVal BottomResElevation As Double, ByVal UsableReservoirCapacity As Double, ByVal Longitude As Double, ByVal HasGroundWater As Boolean, ByVal Transmissivity As Double, ByVal StorageCoefficient As Double, ByVal WidthOfAquifer As Double) As tblMainReservoirTableRow
            Dim rowtblMainReservoirTableRow As tblMainReservoirTableRow = CType(Me.NewRow,tblMainReservoirTableRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FullPWSID, Nothing, PalisCode, ReservoirName, WatershedArea, SpillwayElevation, LowestIntakeElevation, Flashboards, BottomResElevation, UsableReservoirCapacity, Longitude, HasGroundWater, Transmissivity, StorageCoefficient, WidthOfAquifer}
            If (Not (parenttblPublicWaterSuppliersRowBytblPublicWaterSupplierstblMainReservoirTable) Is Nothing) Then
                columnValuesArray(2) = parenttblPublicWaterSuppliersRowBytblPublicWaterSupplierstblMainReservoirTable(0)
            End If
            rowtblMainReservoirTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblMainReservoirTableRow)
            Return rowtblMainReservoirTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByReservoir_ID(ByVal Reservoir_ID As Integer) As tblMainReservoirTableRow
            Return CType(Me.Rows.Find(New Object() {Reservoir_ID}),tblMainReservoirTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMainReservoirTableDataTable = CType(MyBase.Clone,tblMainReservoirTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMainReservoirTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnReservoir_ID = MyBase.Columns("Reservoir_ID")
            Me.columnFullPWSID = MyBase.Columns("FullPWSID")
            Me.columnSupplierID = MyBase.Columns("SupplierID")
            Me.columnPalisCode = MyBase.Columns("PalisCode")
            Me.columnReservoirName = MyBase.Columns("ReservoirName")
            Me.columnWatershedArea = MyBase.Columns("WatershedArea")
            Me.columnSpillwayElevation = MyBase.Columns("SpillwayElevation")
            Me.columnLowestIntakeElevation = MyBase.Columns("LowestIntakeElevation")
            Me.columnFlashboards = MyBase.Columns("Flashboards")
            Me.columnBottomResElevation = MyBase.Columns("BottomResElevation")
            Me.columnUsableReservoirCapacity = MyBase.Columns("UsableReservoirCapacity")
            Me.columnLongitude = MyBase.Columns("Longitude")
            Me.columnHasGroundWater = MyBase.Columns("HasGroundWater")
            Me.columnTransmissivity = MyBase.Columns("Transmissivity")
            Me.columnStorageCoefficient = MyBase.Columns("StorageCoefficient")
            Me.columnWidthOfAquifer = MyBase.Columns("WidthOfAquifer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnReservoir_ID = New Global.System.Data.DataColumn("Reservoir_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReservoir_ID)
            Me.columnFullPWSID = New Global.System.Data.DataColumn("FullPWSID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullPWSID)
            Me.columnSupplierID = New Global.System.Data.DataColumn("SupplierID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierID)
            Me.columnPalisCode = New Global.System.Data.DataColumn("PalisCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPalisCode)
            Me.columnReservoirName = New Global.System.Data.DataColumn("ReservoirName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReservoirName)
            Me.columnWatershedArea = New Global.System.Data.DataColumn("WatershedArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWatershedArea)
            Me.columnSpillwayElevation = New Global.System.Data.DataColumn("SpillwayElevation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpillwayElevation)
            Me.columnLowestIntakeElevation = New Global.System.Data.DataColumn("LowestIntakeElevation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowestIntakeElevation)
            Me.columnFlashboards = New Global.System.Data.DataColumn("Flashboards", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlashboards)
            Me.columnBottomResElevation = New Global.System.Data.DataColumn("BottomResElevation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottomResElevation)
            Me.columnUsableReservoirCapacity = New Global.System.Data.DataColumn("UsableReservoirCapacity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsableReservoirCapacity)
            Me.columnLongitude = New Global.System.Data.DataColumn("Longitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitude)
            Me.columnHasGroundWater = New Global.System.Data.DataColumn("HasGroundWater", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasGroundWater)
            Me.columnTransmissivity = New Global.System.Data.DataColumn("Transmissivity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransmissivity)
            Me.columnStorageCoefficient = New Global.System.Data.DataColumn("StorageCoefficient", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorageCoefficient)
            Me.columnWidthOfAquifer = New Global.System.Data.DataColumn("WidthOfAquifer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidthOfAquifer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReservoir_ID}, True))
            Me.columnReservoir_ID.AutoIncrement = True
            Me.columnReservoir_ID.AutoIncrementSeed = -1
            Me.columnReservoir_ID.AutoIncrementStep = -1
            Me.columnReservoir_ID.AllowDBNull = False
            Me.columnReservoir_ID.Unique = True
            Me.columnFullPWSID.MaxLength = 50
            Me.columnReservoirName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblMainReservoirTableRow() As tblMainReservoirTableRow
            Return CType(Me.NewRow,tblMainReservoirTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMainReservoirTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMainReservoirTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblMainReservoirTableRowChangedEvent) Is Nothing) Then
                RaiseEvent tblMainReservoirTableRowChanged(Me, New tblMainReservoirTableRowChangeEvent(CType(e.Row,tblMainReservoirTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblMainReservoirTableRowChangingEvent) Is Nothing) Then
                RaiseEvent tblMainReservoirTableRowChanging(Me, New tblMainReservoirTableRowChangeEvent(CType(e.Row,tblMainReservoirTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblMainReservoirTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblMainReservoirTableRowDeleted(Me, New tblMainReservoirTableRowChangeEvent(CType(e.Row,tblMainReservoirTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblMainReservoirTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblMainReservoirTableRowDeleting(Me, New tblMainReservoirTableRowChangeEvent(CType(e.Row,tblMainReservoirTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblMainReservoirTableRow(ByVal row As tblMainReservoirTableRow)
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
            attribute2.FixedValue = "tblMainReservoirTableDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblPublicWaterSuppliersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPublicWaterSuppliersRow)
        
        Private columnPWS_ID As Global.System.Data.DataColumn
        
        Private columnPublicWaterSupplierID As Global.System.Data.DataColumn
        
        Private columnPublicWaterSupplierName As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnTown As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZipCode As Global.System.Data.DataColumn
        
        Private columnContactName1 As Global.System.Data.DataColumn
        
        Private columnPhone1 As Global.System.Data.DataColumn
        
        Private columnEmail1 As Global.System.Data.DataColumn
        
        Private columnContact_Name2 As Global.System.Data.DataColumn
        
        Private columnPhone2 As Global.System.Data.DataColumn
        
        Private columnEmail2 As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnHowSystemConnected As Global.System.Data.DataColumn
        
        Private columnFullPWS_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPublicWaterSuppliers"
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
        Public ReadOnly Property PWS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPWS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PublicWaterSupplierIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPublicWaterSupplierID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PublicWaterSupplierNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPublicWaterSupplierName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact_Name2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Name2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Phone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HowSystemConnectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHowSystemConnected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullPWS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullPWS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPublicWaterSuppliersRow
            Get
                Return CType(Me.Rows(index),tblPublicWaterSuppliersRow)
            End Get
        End Property
        
        Public Event tblPublicWaterSuppliersRowChanging As tblPublicWaterSuppliersRowChangeEventHandler
        
        Public Event tblPublicWaterSuppliersRowChanged As tblPublicWaterSuppliersRowChangeEventHandler
        
        Public Event tblPublicWaterSuppliersRowDeleting As tblPublicWaterSuppliersRowChangeEventHandler
        
        Public Event tblPublicWaterSuppliersRowDeleted As tblPublicWaterSuppliersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPublicWaterSuppliersRow(ByVal row As tblPublicWaterSuppliersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPublicWaterSuppliersRow(ByVal PublicWaterSupplierID As Integer, ByVal PublicWaterSupplierName As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Town As String, ByVal State As String, ByVal ZipCode As String, ByVal ContactName1 As String, ByVal Phone1 As String, ByVal Email1 As String, ByVal Contact_Name2 As String, ByVal Phone2 As String, ByVal Email2 As String, ByVal Comments As String, ByVal HowSystemConnected As String, ByVal FullPWS_ID As String) As tblPublicWaterSuppliersRow
            Dim rowtblPublicWaterSuppliersRow As tblPublicWaterSuppliersRow = CType(Me.NewRow,tblPublicWaterSuppliersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PublicWaterSupplierID, PublicWaterSupplierName, Address1, Address2, Town, State, ZipCode, ContactName1, Phone1, Email1, Contact_Name2, Phone2, Email2, Comments, HowSystemConnected, FullPWS_ID}
            rowtblPublicWaterSuppliersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPublicWaterSuppliersRow)
            Return rowtblPublicWaterSuppliersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPWS_ID(ByVal PWS_ID As Integer) As tblPublicWaterSuppliersRow
            Return CType(Me.Rows.Find(New Object() {PWS_ID}),tblPublicWaterSuppliersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPublicWaterSuppliersDataTable = CType(MyBase.Clone,tblPublicWaterSuppliersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPublicWaterSuppliersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPWS_ID = MyBase.Columns("PWS_ID")
            Me.columnPublicWaterSupplierID = MyBase.Columns("PublicWaterSupplierID")
            Me.columnPublicWaterSupplierName = MyBase.Columns("PublicWaterSupplierName")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnTown = MyBase.Columns("Town")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnContactName1 = MyBase.Columns("ContactName1")
            Me.columnPhone1 = MyBase.Columns("Phone1")
            Me.columnEmail1 = MyBase.Columns("Email1")
            Me.columnContact_Name2 = MyBase.Columns("Contact_Name2")
            Me.columnPhone2 = MyBase.Columns("Phone2")
            Me.columnEmail2 = MyBase.Columns("Email2")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnHowSystemConnected = MyBase.Columns("HowSystemConnected")
            Me.columnFullPWS_ID = MyBase.Columns("FullPWS_ID")
        End Sub
        
    End Class
    
End Class
