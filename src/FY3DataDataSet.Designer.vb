'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FY3DataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class FY3DataDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblBathyHpsoInterp As tblBathyHpsoInterpDataTable
    
    Private tabletblDailyClimate As tblDailyClimateDataTable
    
    Private tabletblDailyStreamflow As tblDailyStreamflowDataTable
    
    Private tabletblMainReservoirTable As tblMainReservoirTableDataTable
    
    Private tabletblPublicWaterSuppliers As tblPublicWaterSuppliersDataTable
    
    Private tabletblWaterUse As tblWaterUseDataTable
    
    Private tabletblSYEBasinCharacteristics As tblSYEBasinCharacteristicsDataTable
    
    Private tabletblDillaStQ As tblDillaStQDataTable
    
    Private tabletblTempConfigurationTable As tblTempConfigurationTableDataTable
    
    Private tabletblTempWU As tblTempWUDataTable
    
    Private tabletblTempSimOptions As tblTempSimOptionsDataTable
    
    Private tabletblTempResInfo As tblTempResInfoDataTable
    
    Private relationtblMainReservoirTabletblBathyHpsoInterp As Global.System.Data.DataRelation
    
    Private relationtblMainReservoirTabletblDailyClimate As Global.System.Data.DataRelation
    
    Private relationtblMainReservoirTabletblDailyStreamflow As Global.System.Data.DataRelation
    
    Private relationtblPublicWaterSupplierstblMainReservoirTable As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblBathyHpsoInterp")) Is Nothing) Then
                MyBase.Tables.Add(New tblBathyHpsoInterpDataTable(ds.Tables("tblBathyHpsoInterp")))
            End If
            If (Not (ds.Tables("tblDailyClimate")) Is Nothing) Then
                MyBase.Tables.Add(New tblDailyClimateDataTable(ds.Tables("tblDailyClimate")))
            End If
            If (Not (ds.Tables("tblDailyStreamflow")) Is Nothing) Then
                MyBase.Tables.Add(New tblDailyStreamflowDataTable(ds.Tables("tblDailyStreamflow")))
            End If
            If (Not (ds.Tables("tblMainReservoirTable")) Is Nothing) Then
                MyBase.Tables.Add(New tblMainReservoirTableDataTable(ds.Tables("tblMainReservoirTable")))
            End If
            If (Not (ds.Tables("tblPublicWaterSuppliers")) Is Nothing) Then
                MyBase.Tables.Add(New tblPublicWaterSuppliersDataTable(ds.Tables("tblPublicWaterSuppliers")))
            End If
            If (Not (ds.Tables("tblWaterUse")) Is Nothing) Then
                MyBase.Tables.Add(New tblWaterUseDataTable(ds.Tables("tblWaterUse")))
            End If
            If (Not (ds.Tables("tblSYEBasinCharacteristics")) Is Nothing) Then
                MyBase.Tables.Add(New tblSYEBasinCharacteristicsDataTable(ds.Tables("tblSYEBasinCharacteristics")))
            End If
            If (Not (ds.Tables("tblDillaStQ")) Is Nothing) Then
                MyBase.Tables.Add(New tblDillaStQDataTable(ds.Tables("tblDillaStQ")))
            End If
            If (Not (ds.Tables("tblTempConfigurationTable")) Is Nothing) Then
                MyBase.Tables.Add(New tblTempConfigurationTableDataTable(ds.Tables("tblTempConfigurationTable")))
            End If
            If (Not (ds.Tables("tblTempWU")) Is Nothing) Then
                MyBase.Tables.Add(New tblTempWUDataTable(ds.Tables("tblTempWU")))
            End If
            If (Not (ds.Tables("tblTempSimOptions")) Is Nothing) Then
                MyBase.Tables.Add(New tblTempSimOptionsDataTable(ds.Tables("tblTempSimOptions")))
            End If
            If (Not (ds.Tables("tblTempResInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblTempResInfoDataTable(ds.Tables("tblTempResInfo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBathyHpsoInterp() As tblBathyHpsoInterpDataTable
        Get
            Return Me.tabletblBathyHpsoInterp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblDailyClimate() As tblDailyClimateDataTable
        Get
            Return Me.tabletblDailyClimate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblDailyStreamflow() As tblDailyStreamflowDataTable
        Get
            Return Me.tabletblDailyStreamflow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMainReservoirTable() As tblMainReservoirTableDataTable
        Get
            Return Me.tabletblMainReservoirTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPublicWaterSuppliers() As tblPublicWaterSuppliersDataTable
        Get
            Return Me.tabletblPublicWaterSuppliers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWaterUse() As tblWaterUseDataTable
        Get
            Return Me.tabletblWaterUse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSYEBasinCharacteristics() As tblSYEBasinCharacteristicsDataTable
        Get
            Return Me.tabletblSYEBasinCharacteristics
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblDillaStQ() As tblDillaStQDataTable
        Get
            Return Me.tabletblDillaStQ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTempConfigurationTable() As tblTempConfigurationTableDataTable
        Get
            Return Me.tabletblTempConfigurationTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTempWU() As tblTempWUDataTable
        Get
            Return Me.tabletblTempWU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTempSimOptions() As tblTempSimOptionsDataTable
        Get
            Return Me.tabletblTempSimOptions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTempResInfo() As tblTempResInfoDataTable
        Get
            Return Me.tabletblTempResInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As FY3DataDataSet = CType(MyBase.Clone,FY3DataDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblBathyHpsoInterp")) Is Nothing) Then
                MyBase.Tables.Add(New tblBathyHpsoInterpDataTable(ds.Tables("tblBathyHpsoInterp")))
            End If
            If (Not (ds.Tables("tblDailyClimate")) Is Nothing) Then
                MyBase.Tables.Add(New tblDailyClimateDataTable(ds.Tables("tblDailyClimate")))
            End If
            If (Not (ds.Tables("tblDailyStreamflow")) Is Nothing) Then
                MyBase.Tables.Add(New tblDailyStreamflowDataTable(ds.Tables("tblDailyStreamflow")))
            End If
            If (Not (ds.Tables("tblMainReservoirTable")) Is Nothing) Then
                MyBase.Tables.Add(New tblMainReservoirTableDataTable(ds.Tables("tblMainReservoirTable")))
            End If
            If (Not (ds.Tables("tblPublicWaterSuppliers")) Is Nothing) Then
                MyBase.Tables.Add(New tblPublicWaterSuppliersDataTable(ds.Tables("tblPublicWaterSuppliers")))
            End If
            If (Not (ds.Tables("tblWaterUse")) Is Nothing) Then
                MyBase.Tables.Add(New tblWaterUseDataTable(ds.Tables("tblWaterUse")))
            End If
            If (Not (ds.Tables("tblSYEBasinCharacteristics")) Is Nothing) Then
                MyBase.Tables.Add(New tblSYEBasinCharacteristicsDataTable(ds.Tables("tblSYEBasinCharacteristics")))
            End If
            If (Not (ds.Tables("tblDillaStQ")) Is Nothing) Then
                MyBase.Tables.Add(New tblDillaStQDataTable(ds.Tables("tblDillaStQ")))
            End If
            If (Not (ds.Tables("tblTempConfigurationTable")) Is Nothing) Then
                MyBase.Tables.Add(New tblTempConfigurationTableDataTable(ds.Tables("tblTempConfigurationTable")))
            End If
            If (Not (ds.Tables("tblTempWU")) Is Nothing) Then
                MyBase.Tables.Add(New tblTempWUDataTable(ds.Tables("tblTempWU")))
            End If
            If (Not (ds.Tables("tblTempSimOptions")) Is Nothing) Then
                MyBase.Tables.Add(New tblTempSimOptionsDataTable(ds.Tables("tblTempSimOptions")))
            End If
            If (Not (ds.Tables("tblTempResInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblTempResInfoDataTable(ds.Tables("tblTempResInfo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblBathyHpsoInterp = CType(MyBase.Tables("tblBathyHpsoInterp"),tblBathyHpsoInterpDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBathyHpsoInterp) Is Nothing) Then
                Me.tabletblBathyHpsoInterp.InitVars
            End If
        End If
        Me.tabletblDailyClimate = CType(MyBase.Tables("tblDailyClimate"),tblDailyClimateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDailyClimate) Is Nothing) Then
                Me.tabletblDailyClimate.InitVars
            End If
        End If
        Me.tabletblDailyStreamflow = CType(MyBase.Tables("tblDailyStreamflow"),tblDailyStreamflowDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDailyStreamflow) Is Nothing) Then
                Me.tabletblDailyStreamflow.InitVars
            End If
        End If
        Me.tabletblMainReservoirTable = CType(MyBase.Tables("tblMainReservoirTable"),tblMainReservoirTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMainReservoirTable) Is Nothing) Then
                Me.tabletblMainReservoirTable.InitVars
            End If
        End If
        Me.tabletblPublicWaterSuppliers = CType(MyBase.Tables("tblPublicWaterSuppliers"),tblPublicWaterSuppliersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPublicWaterSuppliers) Is Nothing) Then
                Me.tabletblPublicWaterSuppliers.InitVars
            End If
        End If
        Me.tabletblWaterUse = CType(MyBase.Tables("tblWaterUse"),tblWaterUseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWaterUse) Is Nothing) Then
                Me.tabletblWaterUse.InitVars
            End If
        End If
        Me.tabletblSYEBasinCharacteristics = CType(MyBase.Tables("tblSYEBasinCharacteristics"),tblSYEBasinCharacteristicsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSYEBasinCharacteristics) Is Nothing) Then
                Me.tabletblSYEBasinCharacteristics.InitVars
            End If
        End If
        Me.tabletblDillaStQ = CType(MyBase.Tables("tblDillaStQ"),tblDillaStQDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDillaStQ) Is Nothing) Then
                Me.tabletblDillaStQ.InitVars
            End If
        End If
        Me.tabletblTempConfigurationTable = CType(MyBase.Tables("tblTempConfigurationTable"),tblTempConfigurationTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTempConfigurationTable) Is Nothing) Then
                Me.tabletblTempConfigurationTable.InitVars
            End If
        End If
        Me.tabletblTempWU = CType(MyBase.Tables("tblTempWU"),tblTempWUDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTempWU) Is Nothing) Then
                Me.tabletblTempWU.InitVars
            End If
        End If
        Me.tabletblTempSimOptions = CType(MyBase.Tables("tblTempSimOptions"),tblTempSimOptionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTempSimOptions) Is Nothing) Then
                Me.tabletblTempSimOptions.InitVars
            End If
        End If
        Me.tabletblTempResInfo = CType(MyBase.Tables("tblTempResInfo"),tblTempResInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTempResInfo) Is Nothing) Then
                Me.tabletblTempResInfo.InitVars
            End If
        End If
        Me.relationtblMainReservoirTabletblBathyHpsoInterp = Me.Relations("tblMainReservoirTabletblBathyHpsoInterp")
        Me.relationtblMainReservoirTabletblDailyClimate = Me.Relations("tblMainReservoirTabletblDailyClimate")
        Me.relationtblMainReservoirTabletblDailyStreamflow = Me.Relations("tblMainReservoirTabletblDailyStreamflow")
        Me.relationtblPublicWaterSupplierstblMainReservoirTable = Me.Relations("tblPublicWaterSupplierstblMainReservoirTable")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "FY3DataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FY3DataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblBathyHpsoInterp = New tblBathyHpsoInterpDataTable()
        MyBase.Tables.Add(Me.tabletblBathyHpsoInterp)
        Me.tabletblDailyClimate = New tblDailyClimateDataTable()
        MyBase.Tables.Add(Me.tabletblDailyClimate)
        Me.tabletblDailyStreamflow = New tblDailyStreamflowDataTable()
        MyBase.Tables.Add(Me.tabletblDailyStreamflow)
        Me.tabletblMainReservoirTable = New tblMainReservoirTableDataTable()
        MyBase.Tables.Add(Me.tabletblMainReservoirTable)
        Me.tabletblPublicWaterSuppliers = New tblPublicWaterSuppliersDataTable()
        MyBase.Tables.Add(Me.tabletblPublicWaterSuppliers)
        Me.tabletblWaterUse = New tblWaterUseDataTable()
        MyBase.Tables.Add(Me.tabletblWaterUse)
        Me.tabletblSYEBasinCharacteristics = New tblSYEBasinCharacteristicsDataTable()
        MyBase.Tables.Add(Me.tabletblSYEBasinCharacteristics)
        Me.tabletblDillaStQ = New tblDillaStQDataTable()
        MyBase.Tables.Add(Me.tabletblDillaStQ)
        Me.tabletblTempConfigurationTable = New tblTempConfigurationTableDataTable()
        MyBase.Tables.Add(Me.tabletblTempConfigurationTable)
        Me.tabletblTempWU = New tblTempWUDataTable()
        MyBase.Tables.Add(Me.tabletblTempWU)
        Me.tabletblTempSimOptions = New tblTempSimOptionsDataTable()
        MyBase.Tables.Add(Me.tabletblTempSimOptions)
        Me.tabletblTempResInfo = New tblTempResInfoDataTable()
        MyBase.Tables.Add(Me.tabletblTempResInfo)
        Me.relationtblMainReservoirTabletblBathyHpsoInterp = New Global.System.Data.DataRelation("tblMainReservoirTabletblBathyHpsoInterp", New Global.System.Data.DataColumn() {Me.tabletblMainReservoirTable.Reservoir_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblBathyHpsoInterp.Reservoir_IDColumn}, false)
        Me.Relations.Add(Me.relationtblMainReservoirTabletblBathyHpsoInterp)
        Me.relationtblMainReservoirTabletblDailyClimate = New Global.System.Data.DataRelation("tblMainReservoirTabletblDailyClimate", New Global.System.Data.DataColumn() {Me.tabletblMainReservoirTable.Reservoir_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDailyClimate.ReservoirIDColumn}, false)
        Me.Relations.Add(Me.relationtblMainReservoirTabletblDailyClimate)
        Me.relationtblMainReservoirTabletblDailyStreamflow = New Global.System.Data.DataRelation("tblMainReservoirTabletblDailyStreamflow", New Global.System.Data.DataColumn() {Me.tabletblMainReservoirTable.Reservoir_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblDailyStreamflow.ResIDColumn}, false)
        Me.Relations.Add(Me.relationtblMainReservoirTabletblDailyStreamflow)
        Me.relationtblPublicWaterSupplierstblMainReservoirTable = New Global.System.Data.DataRelation("tblPublicWaterSupplierstblMainReservoirTable", New Global.System.Data.DataColumn() {Me.tabletblPublicWaterSuppliers.PWS_IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMainReservoirTable.SupplierIDColumn}, false)
        Me.Relations.Add(Me.relationtblPublicWaterSupplierstblMainReservoirTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblBathyHpsoInterp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblDailyClimate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblDailyStreamflow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMainReservoirTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPublicWaterSuppliers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblWaterUse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSYEBasinCharacteristics() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblDillaStQ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTempConfigurationTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTempWU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTempSimOptions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTempResInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As FY3DataDataSet = New FY3DataDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
