Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.SqlClient
Partial Public Class FY3DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDillaStQDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDillaStQRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the column layout into a new instance from CreateInstance but
            ' leaves the typed column fields empty. InitVars rebinds them; without it every column
            ' property on the copy returns Nothing.
            Dim cln As tblDillaStQDataTable = CType(MyBase.Clone,tblDillaStQDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblDillaStQDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so a table whose schema lacks one of these names
            ' leaves that field Nothing rather than failing here.
            Me.columnID = MyBase.Columns("ID")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnQmgd = MyBase.Columns("Qmgd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Element mapping writes each value as a child element in XML output.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties travel with the column in the schema and do not affect
            ' stored values.
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnQmgd = New Global.System.Data.DataColumn("Qmgd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQmgd)
            ' The true flag makes ID the primary key, so adding a row or editing one to repeat an
            ' existing ID throws a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            ' New rows take IDs -1, -2, -3 and so on, counting down from the seed. Keys created
            ' here therefore stay negative and separate from any zero or positive IDs loaded into
            ' the column.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID may never be null, so a row whose ID is cleared cannot be added or committed.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblDillaStQRow() As tblDillaStQRow
            ' The row returned is detached and is not part of the table until it is passed to
            ' Rows.Add.
            Return CType(Me.NewRow,tblDillaStQRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow builds its rows through this override. The casts in Item and in the NewRow
            ' wrappers rely on it returning the typed row class.
            Return New tblDillaStQRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDillaStQRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Base handlers run first, and then the typed event passes the same row cast to its
            ' typed class.
            RaiseEvent tblDillaStQRowChanged(Me, New tblDillaStQRowChangeEvent(CType(e.Row,tblDillaStQRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' A handler that throws here aborts the pending change before it is applied.
            RaiseEvent tblDillaStQRowChanging(Me, New tblDillaStQRowChangeEvent(CType(e.Row,tblDillaStQRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblDillaStQRowDeleted(Me, New tblDillaStQRowChangeEvent(CType(e.Row,tblDillaStQRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblDillaStQRowDeleting(Me, New tblDillaStQRowChangeEvent(CType(e.Row,tblDillaStQRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblDillaStQRow(ByVal row As tblDillaStQRow)
            ' Remove takes the row out at once. Unlike Delete, it leaves no deleted-state row
            ' behind to report as a change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is built on every call only to read its namespace and schema; no
            ' rows from it are used.
            Dim ds As FY3DataDataSet = New FY3DataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Inline schema elements are optional and may repeat without limit; Decimal.MaxValue
            ' is how XmlSchemaAny expresses an unbounded maximum.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' One diffgram element is required, and it carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute values tie this XML type to the dataset's namespace and to this
            ' table's class name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblDillaStQDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas already in the set under this target namespace are compared with the dataset
            ' schema as written bytes. An identical copy means the type is returned without adding
            ' the schema a second time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The second stream is reused for each candidate, so it is emptied first.
                        ' Otherwise bytes from the previous schema would remain and the lengths
                        ' could not match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot hold the same schema text, so only
                        ' equal-length candidates are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both streams at their end, so reading has to restart
                            ' from the first byte.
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
                    ' This also runs on the early Return, so both streams are closed whichever
                    ' path leaves the method.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the set has no schema for the namespace or none of them
            ' matched. The whole dataset schema is added, not just this table.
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
    Public Class tblTempConfigurationTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTempConfigurationTableRow)
        
        Private columnResName As Global.System.Data.DataColumn
        
        Private columnTransferMEthod As Global.System.Data.DataColumn
        
        Private columnPumpCap As Global.System.Data.DataColumn
        
        Private columnFeedsInto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTempConfigurationTable"
            ' Column setup runs between BeginInit and EndInit, so the table finishes initializing
            ' only after all columns exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' This constructor creates no columns and does not call InitVars, so the column
            ' properties return Nothing until InitVars runs.
            Me.TableName = table.TableName
            ' Only settings that differ from the owning dataset are copied, so the new table
            ' inherits the rest. The source table must belong to a DataSet, or reading
            ' table.DataSet here throws.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than as objects.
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
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the typed fields to them.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransferMEthodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferMEthod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PumpCapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPumpCap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FeedsIntoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeedsInto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked deleted but not yet removed.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTempConfigurationTableRow
            Get
                ' An index outside 0 to Count - 1 throws. The cast holds because every row comes
                ' from NewRowFromBuilder.
                Return CType(Me.Rows(index),tblTempConfigurationTableRow)
            End Get
        End Property
        
        Public Event tblTempConfigurationTableRowChanging As tblTempConfigurationTableRowChangeEventHandler
        
        Public Event tblTempConfigurationTableRowChanged As tblTempConfigurationTableRowChangeEventHandler
        
        Public Event tblTempConfigurationTableRowDeleting As tblTempConfigurationTableRowChangeEventHandler
        
        Public Event tblTempConfigurationTableRowDeleted As tblTempConfigurationTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTempConfigurationTableRow(ByVal row As tblTempConfigurationTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTempConfigurationTableRow(ByVal ResName As String, ByVal TransferMEthod As String, ByVal PumpCap As Double, ByVal FeedsInto As String) As tblTempConfigurationTableRow
            Dim rowtblTempConfigurationTableRow As tblTempConfigurationTableRow = CType(Me.NewRow,tblTempConfigurationTableRow)
            ' ItemArray assigns by position, so this order must match the column order built in
            ' InitClass: ResName, TransferMEthod, PumpCap, FeedsInto.
            Dim columnValuesArray() As Object = New Object() {ResName, TransferMEthod, PumpCap, FeedsInto}
            rowtblTempConfigurationTableRow.ItemArray = columnValuesArray
            ' The row joins the table only at this point. A string longer than 50 characters is
            ' already rejected when the item array is assigned above.
            Me.Rows.Add(rowtblTempConfigurationTableRow)
            Return rowtblTempConfigurationTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTempConfigurationTableDataTable = CType(MyBase.Clone,tblTempConfigurationTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTempConfigurationTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' These names must match the column names created in InitClass exactly as spelled
            ' there, including TransferMEthod.
            Me.columnResName = MyBase.Columns("ResName")
            Me.columnTransferMEthod = MyBase.Columns("TransferMEthod")
            Me.columnPumpCap = MyBase.Columns("PumpCap")
            Me.columnFeedsInto = MyBase.Columns("FeedsInto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' This table has no key or unique constraint, so repeated ResName values are accepted.
            Me.columnResName = New Global.System.Data.DataColumn("ResName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResName)
            Me.columnTransferMEthod = New Global.System.Data.DataColumn("TransferMEthod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferMEthod)
            Me.columnPumpCap = New Global.System.Data.DataColumn("PumpCap", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpCap)
            Me.columnFeedsInto = New Global.System.Data.DataColumn("FeedsInto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeedsInto)
            ' Reservoir names, transfer methods and FeedsInto values are capped at 50 characters;
            ' PumpCap is numeric and has no length cap.
            Me.columnResName.MaxLength = 50
            Me.columnTransferMEthod.MaxLength = 50
            Me.columnFeedsInto.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTempConfigurationTableRow() As tblTempConfigurationTableRow
            Return CType(Me.NewRow,tblTempConfigurationTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTempConfigurationTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTempConfigurationTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTempConfigurationTableRowChanged(Me, New tblTempConfigurationTableRowChangeEvent(CType(e.Row,tblTempConfigurationTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTempConfigurationTableRowChanging(Me, New tblTempConfigurationTableRowChangeEvent(CType(e.Row,tblTempConfigurationTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTempConfigurationTableRowDeleted(Me, New tblTempConfigurationTableRowChangeEvent(CType(e.Row,tblTempConfigurationTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTempConfigurationTableRowDeleting(Me, New tblTempConfigurationTableRowChangeEvent(CType(e.Row,tblTempConfigurationTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTempConfigurationTableRow(ByVal row As tblTempConfigurationTableRow)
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
            attribute2.FixedValue = "tblTempConfigurationTableDataTable"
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
    Partial Public Class tblTempWUDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTempWURow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTempWU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The same inheritance rule applies as for the configuration table: only settings that
            ' differ from the owning dataset are copied, and the source table must belong to a
            ' DataSet.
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
            ' The serialized data supplies the columns here, since InitClass is not called on this
            ' path.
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
        Public ReadOnly Property MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherUsersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherUsers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReleasesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleases
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTempWURow
            Get
                Return CType(Me.Rows(index),tblTempWURow)
            End Get
        End Property
        
        Public Event tblTempWURowChanging As tblTempWURowChangeEventHandler
        
    End Class
    
End Class
