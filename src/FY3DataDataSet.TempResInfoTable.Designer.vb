Partial Public Class FY3DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTempSimOptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTempSimOptionsRow)
        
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
            attribute2.FixedValue = "tblTempSimOptionsDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblTempResInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTempResInfoRow)
        
        Private columnResID As Global.System.Data.DataColumn
        
        Private columnResName As Global.System.Data.DataColumn
        
        Private columnDrainageArea As Global.System.Data.DataColumn
        
        Private columnMaxCapacity As Global.System.Data.DataColumn
        
        Private columnSpillWayElev As Global.System.Data.DataColumn
        
        Private columnIntakeElev As Global.System.Data.DataColumn
        
        Private columnBottomElev As Global.System.Data.DataColumn
        
        Private columnTransmissivity As Global.System.Data.DataColumn
        
        Private columnStorageCoef As Global.System.Data.DataColumn
        
        Private columnAquWidth As Global.System.Data.DataColumn
        
        Private columnPALIS As Global.System.Data.DataColumn
        
        Private columnPWSID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTempResInfo"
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
        Public ReadOnly Property ResIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrainageAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrainageArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxCapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxCapacity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpillWayElevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpillWayElev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IntakeElevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntakeElev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BottomElevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBottomElev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransmissivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransmissivity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StorageCoefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorageCoef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AquWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAquWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PALISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPALIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PWSIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPWSID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTempResInfoRow
            Get
                Return CType(Me.Rows(index),tblTempResInfoRow)
            End Get
        End Property
        
        Public Event tblTempResInfoRowChanging As tblTempResInfoRowChangeEventHandler
        
        Public Event tblTempResInfoRowChanged As tblTempResInfoRowChangeEventHandler
        
        Public Event tblTempResInfoRowDeleting As tblTempResInfoRowChangeEventHandler
        
        Public Event tblTempResInfoRowDeleted As tblTempResInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTempResInfoRow(ByVal row As tblTempResInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTempResInfoRow(ByVal ResID As Integer, ByVal ResName As String, ByVal DrainageArea As Double, ByVal MaxCapacity As Double, ByVal SpillWayElev As Double, ByVal IntakeElev As Double, ByVal BottomElev As Double, ByVal Transmissivity As Double, ByVal StorageCoef As Double, ByVal AquWidth As Double, ByVal PALIS As Integer, ByVal PWSID As String) As tblTempResInfoRow
            Dim rowtblTempResInfoRow As tblTempResInfoRow = CType(Me.NewRow,tblTempResInfoRow)
            Dim columnValuesArray() As Object = New Object() {ResID, ResName, DrainageArea, MaxCapacity, SpillWayElev, IntakeElev, BottomElev, Transmissivity, StorageCoef, AquWidth, PALIS, PWSID}
            rowtblTempResInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTempResInfoRow)
            Return rowtblTempResInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTempResInfoDataTable = CType(MyBase.Clone,tblTempResInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTempResInfoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnResID = MyBase.Columns("ResID")
            Me.columnResName = MyBase.Columns("ResName")
            Me.columnDrainageArea = MyBase.Columns("DrainageArea")
            Me.columnMaxCapacity = MyBase.Columns("MaxCapacity")
            Me.columnSpillWayElev = MyBase.Columns("SpillWayElev")
            Me.columnIntakeElev = MyBase.Columns("IntakeElev")
            Me.columnBottomElev = MyBase.Columns("BottomElev")
            Me.columnTransmissivity = MyBase.Columns("Transmissivity")
            Me.columnStorageCoef = MyBase.Columns("StorageCoef")
            Me.columnAquWidth = MyBase.Columns("AquWidth")
            Me.columnPALIS = MyBase.Columns("PALIS")
            Me.columnPWSID = MyBase.Columns("PWSID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnResID = New Global.System.Data.DataColumn("ResID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResID)
            Me.columnResName = New Global.System.Data.DataColumn("ResName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResName)
            Me.columnDrainageArea = New Global.System.Data.DataColumn("DrainageArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrainageArea)
            Me.columnMaxCapacity = New Global.System.Data.DataColumn("MaxCapacity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxCapacity)
            Me.columnSpillWayElev = New Global.System.Data.DataColumn("SpillWayElev", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpillWayElev)
            Me.columnIntakeElev = New Global.System.Data.DataColumn("IntakeElev", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntakeElev)
            Me.columnBottomElev = New Global.System.Data.DataColumn("BottomElev", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottomElev)
            Me.columnTransmissivity = New Global.System.Data.DataColumn("Transmissivity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransmissivity)
            Me.columnStorageCoef = New Global.System.Data.DataColumn("StorageCoef", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorageCoef)
            Me.columnAquWidth = New Global.System.Data.DataColumn("AquWidth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAquWidth)
            Me.columnPALIS = New Global.System.Data.DataColumn("PALIS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPALIS)
            Me.columnPWSID = New Global.System.Data.DataColumn("PWSID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPWSID)
            Me.columnResName.MaxLength = 50
            Me.columnPWSID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTempResInfoRow() As tblTempResInfoRow
            Return CType(Me.NewRow,tblTempResInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTempResInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTempResInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblTempResInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent tblTempResInfoRowChanged(Me, New tblTempResInfoRowChangeEvent(CType(e.Row,tblTempResInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblTempResInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent tblTempResInfoRowChanging(Me, New tblTempResInfoRowChangeEvent(CType(e.Row,tblTempResInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblTempResInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblTempResInfoRowDeleted(Me, New tblTempResInfoRowChangeEvent(CType(e.Row,tblTempResInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblTempResInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblTempResInfoRowDeleting(Me, New tblTempResInfoRowChangeEvent(CType(e.Row,tblTempResInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTempResInfoRow(ByVal row As tblTempResInfoRow)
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
            attribute2.FixedValue = "tblTempResInfoDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblBathyHpsoInterpRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBathyHpsoInterp As tblBathyHpsoInterpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBathyHpsoInterp = CType(Me.Table,tblBathyHpsoInterpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reservoir_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBathyHpsoInterp.Reservoir_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reservoir_ID' in table 'tblBathyHpsoInterp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBathyHpsoInterp.Reservoir_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Elevation_ft() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblBathyHpsoInterp.Elevation_ftColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elevation_ft' in table 'tblBathyHpsoInterp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBathyHpsoInterp.Elevation_ftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Volume_Mgal() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblBathyHpsoInterp.Volume_MgalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Volume_Mgal' in table 'tblBathyHpsoInterp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBathyHpsoInterp.Volume_MgalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area_sqmi() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblBathyHpsoInterp.Area_sqmiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area_sqmi' in table 'tblBathyHpsoInterp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBathyHpsoInterp.Area_sqmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LInContact_ft() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblBathyHpsoInterp.LInContact_ftColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LInContact_ft' in table 'tblBathyHpsoInterp' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBathyHpsoInterp.LInContact_ftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMainReservoirTableRow() As tblMainReservoirTableRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMainReservoirTabletblBathyHpsoInterp")),tblMainReservoirTableRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMainReservoirTabletblBathyHpsoInterp"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReservoir_IDNull() As Boolean
            Return Me.IsNull(Me.tabletblBathyHpsoInterp.Reservoir_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReservoir_IDNull()
            Me(Me.tabletblBathyHpsoInterp.Reservoir_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsElevation_ftNull() As Boolean
            Return Me.IsNull(Me.tabletblBathyHpsoInterp.Elevation_ftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetElevation_ftNull()
            Me(Me.tabletblBathyHpsoInterp.Elevation_ftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVolume_MgalNull() As Boolean
            Return Me.IsNull(Me.tabletblBathyHpsoInterp.Volume_MgalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVolume_MgalNull()
            Me(Me.tabletblBathyHpsoInterp.Volume_MgalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArea_sqmiNull() As Boolean
            Return Me.IsNull(Me.tabletblBathyHpsoInterp.Area_sqmiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArea_sqmiNull()
            Me(Me.tabletblBathyHpsoInterp.Area_sqmiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLInContact_ftNull() As Boolean
            Return Me.IsNull(Me.tabletblBathyHpsoInterp.LInContact_ftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLInContact_ftNull()
            Me(Me.tabletblBathyHpsoInterp.LInContact_ftColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
