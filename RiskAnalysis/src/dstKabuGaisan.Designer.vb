'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstKabuGaisan"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dstKabuGaisan
    Inherits Global.System.Data.DataSet
    
    Private tableJISYAKABUGAISANHYOUKA As JISYAKABUGAISANHYOUKADataTable
    
    Private tableTDRENKEIKINGAKU As TDRENKEIKINGAKUDataTable
    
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
            If (Not (ds.Tables("JISYAKABUGAISANHYOUKA")) Is Nothing) Then
                MyBase.Tables.Add(New JISYAKABUGAISANHYOUKADataTable(ds.Tables("JISYAKABUGAISANHYOUKA")))
            End If
            If (Not (ds.Tables("TDRENKEIKINGAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDRENKEIKINGAKUDataTable(ds.Tables("TDRENKEIKINGAKU")))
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
    Public ReadOnly Property JISYAKABUGAISANHYOUKA() As JISYAKABUGAISANHYOUKADataTable
        Get
            Return Me.tableJISYAKABUGAISANHYOUKA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDRENKEIKINGAKU() As TDRENKEIKINGAKUDataTable
        Get
            Return Me.tableTDRENKEIKINGAKU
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
        Dim cln As dstKabuGaisan = CType(MyBase.Clone,dstKabuGaisan)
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
            If (Not (ds.Tables("JISYAKABUGAISANHYOUKA")) Is Nothing) Then
                MyBase.Tables.Add(New JISYAKABUGAISANHYOUKADataTable(ds.Tables("JISYAKABUGAISANHYOUKA")))
            End If
            If (Not (ds.Tables("TDRENKEIKINGAKU")) Is Nothing) Then
                MyBase.Tables.Add(New TDRENKEIKINGAKUDataTable(ds.Tables("TDRENKEIKINGAKU")))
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
        Me.tableJISYAKABUGAISANHYOUKA = CType(MyBase.Tables("JISYAKABUGAISANHYOUKA"),JISYAKABUGAISANHYOUKADataTable)
        If (initTable = true) Then
            If (Not (Me.tableJISYAKABUGAISANHYOUKA) Is Nothing) Then
                Me.tableJISYAKABUGAISANHYOUKA.InitVars
            End If
        End If
        Me.tableTDRENKEIKINGAKU = CType(MyBase.Tables("TDRENKEIKINGAKU"),TDRENKEIKINGAKUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDRENKEIKINGAKU) Is Nothing) Then
                Me.tableTDRENKEIKINGAKU.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstKabuGaisan"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableJISYAKABUGAISANHYOUKA = New JISYAKABUGAISANHYOUKADataTable()
        MyBase.Tables.Add(Me.tableJISYAKABUGAISANHYOUKA)
        Me.tableTDRENKEIKINGAKU = New TDRENKEIKINGAKUDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIKINGAKU)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeJISYAKABUGAISANHYOUKA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTDRENKEIKINGAKU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dstKabuGaisan = New dstKabuGaisan()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JISYAKABUGAISANHYOUKARowChangeEventHandler(ByVal sender As Object, ByVal e As JISYAKABUGAISANHYOUKARowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDRENKEIKINGAKURowChangeEventHandler(ByVal sender As Object, ByVal e As TDRENKEIKINGAKURowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class JISYAKABUGAISANHYOUKADataTable
        Inherits Global.System.Data.TypedTableBase(Of JISYAKABUGAISANHYOUKARow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnSisan As Global.System.Data.DataColumn
        
        Private columnHusai As Global.System.Data.DataColumn
        
        Private columnSihon As Global.System.Data.DataColumn
        
        Private columnHakkouKabusiki As Global.System.Data.DataColumn
        
        Private columnHoyuKabusiki As Global.System.Data.DataColumn
        
        Private columnHoyuKabusikiWariai1 As Global.System.Data.DataColumn
        
        Private columnHoyuKabusikiWariai2 As Global.System.Data.DataColumn
        
        Private columnTotiBoka As Global.System.Data.DataColumn
        
        Private columnTotiJika As Global.System.Data.DataColumn
        
        Private columnEtcBoka As Global.System.Data.DataColumn
        
        Private columnEtcJika As Global.System.Data.DataColumn
        
        Private columnHukumieki1 As Global.System.Data.DataColumn
        
        Private columnHukumieki2 As Global.System.Data.DataColumn
        
        Private columnHoujinzei1 As Global.System.Data.DataColumn
        
        Private columnHoujinzei2 As Global.System.Data.DataColumn
        
        Private columnResultHoyuKabusikiWariai As Global.System.Data.DataColumn
        
        Private columnResultHukumieki As Global.System.Data.DataColumn
        
        Private columnResultHoujinzeiHukumieki As Global.System.Data.DataColumn
        
        Private columnResultJikaGaisan1 As Global.System.Data.DataColumn
        
        Private columnResultJikaGaisan2 As Global.System.Data.DataColumn
        
        Private columnResultJika1 As Global.System.Data.DataColumn
        
        Private columnResultJika2 As Global.System.Data.DataColumn
        
        Private columnResultKabu1 As Global.System.Data.DataColumn
        
        Private columnResultKabu2 As Global.System.Data.DataColumn
        
        Private columnResultKabuHyouka1 As Global.System.Data.DataColumn
        
        Private columnResultKabuHyouka2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JISYAKABUGAISANHYOUKA"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicenseNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenseNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunsekiRenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunsekiRenban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenkeiEditKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenkeiEditKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HusaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHusai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SihonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSihon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HakkouKabusikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHakkouKabusiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoyuKabusikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoyuKabusiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoyuKabusikiWariai1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoyuKabusikiWariai1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoyuKabusikiWariai2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoyuKabusikiWariai2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotiBokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotiBoka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotiJikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotiJika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtcBokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtcBoka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtcJikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtcJika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Hukumieki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHukumieki1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Hukumieki2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHukumieki2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Houjinzei1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoujinzei1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Houjinzei2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoujinzei2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultHoyuKabusikiWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultHoyuKabusikiWariai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultHukumiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultHukumieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultHoujinzeiHukumiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultHoujinzeiHukumieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultJikaGaisan1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultJikaGaisan1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultJikaGaisan2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultJikaGaisan2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultJika1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultJika1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultJika2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultJika2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultKabu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultKabu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultKabu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultKabu2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultKabuHyouka1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultKabuHyouka1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultKabuHyouka2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultKabuHyouka2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JISYAKABUGAISANHYOUKARow
            Get
                Return CType(Me.Rows(index),JISYAKABUGAISANHYOUKARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JISYAKABUGAISANHYOUKARowChanging As JISYAKABUGAISANHYOUKARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JISYAKABUGAISANHYOUKARowChanged As JISYAKABUGAISANHYOUKARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JISYAKABUGAISANHYOUKARowDeleting As JISYAKABUGAISANHYOUKARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JISYAKABUGAISANHYOUKARowDeleted As JISYAKABUGAISANHYOUKARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJISYAKABUGAISANHYOUKARow(ByVal row As JISYAKABUGAISANHYOUKARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJISYAKABUGAISANHYOUKARow(ByVal LicenseNo As String, ByVal BunsekiRenban As String, ByVal RenkeiEditKbnCd As String, ByVal Sisan As Decimal, ByVal Husai As Decimal, ByVal Sihon As Decimal, ByVal HakkouKabusiki As Decimal, ByVal HoyuKabusiki As Decimal, ByVal HoyuKabusikiWariai1 As Decimal, ByVal HoyuKabusikiWariai2 As Decimal, ByVal TotiBoka As Decimal, ByVal TotiJika As Decimal, ByVal EtcBoka As Decimal, ByVal EtcJika As Decimal, ByVal Hukumieki1 As Decimal, ByVal Hukumieki2 As Decimal, ByVal Houjinzei1 As Decimal, ByVal Houjinzei2 As Decimal, ByVal ResultHoyuKabusikiWariai As Decimal, ByVal ResultHukumieki As Decimal, ByVal ResultHoujinzeiHukumieki As Decimal, ByVal ResultJikaGaisan1 As Decimal, ByVal ResultJikaGaisan2 As Decimal, ByVal ResultJika1 As Decimal, ByVal ResultJika2 As Decimal, ByVal ResultKabu1 As Decimal, ByVal ResultKabu2 As Decimal, ByVal ResultKabuHyouka1 As Decimal, ByVal ResultKabuHyouka2 As Decimal) As JISYAKABUGAISANHYOUKARow
            Dim rowJISYAKABUGAISANHYOUKARow As JISYAKABUGAISANHYOUKARow = CType(Me.NewRow,JISYAKABUGAISANHYOUKARow)
            Dim columnValuesArray() As Object = New Object() {LicenseNo, BunsekiRenban, RenkeiEditKbnCd, Sisan, Husai, Sihon, HakkouKabusiki, HoyuKabusiki, HoyuKabusikiWariai1, HoyuKabusikiWariai2, TotiBoka, TotiJika, EtcBoka, EtcJika, Hukumieki1, Hukumieki2, Houjinzei1, Houjinzei2, ResultHoyuKabusikiWariai, ResultHukumieki, ResultHoujinzeiHukumieki, ResultJikaGaisan1, ResultJikaGaisan2, ResultJika1, ResultJika2, ResultKabu1, ResultKabu2, ResultKabuHyouka1, ResultKabuHyouka2}
            rowJISYAKABUGAISANHYOUKARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJISYAKABUGAISANHYOUKARow)
            Return rowJISYAKABUGAISANHYOUKARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLicenseNoRenkeiEditKbnCdBunsekiRenban(ByVal LicenseNo As String, ByVal RenkeiEditKbnCd As String, ByVal BunsekiRenban As String) As JISYAKABUGAISANHYOUKARow
            Return CType(Me.Rows.Find(New Object() {LicenseNo, RenkeiEditKbnCd, BunsekiRenban}),JISYAKABUGAISANHYOUKARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JISYAKABUGAISANHYOUKADataTable = CType(MyBase.Clone,JISYAKABUGAISANHYOUKADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JISYAKABUGAISANHYOUKADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnSisan = MyBase.Columns("Sisan")
            Me.columnHusai = MyBase.Columns("Husai")
            Me.columnSihon = MyBase.Columns("Sihon")
            Me.columnHakkouKabusiki = MyBase.Columns("HakkouKabusiki")
            Me.columnHoyuKabusiki = MyBase.Columns("HoyuKabusiki")
            Me.columnHoyuKabusikiWariai1 = MyBase.Columns("HoyuKabusikiWariai1")
            Me.columnHoyuKabusikiWariai2 = MyBase.Columns("HoyuKabusikiWariai2")
            Me.columnTotiBoka = MyBase.Columns("TotiBoka")
            Me.columnTotiJika = MyBase.Columns("TotiJika")
            Me.columnEtcBoka = MyBase.Columns("EtcBoka")
            Me.columnEtcJika = MyBase.Columns("EtcJika")
            Me.columnHukumieki1 = MyBase.Columns("Hukumieki1")
            Me.columnHukumieki2 = MyBase.Columns("Hukumieki2")
            Me.columnHoujinzei1 = MyBase.Columns("Houjinzei1")
            Me.columnHoujinzei2 = MyBase.Columns("Houjinzei2")
            Me.columnResultHoyuKabusikiWariai = MyBase.Columns("ResultHoyuKabusikiWariai")
            Me.columnResultHukumieki = MyBase.Columns("ResultHukumieki")
            Me.columnResultHoujinzeiHukumieki = MyBase.Columns("ResultHoujinzeiHukumieki")
            Me.columnResultJikaGaisan1 = MyBase.Columns("ResultJikaGaisan1")
            Me.columnResultJikaGaisan2 = MyBase.Columns("ResultJikaGaisan2")
            Me.columnResultJika1 = MyBase.Columns("ResultJika1")
            Me.columnResultJika2 = MyBase.Columns("ResultJika2")
            Me.columnResultKabu1 = MyBase.Columns("ResultKabu1")
            Me.columnResultKabu2 = MyBase.Columns("ResultKabu2")
            Me.columnResultKabuHyouka1 = MyBase.Columns("ResultKabuHyouka1")
            Me.columnResultKabuHyouka2 = MyBase.Columns("ResultKabuHyouka2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLicenseNo = New Global.System.Data.DataColumn("LicenseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNo)
            Me.columnBunsekiRenban = New Global.System.Data.DataColumn("BunsekiRenban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunsekiRenban)
            Me.columnRenkeiEditKbnCd = New Global.System.Data.DataColumn("RenkeiEditKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenkeiEditKbnCd)
            Me.columnSisan = New Global.System.Data.DataColumn("Sisan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSisan)
            Me.columnHusai = New Global.System.Data.DataColumn("Husai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHusai)
            Me.columnSihon = New Global.System.Data.DataColumn("Sihon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSihon)
            Me.columnHakkouKabusiki = New Global.System.Data.DataColumn("HakkouKabusiki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHakkouKabusiki)
            Me.columnHoyuKabusiki = New Global.System.Data.DataColumn("HoyuKabusiki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoyuKabusiki)
            Me.columnHoyuKabusikiWariai1 = New Global.System.Data.DataColumn("HoyuKabusikiWariai1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoyuKabusikiWariai1)
            Me.columnHoyuKabusikiWariai2 = New Global.System.Data.DataColumn("HoyuKabusikiWariai2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoyuKabusikiWariai2)
            Me.columnTotiBoka = New Global.System.Data.DataColumn("TotiBoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotiBoka)
            Me.columnTotiJika = New Global.System.Data.DataColumn("TotiJika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotiJika)
            Me.columnEtcBoka = New Global.System.Data.DataColumn("EtcBoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtcBoka)
            Me.columnEtcJika = New Global.System.Data.DataColumn("EtcJika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtcJika)
            Me.columnHukumieki1 = New Global.System.Data.DataColumn("Hukumieki1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHukumieki1)
            Me.columnHukumieki2 = New Global.System.Data.DataColumn("Hukumieki2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHukumieki2)
            Me.columnHoujinzei1 = New Global.System.Data.DataColumn("Houjinzei1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinzei1)
            Me.columnHoujinzei2 = New Global.System.Data.DataColumn("Houjinzei2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinzei2)
            Me.columnResultHoyuKabusikiWariai = New Global.System.Data.DataColumn("ResultHoyuKabusikiWariai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultHoyuKabusikiWariai)
            Me.columnResultHukumieki = New Global.System.Data.DataColumn("ResultHukumieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultHukumieki)
            Me.columnResultHoujinzeiHukumieki = New Global.System.Data.DataColumn("ResultHoujinzeiHukumieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultHoujinzeiHukumieki)
            Me.columnResultJikaGaisan1 = New Global.System.Data.DataColumn("ResultJikaGaisan1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultJikaGaisan1)
            Me.columnResultJikaGaisan2 = New Global.System.Data.DataColumn("ResultJikaGaisan2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultJikaGaisan2)
            Me.columnResultJika1 = New Global.System.Data.DataColumn("ResultJika1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultJika1)
            Me.columnResultJika2 = New Global.System.Data.DataColumn("ResultJika2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultJika2)
            Me.columnResultKabu1 = New Global.System.Data.DataColumn("ResultKabu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultKabu1)
            Me.columnResultKabu2 = New Global.System.Data.DataColumn("ResultKabu2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultKabu2)
            Me.columnResultKabuHyouka1 = New Global.System.Data.DataColumn("ResultKabuHyouka1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultKabuHyouka1)
            Me.columnResultKabuHyouka2 = New Global.System.Data.DataColumn("ResultKabuHyouka2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultKabuHyouka2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLicenseNo, Me.columnRenkeiEditKbnCd, Me.columnBunsekiRenban}, true))
            Me.columnLicenseNo.AllowDBNull = false
            Me.columnBunsekiRenban.AllowDBNull = false
            Me.columnRenkeiEditKbnCd.AllowDBNull = false
            Me.columnSisan.AllowDBNull = false
            Me.columnHusai.AllowDBNull = false
            Me.columnSihon.AllowDBNull = false
            Me.columnHakkouKabusiki.AllowDBNull = false
            Me.columnHoyuKabusiki.AllowDBNull = false
            Me.columnHoyuKabusikiWariai1.AllowDBNull = false
            Me.columnHoyuKabusikiWariai2.AllowDBNull = false
            Me.columnTotiBoka.AllowDBNull = false
            Me.columnTotiJika.AllowDBNull = false
            Me.columnEtcBoka.AllowDBNull = false
            Me.columnEtcJika.AllowDBNull = false
            Me.columnHukumieki1.AllowDBNull = false
            Me.columnHukumieki2.AllowDBNull = false
            Me.columnHoujinzei1.AllowDBNull = false
            Me.columnHoujinzei2.AllowDBNull = false
            Me.columnResultHoyuKabusikiWariai.AllowDBNull = false
            Me.columnResultHukumieki.AllowDBNull = false
            Me.columnResultHoujinzeiHukumieki.AllowDBNull = false
            Me.columnResultJikaGaisan1.AllowDBNull = false
            Me.columnResultJikaGaisan2.AllowDBNull = false
            Me.columnResultJika1.AllowDBNull = false
            Me.columnResultJika2.AllowDBNull = false
            Me.columnResultKabu1.AllowDBNull = false
            Me.columnResultKabu2.AllowDBNull = false
            Me.columnResultKabuHyouka1.AllowDBNull = false
            Me.columnResultKabuHyouka2.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJISYAKABUGAISANHYOUKARow() As JISYAKABUGAISANHYOUKARow
            Return CType(Me.NewRow,JISYAKABUGAISANHYOUKARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JISYAKABUGAISANHYOUKARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JISYAKABUGAISANHYOUKARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JISYAKABUGAISANHYOUKARowChanged(Me, New JISYAKABUGAISANHYOUKARowChangeEvent(CType(e.Row,JISYAKABUGAISANHYOUKARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JISYAKABUGAISANHYOUKARowChanging(Me, New JISYAKABUGAISANHYOUKARowChangeEvent(CType(e.Row,JISYAKABUGAISANHYOUKARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JISYAKABUGAISANHYOUKARowDeleted(Me, New JISYAKABUGAISANHYOUKARowChangeEvent(CType(e.Row,JISYAKABUGAISANHYOUKARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JISYAKABUGAISANHYOUKARowDeleting(Me, New JISYAKABUGAISANHYOUKARowChangeEvent(CType(e.Row,JISYAKABUGAISANHYOUKARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJISYAKABUGAISANHYOUKARow(ByVal row As JISYAKABUGAISANHYOUKARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstKabuGaisan = New dstKabuGaisan()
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
            attribute2.FixedValue = "JISYAKABUGAISANHYOUKADataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TDRENKEIKINGAKUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIKINGAKURow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnBsPlKbnCd As Global.System.Data.DataColumn
        
        Private columnRenKeiKinBf5 As Global.System.Data.DataColumn
        
        Private columnRenKeiKinBf4 As Global.System.Data.DataColumn
        
        Private columnRenKeiKinBf3 As Global.System.Data.DataColumn
        
        Private columnRenKeiKinBf2 As Global.System.Data.DataColumn
        
        Private columnRenKeiKinBf1 As Global.System.Data.DataColumn
        
        Private columnRenKeiKinKityu As Global.System.Data.DataColumn
        
        Private columnRenKeiKinYosan As Global.System.Data.DataColumn
        
        Private columnKmkNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDRENKEIKINGAKU"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicenseNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenseNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunsekiRenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunsekiRenban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YouyakuKmkCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYouyakuKmkCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenkeiEditKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenkeiEditKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BsPlKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBsPlKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKinBf5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKinBf5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKinBf4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKinBf4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKinBf3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKinBf3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKinBf2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKinBf2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKinBf1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKinBf1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKinKityuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKinKityu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKinYosanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKinYosan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KmkNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmkNml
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDRENKEIKINGAKURow
            Get
                Return CType(Me.Rows(index),TDRENKEIKINGAKURow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDRENKEIKINGAKURowChanging As TDRENKEIKINGAKURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDRENKEIKINGAKURowChanged As TDRENKEIKINGAKURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDRENKEIKINGAKURowDeleting As TDRENKEIKINGAKURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDRENKEIKINGAKURowDeleted As TDRENKEIKINGAKURowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTDRENKEIKINGAKURow(ByVal row As TDRENKEIKINGAKURow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTDRENKEIKINGAKURow(ByVal LicenseNo As String, ByVal BunsekiRenban As Decimal, ByVal YouyakuKmkCd As String, ByVal RenkeiEditKbnCd As String, ByVal BsPlKbnCd As String, ByVal RenKeiKinBf5 As Decimal, ByVal RenKeiKinBf4 As Decimal, ByVal RenKeiKinBf3 As Decimal, ByVal RenKeiKinBf2 As Decimal, ByVal RenKeiKinBf1 As Decimal, ByVal RenKeiKinKityu As Decimal, ByVal RenKeiKinYosan As Decimal, ByVal KmkNml As String) As TDRENKEIKINGAKURow
            Dim rowTDRENKEIKINGAKURow As TDRENKEIKINGAKURow = CType(Me.NewRow,TDRENKEIKINGAKURow)
            Dim columnValuesArray() As Object = New Object() {LicenseNo, BunsekiRenban, YouyakuKmkCd, RenkeiEditKbnCd, BsPlKbnCd, RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, KmkNml}
            rowTDRENKEIKINGAKURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTDRENKEIKINGAKURow)
            Return rowTDRENKEIKINGAKURow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLicenseNoBsPlKbnCdRenkeiEditKbnCdYouyakuKmkCdBunsekiRenban(ByVal LicenseNo As String, ByVal BsPlKbnCd As String, ByVal RenkeiEditKbnCd As String, ByVal YouyakuKmkCd As String, ByVal BunsekiRenban As Decimal) As TDRENKEIKINGAKURow
            Return CType(Me.Rows.Find(New Object() {LicenseNo, BsPlKbnCd, RenkeiEditKbnCd, YouyakuKmkCd, BunsekiRenban}),TDRENKEIKINGAKURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDRENKEIKINGAKUDataTable = CType(MyBase.Clone,TDRENKEIKINGAKUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDRENKEIKINGAKUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnYouyakuKmkCd = MyBase.Columns("YouyakuKmkCd")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnBsPlKbnCd = MyBase.Columns("BsPlKbnCd")
            Me.columnRenKeiKinBf5 = MyBase.Columns("RenKeiKinBf5")
            Me.columnRenKeiKinBf4 = MyBase.Columns("RenKeiKinBf4")
            Me.columnRenKeiKinBf3 = MyBase.Columns("RenKeiKinBf3")
            Me.columnRenKeiKinBf2 = MyBase.Columns("RenKeiKinBf2")
            Me.columnRenKeiKinBf1 = MyBase.Columns("RenKeiKinBf1")
            Me.columnRenKeiKinKityu = MyBase.Columns("RenKeiKinKityu")
            Me.columnRenKeiKinYosan = MyBase.Columns("RenKeiKinYosan")
            Me.columnKmkNml = MyBase.Columns("KmkNml")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLicenseNo = New Global.System.Data.DataColumn("LicenseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNo)
            Me.columnBunsekiRenban = New Global.System.Data.DataColumn("BunsekiRenban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunsekiRenban)
            Me.columnYouyakuKmkCd = New Global.System.Data.DataColumn("YouyakuKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKmkCd)
            Me.columnRenkeiEditKbnCd = New Global.System.Data.DataColumn("RenkeiEditKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenkeiEditKbnCd)
            Me.columnBsPlKbnCd = New Global.System.Data.DataColumn("BsPlKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsPlKbnCd)
            Me.columnRenKeiKinBf5 = New Global.System.Data.DataColumn("RenKeiKinBf5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKinBf5)
            Me.columnRenKeiKinBf4 = New Global.System.Data.DataColumn("RenKeiKinBf4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKinBf4)
            Me.columnRenKeiKinBf3 = New Global.System.Data.DataColumn("RenKeiKinBf3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKinBf3)
            Me.columnRenKeiKinBf2 = New Global.System.Data.DataColumn("RenKeiKinBf2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKinBf2)
            Me.columnRenKeiKinBf1 = New Global.System.Data.DataColumn("RenKeiKinBf1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKinBf1)
            Me.columnRenKeiKinKityu = New Global.System.Data.DataColumn("RenKeiKinKityu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKinKityu)
            Me.columnRenKeiKinYosan = New Global.System.Data.DataColumn("RenKeiKinYosan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKinYosan)
            Me.columnKmkNml = New Global.System.Data.DataColumn("KmkNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmkNml)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLicenseNo, Me.columnBsPlKbnCd, Me.columnRenkeiEditKbnCd, Me.columnYouyakuKmkCd, Me.columnBunsekiRenban}, true))
            Me.columnLicenseNo.AllowDBNull = false
            Me.columnLicenseNo.MaxLength = 15
            Me.columnBunsekiRenban.AllowDBNull = false
            Me.columnYouyakuKmkCd.AllowDBNull = false
            Me.columnYouyakuKmkCd.MaxLength = 15
            Me.columnRenkeiEditKbnCd.AllowDBNull = false
            Me.columnRenkeiEditKbnCd.MaxLength = 15
            Me.columnBsPlKbnCd.AllowDBNull = false
            Me.columnBsPlKbnCd.MaxLength = 15
            Me.columnKmkNml.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDRENKEIKINGAKURow() As TDRENKEIKINGAKURow
            Return CType(Me.NewRow,TDRENKEIKINGAKURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDRENKEIKINGAKURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDRENKEIKINGAKURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TDRENKEIKINGAKURowChanged(Me, New TDRENKEIKINGAKURowChangeEvent(CType(e.Row,TDRENKEIKINGAKURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TDRENKEIKINGAKURowChanging(Me, New TDRENKEIKINGAKURowChangeEvent(CType(e.Row,TDRENKEIKINGAKURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TDRENKEIKINGAKURowDeleted(Me, New TDRENKEIKINGAKURowChangeEvent(CType(e.Row,TDRENKEIKINGAKURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TDRENKEIKINGAKURowDeleting(Me, New TDRENKEIKINGAKURowChangeEvent(CType(e.Row,TDRENKEIKINGAKURow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTDRENKEIKINGAKURow(ByVal row As TDRENKEIKINGAKURow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstKabuGaisan = New dstKabuGaisan()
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
            attribute2.FixedValue = "TDRENKEIKINGAKUDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JISYAKABUGAISANHYOUKARow
        Inherits Global.System.Data.DataRow
        
        Private tableJISYAKABUGAISANHYOUKA As JISYAKABUGAISANHYOUKADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJISYAKABUGAISANHYOUKA = CType(Me.Table,JISYAKABUGAISANHYOUKADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.LicenseNoColumn),String)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As String
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.BunsekiRenbanColumn),String)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.RenkeiEditKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sisan() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.SisanColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.SisanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Husai() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.HusaiColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.HusaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sihon() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.SihonColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.SihonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HakkouKabusiki() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.HakkouKabusikiColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.HakkouKabusikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoyuKabusiki() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.HoyuKabusikiColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.HoyuKabusikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoyuKabusikiWariai1() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.HoyuKabusikiWariai1Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.HoyuKabusikiWariai1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoyuKabusikiWariai2() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.HoyuKabusikiWariai2Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.HoyuKabusikiWariai2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotiBoka() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.TotiBokaColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.TotiBokaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotiJika() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.TotiJikaColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.TotiJikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtcBoka() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.EtcBokaColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.EtcBokaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EtcJika() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.EtcJikaColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.EtcJikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hukumieki1() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.Hukumieki1Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.Hukumieki1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hukumieki2() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.Hukumieki2Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.Hukumieki2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Houjinzei1() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.Houjinzei1Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.Houjinzei1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Houjinzei2() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.Houjinzei2Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.Houjinzei2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultHoyuKabusikiWariai() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.ResultHoyuKabusikiWariaiColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.ResultHoyuKabusikiWariaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultHukumieki() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.ResultHukumiekiColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.ResultHukumiekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultHoujinzeiHukumieki() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.ResultHoujinzeiHukumiekiColumn),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.ResultHoujinzeiHukumiekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultJikaGaisan1() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.ResultJikaGaisan1Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.ResultJikaGaisan1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultJikaGaisan2() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.ResultJikaGaisan2Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.ResultJikaGaisan2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultJika1() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.ResultJika1Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.ResultJika1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultJika2() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.ResultJika2Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.ResultJika2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultKabu1() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.ResultKabu1Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.ResultKabu1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultKabu2() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.ResultKabu2Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.ResultKabu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultKabuHyouka1() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.ResultKabuHyouka1Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.ResultKabuHyouka1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResultKabuHyouka2() As Decimal
            Get
                Return CType(Me(Me.tableJISYAKABUGAISANHYOUKA.ResultKabuHyouka2Column),Decimal)
            End Get
            Set
                Me(Me.tableJISYAKABUGAISANHYOUKA.ResultKabuHyouka2Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDRENKEIKINGAKURow
        Inherits Global.System.Data.DataRow
        
        Private tableTDRENKEIKINGAKU As TDRENKEIKINGAKUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDRENKEIKINGAKU = CType(Me.Table,TDRENKEIKINGAKUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.LicenseNoColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.BunsekiRenbanColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.YouyakuKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.RenkeiEditKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BsPlKbnCd() As String
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.BsPlKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.BsPlKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKinBf5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'RenKeiKinBf5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKinBf4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'RenKeiKinBf4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKinBf3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'RenKeiKinBf3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKinBf2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'RenKeiKinBf2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKinBf1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'RenKeiKinBf1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKinKityu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinKityuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'RenKeiKinKityu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinKityuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKinYosan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinYosanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'RenKeiKinYosan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinYosanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.KmkNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'KmkNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.KmkNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenKeiKinBf5Null() As Boolean
            Return Me.IsNull(Me.tableTDRENKEIKINGAKU.RenKeiKinBf5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenKeiKinBf5Null()
            Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenKeiKinBf4Null() As Boolean
            Return Me.IsNull(Me.tableTDRENKEIKINGAKU.RenKeiKinBf4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenKeiKinBf4Null()
            Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenKeiKinBf3Null() As Boolean
            Return Me.IsNull(Me.tableTDRENKEIKINGAKU.RenKeiKinBf3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenKeiKinBf3Null()
            Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenKeiKinBf2Null() As Boolean
            Return Me.IsNull(Me.tableTDRENKEIKINGAKU.RenKeiKinBf2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenKeiKinBf2Null()
            Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenKeiKinBf1Null() As Boolean
            Return Me.IsNull(Me.tableTDRENKEIKINGAKU.RenKeiKinBf1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenKeiKinBf1Null()
            Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenKeiKinKityuNull() As Boolean
            Return Me.IsNull(Me.tableTDRENKEIKINGAKU.RenKeiKinKityuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenKeiKinKityuNull()
            Me(Me.tableTDRENKEIKINGAKU.RenKeiKinKityuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenKeiKinYosanNull() As Boolean
            Return Me.IsNull(Me.tableTDRENKEIKINGAKU.RenKeiKinYosanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenKeiKinYosanNull()
            Me(Me.tableTDRENKEIKINGAKU.RenKeiKinYosanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKmkNmlNull() As Boolean
            Return Me.IsNull(Me.tableTDRENKEIKINGAKU.KmkNmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKmkNmlNull()
            Me(Me.tableTDRENKEIKINGAKU.KmkNmlColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JISYAKABUGAISANHYOUKARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As JISYAKABUGAISANHYOUKARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JISYAKABUGAISANHYOUKARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JISYAKABUGAISANHYOUKARow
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
    Public Class TDRENKEIKINGAKURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDRENKEIKINGAKURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDRENKEIKINGAKURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDRENKEIKINGAKURow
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
