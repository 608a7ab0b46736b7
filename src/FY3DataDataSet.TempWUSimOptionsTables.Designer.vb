Option Strict Off
Option Explicit On

Partial Public Class FY3DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTempWUDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTempWURow)
        
        Private columnResID As Global.System.Data.DataColumn
        
        Private columnMonth As Global.System.Data.DataColumn
        
        Private columnPUF As Global.System.Data.DataColumn
        
        Private columnOtherUsers As Global.System.Data.DataColumn
        
        Private columnReleases As Global.System.Data.DataColumn
        
        Private columnResName As Global.System.Data.DataColumn
        
        Public Event tblTempWURowChanged As tblTempWURowChangeEventHandler
        
        Public Event tblTempWURowDeleting As tblTempWURowChangeEventHandler
        
        Public Event tblTempWURowDeleted As tblTempWURowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTempWURow(ByVal row As tblTempWURow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTempWURow(ByVal ResID As Integer, ByVal Month As Integer, ByVal PUF As Double, ByVal OtherUsers As Double, ByVal Releases As Double, ByVal ResName As String) As tblTempWURow
            Dim rowtblTempWURow As tblTempWURow = CType(Me.NewRow,tblTempWURow)
            Dim columnValuesArray() As Object = New Object() {ResID, Month, PUF, OtherUsers, Releases, ResName}
            rowtblTempWURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTempWURow)
            Return rowtblTempWURow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTempWUDataTable = CType(MyBase.Clone,tblTempWUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTempWUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnResID = MyBase.Columns("ResID")
            Me.columnMonth = MyBase.Columns("Month")
            Me.columnPUF = MyBase.Columns("PUF")
            Me.columnOtherUsers = MyBase.Columns("OtherUsers")
            Me.columnReleases = MyBase.Columns("Releases")
            Me.columnResName = MyBase.Columns("ResName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnResID = New Global.System.Data.DataColumn("ResID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResID)
            Me.columnMonth = New Global.System.Data.DataColumn("Month", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonth)
            Me.columnPUF = New Global.System.Data.DataColumn("PUF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUF)
            Me.columnOtherUsers = New Global.System.Data.DataColumn("OtherUsers", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherUsers)
            Me.columnReleases = New Global.System.Data.DataColumn("Releases", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleases)
            Me.columnResName = New Global.System.Data.DataColumn("ResName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResName)
            Me.columnResName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTempWURow() As tblTempWURow
            Return CType(Me.NewRow,tblTempWURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTempWURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTempWURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTempWURowChanged(Me, New tblTempWURowChangeEvent(CType(e.Row,tblTempWURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTempWURowChanging(Me, New tblTempWURowChangeEvent(CType(e.Row,tblTempWURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTempWURowDeleted(Me, New tblTempWURowChangeEvent(CType(e.Row,tblTempWURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTempWURowDeleting(Me, New tblTempWURowChangeEvent(CType(e.Row,tblTempWURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTempWURow(ByVal row As tblTempWURow)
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
            attribute2.FixedValue = "tblTempWUDataTable"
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
    Partial Public Class tblTempSimOptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTempSimOptionsRow)
        
        Private columnResName As Global.System.Data.DataColumn
        
        Private columnFailNum As Global.System.Data.DataColumn
        
        Private columnFailPer As Global.System.Data.DataColumn
        
        Private columnFailDur As Global.System.Data.DataColumn
        
        Private columnFailMag As Global.System.Data.DataColumn
        
        Private columnpctRed1 As Global.System.Data.DataColumn
        
        Private columnpctRed2 As Global.System.Data.DataColumn
        
        Private columnpctRed3 As Global.System.Data.DataColumn
        
        Private columnpctStor1 As Global.System.Data.DataColumn
        
        Private columnpctStor2 As Global.System.Data.DataColumn
        
        Private columnpctStor3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTempSimOptions"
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
        Public ReadOnly Property ResNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FailNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFailNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FailPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFailPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FailDurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFailDur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FailMagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFailMag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pctRed1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpctRed1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pctRed2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpctRed2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pctRed3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpctRed3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pctStor1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpctStor1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pctStor2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpctStor2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pctStor3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpctStor3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTempSimOptionsRow
            Get
                Return CType(Me.Rows(index),tblTempSimOptionsRow)
            End Get
        End Property
        
        Public Event tblTempSimOptionsRowChanging As tblTempSimOptionsRowChangeEventHandler
        
        Public Event tblTempSimOptionsRowChanged As tblTempSimOptionsRowChangeEventHandler
        
        Public Event tblTempSimOptionsRowDeleting As tblTempSimOptionsRowChangeEventHandler
        
        Public Event tblTempSimOptionsRowDeleted As tblTempSimOptionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTempSimOptionsRow(ByVal row As tblTempSimOptionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTempSimOptionsRow(ByVal ResName As String, ByVal FailNum As Integer, ByVal FailPer As Integer, ByVal FailDur As Double, ByVal FailMag As Double, ByVal pctRed1 As Double, ByVal pctRed2 As Double, ByVal pctRed3 As Double, ByVal pctStor1 As Double, ByVal pctStor2 As Double, ByVal pctStor3 As Double) As tblTempSimOptionsRow
            Dim rowtblTempSimOptionsRow As tblTempSimOptionsRow = CType(Me.NewRow,tblTempSimOptionsRow)
            Dim columnValuesArray() As Object = New Object() {ResName, FailNum, FailPer, FailDur, FailMag, pctRed1, pctRed2, pctRed3, pctStor1, pctStor2, pctStor3}
            rowtblTempSimOptionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTempSimOptionsRow)
            Return rowtblTempSimOptionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTempSimOptionsDataTable = CType(MyBase.Clone,tblTempSimOptionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTempSimOptionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnResName = MyBase.Columns("ResName")
            Me.columnFailNum = MyBase.Columns("FailNum")
            Me.columnFailPer = MyBase.Columns("FailPer")
            Me.columnFailDur = MyBase.Columns("FailDur")
            Me.columnFailMag = MyBase.Columns("FailMag")
            Me.columnpctRed1 = MyBase.Columns("pctRed1")
            Me.columnpctRed2 = MyBase.Columns("pctRed2")
            Me.columnpctRed3 = MyBase.Columns("pctRed3")
            Me.columnpctStor1 = MyBase.Columns("pctStor1")
            Me.columnpctStor2 = MyBase.Columns("pctStor2")
            Me.columnpctStor3 = MyBase.Columns("pctStor3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnResName = New Global.System.Data.DataColumn("ResName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResName)
            Me.columnFailNum = New Global.System.Data.DataColumn("FailNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFailNum)
            Me.columnFailPer = New Global.System.Data.DataColumn("FailPer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFailPer)
            Me.columnFailDur = New Global.System.Data.DataColumn("FailDur", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFailDur)
            Me.columnFailMag = New Global.System.Data.DataColumn("FailMag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFailMag)
            Me.columnpctRed1 = New Global.System.Data.DataColumn("pctRed1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpctRed1)
            Me.columnpctRed2 = New Global.System.Data.DataColumn("pctRed2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpctRed2)
            Me.columnpctRed3 = New Global.System.Data.DataColumn("pctRed3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpctRed3)
            Me.columnpctStor1 = New Global.System.Data.DataColumn("pctStor1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpctStor1)
            Me.columnpctStor2 = New Global.System.Data.DataColumn("pctStor2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpctStor2)
            Me.columnpctStor3 = New Global.System.Data.DataColumn("pctStor3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpctStor3)
            Me.columnResName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTempSimOptionsRow() As tblTempSimOptionsRow
            Return CType(Me.NewRow,tblTempSimOptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTempSimOptionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTempSimOptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTempSimOptionsRowChanged(Me, New tblTempSimOptionsRowChangeEvent(CType(e.Row,tblTempSimOptionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTempSimOptionsRowChanging(Me, New tblTempSimOptionsRowChangeEvent(CType(e.Row,tblTempSimOptionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTempSimOptionsRowDeleted(Me, New tblTempSimOptionsRowChangeEvent(CType(e.Row,tblTempSimOptionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTempSimOptionsRowDeleting(Me, New tblTempSimOptionsRowChangeEvent(CType(e.Row,tblTempSimOptionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTempSimOptionsRow(ByVal row As tblTempSimOptionsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
