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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDZAIKYOUKACALCRIEKIRowChangeEventHandler(ByVal sender As Object, ByVal e As TDZAIKYOUKACALCRIEKIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDZAIKYOUKACALCHENREIRITURowChangeEventHandler(ByVal sender As Object, ByVal e As TDZAIKYOUKACALCHENREIRITURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDZAIKYOUKACALCSIMURowChangeEventHandler(ByVal sender As Object, ByVal e As TDZAIKYOUKACALCSIMURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDZAIKYOUKACALCHENREIGAKURowChangeEventHandler(ByVal sender As Object, ByVal e As TDZAIKYOUKACALCHENREIGAKURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDZAIKYOUKACALCSAGAKURowChangeEventHandler(ByVal sender As Object, ByVal e As TDZAIKYOUKACALCSAGAKURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDRENKEIHOUJINRowChangeEventHandler(ByVal sender As Object, ByVal e As TDRENKEIHOUJINRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDZAIKYOUKACALCKAIYAKURowChangeEventHandler(ByVal sender As Object, ByVal e As TDZAIKYOUKACALCKAIYAKURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDZAIKYOUKACALCSAGAKUKAIYAKURowChangeEventHandler(ByVal sender As Object, ByVal e As TDZAIKYOUKACALCSAGAKUKAIYAKURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDZAIKYOUKACALCSIMUKAIYAKURowChangeEventHandler(ByVal sender As Object, ByVal e As TDZAIKYOUKACALCSIMUKAIYAKURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDZAIKYOUKACALCHEDKAIRowChangeEventHandler(ByVal sender As Object, ByVal e As TDZAIKYOUKACALCHEDKAIRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDZAIKYOUKACALCHEDDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCHEDRow)
        
        Private columnShiyouNensuCd As Global.System.Data.DataColumn
        
        Private columnShiyouchiCd As Global.System.Data.DataColumn
        
        Private columnSonkinRitu As Global.System.Data.DataColumn
        
        Private columnNenHokenryou As Global.System.Data.DataColumn
        
        Private columnKaiyakuNen As Global.System.Data.DataColumn
        
        Private columnHenreiRituCd As Global.System.Data.DataColumn
        
        Private columnHokenRuikei As Global.System.Data.DataColumn
        
        Private columnHenreiGaku As Global.System.Data.DataColumn
        
        Private columnSetuzeiGaku As Global.System.Data.DataColumn
        
        Private columnFutanHokenGaku As Global.System.Data.DataColumn
        
        Private columnFutanHokenRitu As Global.System.Data.DataColumn
        
        Private columnSiyouNensu As Global.System.Data.DataColumn
        
        Private columnSiyouchi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIKYOUKACALCHED"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiyouNensuCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiyouNensuCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiyouchiCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiyouchiCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonkinRituColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinRitu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NenHokenryouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenHokenryou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaiyakuNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaiyakuNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HenreiRituCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenreiRituCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HokenRuikeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHokenRuikei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HenreiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenreiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SetuzeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetuzeiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FutanHokenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFutanHokenGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FutanHokenRituColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFutanHokenRitu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiyouNensuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiyouNensu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiyouchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiyouchi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIKYOUKACALCHEDRow
            Get
                Return CType(Me.Rows(index),TDZAIKYOUKACALCHEDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnShiyouNensuCd = MyBase.Columns("ShiyouNensuCd")
            Me.columnShiyouchiCd = MyBase.Columns("ShiyouchiCd")
            Me.columnSonkinRitu = MyBase.Columns("SonkinRitu")
            Me.columnNenHokenryou = MyBase.Columns("NenHokenryou")
            Me.columnKaiyakuNen = MyBase.Columns("KaiyakuNen")
            Me.columnHenreiRituCd = MyBase.Columns("HenreiRituCd")
            Me.columnHokenRuikei = MyBase.Columns("HokenRuikei")
            Me.columnHenreiGaku = MyBase.Columns("HenreiGaku")
            Me.columnSetuzeiGaku = MyBase.Columns("SetuzeiGaku")
            Me.columnFutanHokenGaku = MyBase.Columns("FutanHokenGaku")
            Me.columnFutanHokenRitu = MyBase.Columns("FutanHokenRitu")
            Me.columnSiyouNensu = MyBase.Columns("SiyouNensu")
            Me.columnSiyouchi = MyBase.Columns("Siyouchi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnShiyouNensuCd = New Global.System.Data.DataColumn("ShiyouNensuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiyouNensuCd)
            Me.columnShiyouchiCd = New Global.System.Data.DataColumn("ShiyouchiCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiyouchiCd)
            Me.columnSonkinRitu = New Global.System.Data.DataColumn("SonkinRitu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinRitu)
            Me.columnNenHokenryou = New Global.System.Data.DataColumn("NenHokenryou", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenHokenryou)
            Me.columnKaiyakuNen = New Global.System.Data.DataColumn("KaiyakuNen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaiyakuNen)
            Me.columnHenreiRituCd = New Global.System.Data.DataColumn("HenreiRituCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenreiRituCd)
            Me.columnHokenRuikei = New Global.System.Data.DataColumn("HokenRuikei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHokenRuikei)
            Me.columnHenreiGaku = New Global.System.Data.DataColumn("HenreiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenreiGaku)
            Me.columnSetuzeiGaku = New Global.System.Data.DataColumn("SetuzeiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetuzeiGaku)
            Me.columnFutanHokenGaku = New Global.System.Data.DataColumn("FutanHokenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFutanHokenGaku)
            Me.columnFutanHokenRitu = New Global.System.Data.DataColumn("FutanHokenRitu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFutanHokenRitu)
            Me.columnSiyouNensu = New Global.System.Data.DataColumn("SiyouNensu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiyouNensu)
            Me.columnSiyouchi = New Global.System.Data.DataColumn("Siyouchi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiyouchi)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIKYOUKACALCHEDRow() As TDZAIKYOUKACALCHEDRow
            Return CType(Me.NewRow,TDZAIKYOUKACALCHEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIKYOUKACALCHEDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIKYOUKACALCHEDRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDZAIKYOUKACALCSIMURow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCSIMU As TDZAIKYOUKACALCSIMUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCSIMU = CType(Me.Table,TDZAIKYOUKACALCSIMUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.RowNoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkRefKbnCd() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KmkRefKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMU' にある列 'KmkRefKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KmkRefKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.YouyakuKmkCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMU' にある列 'YouyakuKmkCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaiUniqueKmkCd() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.ZaiUniqueKmkCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMU' にある列 'ZaiUniqueKmkCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.ZaiUniqueKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku1() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku6Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku7Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku8Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku9Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku10Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KinGaku10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkNm() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMU.KmkNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMU' にある列 'KmkNm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMU.KmkNmColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDZAIKYOUKACALCHENREIGAKURow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCHENREIGAKU As TDZAIKYOUKACALCHENREIGAKUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCHENREIGAKU = CType(Me.Table,TDZAIKYOUKACALCHENREIGAKUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.RowNoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaiUniqueKmkCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.ZaiUniqueKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.ZaiUniqueKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku1() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku6Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku7Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku8Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku9Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku10Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkNm() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KmkNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'KmkNm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KmkNmColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDZAIKYOUKACALCSAGAKURow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCSAGAKU As TDZAIKYOUKACALCSAGAKUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCSAGAKU = CType(Me.Table,TDZAIKYOUKACALCSAGAKUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.RowNoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaiUniqueKmkCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.ZaiUniqueKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.ZaiUniqueKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku1() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku6Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku7Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku8Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku9Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku10Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkNm() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KmkNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'KmkNm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KmkNmColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDRENKEIHOUJINRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDRENKEIHOUJIN As TDRENKEIHOUJINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDRENKEIHOUJIN = CType(Me.Table,TDRENKEIHOUJINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDRENKEIHOUJIN.KiSuuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIHOUJIN' にある列 'KiSuu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIHOUJIN.KiSuuColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDZAIKYOUKACALCKAIYAKURow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCKAIYAKU As TDZAIKYOUKACALCKAIYAKUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCKAIYAKU = CType(Me.Table,TDZAIKYOUKACALCKAIYAKUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.RowNoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkRefKbnCd() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KmkRefKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KmkRefKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KmkRefKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.YouyakuKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaiUniqueKmkCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.ZaiUniqueKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.ZaiUniqueKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku1() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku6Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku7Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku8Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku9Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku10Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkNm() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KmkNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KmkNm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KmkNmColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDZAIKYOUKACALCSAGAKUKAIYAKURow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCSAGAKUKAIYAKU As TDZAIKYOUKACALCSAGAKUKAIYAKUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU = CType(Me.Table,TDZAIKYOUKACALCSAGAKUKAIYAKUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.RowNoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaiUniqueKmkCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.ZaiUniqueKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.ZaiUniqueKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku1() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku6Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku7Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku8Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku9Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku10Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KinGaku10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkNm() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KmkNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKUKAIYAKU' にある列 'KmkNm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKUKAIYAKU.KmkNmColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDZAIKYOUKACALCSIMUKAIYAKURow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCSIMUKAIYAKU As TDZAIKYOUKACALCSIMUKAIYAKUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCSIMUKAIYAKU = CType(Me.Table,TDZAIKYOUKACALCSIMUKAIYAKUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.RowNoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkRefKbnCd() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KmkRefKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMUKAIYAKU' にある列 'KmkRefKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KmkRefKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.YouyakuKmkCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMUKAIYAKU' にある列 'YouyakuKmkCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaiUniqueKmkCd() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.ZaiUniqueKmkCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMUKAIYAKU' にある列 'ZaiUniqueKmkCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.ZaiUniqueKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku1() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku6Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku7Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku8Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku9Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku10Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KinGaku10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkNm() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KmkNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMUKAIYAKU' にある列 'KmkNm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMUKAIYAKU.KmkNmColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDZAIKYOUKACALCHEDKAIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCHEDKAI As TDZAIKYOUKACALCHEDKAIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCHEDKAI = CType(Me.Table,TDZAIKYOUKACALCHEDKAIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouNensuCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.ShiyouNensuCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.ShiyouNensuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouchiCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.ShiyouchiCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.ShiyouchiCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonkinRitu() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.SonkinRituColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.SonkinRituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NenHokenryou() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.NenHokenryouColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.NenHokenryouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaiyakuNen() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.KaiyakuNenColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.KaiyakuNenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HenreiRituCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.HenreiRituCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.HenreiRituCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HokenRuikeiKai() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.HokenRuikeiKaiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.HokenRuikeiKaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HenreiGakuKai() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.HenreiGakuKaiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.HenreiGakuKaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SetuzeiGakuKai() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.SetuzeiGakuKaiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.SetuzeiGakuKaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FutanHokenGakuKai() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.FutanHokenGakuKaiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.FutanHokenGakuKaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FutanHokenRituKai() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.FutanHokenRituKaiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.FutanHokenRituKaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiyouNensu() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.SiyouNensuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHEDKAI' にある列 'SiyouNensu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.SiyouNensuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Siyouchi() As String
            Get
                Try
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHEDKAI.SiyouchiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHEDKAI' にある列 'Siyouchi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHEDKAI.SiyouchiColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIKYOUKACALCHENREIRITURow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu10() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu10Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu10Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDZAIKYOUKACALCRIEKIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDZAIKYOUKACALCRIEKIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDZAIKYOUKACALCRIEKIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDZAIKYOUKACALCRIEKIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDZAIKYOUKACALCHENREIRITURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDZAIKYOUKACALCHENREIRITURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDZAIKYOUKACALCHENREIRITURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDZAIKYOUKACALCHENREIRITURow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDZAIKYOUKACALCSIMURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDZAIKYOUKACALCSIMURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDZAIKYOUKACALCSIMURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDZAIKYOUKACALCSIMURow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDZAIKYOUKACALCHENREIGAKURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDZAIKYOUKACALCHENREIGAKURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDZAIKYOUKACALCHENREIGAKURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDZAIKYOUKACALCHENREIGAKURow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDZAIKYOUKACALCSAGAKURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDZAIKYOUKACALCSAGAKURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDZAIKYOUKACALCSAGAKURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDZAIKYOUKACALCSAGAKURow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDRENKEIHOUJINRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDRENKEIHOUJINRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDRENKEIHOUJINRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDRENKEIHOUJINRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDZAIKYOUKACALCKAIYAKURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDZAIKYOUKACALCKAIYAKURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDZAIKYOUKACALCKAIYAKURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDZAIKYOUKACALCKAIYAKURow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDZAIKYOUKACALCSAGAKUKAIYAKURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDZAIKYOUKACALCSAGAKUKAIYAKURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDZAIKYOUKACALCSAGAKUKAIYAKURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDZAIKYOUKACALCSAGAKUKAIYAKURow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDZAIKYOUKACALCSIMUKAIYAKURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDZAIKYOUKACALCSIMUKAIYAKURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDZAIKYOUKACALCSIMUKAIYAKURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDZAIKYOUKACALCSIMUKAIYAKURow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDZAIKYOUKACALCHEDKAIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDZAIKYOUKACALCHEDKAIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDZAIKYOUKACALCHEDKAIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDZAIKYOUKACALCHEDKAIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
End Class
