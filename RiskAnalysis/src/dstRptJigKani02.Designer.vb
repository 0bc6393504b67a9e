Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstRptJigKani02"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dstRptJigKani02
    Inherits Global.System.Data.DataSet
    
    Private tableTDJIGYOHOSHOKANICAL As TDJIGYOHOSHOKANICALDataTable
    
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
            If (Not (ds.Tables("TDJIGYOHOSHOKANICAL")) Is Nothing) Then
                MyBase.Tables.Add(New TDJIGYOHOSHOKANICALDataTable(ds.Tables("TDJIGYOHOSHOKANICAL")))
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
    Public ReadOnly Property TDJIGYOHOSHOKANICAL() As TDJIGYOHOSHOKANICALDataTable
        Get
            Return Me.tableTDJIGYOHOSHOKANICAL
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
        Dim cln As dstRptJigKani02 = CType(MyBase.Clone,dstRptJigKani02)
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
            If (Not (ds.Tables("TDJIGYOHOSHOKANICAL")) Is Nothing) Then
                MyBase.Tables.Add(New TDJIGYOHOSHOKANICALDataTable(ds.Tables("TDJIGYOHOSHOKANICAL")))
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
        Me.tableTDJIGYOHOSHOKANICAL = CType(MyBase.Tables("TDJIGYOHOSHOKANICAL"),TDJIGYOHOSHOKANICALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTDJIGYOHOSHOKANICAL) Is Nothing) Then
                Me.tableTDJIGYOHOSHOKANICAL.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstRptJigKani02"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstRptJigKani02.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTDJIGYOHOSHOKANICAL = New TDJIGYOHOSHOKANICALDataTable()
        MyBase.Tables.Add(Me.tableTDJIGYOHOSHOKANICAL)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTDJIGYOHOSHOKANICAL() As Boolean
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
        Dim ds As dstRptJigKani02 = New dstRptJigKani02()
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
    Public Delegate Sub TDJIGYOHOSHOKANICALRowChangeEventHandler(ByVal sender As Object, ByVal e As TDJIGYOHOSHOKANICALRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TDJIGYOHOSHOKANICALDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDJIGYOHOSHOKANICALRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnKariireKin_Ka As Global.System.Data.DataColumn
        
        Private columnHoujinKoryo_Ka As Global.System.Data.DataColumn
        
        Private columnHitsuyoTaisakuShikin_Ka As Global.System.Data.DataColumn
        
        Private columnUriageDaka_U As Global.System.Data.DataColumn
        
        Private columnArariekiRitu_U As Global.System.Data.DataColumn
        
        Private columnGerakuWariai_U As Global.System.Data.DataColumn
        
        Private columnHitsuyoNensu_U As Global.System.Data.DataColumn
        
        Private columnHitsuyoTaisakuShikin_U As Global.System.Data.DataColumn
        
        Private columnJishaKabuKakaku_Ji As Global.System.Data.DataColumn
        
        Private columnJishaKabuHoshiki_Ji As Global.System.Data.DataColumn
        
        Private columnHoujinKoryo_Ji As Global.System.Data.DataColumn
        
        Private columnMotiKabuHiritu_Ji As Global.System.Data.DataColumn
        
        Private columnHitsuyoTaisakuShikin_Ji As Global.System.Data.DataColumn
        
        Private columnLastHoshuTsukigaku_So As Global.System.Data.DataColumn
        
        Private columnYakuinZaininNensu_So As Global.System.Data.DataColumn
        
        Private columnKousekiRate_So As Global.System.Data.DataColumn
        
        Private columnHitsuyoTaisakuShikin_So As Global.System.Data.DataColumn
        
        Private columnShibo1Sel_So As Global.System.Data.DataColumn
        
        Private columnLastHoshuTsukigaku_Shibo1_So As Global.System.Data.DataColumn
        
        Private columnShibo2Sel_So As Global.System.Data.DataColumn
        
        Private columnLastHoshuTsukigaku_Shibo2_So As Global.System.Data.DataColumn
        
        Private columnHitsuyoTaisakuShikin_Shibo_So As Global.System.Data.DataColumn
        
        Private columnHitsuyoTaisakuShikin_Goukei As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDJIGYOHOSHOKANICAL"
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
        Public ReadOnly Property KariireKin_KaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariireKin_Ka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoujinKoryo_KaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoujinKoryo_Ka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HitsuyoTaisakuShikin_KaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHitsuyoTaisakuShikin_Ka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageDaka_UColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageDaka_U
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArariekiRitu_UColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArariekiRitu_U
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GerakuWariai_UColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGerakuWariai_U
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HitsuyoNensu_UColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHitsuyoNensu_U
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HitsuyoTaisakuShikin_UColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHitsuyoTaisakuShikin_U
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JishaKabuKakaku_JiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJishaKabuKakaku_Ji
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JishaKabuHoshiki_JiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJishaKabuHoshiki_Ji
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoujinKoryo_JiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoujinKoryo_Ji
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MotiKabuHiritu_JiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotiKabuHiritu_Ji
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HitsuyoTaisakuShikin_JiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHitsuyoTaisakuShikin_Ji
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastHoshuTsukigaku_SoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastHoshuTsukigaku_So
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuinZaininNensu_SoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinZaininNensu_So
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KousekiRate_SoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKousekiRate_So
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HitsuyoTaisakuShikin_SoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHitsuyoTaisakuShikin_So
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Shibo1Sel_SoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShibo1Sel_So
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastHoshuTsukigaku_Shibo1_SoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastHoshuTsukigaku_Shibo1_So
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Shibo2Sel_SoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShibo2Sel_So
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastHoshuTsukigaku_Shibo2_SoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastHoshuTsukigaku_Shibo2_So
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HitsuyoTaisakuShikin_Shibo_SoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHitsuyoTaisakuShikin_Shibo_So
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HitsuyoTaisakuShikin_GoukeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHitsuyoTaisakuShikin_Goukei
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDJIGYOHOSHOKANICALRow
            Get
                Return CType(Me.Rows(index),TDJIGYOHOSHOKANICALRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDJIGYOHOSHOKANICALRowChanging As TDJIGYOHOSHOKANICALRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDJIGYOHOSHOKANICALRowChanged As TDJIGYOHOSHOKANICALRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDJIGYOHOSHOKANICALRowDeleting As TDJIGYOHOSHOKANICALRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDJIGYOHOSHOKANICALRowDeleted As TDJIGYOHOSHOKANICALRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTDJIGYOHOSHOKANICALRow(ByVal row As TDJIGYOHOSHOKANICALRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTDJIGYOHOSHOKANICALRow( _
                    ByVal LicenseNo As String,  _
                    ByVal BunsekiRenban As Decimal,  _
                    ByVal RenkeiEditKbnCd As String,  _
                    ByVal KariireKin_Ka As Decimal,  _
                    ByVal HoujinKoryo_Ka As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_Ka As Decimal,  _
                    ByVal UriageDaka_U As Decimal,  _
                    ByVal ArariekiRitu_U As Decimal,  _
                    ByVal GerakuWariai_U As Decimal,  _
                    ByVal HitsuyoNensu_U As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_U As Decimal,  _
                    ByVal JishaKabuKakaku_Ji As Decimal,  _
                    ByVal JishaKabuHoshiki_Ji As Decimal,  _
                    ByVal HoujinKoryo_Ji As Decimal,  _
                    ByVal MotiKabuHiritu_Ji As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_Ji As Decimal,  _
                    ByVal LastHoshuTsukigaku_So As Decimal,  _
                    ByVal YakuinZaininNensu_So As Decimal,  _
                    ByVal KousekiRate_So As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_So As Decimal,  _
                    ByVal Shibo1Sel_So As Decimal,  _
                    ByVal LastHoshuTsukigaku_Shibo1_So As Decimal,  _
                    ByVal Shibo2Sel_So As Decimal,  _
                    ByVal LastHoshuTsukigaku_Shibo2_So As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_Shibo_So As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_Goukei As Decimal) As TDJIGYOHOSHOKANICALRow
            Dim rowTDJIGYOHOSHOKANICALRow As TDJIGYOHOSHOKANICALRow = CType(Me.NewRow,TDJIGYOHOSHOKANICALRow)
            Dim columnValuesArray() As Object = New Object() {LicenseNo, BunsekiRenban, RenkeiEditKbnCd, KariireKin_Ka, HoujinKoryo_Ka, HitsuyoTaisakuShikin_Ka, UriageDaka_U, ArariekiRitu_U, GerakuWariai_U, HitsuyoNensu_U, HitsuyoTaisakuShikin_U, JishaKabuKakaku_Ji, JishaKabuHoshiki_Ji, HoujinKoryo_Ji, MotiKabuHiritu_Ji, HitsuyoTaisakuShikin_Ji, LastHoshuTsukigaku_So, YakuinZaininNensu_So, KousekiRate_So, HitsuyoTaisakuShikin_So, Shibo1Sel_So, LastHoshuTsukigaku_Shibo1_So, Shibo2Sel_So, LastHoshuTsukigaku_Shibo2_So, HitsuyoTaisakuShikin_Shibo_So, HitsuyoTaisakuShikin_Goukei}
            rowTDJIGYOHOSHOKANICALRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTDJIGYOHOSHOKANICALRow)
            Return rowTDJIGYOHOSHOKANICALRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLicenseNoRenkeiEditKbnCdBunsekiRenban(ByVal LicenseNo As String, ByVal RenkeiEditKbnCd As String, ByVal BunsekiRenban As Decimal) As TDJIGYOHOSHOKANICALRow
            Return CType(Me.Rows.Find(New Object() {LicenseNo, RenkeiEditKbnCd, BunsekiRenban}),TDJIGYOHOSHOKANICALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDJIGYOHOSHOKANICALDataTable = CType(MyBase.Clone,TDJIGYOHOSHOKANICALDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDJIGYOHOSHOKANICALDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnKariireKin_Ka = MyBase.Columns("KariireKin_Ka")
            Me.columnHoujinKoryo_Ka = MyBase.Columns("HoujinKoryo_Ka")
            Me.columnHitsuyoTaisakuShikin_Ka = MyBase.Columns("HitsuyoTaisakuShikin_Ka")
            Me.columnUriageDaka_U = MyBase.Columns("UriageDaka_U")
            Me.columnArariekiRitu_U = MyBase.Columns("ArariekiRitu_U")
            Me.columnGerakuWariai_U = MyBase.Columns("GerakuWariai_U")
            Me.columnHitsuyoNensu_U = MyBase.Columns("HitsuyoNensu_U")
            Me.columnHitsuyoTaisakuShikin_U = MyBase.Columns("HitsuyoTaisakuShikin_U")
            Me.columnJishaKabuKakaku_Ji = MyBase.Columns("JishaKabuKakaku_Ji")
            Me.columnJishaKabuHoshiki_Ji = MyBase.Columns("JishaKabuHoshiki_Ji")
            Me.columnHoujinKoryo_Ji = MyBase.Columns("HoujinKoryo_Ji")
            Me.columnMotiKabuHiritu_Ji = MyBase.Columns("MotiKabuHiritu_Ji")
            Me.columnHitsuyoTaisakuShikin_Ji = MyBase.Columns("HitsuyoTaisakuShikin_Ji")
            Me.columnLastHoshuTsukigaku_So = MyBase.Columns("LastHoshuTsukigaku_So")
            Me.columnYakuinZaininNensu_So = MyBase.Columns("YakuinZaininNensu_So")
            Me.columnKousekiRate_So = MyBase.Columns("KousekiRate_So")
            Me.columnHitsuyoTaisakuShikin_So = MyBase.Columns("HitsuyoTaisakuShikin_So")
            Me.columnShibo1Sel_So = MyBase.Columns("Shibo1Sel_So")
            Me.columnLastHoshuTsukigaku_Shibo1_So = MyBase.Columns("LastHoshuTsukigaku_Shibo1_So")
            Me.columnShibo2Sel_So = MyBase.Columns("Shibo2Sel_So")
            Me.columnLastHoshuTsukigaku_Shibo2_So = MyBase.Columns("LastHoshuTsukigaku_Shibo2_So")
            Me.columnHitsuyoTaisakuShikin_Shibo_So = MyBase.Columns("HitsuyoTaisakuShikin_Shibo_So")
            Me.columnHitsuyoTaisakuShikin_Goukei = MyBase.Columns("HitsuyoTaisakuShikin_Goukei")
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
            Me.columnKariireKin_Ka = New Global.System.Data.DataColumn("KariireKin_Ka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariireKin_Ka)
            Me.columnHoujinKoryo_Ka = New Global.System.Data.DataColumn("HoujinKoryo_Ka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinKoryo_Ka)
            Me.columnHitsuyoTaisakuShikin_Ka = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_Ka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_Ka)
            Me.columnUriageDaka_U = New Global.System.Data.DataColumn("UriageDaka_U", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageDaka_U)
            Me.columnArariekiRitu_U = New Global.System.Data.DataColumn("ArariekiRitu_U", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArariekiRitu_U)
            Me.columnGerakuWariai_U = New Global.System.Data.DataColumn("GerakuWariai_U", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGerakuWariai_U)
            Me.columnHitsuyoNensu_U = New Global.System.Data.DataColumn("HitsuyoNensu_U", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoNensu_U)
            Me.columnHitsuyoTaisakuShikin_U = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_U", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_U)
            Me.columnJishaKabuKakaku_Ji = New Global.System.Data.DataColumn("JishaKabuKakaku_Ji", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJishaKabuKakaku_Ji)
            Me.columnJishaKabuHoshiki_Ji = New Global.System.Data.DataColumn("JishaKabuHoshiki_Ji", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJishaKabuHoshiki_Ji)
            Me.columnHoujinKoryo_Ji = New Global.System.Data.DataColumn("HoujinKoryo_Ji", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinKoryo_Ji)
            Me.columnMotiKabuHiritu_Ji = New Global.System.Data.DataColumn("MotiKabuHiritu_Ji", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotiKabuHiritu_Ji)
            Me.columnHitsuyoTaisakuShikin_Ji = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_Ji", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_Ji)
            Me.columnLastHoshuTsukigaku_So = New Global.System.Data.DataColumn("LastHoshuTsukigaku_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHoshuTsukigaku_So)
            Me.columnYakuinZaininNensu_So = New Global.System.Data.DataColumn("YakuinZaininNensu_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinZaininNensu_So)
            Me.columnKousekiRate_So = New Global.System.Data.DataColumn("KousekiRate_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKousekiRate_So)
            Me.columnHitsuyoTaisakuShikin_So = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_So)
            Me.columnShibo1Sel_So = New Global.System.Data.DataColumn("Shibo1Sel_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShibo1Sel_So)
            Me.columnLastHoshuTsukigaku_Shibo1_So = New Global.System.Data.DataColumn("LastHoshuTsukigaku_Shibo1_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHoshuTsukigaku_Shibo1_So)
            Me.columnShibo2Sel_So = New Global.System.Data.DataColumn("Shibo2Sel_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShibo2Sel_So)
            Me.columnLastHoshuTsukigaku_Shibo2_So = New Global.System.Data.DataColumn("LastHoshuTsukigaku_Shibo2_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHoshuTsukigaku_Shibo2_So)
            Me.columnHitsuyoTaisakuShikin_Shibo_So = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_Shibo_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_Shibo_So)
            Me.columnHitsuyoTaisakuShikin_Goukei = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_Goukei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_Goukei)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLicenseNo, Me.columnRenkeiEditKbnCd, Me.columnBunsekiRenban}, true))
            Me.columnLicenseNo.AllowDBNull = false
            Me.columnLicenseNo.MaxLength = 15
            Me.columnBunsekiRenban.AllowDBNull = false
            Me.columnRenkeiEditKbnCd.AllowDBNull = false
            Me.columnKariireKin_Ka.AllowDBNull = false
            Me.columnHoujinKoryo_Ka.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_Ka.AllowDBNull = false
            Me.columnUriageDaka_U.AllowDBNull = false
            Me.columnArariekiRitu_U.AllowDBNull = false
            Me.columnGerakuWariai_U.AllowDBNull = false
            Me.columnHitsuyoNensu_U.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_U.AllowDBNull = false
            Me.columnJishaKabuKakaku_Ji.AllowDBNull = false
            Me.columnJishaKabuHoshiki_Ji.AllowDBNull = false
            Me.columnHoujinKoryo_Ji.AllowDBNull = false
            Me.columnMotiKabuHiritu_Ji.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_Ji.AllowDBNull = false
            Me.columnLastHoshuTsukigaku_So.AllowDBNull = false
            Me.columnYakuinZaininNensu_So.AllowDBNull = false
            Me.columnKousekiRate_So.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_So.AllowDBNull = false
            Me.columnShibo1Sel_So.AllowDBNull = false
            Me.columnLastHoshuTsukigaku_Shibo1_So.AllowDBNull = false
            Me.columnShibo2Sel_So.AllowDBNull = false
            Me.columnLastHoshuTsukigaku_Shibo2_So.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_Shibo_So.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_Goukei.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDJIGYOHOSHOKANICALRow() As TDJIGYOHOSHOKANICALRow
            Return CType(Me.NewRow,TDJIGYOHOSHOKANICALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDJIGYOHOSHOKANICALRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDJIGYOHOSHOKANICALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TDJIGYOHOSHOKANICALRowChanged(Me, New TDJIGYOHOSHOKANICALRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANICALRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TDJIGYOHOSHOKANICALRowChanging(Me, New TDJIGYOHOSHOKANICALRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANICALRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TDJIGYOHOSHOKANICALRowDeleted(Me, New TDJIGYOHOSHOKANICALRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANICALRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TDJIGYOHOSHOKANICALRowDeleting(Me, New TDJIGYOHOSHOKANICALRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANICALRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTDJIGYOHOSHOKANICALRow(ByVal row As TDJIGYOHOSHOKANICALRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstRptJigKani02 = New dstRptJigKani02()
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
            attribute2.FixedValue = "TDJIGYOHOSHOKANICALDataTable"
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
    Public Class TDJIGYOHOSHOKANICALRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDJIGYOHOSHOKANICAL As TDJIGYOHOSHOKANICALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDJIGYOHOSHOKANICAL = CType(Me.Table,TDJIGYOHOSHOKANICALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.LicenseNoColumn),String)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.BunsekiRenbanColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.RenkeiEditKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KariireKin_Ka() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.KariireKin_KaColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.KariireKin_KaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoujinKoryo_Ka() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HoujinKoryo_KaColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HoujinKoryo_KaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_Ka() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_KaColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_KaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UriageDaka_U() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.UriageDaka_UColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.UriageDaka_UColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArariekiRitu_U() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.ArariekiRitu_UColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.ArariekiRitu_UColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GerakuWariai_U() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.GerakuWariai_UColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.GerakuWariai_UColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoNensu_U() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoNensu_UColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoNensu_UColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_U() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_UColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_UColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JishaKabuKakaku_Ji() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.JishaKabuKakaku_JiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.JishaKabuKakaku_JiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JishaKabuHoshiki_Ji() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.JishaKabuHoshiki_JiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.JishaKabuHoshiki_JiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoujinKoryo_Ji() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HoujinKoryo_JiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HoujinKoryo_JiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MotiKabuHiritu_Ji() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.MotiKabuHiritu_JiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.MotiKabuHiritu_JiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_Ji() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_JiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_JiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastHoshuTsukigaku_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinZaininNensu_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.YakuinZaininNensu_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.YakuinZaininNensu_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KousekiRate_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.KousekiRate_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.KousekiRate_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shibo1Sel_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.Shibo1Sel_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.Shibo1Sel_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastHoshuTsukigaku_Shibo1_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_Shibo1_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_Shibo1_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shibo2Sel_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.Shibo2Sel_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.Shibo2Sel_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastHoshuTsukigaku_Shibo2_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_Shibo2_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_Shibo2_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_Shibo_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_Shibo_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_Shibo_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_Goukei() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_GoukeiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_GoukeiColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TDJIGYOHOSHOKANICALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TDJIGYOHOSHOKANICALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TDJIGYOHOSHOKANICALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TDJIGYOHOSHOKANICALRow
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
