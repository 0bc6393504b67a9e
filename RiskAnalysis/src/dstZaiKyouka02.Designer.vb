'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstZaiKyouka02"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dstZaiKyouka02
    Inherits Global.System.Data.DataSet
    
    Private tableTMSIYOUNENSU As TMSIYOUNENSUDataTable
    
    Private tableTMSIYOUTI As TMSIYOUTIDataTable
    
    Private tableTMHENREITYPE As TMHENREITYPEDataTable
    
    Private tableTMHENREIRITU As TMHENREIRITUDataTable
    
    Private tableTMYOUYAKUKMK As TMYOUYAKUKMKDataTable
    
    Private tableTMZAIKYOUKACALCUNIQUEKMK As TMZAIKYOUKACALCUNIQUEKMKDataTable
    
    Private tableTDBUNSEKIH As TDBUNSEKIHDataTable
    
    Private tableTDRENKEIHOUJIN As TDRENKEIHOUJINDataTable
    
    Private tableTDRENKEIZENTEIJOKEN As TDRENKEIZENTEIJOKENDataTable
    
    Private tableTDZAIKYOUKACALCHED As TDZAIKYOUKACALCHEDDataTable
    
    Private tableTDZAIKYOUKACALCRIEKI As TDZAIKYOUKACALCRIEKIDataTable
    
    Private tableTDZAIKYOUKACALCHENREIRITU As TDZAIKYOUKACALCHENREIRITUDataTable
    
    Private tableTDZAIKYOUKACALCSIMULATION As TDZAIKYOUKACALCSIMULATIONDataTable
    
    Private tableTDZAIKYOUKACALCHENREIGAKU As TDZAIKYOUKACALCHENREIGAKUDataTable
    
    Private tableTDZAIKYOUKACALCSAGAKU As TDZAIKYOUKACALCSAGAKUDataTable
    
    Private tableTDZAIKYOUKACALCKAIYAKU As TDZAIKYOUKACALCKAIYAKUDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMSIYOUNENSU() As TMSIYOUNENSUDataTable
        Get
            Return Me.tableTMSIYOUNENSU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMSIYOUTI() As TMSIYOUTIDataTable
        Get
            Return Me.tableTMSIYOUTI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMHENREITYPE() As TMHENREITYPEDataTable
        Get
            Return Me.tableTMHENREITYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMHENREIRITU() As TMHENREIRITUDataTable
        Get
            Return Me.tableTMHENREIRITU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMYOUYAKUKMK() As TMYOUYAKUKMKDataTable
        Get
            Return Me.tableTMYOUYAKUKMK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMZAIKYOUKACALCUNIQUEKMK() As TMZAIKYOUKACALCUNIQUEKMKDataTable
        Get
            Return Me.tableTMZAIKYOUKACALCUNIQUEKMK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDBUNSEKIH() As TDBUNSEKIHDataTable
        Get
            Return Me.tableTDBUNSEKIH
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
    Public ReadOnly Property TDRENKEIZENTEIJOKEN() As TDRENKEIZENTEIJOKENDataTable
        Get
            Return Me.tableTDRENKEIZENTEIJOKEN
        End Get
    End Property
    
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
    Public ReadOnly Property TDZAIKYOUKACALCSIMULATION() As TDZAIKYOUKACALCSIMULATIONDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCSIMULATION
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
    Public ReadOnly Property TDZAIKYOUKACALCKAIYAKU() As TDZAIKYOUKACALCKAIYAKUDataTable
        Get
            Return Me.tableTDZAIKYOUKACALCKAIYAKU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstZaiKyouka02"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstZaiKyouka02.xsd"
        Me.EnforceConstraints = true
        Me.tableTMSIYOUNENSU = New TMSIYOUNENSUDataTable()
        MyBase.Tables.Add(Me.tableTMSIYOUNENSU)
        Me.tableTMSIYOUTI = New TMSIYOUTIDataTable()
        MyBase.Tables.Add(Me.tableTMSIYOUTI)
        Me.tableTMHENREITYPE = New TMHENREITYPEDataTable()
        MyBase.Tables.Add(Me.tableTMHENREITYPE)
        Me.tableTMHENREIRITU = New TMHENREIRITUDataTable()
        MyBase.Tables.Add(Me.tableTMHENREIRITU)
        Me.tableTMYOUYAKUKMK = New TMYOUYAKUKMKDataTable()
        MyBase.Tables.Add(Me.tableTMYOUYAKUKMK)
        Me.tableTMZAIKYOUKACALCUNIQUEKMK = New TMZAIKYOUKACALCUNIQUEKMKDataTable()
        MyBase.Tables.Add(Me.tableTMZAIKYOUKACALCUNIQUEKMK)
        Me.tableTDBUNSEKIH = New TDBUNSEKIHDataTable()
        MyBase.Tables.Add(Me.tableTDBUNSEKIH)
        Me.tableTDRENKEIHOUJIN = New TDRENKEIHOUJINDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIHOUJIN)
        Me.tableTDRENKEIZENTEIJOKEN = New TDRENKEIZENTEIJOKENDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIZENTEIJOKEN)
        Me.tableTDZAIKYOUKACALCHED = New TDZAIKYOUKACALCHEDDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCHED)
        Me.tableTDZAIKYOUKACALCRIEKI = New TDZAIKYOUKACALCRIEKIDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCRIEKI)
        Me.tableTDZAIKYOUKACALCHENREIRITU = New TDZAIKYOUKACALCHENREIRITUDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCHENREIRITU)
        Me.tableTDZAIKYOUKACALCSIMULATION = New TDZAIKYOUKACALCSIMULATIONDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCSIMULATION)
        Me.tableTDZAIKYOUKACALCHENREIGAKU = New TDZAIKYOUKACALCHENREIGAKUDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCHENREIGAKU)
        Me.tableTDZAIKYOUKACALCSAGAKU = New TDZAIKYOUKACALCSAGAKUDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCSAGAKU)
        Me.tableTDZAIKYOUKACALCKAIYAKU = New TDZAIKYOUKACALCKAIYAKUDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKACALCKAIYAKU)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMSIYOUNENSUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMSIYOUNENSURow)
        
        Private columnObjCd As Global.System.Data.DataColumn
        
        Private columnObjNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMSIYOUNENSU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjNml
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMSIYOUNENSURow
            Get
                Return CType(Me.Rows(index),TMSIYOUNENSURow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMSIYOUNENSUDataTable = CType(MyBase.Clone,TMSIYOUNENSUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMSIYOUNENSUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnObjCd = MyBase.Columns("ObjCd")
            Me.columnObjNml = MyBase.Columns("ObjNml")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnObjCd = New Global.System.Data.DataColumn("ObjCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjCd)
            Me.columnObjNml = New Global.System.Data.DataColumn("ObjNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNml)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMSIYOUNENSURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMSIYOUNENSURow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMSIYOUNENSURow
        Inherits Global.System.Data.DataRow
        
        Private tableTMSIYOUNENSU As TMSIYOUNENSUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMSIYOUNENSU = CType(Me.Table,TMSIYOUNENSUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMSIYOUNENSU.ObjCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMSIYOUNENSU' にある列 'ObjCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMSIYOUNENSU.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMSIYOUNENSU.ObjNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMSIYOUNENSU' にある列 'ObjNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMSIYOUNENSU.ObjNmlColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMSIYOUTIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMSIYOUTIRow)
        
        Private columnObjCd As Global.System.Data.DataColumn
        
        Private columnObjNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMSIYOUTI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjNml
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMSIYOUTIRow
            Get
                Return CType(Me.Rows(index),TMSIYOUTIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMSIYOUTIDataTable = CType(MyBase.Clone,TMSIYOUTIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMSIYOUTIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnObjCd = MyBase.Columns("ObjCd")
            Me.columnObjNml = MyBase.Columns("ObjNml")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnObjCd = New Global.System.Data.DataColumn("ObjCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjCd)
            Me.columnObjNml = New Global.System.Data.DataColumn("ObjNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNml)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMSIYOUTIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMSIYOUTIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMSIYOUTIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTMSIYOUTI As TMSIYOUTIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMSIYOUTI = CType(Me.Table,TMSIYOUTIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMSIYOUTI.ObjCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMSIYOUTI' にある列 'ObjCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMSIYOUTI.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMSIYOUTI.ObjNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMSIYOUTI' にある列 'ObjNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMSIYOUTI.ObjNmlColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMHENREITYPEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMHENREITYPERow)
        
        Private columnObjCd As Global.System.Data.DataColumn
        
        Private columnObjNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMHENREITYPE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjNml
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMHENREITYPERow
            Get
                Return CType(Me.Rows(index),TMHENREITYPERow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMHENREITYPEDataTable = CType(MyBase.Clone,TMHENREITYPEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMHENREITYPEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnObjCd = MyBase.Columns("ObjCd")
            Me.columnObjNml = MyBase.Columns("ObjNml")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnObjCd = New Global.System.Data.DataColumn("ObjCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjCd)
            Me.columnObjNml = New Global.System.Data.DataColumn("ObjNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNml)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMHENREITYPERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMHENREITYPERow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMHENREITYPERow
        Inherits Global.System.Data.DataRow
        
        Private tableTMHENREITYPE As TMHENREITYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMHENREITYPE = CType(Me.Table,TMHENREITYPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREITYPE.ObjCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREITYPE' にある列 'ObjCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREITYPE.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREITYPE.ObjNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREITYPE' にある列 'ObjNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREITYPE.ObjNmlColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMHENREIRITUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMHENREIRITURow)
        
        Private columnHenreiRituCd As Global.System.Data.DataColumn
        
        Private columnSonkinRitu As Global.System.Data.DataColumn
        
        Private columnRitu1 As Global.System.Data.DataColumn
        
        Private columnRitu2 As Global.System.Data.DataColumn
        
        Private columnRitu3 As Global.System.Data.DataColumn
        
        Private columnRitu4 As Global.System.Data.DataColumn
        
        Private columnRitu5 As Global.System.Data.DataColumn
        
        Private columnRitu6 As Global.System.Data.DataColumn
        
        Private columnRitu7 As Global.System.Data.DataColumn
        
        Private columnRitu8 As Global.System.Data.DataColumn
        
        Private columnRitu9 As Global.System.Data.DataColumn
        
        Private columnRitu10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMHENREIRITU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HenreiRituCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenreiRituCd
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
        Public ReadOnly Property Ritu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMHENREIRITURow
            Get
                Return CType(Me.Rows(index),TMHENREIRITURow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMHENREIRITUDataTable = CType(MyBase.Clone,TMHENREIRITUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMHENREIRITUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHenreiRituCd = MyBase.Columns("HenreiRituCd")
            Me.columnSonkinRitu = MyBase.Columns("SonkinRitu")
            Me.columnRitu1 = MyBase.Columns("Ritu1")
            Me.columnRitu2 = MyBase.Columns("Ritu2")
            Me.columnRitu3 = MyBase.Columns("Ritu3")
            Me.columnRitu4 = MyBase.Columns("Ritu4")
            Me.columnRitu5 = MyBase.Columns("Ritu5")
            Me.columnRitu6 = MyBase.Columns("Ritu6")
            Me.columnRitu7 = MyBase.Columns("Ritu7")
            Me.columnRitu8 = MyBase.Columns("Ritu8")
            Me.columnRitu9 = MyBase.Columns("Ritu9")
            Me.columnRitu10 = MyBase.Columns("Ritu10")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHenreiRituCd = New Global.System.Data.DataColumn("HenreiRituCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenreiRituCd)
            Me.columnSonkinRitu = New Global.System.Data.DataColumn("SonkinRitu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinRitu)
            Me.columnRitu1 = New Global.System.Data.DataColumn("Ritu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu1)
            Me.columnRitu2 = New Global.System.Data.DataColumn("Ritu2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu2)
            Me.columnRitu3 = New Global.System.Data.DataColumn("Ritu3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu3)
            Me.columnRitu4 = New Global.System.Data.DataColumn("Ritu4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu4)
            Me.columnRitu5 = New Global.System.Data.DataColumn("Ritu5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu5)
            Me.columnRitu6 = New Global.System.Data.DataColumn("Ritu6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu6)
            Me.columnRitu7 = New Global.System.Data.DataColumn("Ritu7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu7)
            Me.columnRitu8 = New Global.System.Data.DataColumn("Ritu8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu8)
            Me.columnRitu9 = New Global.System.Data.DataColumn("Ritu9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu9)
            Me.columnRitu10 = New Global.System.Data.DataColumn("Ritu10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu10)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMHENREIRITURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMHENREIRITURow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMHENREIRITURow
        Inherits Global.System.Data.DataRow
        
        Private tableTMHENREIRITU As TMHENREIRITUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMHENREIRITU = CType(Me.Table,TMHENREIRITUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HenreiRituCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.HenreiRituCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'HenreiRituCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.HenreiRituCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonkinRitu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.SonkinRituColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'SonkinRitu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.SonkinRituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.Ritu1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'Ritu1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.Ritu1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.Ritu2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'Ritu2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.Ritu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.Ritu3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'Ritu3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.Ritu3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.Ritu4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'Ritu4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.Ritu4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.Ritu5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'Ritu5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.Ritu5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.Ritu6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'Ritu6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.Ritu6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.Ritu7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'Ritu7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.Ritu7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.Ritu8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'Ritu8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.Ritu8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.Ritu9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'Ritu9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.Ritu9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMHENREIRITU.Ritu10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHENREIRITU' にある列 'Ritu10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHENREIRITU.Ritu10Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMYOUYAKUKMKDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMYOUYAKUKMKRow)
        
        Private columnHoujinSelKbnCd As Global.System.Data.DataColumn
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnObjNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMYOUYAKUKMK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoujinSelKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoujinSelKbnCd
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
        Public ReadOnly Property ObjNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjNml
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMYOUYAKUKMKRow
            Get
                Return CType(Me.Rows(index),TMYOUYAKUKMKRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMYOUYAKUKMKDataTable = CType(MyBase.Clone,TMYOUYAKUKMKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMYOUYAKUKMKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHoujinSelKbnCd = MyBase.Columns("HoujinSelKbnCd")
            Me.columnYouyakuKmkCd = MyBase.Columns("YouyakuKmkCd")
            Me.columnObjNml = MyBase.Columns("ObjNml")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHoujinSelKbnCd = New Global.System.Data.DataColumn("HoujinSelKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinSelKbnCd)
            Me.columnYouyakuKmkCd = New Global.System.Data.DataColumn("YouyakuKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKmkCd)
            Me.columnObjNml = New Global.System.Data.DataColumn("ObjNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNml)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMYOUYAKUKMKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMYOUYAKUKMKRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMYOUYAKUKMKRow
        Inherits Global.System.Data.DataRow
        
        Private tableTMYOUYAKUKMK As TMYOUYAKUKMKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMYOUYAKUKMK = CType(Me.Table,TMYOUYAKUKMKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoujinSelKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMYOUYAKUKMK.HoujinSelKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMYOUYAKUKMK' にある列 'HoujinSelKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMYOUYAKUKMK.HoujinSelKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMYOUYAKUKMK.YouyakuKmkCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMYOUYAKUKMK' にある列 'YouyakuKmkCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMYOUYAKUKMK.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMYOUYAKUKMK.ObjNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMYOUYAKUKMK' にある列 'ObjNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMYOUYAKUKMK.ObjNmlColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMZAIKYOUKACALCUNIQUEKMKDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMZAIKYOUKACALCUNIQUEKMKRow)
        
        Private columnObjCd As Global.System.Data.DataColumn
        
        Private columnObjNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMZAIKYOUKACALCUNIQUEKMK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjNml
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMZAIKYOUKACALCUNIQUEKMKRow
            Get
                Return CType(Me.Rows(index),TMZAIKYOUKACALCUNIQUEKMKRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMZAIKYOUKACALCUNIQUEKMKDataTable = CType(MyBase.Clone,TMZAIKYOUKACALCUNIQUEKMKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMZAIKYOUKACALCUNIQUEKMKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnObjCd = MyBase.Columns("ObjCd")
            Me.columnObjNml = MyBase.Columns("ObjNml")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnObjCd = New Global.System.Data.DataColumn("ObjCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjCd)
            Me.columnObjNml = New Global.System.Data.DataColumn("ObjNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNml)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMZAIKYOUKACALCUNIQUEKMKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMZAIKYOUKACALCUNIQUEKMKRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMZAIKYOUKACALCUNIQUEKMKRow
        Inherits Global.System.Data.DataRow
        
        Private tableTMZAIKYOUKACALCUNIQUEKMK As TMZAIKYOUKACALCUNIQUEKMKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMZAIKYOUKACALCUNIQUEKMK = CType(Me.Table,TMZAIKYOUKACALCUNIQUEKMKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIKYOUKACALCUNIQUEKMK.ObjCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIKYOUKACALCUNIQUEKMK' にある列 'ObjCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIKYOUKACALCUNIQUEKMK.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIKYOUKACALCUNIQUEKMK.ObjNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIKYOUKACALCUNIQUEKMK' にある列 'ObjNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIKYOUKACALCUNIQUEKMK.ObjNmlColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDBUNSEKIHDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDBUNSEKIHRow)
        
        Private columnHoujinPlSelKbnCd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDBUNSEKIH"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoujinPlSelKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoujinPlSelKbnCd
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDBUNSEKIHRow
            Get
                Return CType(Me.Rows(index),TDBUNSEKIHRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDBUNSEKIHDataTable = CType(MyBase.Clone,TDBUNSEKIHDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDBUNSEKIHDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHoujinPlSelKbnCd = MyBase.Columns("HoujinPlSelKbnCd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHoujinPlSelKbnCd = New Global.System.Data.DataColumn("HoujinPlSelKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinPlSelKbnCd)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDBUNSEKIHRow() As TDBUNSEKIHRow
            Return CType(Me.NewRow,TDBUNSEKIHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDBUNSEKIHRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDBUNSEKIHRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDBUNSEKIHRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDBUNSEKIH As TDBUNSEKIHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDBUNSEKIH = CType(Me.Table,TDBUNSEKIHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoujinPlSelKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.HoujinPlSelKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'HoujinPlSelKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.HoujinPlSelKbnCdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDRENKEIHOUJINDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIHOUJINRow)
        
        Private columnKiSuu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDRENKEIHOUJIN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KiSuuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiSuu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDRENKEIHOUJINRow
            Get
                Return CType(Me.Rows(index),TDRENKEIHOUJINRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDRENKEIHOUJINDataTable = CType(MyBase.Clone,TDRENKEIHOUJINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDRENKEIHOUJINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKiSuu = MyBase.Columns("KiSuu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKiSuu = New Global.System.Data.DataColumn("KiSuu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDRENKEIHOUJINRow() As TDRENKEIHOUJINRow
            Return CType(Me.NewRow,TDRENKEIHOUJINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDRENKEIHOUJINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDRENKEIHOUJINRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDRENKEIHOUJINRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDRENKEIZENTEIJOKENDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIZENTEIJOKENRow)
        
        Private columnJikkouZeiRitu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDRENKEIZENTEIJOKEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JikkouZeiRituColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJikkouZeiRitu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDRENKEIZENTEIJOKENRow
            Get
                Return CType(Me.Rows(index),TDRENKEIZENTEIJOKENRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDRENKEIZENTEIJOKENDataTable = CType(MyBase.Clone,TDRENKEIZENTEIJOKENDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDRENKEIZENTEIJOKENDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJikkouZeiRitu = MyBase.Columns("JikkouZeiRitu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJikkouZeiRitu = New Global.System.Data.DataColumn("JikkouZeiRitu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJikkouZeiRitu)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDRENKEIZENTEIJOKENRow() As TDRENKEIZENTEIJOKENRow
            Return CType(Me.NewRow,TDRENKEIZENTEIJOKENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDRENKEIZENTEIJOKENRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDRENKEIZENTEIJOKENRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDRENKEIZENTEIJOKENRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDRENKEIZENTEIJOKEN As TDRENKEIZENTEIJOKENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDRENKEIZENTEIJOKEN = CType(Me.Table,TDRENKEIZENTEIJOKENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JikkouZeiRitu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIZENTEIJOKEN.JikkouZeiRituColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIZENTEIJOKEN' にある列 'JikkouZeiRitu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIZENTEIJOKEN.JikkouZeiRituColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDZAIKYOUKACALCHEDDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCHEDRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnShiyouNensuCd As Global.System.Data.DataColumn
        
        Private columnShiyouchiCd As Global.System.Data.DataColumn
        
        Private columnNenHokenryou As Global.System.Data.DataColumn
        
        Private columnKaiyakuNen As Global.System.Data.DataColumn
        
        Private columnHenreiRituCd As Global.System.Data.DataColumn
        
        Private columnHokenRuikei As Global.System.Data.DataColumn
        
        Private columnHenreiGaku As Global.System.Data.DataColumn
        
        Private columnSetuzeiGaku As Global.System.Data.DataColumn
        
        Private columnFutanHokenGaku As Global.System.Data.DataColumn
        
        Private columnFutanHokenRitu As Global.System.Data.DataColumn
        
        Private columnHokenRuikeiKai As Global.System.Data.DataColumn
        
        Private columnHenreiGakuKai As Global.System.Data.DataColumn
        
        Private columnSetuzeiGakuKai As Global.System.Data.DataColumn
        
        Private columnFutanHokenGakuKai As Global.System.Data.DataColumn
        
        Private columnFutanHokenRituKai As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property HokenRuikeiKaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHokenRuikeiKai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HenreiGakuKaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenreiGakuKai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SetuzeiGakuKaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetuzeiGakuKai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FutanHokenGakuKaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFutanHokenGakuKai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FutanHokenRituKaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFutanHokenRituKai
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
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIKYOUKACALCHEDDataTable = CType(MyBase.Clone,TDZAIKYOUKACALCHEDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIKYOUKACALCHEDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnShiyouNensuCd = MyBase.Columns("ShiyouNensuCd")
            Me.columnShiyouchiCd = MyBase.Columns("ShiyouchiCd")
            Me.columnNenHokenryou = MyBase.Columns("NenHokenryou")
            Me.columnKaiyakuNen = MyBase.Columns("KaiyakuNen")
            Me.columnHenreiRituCd = MyBase.Columns("HenreiRituCd")
            Me.columnHokenRuikei = MyBase.Columns("HokenRuikei")
            Me.columnHenreiGaku = MyBase.Columns("HenreiGaku")
            Me.columnSetuzeiGaku = MyBase.Columns("SetuzeiGaku")
            Me.columnFutanHokenGaku = MyBase.Columns("FutanHokenGaku")
            Me.columnFutanHokenRitu = MyBase.Columns("FutanHokenRitu")
            Me.columnHokenRuikeiKai = MyBase.Columns("HokenRuikeiKai")
            Me.columnHenreiGakuKai = MyBase.Columns("HenreiGakuKai")
            Me.columnSetuzeiGakuKai = MyBase.Columns("SetuzeiGakuKai")
            Me.columnFutanHokenGakuKai = MyBase.Columns("FutanHokenGakuKai")
            Me.columnFutanHokenRituKai = MyBase.Columns("FutanHokenRituKai")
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
            Me.columnHokenRuikeiKai = New Global.System.Data.DataColumn("HokenRuikeiKai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHokenRuikeiKai)
            Me.columnHenreiGakuKai = New Global.System.Data.DataColumn("HenreiGakuKai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenreiGakuKai)
            Me.columnSetuzeiGakuKai = New Global.System.Data.DataColumn("SetuzeiGakuKai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetuzeiGakuKai)
            Me.columnFutanHokenGakuKai = New Global.System.Data.DataColumn("FutanHokenGakuKai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFutanHokenGakuKai)
            Me.columnFutanHokenRituKai = New Global.System.Data.DataColumn("FutanHokenRituKai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFutanHokenRituKai)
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
    Partial Public Class TDZAIKYOUKACALCHEDRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCHED As TDZAIKYOUKACALCHEDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCHED = CType(Me.Table,TDZAIKYOUKACALCHEDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouNensuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.ShiyouNensuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'ShiyouNensuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.ShiyouNensuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouchiCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.ShiyouchiCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'ShiyouchiCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.ShiyouchiCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NenHokenryou() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.NenHokenryouColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'NenHokenryou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.NenHokenryouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaiyakuNen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.KaiyakuNenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'KaiyakuNen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.KaiyakuNenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HenreiRituCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.HenreiRituCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'HenreiRituCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.HenreiRituCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HokenRuikei() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.HokenRuikeiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'HokenRuikei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.HokenRuikeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HenreiGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.HenreiGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'HenreiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.HenreiGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SetuzeiGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.SetuzeiGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'SetuzeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.SetuzeiGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FutanHokenGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'FutanHokenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FutanHokenRitu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenRituColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'FutanHokenRitu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenRituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HokenRuikeiKai() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.HokenRuikeiKaiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'HokenRuikeiKai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.HokenRuikeiKaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HenreiGakuKai() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.HenreiGakuKaiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'HenreiGakuKai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.HenreiGakuKaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SetuzeiGakuKai() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.SetuzeiGakuKaiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'SetuzeiGakuKai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.SetuzeiGakuKaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FutanHokenGakuKai() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenGakuKaiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'FutanHokenGakuKai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenGakuKaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FutanHokenRituKai() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenRituKaiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'FutanHokenRituKai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenRituKaiColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDZAIKYOUKACALCRIEKIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCRIEKIRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnRowNo As Global.System.Data.DataColumn
        
        Private columnKmkRefKbnCd As Global.System.Data.DataColumn
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnZaiUniqueKmkCd As Global.System.Data.DataColumn
        
        Private columnKinGaku1 As Global.System.Data.DataColumn
        
        Private columnKinGaku2 As Global.System.Data.DataColumn
        
        Private columnKinGaku3 As Global.System.Data.DataColumn
        
        Private columnKinGaku4 As Global.System.Data.DataColumn
        
        Private columnKinGaku5 As Global.System.Data.DataColumn
        
        Private columnKinGaku6 As Global.System.Data.DataColumn
        
        Private columnKinGaku7 As Global.System.Data.DataColumn
        
        Private columnKinGaku8 As Global.System.Data.DataColumn
        
        Private columnKinGaku9 As Global.System.Data.DataColumn
        
        Private columnKinGaku10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIKYOUKACALCRIEKI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property RowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KmkRefKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmkRefKbnCd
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
        Public ReadOnly Property ZaiUniqueKmkCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaiUniqueKmkCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIKYOUKACALCRIEKIRow
            Get
                Return CType(Me.Rows(index),TDZAIKYOUKACALCRIEKIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIKYOUKACALCRIEKIDataTable = CType(MyBase.Clone,TDZAIKYOUKACALCRIEKIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIKYOUKACALCRIEKIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnRowNo = MyBase.Columns("RowNo")
            Me.columnKmkRefKbnCd = MyBase.Columns("KmkRefKbnCd")
            Me.columnYouyakuKmkCd = MyBase.Columns("YouyakuKmkCd")
            Me.columnZaiUniqueKmkCd = MyBase.Columns("ZaiUniqueKmkCd")
            Me.columnKinGaku1 = MyBase.Columns("KinGaku1")
            Me.columnKinGaku2 = MyBase.Columns("KinGaku2")
            Me.columnKinGaku3 = MyBase.Columns("KinGaku3")
            Me.columnKinGaku4 = MyBase.Columns("KinGaku4")
            Me.columnKinGaku5 = MyBase.Columns("KinGaku5")
            Me.columnKinGaku6 = MyBase.Columns("KinGaku6")
            Me.columnKinGaku7 = MyBase.Columns("KinGaku7")
            Me.columnKinGaku8 = MyBase.Columns("KinGaku8")
            Me.columnKinGaku9 = MyBase.Columns("KinGaku9")
            Me.columnKinGaku10 = MyBase.Columns("KinGaku10")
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
            Me.columnRowNo = New Global.System.Data.DataColumn("RowNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNo)
            Me.columnKmkRefKbnCd = New Global.System.Data.DataColumn("KmkRefKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmkRefKbnCd)
            Me.columnYouyakuKmkCd = New Global.System.Data.DataColumn("YouyakuKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKmkCd)
            Me.columnZaiUniqueKmkCd = New Global.System.Data.DataColumn("ZaiUniqueKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaiUniqueKmkCd)
            Me.columnKinGaku1 = New Global.System.Data.DataColumn("KinGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku1)
            Me.columnKinGaku2 = New Global.System.Data.DataColumn("KinGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku2)
            Me.columnKinGaku3 = New Global.System.Data.DataColumn("KinGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku3)
            Me.columnKinGaku4 = New Global.System.Data.DataColumn("KinGaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku4)
            Me.columnKinGaku5 = New Global.System.Data.DataColumn("KinGaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku5)
            Me.columnKinGaku6 = New Global.System.Data.DataColumn("KinGaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku6)
            Me.columnKinGaku7 = New Global.System.Data.DataColumn("KinGaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku7)
            Me.columnKinGaku8 = New Global.System.Data.DataColumn("KinGaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku8)
            Me.columnKinGaku9 = New Global.System.Data.DataColumn("KinGaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku9)
            Me.columnKinGaku10 = New Global.System.Data.DataColumn("KinGaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku10)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIKYOUKACALCRIEKIRow() As TDZAIKYOUKACALCRIEKIRow
            Return CType(Me.NewRow,TDZAIKYOUKACALCRIEKIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIKYOUKACALCRIEKIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIKYOUKACALCRIEKIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIKYOUKACALCRIEKIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCRIEKI As TDZAIKYOUKACALCRIEKIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCRIEKI = CType(Me.Table,TDZAIKYOUKACALCRIEKIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.RowNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'RowNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkRefKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KmkRefKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KmkRefKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KmkRefKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                If Me.IsNull(Me.tableTDZAIKYOUKACALCRIEKI.YouyakuKmkCdColumn) Then Return String.Empty
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.YouyakuKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaiUniqueKmkCd() As String
            Get
                If Me.IsNull(Me.tableTDZAIKYOUKACALCRIEKI.ZaiUniqueKmkCdColumn) Then Return String.Empty
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.ZaiUniqueKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.ZaiUniqueKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KinGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KinGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KinGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KinGaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KinGaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KinGaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KinGaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KinGaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KinGaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KinGaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZaiUniqueKmkCdNull()
            Me(Me.tableTDZAIKYOUKACALCRIEKI.ZaiUniqueKmkCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYouyakuKmkCdNull()
            Me(Me.tableTDZAIKYOUKACALCRIEKI.YouyakuKmkCdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDZAIKYOUKACALCHENREIRITUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCHENREIRITURow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnHenreiRituCd As Global.System.Data.DataColumn
        
        Private columnSonkinRitu As Global.System.Data.DataColumn
        
        Private columnRitu1 As Global.System.Data.DataColumn
        
        Private columnRitu2 As Global.System.Data.DataColumn
        
        Private columnRitu3 As Global.System.Data.DataColumn
        
        Private columnRitu4 As Global.System.Data.DataColumn
        
        Private columnRitu5 As Global.System.Data.DataColumn
        
        Private columnRitu6 As Global.System.Data.DataColumn
        
        Private columnRitu7 As Global.System.Data.DataColumn
        
        Private columnRitu8 As Global.System.Data.DataColumn
        
        Private columnRitu9 As Global.System.Data.DataColumn
        
        Private columnRitu10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIKYOUKACALCHENREIRITU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property HenreiRituCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenreiRituCd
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
        Public ReadOnly Property Ritu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIKYOUKACALCHENREIRITURow
            Get
                Return CType(Me.Rows(index),TDZAIKYOUKACALCHENREIRITURow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIKYOUKACALCHENREIRITUDataTable = CType(MyBase.Clone,TDZAIKYOUKACALCHENREIRITUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIKYOUKACALCHENREIRITUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnHenreiRituCd = MyBase.Columns("HenreiRituCd")
            Me.columnSonkinRitu = MyBase.Columns("SonkinRitu")
            Me.columnRitu1 = MyBase.Columns("Ritu1")
            Me.columnRitu2 = MyBase.Columns("Ritu2")
            Me.columnRitu3 = MyBase.Columns("Ritu3")
            Me.columnRitu4 = MyBase.Columns("Ritu4")
            Me.columnRitu5 = MyBase.Columns("Ritu5")
            Me.columnRitu6 = MyBase.Columns("Ritu6")
            Me.columnRitu7 = MyBase.Columns("Ritu7")
            Me.columnRitu8 = MyBase.Columns("Ritu8")
            Me.columnRitu9 = MyBase.Columns("Ritu9")
            Me.columnRitu10 = MyBase.Columns("Ritu10")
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
            Me.columnHenreiRituCd = New Global.System.Data.DataColumn("HenreiRituCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenreiRituCd)
            Me.columnSonkinRitu = New Global.System.Data.DataColumn("SonkinRitu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinRitu)
            Me.columnRitu1 = New Global.System.Data.DataColumn("Ritu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu1)
            Me.columnRitu2 = New Global.System.Data.DataColumn("Ritu2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu2)
            Me.columnRitu3 = New Global.System.Data.DataColumn("Ritu3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu3)
            Me.columnRitu4 = New Global.System.Data.DataColumn("Ritu4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu4)
            Me.columnRitu5 = New Global.System.Data.DataColumn("Ritu5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu5)
            Me.columnRitu6 = New Global.System.Data.DataColumn("Ritu6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu6)
            Me.columnRitu7 = New Global.System.Data.DataColumn("Ritu7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu7)
            Me.columnRitu8 = New Global.System.Data.DataColumn("Ritu8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu8)
            Me.columnRitu9 = New Global.System.Data.DataColumn("Ritu9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu9)
            Me.columnRitu10 = New Global.System.Data.DataColumn("Ritu10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu10)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIKYOUKACALCHENREIRITURow() As TDZAIKYOUKACALCHENREIRITURow
            Return CType(Me.NewRow,TDZAIKYOUKACALCHENREIRITURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIKYOUKACALCHENREIRITURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIKYOUKACALCHENREIRITURow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIKYOUKACALCHENREIRITURow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCHENREIRITU As TDZAIKYOUKACALCHENREIRITUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCHENREIRITU = CType(Me.Table,TDZAIKYOUKACALCHENREIRITUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HenreiRituCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.HenreiRituCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'HenreiRituCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.HenreiRituCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonkinRitu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.SonkinRituColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'SonkinRitu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.SonkinRituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'Ritu1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'Ritu2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'Ritu3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'Ritu4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'Ritu5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'Ritu6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'Ritu7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'Ritu8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'Ritu9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIRITU' にある列 'Ritu10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu10Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDZAIKYOUKACALCSIMULATIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCSIMULATIONRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnRowNo As Global.System.Data.DataColumn
        
        Private columnKmkRefKbnCd As Global.System.Data.DataColumn
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnZaiUniqueKmkCd As Global.System.Data.DataColumn
        
        Private columnKinGaku1 As Global.System.Data.DataColumn
        
        Private columnKinGaku2 As Global.System.Data.DataColumn
        
        Private columnKinGaku3 As Global.System.Data.DataColumn
        
        Private columnKinGaku4 As Global.System.Data.DataColumn
        
        Private columnKinGaku5 As Global.System.Data.DataColumn
        
        Private columnKinGaku6 As Global.System.Data.DataColumn
        
        Private columnKinGaku7 As Global.System.Data.DataColumn
        
        Private columnKinGaku8 As Global.System.Data.DataColumn
        
        Private columnKinGaku9 As Global.System.Data.DataColumn
        
        Private columnKinGaku10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIKYOUKACALCSIMULATION"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property RowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KmkRefKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmkRefKbnCd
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
        Public ReadOnly Property ZaiUniqueKmkCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaiUniqueKmkCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIKYOUKACALCSIMULATIONRow
            Get
                Return CType(Me.Rows(index),TDZAIKYOUKACALCSIMULATIONRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIKYOUKACALCSIMULATIONDataTable = CType(MyBase.Clone,TDZAIKYOUKACALCSIMULATIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIKYOUKACALCSIMULATIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnRowNo = MyBase.Columns("RowNo")
            Me.columnKmkRefKbnCd = MyBase.Columns("KmkRefKbnCd")
            Me.columnYouyakuKmkCd = MyBase.Columns("YouyakuKmkCd")
            Me.columnZaiUniqueKmkCd = MyBase.Columns("ZaiUniqueKmkCd")
            Me.columnKinGaku1 = MyBase.Columns("KinGaku1")
            Me.columnKinGaku2 = MyBase.Columns("KinGaku2")
            Me.columnKinGaku3 = MyBase.Columns("KinGaku3")
            Me.columnKinGaku4 = MyBase.Columns("KinGaku4")
            Me.columnKinGaku5 = MyBase.Columns("KinGaku5")
            Me.columnKinGaku6 = MyBase.Columns("KinGaku6")
            Me.columnKinGaku7 = MyBase.Columns("KinGaku7")
            Me.columnKinGaku8 = MyBase.Columns("KinGaku8")
            Me.columnKinGaku9 = MyBase.Columns("KinGaku9")
            Me.columnKinGaku10 = MyBase.Columns("KinGaku10")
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
            Me.columnRowNo = New Global.System.Data.DataColumn("RowNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNo)
            Me.columnKmkRefKbnCd = New Global.System.Data.DataColumn("KmkRefKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmkRefKbnCd)
            Me.columnYouyakuKmkCd = New Global.System.Data.DataColumn("YouyakuKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKmkCd)
            Me.columnZaiUniqueKmkCd = New Global.System.Data.DataColumn("ZaiUniqueKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaiUniqueKmkCd)
            Me.columnKinGaku1 = New Global.System.Data.DataColumn("KinGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku1)
            Me.columnKinGaku2 = New Global.System.Data.DataColumn("KinGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku2)
            Me.columnKinGaku3 = New Global.System.Data.DataColumn("KinGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku3)
            Me.columnKinGaku4 = New Global.System.Data.DataColumn("KinGaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku4)
            Me.columnKinGaku5 = New Global.System.Data.DataColumn("KinGaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku5)
            Me.columnKinGaku6 = New Global.System.Data.DataColumn("KinGaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku6)
            Me.columnKinGaku7 = New Global.System.Data.DataColumn("KinGaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku7)
            Me.columnKinGaku8 = New Global.System.Data.DataColumn("KinGaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku8)
            Me.columnKinGaku9 = New Global.System.Data.DataColumn("KinGaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku9)
            Me.columnKinGaku10 = New Global.System.Data.DataColumn("KinGaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku10)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIKYOUKACALCSIMULATIONRow() As TDZAIKYOUKACALCSIMULATIONRow
            Return CType(Me.NewRow,TDZAIKYOUKACALCSIMULATIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIKYOUKACALCSIMULATIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIKYOUKACALCSIMULATIONRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIKYOUKACALCSIMULATIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCSIMULATION As TDZAIKYOUKACALCSIMULATIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCSIMULATION = CType(Me.Table,TDZAIKYOUKACALCSIMULATIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.RowNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'RowNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkRefKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.KmkRefKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'KmkRefKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.KmkRefKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                If Me.IsNull(Me.tableTDZAIKYOUKACALCSIMULATION.YouyakuKmkCdColumn) Then Return String.Empty
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.YouyakuKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaiUniqueKmkCd() As String
            Get
                If Me.IsNull(Me.tableTDZAIKYOUKACALCSIMULATION.ZaiUniqueKmkCdColumn) Then Return String.Empty
                Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.ZaiUniqueKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.ZaiUniqueKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'KinGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'KinGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'KinGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'KinGaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'KinGaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'KinGaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'KinGaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'KinGaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'KinGaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSIMULATION' にある列 'KinGaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSIMULATION.KinGaku10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZaiUniqueKmkCdNull()
            Me(Me.tableTDZAIKYOUKACALCSIMULATION.ZaiUniqueKmkCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYouyakuKmkCdNull()
            Me(Me.tableTDZAIKYOUKACALCSIMULATION.YouyakuKmkCdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDZAIKYOUKACALCHENREIGAKUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCHENREIGAKURow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnRowNo As Global.System.Data.DataColumn
        
        Private columnZaiUniqueKmkCd As Global.System.Data.DataColumn
        
        Private columnKinGaku1 As Global.System.Data.DataColumn
        
        Private columnKinGaku2 As Global.System.Data.DataColumn
        
        Private columnKinGaku3 As Global.System.Data.DataColumn
        
        Private columnKinGaku4 As Global.System.Data.DataColumn
        
        Private columnKinGaku5 As Global.System.Data.DataColumn
        
        Private columnKinGaku6 As Global.System.Data.DataColumn
        
        Private columnKinGaku7 As Global.System.Data.DataColumn
        
        Private columnKinGaku8 As Global.System.Data.DataColumn
        
        Private columnKinGaku9 As Global.System.Data.DataColumn
        
        Private columnKinGaku10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIKYOUKACALCHENREIGAKU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property RowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZaiUniqueKmkCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaiUniqueKmkCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIKYOUKACALCHENREIGAKURow
            Get
                Return CType(Me.Rows(index),TDZAIKYOUKACALCHENREIGAKURow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIKYOUKACALCHENREIGAKUDataTable = CType(MyBase.Clone,TDZAIKYOUKACALCHENREIGAKUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIKYOUKACALCHENREIGAKUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnRowNo = MyBase.Columns("RowNo")
            Me.columnZaiUniqueKmkCd = MyBase.Columns("ZaiUniqueKmkCd")
            Me.columnKinGaku1 = MyBase.Columns("KinGaku1")
            Me.columnKinGaku2 = MyBase.Columns("KinGaku2")
            Me.columnKinGaku3 = MyBase.Columns("KinGaku3")
            Me.columnKinGaku4 = MyBase.Columns("KinGaku4")
            Me.columnKinGaku5 = MyBase.Columns("KinGaku5")
            Me.columnKinGaku6 = MyBase.Columns("KinGaku6")
            Me.columnKinGaku7 = MyBase.Columns("KinGaku7")
            Me.columnKinGaku8 = MyBase.Columns("KinGaku8")
            Me.columnKinGaku9 = MyBase.Columns("KinGaku9")
            Me.columnKinGaku10 = MyBase.Columns("KinGaku10")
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
            Me.columnRowNo = New Global.System.Data.DataColumn("RowNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNo)
            Me.columnZaiUniqueKmkCd = New Global.System.Data.DataColumn("ZaiUniqueKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaiUniqueKmkCd)
            Me.columnKinGaku1 = New Global.System.Data.DataColumn("KinGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku1)
            Me.columnKinGaku2 = New Global.System.Data.DataColumn("KinGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku2)
            Me.columnKinGaku3 = New Global.System.Data.DataColumn("KinGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku3)
            Me.columnKinGaku4 = New Global.System.Data.DataColumn("KinGaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku4)
            Me.columnKinGaku5 = New Global.System.Data.DataColumn("KinGaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku5)
            Me.columnKinGaku6 = New Global.System.Data.DataColumn("KinGaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku6)
            Me.columnKinGaku7 = New Global.System.Data.DataColumn("KinGaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku7)
            Me.columnKinGaku8 = New Global.System.Data.DataColumn("KinGaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku8)
            Me.columnKinGaku9 = New Global.System.Data.DataColumn("KinGaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku9)
            Me.columnKinGaku10 = New Global.System.Data.DataColumn("KinGaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku10)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIKYOUKACALCHENREIGAKURow() As TDZAIKYOUKACALCHENREIGAKURow
            Return CType(Me.NewRow,TDZAIKYOUKACALCHENREIGAKURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIKYOUKACALCHENREIGAKURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIKYOUKACALCHENREIGAKURow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIKYOUKACALCHENREIGAKURow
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
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.RowNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'RowNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaiUniqueKmkCd() As String
            Get
                If Me.IsNull(Me.tableTDZAIKYOUKACALCHENREIGAKU.ZaiUniqueKmkCdColumn) Then Return String.Empty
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
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'KinGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'KinGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'KinGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'KinGaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'KinGaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'KinGaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'KinGaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'KinGaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'KinGaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHENREIGAKU' にある列 'KinGaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIGAKU.KinGaku10Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDZAIKYOUKACALCSAGAKUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCSAGAKURow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnRowNo As Global.System.Data.DataColumn
        
        Private columnZaiUniqueKmkCd As Global.System.Data.DataColumn
        
        Private columnKinGaku1 As Global.System.Data.DataColumn
        
        Private columnKinGaku2 As Global.System.Data.DataColumn
        
        Private columnKinGaku3 As Global.System.Data.DataColumn
        
        Private columnKinGaku4 As Global.System.Data.DataColumn
        
        Private columnKinGaku5 As Global.System.Data.DataColumn
        
        Private columnKinGaku6 As Global.System.Data.DataColumn
        
        Private columnKinGaku7 As Global.System.Data.DataColumn
        
        Private columnKinGaku8 As Global.System.Data.DataColumn
        
        Private columnKinGaku9 As Global.System.Data.DataColumn
        
        Private columnKinGaku10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIKYOUKACALCSAGAKU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property RowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZaiUniqueKmkCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaiUniqueKmkCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIKYOUKACALCSAGAKURow
            Get
                Return CType(Me.Rows(index),TDZAIKYOUKACALCSAGAKURow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIKYOUKACALCSAGAKUDataTable = CType(MyBase.Clone,TDZAIKYOUKACALCSAGAKUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIKYOUKACALCSAGAKUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnRowNo = MyBase.Columns("RowNo")
            Me.columnZaiUniqueKmkCd = MyBase.Columns("ZaiUniqueKmkCd")
            Me.columnKinGaku1 = MyBase.Columns("KinGaku1")
            Me.columnKinGaku2 = MyBase.Columns("KinGaku2")
            Me.columnKinGaku3 = MyBase.Columns("KinGaku3")
            Me.columnKinGaku4 = MyBase.Columns("KinGaku4")
            Me.columnKinGaku5 = MyBase.Columns("KinGaku5")
            Me.columnKinGaku6 = MyBase.Columns("KinGaku6")
            Me.columnKinGaku7 = MyBase.Columns("KinGaku7")
            Me.columnKinGaku8 = MyBase.Columns("KinGaku8")
            Me.columnKinGaku9 = MyBase.Columns("KinGaku9")
            Me.columnKinGaku10 = MyBase.Columns("KinGaku10")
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
            Me.columnRowNo = New Global.System.Data.DataColumn("RowNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNo)
            Me.columnZaiUniqueKmkCd = New Global.System.Data.DataColumn("ZaiUniqueKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaiUniqueKmkCd)
            Me.columnKinGaku1 = New Global.System.Data.DataColumn("KinGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku1)
            Me.columnKinGaku2 = New Global.System.Data.DataColumn("KinGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku2)
            Me.columnKinGaku3 = New Global.System.Data.DataColumn("KinGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku3)
            Me.columnKinGaku4 = New Global.System.Data.DataColumn("KinGaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku4)
            Me.columnKinGaku5 = New Global.System.Data.DataColumn("KinGaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku5)
            Me.columnKinGaku6 = New Global.System.Data.DataColumn("KinGaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku6)
            Me.columnKinGaku7 = New Global.System.Data.DataColumn("KinGaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku7)
            Me.columnKinGaku8 = New Global.System.Data.DataColumn("KinGaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku8)
            Me.columnKinGaku9 = New Global.System.Data.DataColumn("KinGaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku9)
            Me.columnKinGaku10 = New Global.System.Data.DataColumn("KinGaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku10)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIKYOUKACALCSAGAKURow() As TDZAIKYOUKACALCSAGAKURow
            Return CType(Me.NewRow,TDZAIKYOUKACALCSAGAKURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIKYOUKACALCSAGAKURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIKYOUKACALCSAGAKURow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIKYOUKACALCSAGAKURow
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
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.RowNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'RowNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaiUniqueKmkCd() As String
            Get
                If Me.IsNull(Me.tableTDZAIKYOUKACALCSAGAKU.ZaiUniqueKmkCdColumn) Then Return String.Empty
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
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'KinGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'KinGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'KinGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'KinGaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'KinGaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'KinGaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'KinGaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'KinGaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'KinGaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCSAGAKU' にある列 'KinGaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCSAGAKU.KinGaku10Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDZAIKYOUKACALCKAIYAKUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCKAIYAKURow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnRowNo As Global.System.Data.DataColumn
        
        Private columnKmkRefKbnCd As Global.System.Data.DataColumn
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnZaiUniqueKmkCd As Global.System.Data.DataColumn
        
        Private columnKinGaku1 As Global.System.Data.DataColumn
        
        Private columnKinGaku2 As Global.System.Data.DataColumn
        
        Private columnKinGaku3 As Global.System.Data.DataColumn
        
        Private columnKinGaku4 As Global.System.Data.DataColumn
        
        Private columnKinGaku5 As Global.System.Data.DataColumn
        
        Private columnKinGaku6 As Global.System.Data.DataColumn
        
        Private columnKinGaku7 As Global.System.Data.DataColumn
        
        Private columnKinGaku8 As Global.System.Data.DataColumn
        
        Private columnKinGaku9 As Global.System.Data.DataColumn
        
        Private columnKinGaku10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIKYOUKACALCKAIYAKU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property RowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KmkRefKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmkRefKbnCd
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
        Public ReadOnly Property ZaiUniqueKmkCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaiUniqueKmkCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIKYOUKACALCKAIYAKURow
            Get
                Return CType(Me.Rows(index),TDZAIKYOUKACALCKAIYAKURow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIKYOUKACALCKAIYAKUDataTable = CType(MyBase.Clone,TDZAIKYOUKACALCKAIYAKUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIKYOUKACALCKAIYAKUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnRowNo = MyBase.Columns("RowNo")
            Me.columnKmkRefKbnCd = MyBase.Columns("KmkRefKbnCd")
            Me.columnYouyakuKmkCd = MyBase.Columns("YouyakuKmkCd")
            Me.columnZaiUniqueKmkCd = MyBase.Columns("ZaiUniqueKmkCd")
            Me.columnKinGaku1 = MyBase.Columns("KinGaku1")
            Me.columnKinGaku2 = MyBase.Columns("KinGaku2")
            Me.columnKinGaku3 = MyBase.Columns("KinGaku3")
            Me.columnKinGaku4 = MyBase.Columns("KinGaku4")
            Me.columnKinGaku5 = MyBase.Columns("KinGaku5")
            Me.columnKinGaku6 = MyBase.Columns("KinGaku6")
            Me.columnKinGaku7 = MyBase.Columns("KinGaku7")
            Me.columnKinGaku8 = MyBase.Columns("KinGaku8")
            Me.columnKinGaku9 = MyBase.Columns("KinGaku9")
            Me.columnKinGaku10 = MyBase.Columns("KinGaku10")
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
            Me.columnRowNo = New Global.System.Data.DataColumn("RowNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNo)
            Me.columnKmkRefKbnCd = New Global.System.Data.DataColumn("KmkRefKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmkRefKbnCd)
            Me.columnYouyakuKmkCd = New Global.System.Data.DataColumn("YouyakuKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKmkCd)
            Me.columnZaiUniqueKmkCd = New Global.System.Data.DataColumn("ZaiUniqueKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaiUniqueKmkCd)
            Me.columnKinGaku1 = New Global.System.Data.DataColumn("KinGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku1)
            Me.columnKinGaku2 = New Global.System.Data.DataColumn("KinGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku2)
            Me.columnKinGaku3 = New Global.System.Data.DataColumn("KinGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku3)
            Me.columnKinGaku4 = New Global.System.Data.DataColumn("KinGaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku4)
            Me.columnKinGaku5 = New Global.System.Data.DataColumn("KinGaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku5)
            Me.columnKinGaku6 = New Global.System.Data.DataColumn("KinGaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku6)
            Me.columnKinGaku7 = New Global.System.Data.DataColumn("KinGaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku7)
            Me.columnKinGaku8 = New Global.System.Data.DataColumn("KinGaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku8)
            Me.columnKinGaku9 = New Global.System.Data.DataColumn("KinGaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku9)
            Me.columnKinGaku10 = New Global.System.Data.DataColumn("KinGaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku10)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIKYOUKACALCKAIYAKURow() As TDZAIKYOUKACALCKAIYAKURow
            Return CType(Me.NewRow,TDZAIKYOUKACALCKAIYAKURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIKYOUKACALCKAIYAKURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIKYOUKACALCKAIYAKURow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIKYOUKACALCKAIYAKURow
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
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.RowNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'RowNo' の値は DBNull です。", e)
                End Try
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
                If Me.IsNull(Me.tableTDZAIKYOUKACALCKAIYAKU.YouyakuKmkCdColumn) Then Return String.Empty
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
                If Me.IsNull(Me.tableTDZAIKYOUKACALCKAIYAKU.ZaiUniqueKmkCdColumn) Then Return String.Empty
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
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KinGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KinGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KinGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KinGaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KinGaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KinGaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KinGaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KinGaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KinGaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCKAIYAKU' にある列 'KinGaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCKAIYAKU.KinGaku10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZaiUniqueKmkCdNull()
            Me(Me.tableTDZAIKYOUKACALCKAIYAKU.ZaiUniqueKmkCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYouyakuKmkCdNull()
            Me(Me.tableTDZAIKYOUKACALCKAIYAKU.YouyakuKmkCdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
