Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstRptJigKani"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dstRptJigKani
    Inherits Global.System.Data.DataSet
    
    Private tableTDJIGYOHOSHOKANI As TDJIGYOHOSHOKANIDataTable
    
    Private tableTDYAKUINHOSHOMEIBKJK As TDYAKUINHOSHOMEIBKJKDataTable
    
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
            If (Not (ds.Tables("TDJIGYOHOSHOKANI")) Is Nothing) Then
                MyBase.Tables.Add(New TDJIGYOHOSHOKANIDataTable(ds.Tables("TDJIGYOHOSHOKANI")))
            End If
            If (Not (ds.Tables("TDYAKUINHOSHOMEIBKJK")) Is Nothing) Then
                MyBase.Tables.Add(New TDYAKUINHOSHOMEIBKJKDataTable(ds.Tables("TDYAKUINHOSHOMEIBKJK")))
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
    Public ReadOnly Property TDJIGYOHOSHOKANI() As TDJIGYOHOSHOKANIDataTable
        Get
            Return Me.tableTDJIGYOHOSHOKANI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDYAKUINHOSHOMEIBKJK() As TDYAKUINHOSHOMEIBKJKDataTable
        Get
            Return Me.tableTDYAKUINHOSHOMEIBKJK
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
        Dim cln As dstRptJigKani = CType(MyBase.Clone,dstRptJigKani)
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
            If (Not (ds.Tables("TDJIGYOHOSHOKANI")) Is Nothing) Then
                MyBase.Tables.Add(New TDJIGYOHOSHOKANIDataTable(ds.Tables("TDJIGYOHOSHOKANI")))
            End If
            If (Not (ds.Tables("TDYAKUINHOSHOMEIBKJK")) Is Nothing) Then
                MyBase.Tables.Add(New TDYAKUINHOSHOMEIBKJKDataTable(ds.Tables("TDYAKUINHOSHOMEIBKJK")))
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
        Me.tableTDJIGYOHOSHOKANI = CType(MyBase.Tables("TDJIGYOHOSHOKANI"),TDJIGYOHOSHOKANIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDJIGYOHOSHOKANI) Is Nothing) Then
                Me.tableTDJIGYOHOSHOKANI.InitVars
            End If
        End If
        Me.tableTDYAKUINHOSHOMEIBKJK = CType(MyBase.Tables("TDYAKUINHOSHOMEIBKJK"),TDYAKUINHOSHOMEIBKJKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDYAKUINHOSHOMEIBKJK) Is Nothing) Then
                Me.tableTDYAKUINHOSHOMEIBKJK.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstRptJigKani"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstRptJigKani.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTDJIGYOHOSHOKANI = New TDJIGYOHOSHOKANIDataTable()
        MyBase.Tables.Add(Me.tableTDJIGYOHOSHOKANI)
        Me.tableTDYAKUINHOSHOMEIBKJK = New TDYAKUINHOSHOMEIBKJKDataTable()
        MyBase.Tables.Add(Me.tableTDYAKUINHOSHOMEIBKJK)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTDJIGYOHOSHOKANI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTDYAKUINHOSHOMEIBKJK() As Boolean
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
        Dim ds As dstRptJigKani = New dstRptJigKani()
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
    Public Delegate Sub TDJIGYOHOSHOKANIRowChangeEventHandler(ByVal sender As Object, ByVal e As TDJIGYOHOSHOKANIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TDYAKUINHOSHOMEIBKJKRowChangeEventHandler(ByVal sender As Object, ByVal e As TDYAKUINHOSHOMEIBKJKRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TDJIGYOHOSHOKANIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDJIGYOHOSHOKANIRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnShiyouNensuCd As Global.System.Data.DataColumn
        
        Private columnShiyouchiCd As Global.System.Data.DataColumn
        
        Private columnSentakuShiki1 As Global.System.Data.DataColumn
        
        Private columnSentakuShiki2 As Global.System.Data.DataColumn
        
        Private columnSentakuShiki3 As Global.System.Data.DataColumn
        
        Private columnSentakuShiki4 As Global.System.Data.DataColumn
        
        Private columnCal1RyudoFusai As Global.System.Data.DataColumn
        
        Private columnCal1HoujinKoryoGaku As Global.System.Data.DataColumn
        
        Private columnCal1JugyoinKyuyoSoGaku As Global.System.Data.DataColumn
        
        Private columnCal1HitsuyoHoshoGaku As Global.System.Data.DataColumn
        
        Private columnCal2FusaiSoGaku As Global.System.Data.DataColumn
        
        Private columnCal2HoujinKoryoGaku As Global.System.Data.DataColumn
        
        Private columnCal2UriageDaka As Global.System.Data.DataColumn
        
        Private columnCal2HitsuyoTsukisu As Global.System.Data.DataColumn
        
        Private columnCal2HitsuyoHoshoGaku As Global.System.Data.DataColumn
        
        Private columnCal3RyudoFusai As Global.System.Data.DataColumn
        
        Private columnCal3KoteiFusai As Global.System.Data.DataColumn
        
        Private columnCal3HoujinKoryoGaku As Global.System.Data.DataColumn
        
        Private columnCal3JugyoinKyuyoSoGaku As Global.System.Data.DataColumn
        
        Private columnCal3HitsuyoHoshoGaku As Global.System.Data.DataColumn
        
        Private columnCal4FusaiSoGaku As Global.System.Data.DataColumn
        
        Private columnCal4RyudoShisan As Global.System.Data.DataColumn
        
        Private columnCal4HoujinKoryoGaku As Global.System.Data.DataColumn
        
        Private columnCal4HitsuyoHoshoGaku As Global.System.Data.DataColumn
        
        Private columnSaikoHoshoGaku As Global.System.Data.DataColumn
        
        Private columnHeikinHoshoGaku As Global.System.Data.DataColumn
        
        Private columnSaiteiHoshoGaku As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDJIGYOHOSHOKANI"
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
        Public ReadOnly Property SentakuShiki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSentakuShiki1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SentakuShiki2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSentakuShiki2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SentakuShiki3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSentakuShiki3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SentakuShiki4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSentakuShiki4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal1RyudoFusaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal1RyudoFusai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal1HoujinKoryoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal1HoujinKoryoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal1JugyoinKyuyoSoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal1JugyoinKyuyoSoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal1HitsuyoHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal1HitsuyoHoshoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal2FusaiSoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal2FusaiSoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal2HoujinKoryoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal2HoujinKoryoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal2UriageDakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal2UriageDaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal2HitsuyoTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal2HitsuyoTsukisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal2HitsuyoHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal2HitsuyoHoshoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal3RyudoFusaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal3RyudoFusai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal3KoteiFusaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal3KoteiFusai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal3HoujinKoryoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal3HoujinKoryoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal3JugyoinKyuyoSoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal3JugyoinKyuyoSoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal3HitsuyoHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal3HitsuyoHoshoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal4FusaiSoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal4FusaiSoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal4RyudoShisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal4RyudoShisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal4HoujinKoryoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal4HoujinKoryoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal4HitsuyoHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal4HitsuyoHoshoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaikoHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaikoHoshoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeikinHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeikinHoshoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaiteiHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaiteiHoshoGaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDJIGYOHOSHOKANIRow
            Get
                Return CType(Me.Rows(index),TDJIGYOHOSHOKANIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDJIGYOHOSHOKANIRowChanging As TDJIGYOHOSHOKANIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDJIGYOHOSHOKANIRowChanged As TDJIGYOHOSHOKANIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDJIGYOHOSHOKANIRowDeleting As TDJIGYOHOSHOKANIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDJIGYOHOSHOKANIRowDeleted As TDJIGYOHOSHOKANIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTDJIGYOHOSHOKANIRow(ByVal row As TDJIGYOHOSHOKANIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTDJIGYOHOSHOKANIRow( _
                    ByVal LicenseNo As String,  _
                    ByVal BunsekiRenban As Decimal,  _
                    ByVal RenkeiEditKbnCd As String,  _
                    ByVal ShiyouNensuCd As String,  _
                    ByVal ShiyouchiCd As String,  _
                    ByVal SentakuShiki1 As Decimal,  _
                    ByVal SentakuShiki2 As Decimal,  _
                    ByVal SentakuShiki3 As Decimal,  _
                    ByVal SentakuShiki4 As Decimal,  _
                    ByVal Cal1RyudoFusai As Decimal,  _
                    ByVal Cal1HoujinKoryoGaku As Decimal,  _
                    ByVal Cal1JugyoinKyuyoSoGaku As Decimal,  _
                    ByVal Cal1HitsuyoHoshoGaku As Decimal,  _
                    ByVal Cal2FusaiSoGaku As Decimal,  _
                    ByVal Cal2HoujinKoryoGaku As Decimal,  _
                    ByVal Cal2UriageDaka As Decimal,  _
                    ByVal Cal2HitsuyoTsukisu As Decimal,  _
                    ByVal Cal2HitsuyoHoshoGaku As Decimal,  _
                    ByVal Cal3RyudoFusai As Decimal,  _
                    ByVal Cal3KoteiFusai As Decimal,  _
                    ByVal Cal3HoujinKoryoGaku As Decimal,  _
                    ByVal Cal3JugyoinKyuyoSoGaku As Decimal,  _
                    ByVal Cal3HitsuyoHoshoGaku As Decimal,  _
                    ByVal Cal4FusaiSoGaku As Decimal,  _
                    ByVal Cal4RyudoShisan As Decimal,  _
                    ByVal Cal4HoujinKoryoGaku As Decimal,  _
                    ByVal Cal4HitsuyoHoshoGaku As Decimal,  _
                    ByVal SaikoHoshoGaku As Decimal,  _
                    ByVal HeikinHoshoGaku As Decimal,  _
                    ByVal SaiteiHoshoGaku As Decimal) As TDJIGYOHOSHOKANIRow
            Dim rowTDJIGYOHOSHOKANIRow As TDJIGYOHOSHOKANIRow = CType(Me.NewRow,TDJIGYOHOSHOKANIRow)
            Dim columnValuesArray() As Object = New Object() {LicenseNo, BunsekiRenban, RenkeiEditKbnCd, ShiyouNensuCd, ShiyouchiCd, SentakuShiki1, SentakuShiki2, SentakuShiki3, SentakuShiki4, Cal1RyudoFusai, Cal1HoujinKoryoGaku, Cal1JugyoinKyuyoSoGaku, Cal1HitsuyoHoshoGaku, Cal2FusaiSoGaku, Cal2HoujinKoryoGaku, Cal2UriageDaka, Cal2HitsuyoTsukisu, Cal2HitsuyoHoshoGaku, Cal3RyudoFusai, Cal3KoteiFusai, Cal3HoujinKoryoGaku, Cal3JugyoinKyuyoSoGaku, Cal3HitsuyoHoshoGaku, Cal4FusaiSoGaku, Cal4RyudoShisan, Cal4HoujinKoryoGaku, Cal4HitsuyoHoshoGaku, SaikoHoshoGaku, HeikinHoshoGaku, SaiteiHoshoGaku}
            rowTDJIGYOHOSHOKANIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTDJIGYOHOSHOKANIRow)
            Return rowTDJIGYOHOSHOKANIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLicenseNoBunsekiRenbanRenkeiEditKbnCd(ByVal LicenseNo As String, ByVal BunsekiRenban As Decimal, ByVal RenkeiEditKbnCd As String) As TDJIGYOHOSHOKANIRow
            Return CType(Me.Rows.Find(New Object() {LicenseNo, BunsekiRenban, RenkeiEditKbnCd}),TDJIGYOHOSHOKANIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDJIGYOHOSHOKANIDataTable = CType(MyBase.Clone,TDJIGYOHOSHOKANIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDJIGYOHOSHOKANIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnShiyouNensuCd = MyBase.Columns("ShiyouNensuCd")
            Me.columnShiyouchiCd = MyBase.Columns("ShiyouchiCd")
            Me.columnSentakuShiki1 = MyBase.Columns("SentakuShiki1")
            Me.columnSentakuShiki2 = MyBase.Columns("SentakuShiki2")
            Me.columnSentakuShiki3 = MyBase.Columns("SentakuShiki3")
            Me.columnSentakuShiki4 = MyBase.Columns("SentakuShiki4")
            Me.columnCal1RyudoFusai = MyBase.Columns("Cal1RyudoFusai")
            Me.columnCal1HoujinKoryoGaku = MyBase.Columns("Cal1HoujinKoryoGaku")
            Me.columnCal1JugyoinKyuyoSoGaku = MyBase.Columns("Cal1JugyoinKyuyoSoGaku")
            Me.columnCal1HitsuyoHoshoGaku = MyBase.Columns("Cal1HitsuyoHoshoGaku")
            Me.columnCal2FusaiSoGaku = MyBase.Columns("Cal2FusaiSoGaku")
            Me.columnCal2HoujinKoryoGaku = MyBase.Columns("Cal2HoujinKoryoGaku")
            Me.columnCal2UriageDaka = MyBase.Columns("Cal2UriageDaka")
            Me.columnCal2HitsuyoTsukisu = MyBase.Columns("Cal2HitsuyoTsukisu")
            Me.columnCal2HitsuyoHoshoGaku = MyBase.Columns("Cal2HitsuyoHoshoGaku")
            Me.columnCal3RyudoFusai = MyBase.Columns("Cal3RyudoFusai")
            Me.columnCal3KoteiFusai = MyBase.Columns("Cal3KoteiFusai")
            Me.columnCal3HoujinKoryoGaku = MyBase.Columns("Cal3HoujinKoryoGaku")
            Me.columnCal3JugyoinKyuyoSoGaku = MyBase.Columns("Cal3JugyoinKyuyoSoGaku")
            Me.columnCal3HitsuyoHoshoGaku = MyBase.Columns("Cal3HitsuyoHoshoGaku")
            Me.columnCal4FusaiSoGaku = MyBase.Columns("Cal4FusaiSoGaku")
            Me.columnCal4RyudoShisan = MyBase.Columns("Cal4RyudoShisan")
            Me.columnCal4HoujinKoryoGaku = MyBase.Columns("Cal4HoujinKoryoGaku")
            Me.columnCal4HitsuyoHoshoGaku = MyBase.Columns("Cal4HitsuyoHoshoGaku")
            Me.columnSaikoHoshoGaku = MyBase.Columns("SaikoHoshoGaku")
            Me.columnHeikinHoshoGaku = MyBase.Columns("HeikinHoshoGaku")
            Me.columnSaiteiHoshoGaku = MyBase.Columns("SaiteiHoshoGaku")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLicenseNo = New Global.System.Data.DataColumn("LicenseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNo)
            Me.columnBunsekiRenban = New Global.System.Data.DataColumn("BunsekiRenban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunsekiRenban)
            Me.columnRenkeiEditKbnCd = New Global.System.Data.DataColumn("RenkeiEditKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenkeiEditKbnCd)
            Me.columnShiyouNensuCd = New Global.System.Data.DataColumn("ShiyouNensuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiyouNensuCd)
            Me.columnShiyouchiCd = New Global.System.Data.DataColumn("ShiyouchiCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiyouchiCd)
            Me.columnSentakuShiki1 = New Global.System.Data.DataColumn("SentakuShiki1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSentakuShiki1)
            Me.columnSentakuShiki2 = New Global.System.Data.DataColumn("SentakuShiki2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSentakuShiki2)
            Me.columnSentakuShiki3 = New Global.System.Data.DataColumn("SentakuShiki3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSentakuShiki3)
            Me.columnSentakuShiki4 = New Global.System.Data.DataColumn("SentakuShiki4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSentakuShiki4)
            Me.columnCal1RyudoFusai = New Global.System.Data.DataColumn("Cal1RyudoFusai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal1RyudoFusai)
            Me.columnCal1HoujinKoryoGaku = New Global.System.Data.DataColumn("Cal1HoujinKoryoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal1HoujinKoryoGaku)
            Me.columnCal1JugyoinKyuyoSoGaku = New Global.System.Data.DataColumn("Cal1JugyoinKyuyoSoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal1JugyoinKyuyoSoGaku)
            Me.columnCal1HitsuyoHoshoGaku = New Global.System.Data.DataColumn("Cal1HitsuyoHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal1HitsuyoHoshoGaku)
            Me.columnCal2FusaiSoGaku = New Global.System.Data.DataColumn("Cal2FusaiSoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal2FusaiSoGaku)
            Me.columnCal2HoujinKoryoGaku = New Global.System.Data.DataColumn("Cal2HoujinKoryoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal2HoujinKoryoGaku)
            Me.columnCal2UriageDaka = New Global.System.Data.DataColumn("Cal2UriageDaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal2UriageDaka)
            Me.columnCal2HitsuyoTsukisu = New Global.System.Data.DataColumn("Cal2HitsuyoTsukisu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal2HitsuyoTsukisu)
            Me.columnCal2HitsuyoHoshoGaku = New Global.System.Data.DataColumn("Cal2HitsuyoHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal2HitsuyoHoshoGaku)
            Me.columnCal3RyudoFusai = New Global.System.Data.DataColumn("Cal3RyudoFusai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal3RyudoFusai)
            Me.columnCal3KoteiFusai = New Global.System.Data.DataColumn("Cal3KoteiFusai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal3KoteiFusai)
            Me.columnCal3HoujinKoryoGaku = New Global.System.Data.DataColumn("Cal3HoujinKoryoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal3HoujinKoryoGaku)
            Me.columnCal3JugyoinKyuyoSoGaku = New Global.System.Data.DataColumn("Cal3JugyoinKyuyoSoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal3JugyoinKyuyoSoGaku)
            Me.columnCal3HitsuyoHoshoGaku = New Global.System.Data.DataColumn("Cal3HitsuyoHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal3HitsuyoHoshoGaku)
            Me.columnCal4FusaiSoGaku = New Global.System.Data.DataColumn("Cal4FusaiSoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal4FusaiSoGaku)
            Me.columnCal4RyudoShisan = New Global.System.Data.DataColumn("Cal4RyudoShisan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal4RyudoShisan)
            Me.columnCal4HoujinKoryoGaku = New Global.System.Data.DataColumn("Cal4HoujinKoryoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal4HoujinKoryoGaku)
            Me.columnCal4HitsuyoHoshoGaku = New Global.System.Data.DataColumn("Cal4HitsuyoHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal4HitsuyoHoshoGaku)
            Me.columnSaikoHoshoGaku = New Global.System.Data.DataColumn("SaikoHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaikoHoshoGaku)
            Me.columnHeikinHoshoGaku = New Global.System.Data.DataColumn("HeikinHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeikinHoshoGaku)
            Me.columnSaiteiHoshoGaku = New Global.System.Data.DataColumn("SaiteiHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiteiHoshoGaku)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLicenseNo, Me.columnBunsekiRenban, Me.columnRenkeiEditKbnCd}, true))
            Me.columnLicenseNo.AllowDBNull = false
            Me.columnLicenseNo.MaxLength = 15
            Me.columnBunsekiRenban.AllowDBNull = false
            Me.columnRenkeiEditKbnCd.AllowDBNull = false
            Me.columnRenkeiEditKbnCd.MaxLength = 15
            Me.columnShiyouNensuCd.AllowDBNull = false
            Me.columnShiyouNensuCd.MaxLength = 15
            Me.columnShiyouchiCd.AllowDBNull = false
            Me.columnShiyouchiCd.MaxLength = 15
            Me.columnSentakuShiki1.AllowDBNull = false
            Me.columnSentakuShiki2.AllowDBNull = false
            Me.columnSentakuShiki3.AllowDBNull = false
            Me.columnSentakuShiki4.AllowDBNull = false
            Me.columnCal1RyudoFusai.AllowDBNull = false
            Me.columnCal1HoujinKoryoGaku.AllowDBNull = false
            Me.columnCal1JugyoinKyuyoSoGaku.AllowDBNull = false
            Me.columnCal1HitsuyoHoshoGaku.AllowDBNull = false
            Me.columnCal2FusaiSoGaku.AllowDBNull = false
            Me.columnCal2HoujinKoryoGaku.AllowDBNull = false
            Me.columnCal2UriageDaka.AllowDBNull = false
            Me.columnCal2HitsuyoTsukisu.AllowDBNull = false
            Me.columnCal2HitsuyoHoshoGaku.AllowDBNull = false
            Me.columnCal3RyudoFusai.AllowDBNull = false
            Me.columnCal3KoteiFusai.AllowDBNull = false
            Me.columnCal3HoujinKoryoGaku.AllowDBNull = false
            Me.columnCal3JugyoinKyuyoSoGaku.AllowDBNull = false
            Me.columnCal3HitsuyoHoshoGaku.AllowDBNull = false
            Me.columnCal4FusaiSoGaku.AllowDBNull = false
            Me.columnCal4RyudoShisan.AllowDBNull = false
            Me.columnCal4HoujinKoryoGaku.AllowDBNull = false
            Me.columnCal4HitsuyoHoshoGaku.AllowDBNull = false
            Me.columnSaikoHoshoGaku.AllowDBNull = false
            Me.columnHeikinHoshoGaku.AllowDBNull = false
            Me.columnSaiteiHoshoGaku.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDJIGYOHOSHOKANIRow() As TDJIGYOHOSHOKANIRow
            Return CType(Me.NewRow,TDJIGYOHOSHOKANIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDJIGYOHOSHOKANIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDJIGYOHOSHOKANIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TDJIGYOHOSHOKANIRowChangedEvent) Is Nothing) Then
                RaiseEvent TDJIGYOHOSHOKANIRowChanged(Me, New TDJIGYOHOSHOKANIRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TDJIGYOHOSHOKANIRowChangingEvent) Is Nothing) Then
                RaiseEvent TDJIGYOHOSHOKANIRowChanging(Me, New TDJIGYOHOSHOKANIRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TDJIGYOHOSHOKANIRowDeletedEvent) Is Nothing) Then
                RaiseEvent TDJIGYOHOSHOKANIRowDeleted(Me, New TDJIGYOHOSHOKANIRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TDJIGYOHOSHOKANIRowDeletingEvent) Is Nothing) Then
                RaiseEvent TDJIGYOHOSHOKANIRowDeleting(Me, New TDJIGYOHOSHOKANIRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTDJIGYOHOSHOKANIRow(ByVal row As TDJIGYOHOSHOKANIRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstRptJigKani = New dstRptJigKani()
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
            attribute2.FixedValue = "TDJIGYOHOSHOKANIDataTable"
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
    Partial Public Class TDYAKUINHOSHOMEIBKJKDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDYAKUINHOSHOMEIBKJKRow)
        
        Private columnNo As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnSex As Global.System.Data.DataColumn
        
        Private columnAge As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnFutanWari As Global.System.Data.DataColumn
        
        Private columnKingaku As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDYAKUINHOSHOMEIBKJK"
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
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FutanWariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFutanWari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDYAKUINHOSHOMEIBKJKRow
            Get
                Return CType(Me.Rows(index),TDYAKUINHOSHOMEIBKJKRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDYAKUINHOSHOMEIBKJKRowChanging As TDYAKUINHOSHOMEIBKJKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDYAKUINHOSHOMEIBKJKRowChanged As TDYAKUINHOSHOMEIBKJKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDYAKUINHOSHOMEIBKJKRowDeleting As TDYAKUINHOSHOMEIBKJKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDYAKUINHOSHOMEIBKJKRowDeleted As TDYAKUINHOSHOMEIBKJKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTDYAKUINHOSHOMEIBKJKRow(ByVal row As TDYAKUINHOSHOMEIBKJKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTDYAKUINHOSHOMEIBKJKRow(ByVal No As Decimal, ByVal Name As String, ByVal Sex As String, ByVal Age As Decimal, ByVal Position As String, ByVal FutanWari As Decimal, ByVal Kingaku As Decimal) As TDYAKUINHOSHOMEIBKJKRow
            Dim rowTDYAKUINHOSHOMEIBKJKRow As TDYAKUINHOSHOMEIBKJKRow = CType(Me.NewRow,TDYAKUINHOSHOMEIBKJKRow)
            Dim columnValuesArray() As Object = New Object() {No, Name, Sex, Age, Position, FutanWari, Kingaku}
            rowTDYAKUINHOSHOMEIBKJKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTDYAKUINHOSHOMEIBKJKRow)
            Return rowTDYAKUINHOSHOMEIBKJKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDYAKUINHOSHOMEIBKJKDataTable = CType(MyBase.Clone,TDYAKUINHOSHOMEIBKJKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDYAKUINHOSHOMEIBKJKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNo = MyBase.Columns("No")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnAge = MyBase.Columns("Age")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnFutanWari = MyBase.Columns("FutanWari")
            Me.columnKingaku = MyBase.Columns("Kingaku")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNo = New Global.System.Data.DataColumn("No", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnAge = New Global.System.Data.DataColumn("Age", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnFutanWari = New Global.System.Data.DataColumn("FutanWari", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFutanWari)
            Me.columnKingaku = New Global.System.Data.DataColumn("Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.columnNo}, false))
            Me.columnNo.AllowDBNull = false
            Me.columnNo.Unique = true
            Me.columnNo.Caption = "YakuinRenBan"
            Me.columnName.Caption = "YakuinNml"
            Me.columnName.MaxLength = 40
            Me.columnSex.AllowDBNull = false
            Me.columnSex.Caption = "ObjNmsl"
            Me.columnSex.MaxLength = 80
            Me.columnAge.Caption = "Nenrei"
            Me.columnPosition.AllowDBNull = false
            Me.columnPosition.Caption = "YakuSyokuNml"
            Me.columnPosition.MaxLength = 40
            Me.columnFutanWari.AllowDBNull = false
            Me.columnFutanWari.Caption = "KeieiFutanWariai"
            Me.columnKingaku.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDYAKUINHOSHOMEIBKJKRow() As TDYAKUINHOSHOMEIBKJKRow
            Return CType(Me.NewRow,TDYAKUINHOSHOMEIBKJKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDYAKUINHOSHOMEIBKJKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDYAKUINHOSHOMEIBKJKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TDYAKUINHOSHOMEIBKJKRowChangedEvent) Is Nothing) Then
                RaiseEvent TDYAKUINHOSHOMEIBKJKRowChanged(Me, New TDYAKUINHOSHOMEIBKJKRowChangeEvent(CType(e.Row,TDYAKUINHOSHOMEIBKJKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TDYAKUINHOSHOMEIBKJKRowChangingEvent) Is Nothing) Then
                RaiseEvent TDYAKUINHOSHOMEIBKJKRowChanging(Me, New TDYAKUINHOSHOMEIBKJKRowChangeEvent(CType(e.Row,TDYAKUINHOSHOMEIBKJKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TDYAKUINHOSHOMEIBKJKRowDeletedEvent) Is Nothing) Then
                RaiseEvent TDYAKUINHOSHOMEIBKJKRowDeleted(Me, New TDYAKUINHOSHOMEIBKJKRowChangeEvent(CType(e.Row,TDYAKUINHOSHOMEIBKJKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TDYAKUINHOSHOMEIBKJKRowDeletingEvent) Is Nothing) Then
                RaiseEvent TDYAKUINHOSHOMEIBKJKRowDeleting(Me, New TDYAKUINHOSHOMEIBKJKRowChangeEvent(CType(e.Row,TDYAKUINHOSHOMEIBKJKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTDYAKUINHOSHOMEIBKJKRow(ByVal row As TDYAKUINHOSHOMEIBKJKRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstRptJigKani = New dstRptJigKani()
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
            attribute2.FixedValue = "TDYAKUINHOSHOMEIBKJKDataTable"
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
    Partial Public Class TDJIGYOHOSHOKANIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDJIGYOHOSHOKANI As TDJIGYOHOSHOKANIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDJIGYOHOSHOKANI = CType(Me.Table,TDJIGYOHOSHOKANIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.LicenseNoColumn),String)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.BunsekiRenbanColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.RenkeiEditKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouNensuCd() As String
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.ShiyouNensuCdColumn),String)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.ShiyouNensuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouchiCd() As String
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.ShiyouchiCdColumn),String)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.ShiyouchiCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SentakuShiki1() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SentakuShiki2() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SentakuShiki3() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SentakuShiki4() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal1RyudoFusai() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal1RyudoFusaiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal1RyudoFusaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal1HoujinKoryoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal1HoujinKoryoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal1HoujinKoryoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal1JugyoinKyuyoSoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal1JugyoinKyuyoSoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal1JugyoinKyuyoSoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal1HitsuyoHoshoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal1HitsuyoHoshoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal1HitsuyoHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal2FusaiSoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal2FusaiSoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal2FusaiSoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal2HoujinKoryoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal2HoujinKoryoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal2HoujinKoryoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal2UriageDaka() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal2UriageDakaColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal2UriageDakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal2HitsuyoTsukisu() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal2HitsuyoTsukisuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal2HitsuyoTsukisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal2HitsuyoHoshoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal2HitsuyoHoshoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal2HitsuyoHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal3RyudoFusai() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal3RyudoFusaiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal3RyudoFusaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal3KoteiFusai() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal3KoteiFusaiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal3KoteiFusaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal3HoujinKoryoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal3HoujinKoryoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal3HoujinKoryoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal3JugyoinKyuyoSoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal3JugyoinKyuyoSoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal3JugyoinKyuyoSoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal3HitsuyoHoshoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal3HitsuyoHoshoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal3HitsuyoHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal4FusaiSoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal4FusaiSoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal4FusaiSoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal4RyudoShisan() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal4RyudoShisanColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal4RyudoShisanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal4HoujinKoryoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal4HoujinKoryoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal4HoujinKoryoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal4HitsuyoHoshoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal4HitsuyoHoshoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal4HitsuyoHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaikoHoshoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SaikoHoshoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SaikoHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HeikinHoshoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.HeikinHoshoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.HeikinHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaiteiHoshoGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SaiteiHoshoGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SaiteiHoshoGakuColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDYAKUINHOSHOMEIBKJKRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDYAKUINHOSHOMEIBKJK As TDYAKUINHOSHOMEIBKJKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDYAKUINHOSHOMEIBKJK = CType(Me.Table,TDYAKUINHOSHOMEIBKJKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property No() As Decimal
            Get
                Return CType(Me(Me.tableTDYAKUINHOSHOMEIBKJK.NoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDYAKUINHOSHOMEIBKJK.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDYAKUINHOSHOMEIBKJK.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDYAKUINHOSHOMEIBKJK' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDYAKUINHOSHOMEIBKJK.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sex() As String
            Get
                Return CType(Me(Me.tableTDYAKUINHOSHOMEIBKJK.SexColumn),String)
            End Get
            Set
                Me(Me.tableTDYAKUINHOSHOMEIBKJK.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Age() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDYAKUINHOSHOMEIBKJK.AgeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDYAKUINHOSHOMEIBKJK' にある列 'Age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDYAKUINHOSHOMEIBKJK.AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Position() As String
            Get
                Return CType(Me(Me.tableTDYAKUINHOSHOMEIBKJK.PositionColumn),String)
            End Get
            Set
                Me(Me.tableTDYAKUINHOSHOMEIBKJK.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FutanWari() As Decimal
            Get
                Return CType(Me(Me.tableTDYAKUINHOSHOMEIBKJK.FutanWariColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDYAKUINHOSHOMEIBKJK.FutanWariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kingaku() As Decimal
            Get
                Return CType(Me(Me.tableTDYAKUINHOSHOMEIBKJK.KingakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDYAKUINHOSHOMEIBKJK.KingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableTDYAKUINHOSHOMEIBKJK.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me.tableTDYAKUINHOSHOMEIBKJK.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAgeNull() As Boolean
            Return Me.IsNull(Me.tableTDYAKUINHOSHOMEIBKJK.AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAgeNull()
            Me(Me.tableTDYAKUINHOSHOMEIBKJK.AgeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDJIGYOHOSHOKANIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDJIGYOHOSHOKANIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDJIGYOHOSHOKANIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDJIGYOHOSHOKANIRow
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
    Public Class TDYAKUINHOSHOMEIBKJKRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDYAKUINHOSHOMEIBKJKRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDYAKUINHOSHOMEIBKJKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDYAKUINHOSHOMEIBKJKRow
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
