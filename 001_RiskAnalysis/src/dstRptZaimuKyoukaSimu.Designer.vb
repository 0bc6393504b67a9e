'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstRptZaimuKyoukaSimu"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dstRptZaimuKyoukaSimu
    Inherits Global.System.Data.DataSet
    
    Private tableTDZAIKYOUKACALCHED As TDZAIKYOUKACALCHEDDataTable
    
    Private tableTDZAIKYOUKACALCRIEKI As TDZAIKYOUKACALCRIEKIDataTable
    
    Private tableTDZAIKYOUKACALCHENREIRITU As TDZAIKYOUKACALCHENREIRITUDataTable
    
    Private tableTDZAIKYOUKACALCSIMU As TDZAIKYOUKACALCSIMUDataTable
    
    Private tableTDZAIKYOUKACALCHENREIGAKU As TDZAIKYOUKACALCHENREIGAKUDataTable
    
    Private tableTDZAIKYOUKACALCSAGAKU As TDZAIKYOUKACALCSAGAKUDataTable
    
    Private tableTDRENKEIHOUJIN As TDRENKEIHOUJINDataTable
    
    Private tableTDZAIKYOUKACALCKAIYAKU As TDZAIKYOUKACALCKAIYAKUDataTable
    
    Private tableTDZAIKYOUKACALCSAGAKUKAIYAKU As TDZAIKYOUKACALCSAGAKUKAIYAKUDataTable
    
    Private tableTDZAIKYOUKACALCSIMUKAIYAKU As TDZAIKYOUKACALCSIMUKAIYAKUDataTable
    
    Private tableTDZAIKYOUKACALCHEDKAI As TDZAIKYOUKACALCHEDKAIDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("TDZAIKYOUKACALCHED")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCHEDDataTable(ds.Tables("TDZAIKYOUKACALCHED")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCRIEKI")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCRIEKIDataTable(ds.Tables("TDZAIKYOUKACALCRIEKI")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCHENREIRITU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCHENREIRITUDataTable(ds.Tables("TDZAIKYOUKACALCHENREIRITU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCSIMU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCSIMUDataTable(ds.Tables("TDZAIKYOUKACALCSIMU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCHENREIGAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCHENREIGAKUDataTable(ds.Tables("TDZAIKYOUKACALCHENREIGAKU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCSAGAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCSAGAKUDataTable(ds.Tables("TDZAIKYOUKACALCSAGAKU")))
            End If
            If (Not (ds.Tables("TDRENKEIHOUJIN")) Is Nothing) Then
                MyBase.Tables.Add(New TDRENKEIHOUJINDataTable(ds.Tables("TDRENKEIHOUJIN")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCKAIYAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCKAIYAKUDataTable(ds.Tables("TDZAIKYOUKACALCKAIYAKU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCSAGAKUKAIYAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCSAGAKUKAIYAKUDataTable(ds.Tables("TDZAIKYOUKACALCSAGAKUKAIYAKU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCSIMUKAIYAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCSIMUKAIYAKUDataTable(ds.Tables("TDZAIKYOUKACALCSIMUKAIYAKU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCHEDKAI")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCHEDKAIDataTable(ds.Tables("TDZAIKYOUKACALCHEDKAI")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIKYOUKACALCHED() As TDZAIKYOUKACALCHEDDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCHED
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIKYOUKACALCRIEKI() As TDZAIKYOUKACALCRIEKIDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCRIEKI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIKYOUKACALCHENREIRITU() As TDZAIKYOUKACALCHENREIRITUDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCHENREIRITU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIKYOUKACALCSIMU() As TDZAIKYOUKACALCSIMUDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCSIMU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIKYOUKACALCHENREIGAKU() As TDZAIKYOUKACALCHENREIGAKUDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCHENREIGAKU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIKYOUKACALCSAGAKU() As TDZAIKYOUKACALCSAGAKUDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCSAGAKU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDRENKEIHOUJIN() As TDRENKEIHOUJINDataTable
        Get
            Return Me.tableTDRENKEIHOUJIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIKYOUKACALCKAIYAKU() As TDZAIKYOUKACALCKAIYAKUDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCKAIYAKU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIKYOUKACALCSAGAKUKAIYAKU() As TDZAIKYOUKACALCSAGAKUKAIYAKUDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIKYOUKACALCSIMUKAIYAKU() As TDZAIKYOUKACALCSIMUKAIYAKUDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCSIMUKAIYAKU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIKYOUKACALCHEDKAI() As TDZAIKYOUKACALCHEDKAIDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCHEDKAI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dstRptZaimuKyoukaSimu = CType(MyBase.Clone,dstRptZaimuKyoukaSimu)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TDZAIKYOUKACALCHED")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCHEDDataTable(ds.Tables("TDZAIKYOUKACALCHED")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCRIEKI")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCRIEKIDataTable(ds.Tables("TDZAIKYOUKACALCRIEKI")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCHENREIRITU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCHENREIRITUDataTable(ds.Tables("TDZAIKYOUKACALCHENREIRITU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCSIMU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCSIMUDataTable(ds.Tables("TDZAIKYOUKACALCSIMU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCHENREIGAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCHENREIGAKUDataTable(ds.Tables("TDZAIKYOUKACALCHENREIGAKU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCSAGAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCSAGAKUDataTable(ds.Tables("TDZAIKYOUKACALCSAGAKU")))
            End If
            If (Not (ds.Tables("TDRENKEIHOUJIN")) Is Nothing) Then
                MyBase.Tables.Add(New TDRENKEIHOUJINDataTable(ds.Tables("TDRENKEIHOUJIN")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCKAIYAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCKAIYAKUDataTable(ds.Tables("TDZAIKYOUKACALCKAIYAKU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCSAGAKUKAIYAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCSAGAKUKAIYAKUDataTable(ds.Tables("TDZAIKYOUKACALCSAGAKUKAIYAKU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCSIMUKAIYAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCSIMUKAIYAKUDataTable(ds.Tables("TDZAIKYOUKACALCSIMUKAIYAKU")))
            End If
            If (Not (ds.Tables("TDZAIKYOUKACALCHEDKAI")) Is Nothing) Then
                MyBase.Tables.Add(New TDZAIKYOUKACALCHEDKAIDataTable(ds.Tables("TDZAIKYOUKACALCHEDKAI")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTDZAIKYOUKACALCHED = CType(MyBase.Tables("TDZAIKYOUKACALCHED"),TDZAIKYOUKACALCHEDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDZAIKYOUKACALCHED) Is Nothing) Then
                Me.tableTDZAIKYOUKACALCHED.InitVars
            End If
        End If
        Me.tableTDZAIKYOUKACALCRIEKI = CType(MyBase.Tables("TDZAIKYOUKACALCRIEKI"),TDZAIKYOUKACALCRIEKIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDZAIKYOUKACALCRIEKI) Is Nothing) Then
                Me.tableTDZAIKYOUKACALCRIEKI.InitVars
            End If
        End If
        Me.tableTDZAIKYOUKACALCHENREIRITU = CType(MyBase.Tables("TDZAIKYOUKACALCHENREIRITU"),TDZAIKYOUKACALCHENREIRITUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDZAIKYOUKACALCHENREIRITU) Is Nothing) Then
                Me.tableTDZAIKYOUKACALCHENREIRITU.InitVars
            End If
        End If
        Me.tableTDZAIKYOUKACALCSIMU = CType(MyBase.Tables("TDZAIKYOUKACALCSIMU"),TDZAIKYOUKACALCSIMUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDZAIKYOUKACALCSIMU) Is Nothing) Then
                Me.tableTDZAIKYOUKACALCSIMU.InitVars
            End If
        End If
        Me.tableTDZAIKYOUKACALCHENREIGAKU = CType(MyBase.Tables("TDZAIKYOUKACALCHENREIGAKU"),TDZAIKYOUKACALCHENREIGAKUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDZAIKYOUKACALCHENREIGAKU) Is Nothing) Then
                Me.tableTDZAIKYOUKACALCHENREIGAKU.InitVars
            End If
        End If
        Me.tableTDZAIKYOUKACALCSAGAKU = CType(MyBase.Tables("TDZAIKYOUKACALCSAGAKU"),TDZAIKYOUKACALCSAGAKUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDZAIKYOUKACALCSAGAKU) Is Nothing) Then
                Me.tableTDZAIKYOUKACALCSAGAKU.InitVars
            End If
        End If
        Me.tableTDRENKEIHOUJIN = CType(MyBase.Tables("TDRENKEIHOUJIN"),TDRENKEIHOUJINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDRENKEIHOUJIN) Is Nothing) Then
                Me.tableTDRENKEIHOUJIN.InitVars
            End If
        End If
        Me.tableTDZAIKYOUKACALCKAIYAKU = CType(MyBase.Tables("TDZAIKYOUKACALCKAIYAKU"),TDZAIKYOUKACALCKAIYAKUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDZAIKYOUKACALCKAIYAKU) Is Nothing) Then
                Me.tableTDZAIKYOUKACALCKAIYAKU.InitVars
            End If
        End If
        Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU = CType(MyBase.Tables("TDZAIKYOUKACALCSAGAKUKAIYAKU"),TDZAIKYOUKACALCSAGAKUKAIYAKUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU) Is Nothing) Then
                Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.InitVars
            End If
        End If
        Me.tableTDZAIKYOUKACALCSIMUKAIYAKU = CType(MyBase.Tables("TDZAIKYOUKACALCSIMUKAIYAKU"),TDZAIKYOUKACALCSIMUKAIYAKUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDZAIKYOUKACALCSIMUKAIYAKU) Is Nothing) Then
                Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.InitVars
            End If
        End If
        Me.tableTDZAIKYOUKACALCHEDKAI = CType(MyBase.Tables("TDZAIKYOUKACALCHEDKAI"),TDZAIKYOUKACALCHEDKAIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDZAIKYOUKACALCHEDKAI) Is Nothing) Then
                Me.tableTDZAIKYOUKACALCHEDKAI.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstRptZaimuKyoukaSimu"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstRptZaimuKyoukaSimu.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTDZAIKYOUKACALCHED = New TDZAIKYOUKACALCHEDDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCHED)
        Me.tableTDZAIKYOUKACALCRIEKI = New TDZAIKYOUKACALCRIEKIDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCRIEKI)
        Me.tableTDZAIKYOUKACALCHENREIRITU = New TDZAIKYOUKACALCHENREIRITUDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCHENREIRITU)
        Me.tableTDZAIKYOUKACALCSIMU = New TDZAIKYOUKACALCSIMUDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCSIMU)
        Me.tableTDZAIKYOUKACALCHENREIGAKU = New TDZAIKYOUKACALCHENREIGAKUDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCHENREIGAKU)
        Me.tableTDZAIKYOUKACALCSAGAKU = New TDZAIKYOUKACALCSAGAKUDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCSAGAKU)
        Me.tableTDRENKEIHOUJIN = New TDRENKEIHOUJINDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIHOUJIN)
        Me.tableTDZAIKYOUKACALCKAIYAKU = New TDZAIKYOUKACALCKAIYAKUDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCKAIYAKU)
        Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU = New TDZAIKYOUKACALCSAGAKUKAIYAKUDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU)
        Me.tableTDZAIKYOUKACALCSIMUKAIYAKU = New TDZAIKYOUKACALCSIMUKAIYAKUDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU)
        Me.tableTDZAIKYOUKACALCHEDKAI = New TDZAIKYOUKACALCHEDKAIDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCHEDKAI)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTDZAIKYOUKACALCHED() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTDZAIKYOUKACALCRIEKI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTDZAIKYOUKACALCHENREIRITU() As Boolean
        Return false
    End Function
    
End Class
