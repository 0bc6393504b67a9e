'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstSystemMain"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dstSystemMain
    Inherits Global.System.Data.DataSet
    
    Private tableTMJIMUSHO As TMJIMUSHODataTable
    
    Private tableLASTHENKOYMD As LASTHENKOYMDDataTable
    
    Private tableDBVERSION As DBVERSIONDataTable
    
    Private tableTMZENTEIJOKEN As TMZENTEIJOKENDataTable
    
    Private tableTMFENRANORKANKYO As TMFENRANORKANKYODataTable
    
    Private tableTDRENKEIKOMONSAKI As TDRENKEIKOMONSAKIDataTable
    
    Private tableTDRENKEIZENTEIJOKEN As TDRENKEIZENTEIJOKENDataTable
    
    Private tableTMHOUJINKETTEI As TMHOUJINKETTEIDataTable
    
    Private tableTDBUNSEKIH As TDBUNSEKIHDataTable
    
    Private tableBUNSEKIRENBAN As BUNSEKIRENBANDataTable
    
    Private tableTDRENKEIKINGAKUPROOF As TDRENKEIKINGAKUPROOFDataTable
    
    Private tableTDRENKEIKIMONTH As TDRENKEIKIMONTHDataTable
    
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
    Public ReadOnly Property TMJIMUSHO() As TMJIMUSHODataTable
        Get
            Return Me.tableTMJIMUSHO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LASTHENKOYMD() As LASTHENKOYMDDataTable
        Get
            Return Me.tableLASTHENKOYMD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DBVERSION() As DBVERSIONDataTable
        Get
            Return Me.tableDBVERSION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMZENTEIJOKEN() As TMZENTEIJOKENDataTable
        Get
            Return Me.tableTMZENTEIJOKEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMFENRANORKANKYO() As TMFENRANORKANKYODataTable
        Get
            Return Me.tableTMFENRANORKANKYO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDRENKEIKOMONSAKI() As TDRENKEIKOMONSAKIDataTable
        Get
            Return Me.tableTDRENKEIKOMONSAKI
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
    Public ReadOnly Property TMHOUJINKETTEI() As TMHOUJINKETTEIDataTable
        Get
            Return Me.tableTMHOUJINKETTEI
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
    Public ReadOnly Property BUNSEKIRENBAN() As BUNSEKIRENBANDataTable
        Get
            Return Me.tableBUNSEKIRENBAN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDRENKEIKINGAKUPROOF() As TDRENKEIKINGAKUPROOFDataTable
        Get
            Return Me.tableTDRENKEIKINGAKUPROOF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDRENKEIKIMONTH() As TDRENKEIKIMONTHDataTable
        Get
            Return Me.tableTDRENKEIKIMONTH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstSystemMain"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstSystemMain.xsd"
        Me.EnforceConstraints = true
        Me.tableTMJIMUSHO = New TMJIMUSHODataTable()
        MyBase.Tables.Add(Me.tableTMJIMUSHO)
        Me.tableLASTHENKOYMD = New LASTHENKOYMDDataTable()
        MyBase.Tables.Add(Me.tableLASTHENKOYMD)
        Me.tableDBVERSION = New DBVERSIONDataTable()
        MyBase.Tables.Add(Me.tableDBVERSION)
        Me.tableTMZENTEIJOKEN = New TMZENTEIJOKENDataTable()
        MyBase.Tables.Add(Me.tableTMZENTEIJOKEN)
        Me.tableTMFENRANORKANKYO = New TMFENRANORKANKYODataTable()
        MyBase.Tables.Add(Me.tableTMFENRANORKANKYO)
        Me.tableTDRENKEIKOMONSAKI = New TDRENKEIKOMONSAKIDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIKOMONSAKI)
        Me.tableTDRENKEIZENTEIJOKEN = New TDRENKEIZENTEIJOKENDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIZENTEIJOKEN)
        Me.tableTMHOUJINKETTEI = New TMHOUJINKETTEIDataTable()
        MyBase.Tables.Add(Me.tableTMHOUJINKETTEI)
        Me.tableTDBUNSEKIH = New TDBUNSEKIHDataTable()
        MyBase.Tables.Add(Me.tableTDBUNSEKIH)
        Me.tableBUNSEKIRENBAN = New BUNSEKIRENBANDataTable()
        MyBase.Tables.Add(Me.tableBUNSEKIRENBAN)
        Me.tableTDRENKEIKINGAKUPROOF = New TDRENKEIKINGAKUPROOFDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIKINGAKUPROOF)
        Me.tableTDRENKEIKIMONTH = New TDRENKEIKIMONTHDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIKIMONTH)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMJIMUSHODataTable
        Inherits Global.System.Data.TypedTableBase(Of TMJIMUSHORow)
        
        Private columnObjNmsl As Global.System.Data.DataColumn
        
        Private columnDairitenNo As Global.System.Data.DataColumn
        
        Private columnAddr1Memo As Global.System.Data.DataColumn
        
        Private columnTelNoNmm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMJIMUSHO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjNmslColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjNmsl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DairitenNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDairitenNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr1MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr1Memo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelNoNmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelNoNmm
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMJIMUSHORow
            Get
                Return CType(Me.Rows(index),TMJIMUSHORow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMJIMUSHODataTable = CType(MyBase.Clone,TMJIMUSHODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMJIMUSHODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnObjNmsl = MyBase.Columns("ObjNmsl")
            Me.columnDairitenNo = MyBase.Columns("DairitenNo")
            Me.columnAddr1Memo = MyBase.Columns("Addr1Memo")
            Me.columnTelNoNmm = MyBase.Columns("TelNoNmm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnObjNmsl = New Global.System.Data.DataColumn("ObjNmsl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNmsl)
            Me.columnDairitenNo = New Global.System.Data.DataColumn("DairitenNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDairitenNo)
            Me.columnAddr1Memo = New Global.System.Data.DataColumn("Addr1Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr1Memo)
            Me.columnTelNoNmm = New Global.System.Data.DataColumn("TelNoNmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelNoNmm)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMJIMUSHORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMJIMUSHORow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMJIMUSHORow
        Inherits Global.System.Data.DataRow
        
        Private tableTMJIMUSHO As TMJIMUSHODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMJIMUSHO = CType(Me.Table,TMJIMUSHODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNmsl() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMJIMUSHO.ObjNmslColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMJIMUSHO' にある列 'ObjNmsl' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMJIMUSHO.ObjNmslColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DairitenNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMJIMUSHO.DairitenNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMJIMUSHO' にある列 'DairitenNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMJIMUSHO.DairitenNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Addr1Memo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMJIMUSHO.Addr1MemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMJIMUSHO' にある列 'Addr1Memo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMJIMUSHO.Addr1MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TelNoNmm() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMJIMUSHO.TelNoNmmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMJIMUSHO' にある列 'TelNoNmm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMJIMUSHO.TelNoNmmColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class LASTHENKOYMDDataTable
        Inherits Global.System.Data.TypedTableBase(Of LASTHENKOYMDRow)
        
        Private columnLastHenkoYmd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LASTHENKOYMD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastHenkoYmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastHenkoYmd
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LASTHENKOYMDRow
            Get
                Return CType(Me.Rows(index),LASTHENKOYMDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LASTHENKOYMDDataTable = CType(MyBase.Clone,LASTHENKOYMDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LASTHENKOYMDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLastHenkoYmd = MyBase.Columns("LastHenkoYmd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLastHenkoYmd = New Global.System.Data.DataColumn("LastHenkoYmd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHenkoYmd)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LASTHENKOYMDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LASTHENKOYMDRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LASTHENKOYMDRow
        Inherits Global.System.Data.DataRow
        
        Private tableLASTHENKOYMD As LASTHENKOYMDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLASTHENKOYMD = CType(Me.Table,LASTHENKOYMDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastHenkoYmd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLASTHENKOYMD.LastHenkoYmdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'LASTHENKOYMD' にある列 'LastHenkoYmd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableLASTHENKOYMD.LastHenkoYmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastHenkoYmdNull() As Boolean
            Return Me.IsNull(Me.tableLASTHENKOYMD.LastHenkoYmdColumn)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class DBVERSIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of DBVERSIONRow)
        
        Private columnDBVersion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DBVERSION"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DBVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDBVersion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DBVERSIONRow
            Get
                Return CType(Me.Rows(index),DBVERSIONRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DBVERSIONDataTable = CType(MyBase.Clone,DBVERSIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DBVERSIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDBVersion = MyBase.Columns("DBVersion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDBVersion = New Global.System.Data.DataColumn("DBVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBVersion)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DBVERSIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DBVERSIONRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DBVERSIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableDBVERSION As DBVERSIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDBVERSION = CType(Me.Table,DBVERSIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DBVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDBVERSION.DBVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DBVERSION' にある列 'DBVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDBVERSION.DBVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDBVersionNull() As Boolean
            Return Me.IsNull(Me.tableDBVERSION.DBVersionColumn)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMZENTEIJOKENDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMZENTEIJOKENRow)
        
        Private columnJikkouZeiRitu As Global.System.Data.DataColumn
        
        Private columnKinGakuTaniCd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMZENTEIJOKEN"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGakuTaniCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGakuTaniCd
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMZENTEIJOKENRow
            Get
                Return CType(Me.Rows(index),TMZENTEIJOKENRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMZENTEIJOKENDataTable = CType(MyBase.Clone,TMZENTEIJOKENDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMZENTEIJOKENDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJikkouZeiRitu = MyBase.Columns("JikkouZeiRitu")
            Me.columnKinGakuTaniCd = MyBase.Columns("KinGakuTaniCd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJikkouZeiRitu = New Global.System.Data.DataColumn("JikkouZeiRitu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJikkouZeiRitu)
            Me.columnKinGakuTaniCd = New Global.System.Data.DataColumn("KinGakuTaniCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGakuTaniCd)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMZENTEIJOKENRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMZENTEIJOKENRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMZENTEIJOKENRow
        Inherits Global.System.Data.DataRow
        
        Private tableTMZENTEIJOKEN As TMZENTEIJOKENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMZENTEIJOKEN = CType(Me.Table,TMZENTEIJOKENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JikkouZeiRitu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZENTEIJOKEN.JikkouZeiRituColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZENTEIJOKEN' にある列 'JikkouZeiRitu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZENTEIJOKEN.JikkouZeiRituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGakuTaniCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZENTEIJOKEN.KinGakuTaniCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZENTEIJOKEN' にある列 'KinGakuTaniCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZENTEIJOKEN.KinGakuTaniCdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMFENRANORKANKYODataTable
        Inherits Global.System.Data.TypedTableBase(Of TMFENRANORKANKYORow)
        
        Private columnNxRenkeiDir As Global.System.Data.DataColumn
        
        Private columnNaviRenkeiDir As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMFENRANORKANKYO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NxRenkeiDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNxRenkeiDir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaviRenkeiDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaviRenkeiDir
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMFENRANORKANKYORow
            Get
                Return CType(Me.Rows(index),TMFENRANORKANKYORow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMFENRANORKANKYODataTable = CType(MyBase.Clone,TMFENRANORKANKYODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMFENRANORKANKYODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNxRenkeiDir = MyBase.Columns("NxRenkeiDir")
            Me.columnNaviRenkeiDir = MyBase.Columns("NaviRenkeiDir")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNxRenkeiDir = New Global.System.Data.DataColumn("NxRenkeiDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNxRenkeiDir)
            Me.columnNaviRenkeiDir = New Global.System.Data.DataColumn("NaviRenkeiDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaviRenkeiDir)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTMFENRANORKANKYORow() As TMFENRANORKANKYORow
            Return CType(Me.NewRow,TMFENRANORKANKYORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMFENRANORKANKYORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMFENRANORKANKYORow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMFENRANORKANKYORow
        Inherits Global.System.Data.DataRow
        
        Private tableTMFENRANORKANKYO As TMFENRANORKANKYODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMFENRANORKANKYO = CType(Me.Table,TMFENRANORKANKYODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NxRenkeiDir() As String
            Get
                If Me.IsNull(Me.tableTMFENRANORKANKYO.NxRenkeiDirColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTMFENRANORKANKYO.NxRenkeiDirColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTMFENRANORKANKYO.NxRenkeiDirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NaviRenkeiDir() As String
            Get
                If Me.IsNull(Me.tableTMFENRANORKANKYO.NaviRenkeiDirColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTMFENRANORKANKYO.NaviRenkeiDirColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTMFENRANORKANKYO.NaviRenkeiDirColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDRENKEIKOMONSAKIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIKOMONSAKIRow)
        
        Private columnKomonsakiNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDRENKEIKOMONSAKI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiNml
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDRENKEIKOMONSAKIRow
            Get
                Return CType(Me.Rows(index),TDRENKEIKOMONSAKIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDRENKEIKOMONSAKIDataTable = CType(MyBase.Clone,TDRENKEIKOMONSAKIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDRENKEIKOMONSAKIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKomonsakiNml = MyBase.Columns("KomonsakiNml")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKomonsakiNml = New Global.System.Data.DataColumn("KomonsakiNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiNml)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDRENKEIKOMONSAKIRow() As TDRENKEIKOMONSAKIRow
            Return CType(Me.NewRow,TDRENKEIKOMONSAKIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDRENKEIKOMONSAKIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDRENKEIKOMONSAKIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDRENKEIKOMONSAKIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDRENKEIKOMONSAKI As TDRENKEIKOMONSAKIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDRENKEIKOMONSAKI = CType(Me.Table,TDRENKEIKOMONSAKIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KomonsakiNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKOMONSAKI.KomonsakiNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKOMONSAKI' にある列 'KomonsakiNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKOMONSAKI.KomonsakiNmlColumn) = value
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
        
        Private columnKinGakuTaniCd As Global.System.Data.DataColumn
        
        Private columnCalcKijyunYmd As Global.System.Data.DataColumn
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGakuTaniCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGakuTaniCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalcKijyunYmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcKijyunYmd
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
            Me.columnKinGakuTaniCd = MyBase.Columns("KinGakuTaniCd")
            Me.columnCalcKijyunYmd = MyBase.Columns("CalcKijyunYmd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJikkouZeiRitu = New Global.System.Data.DataColumn("JikkouZeiRitu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJikkouZeiRitu)
            Me.columnKinGakuTaniCd = New Global.System.Data.DataColumn("KinGakuTaniCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGakuTaniCd)
            Me.columnCalcKijyunYmd = New Global.System.Data.DataColumn("CalcKijyunYmd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcKijyunYmd)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGakuTaniCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIZENTEIJOKEN.KinGakuTaniCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIZENTEIJOKEN' にある列 'KinGakuTaniCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIZENTEIJOKEN.KinGakuTaniCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalcKijyunYmd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIZENTEIJOKEN.CalcKijyunYmdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIZENTEIJOKEN' にある列 'CalcKijyunYmd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIZENTEIJOKEN.CalcKijyunYmdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMHOUJINKETTEIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMHOUJINKETTEIRow)
        
        Private columnHoujinSelKbnCd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMHOUJINKETTEI"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMHOUJINKETTEIRow
            Get
                Return CType(Me.Rows(index),TMHOUJINKETTEIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMHOUJINKETTEIDataTable = CType(MyBase.Clone,TMHOUJINKETTEIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMHOUJINKETTEIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHoujinSelKbnCd = MyBase.Columns("HoujinSelKbnCd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHoujinSelKbnCd = New Global.System.Data.DataColumn("HoujinSelKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinSelKbnCd)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMHOUJINKETTEIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMHOUJINKETTEIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMHOUJINKETTEIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTMHOUJINKETTEI As TMHOUJINKETTEIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMHOUJINKETTEI = CType(Me.Table,TMHOUJINKETTEIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoujinSelKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMHOUJINKETTEI.HoujinSelKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMHOUJINKETTEI' にある列 'HoujinSelKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMHOUJINKETTEI.HoujinSelKbnCdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDBUNSEKIHDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDBUNSEKIHRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnKomonsakiCd As Global.System.Data.DataColumn
        
        Private columnFenraNorRenkeiTantoCd As Global.System.Data.DataColumn
        
        Private columnFenraNorKbnCd As Global.System.Data.DataColumn
        
        Private columnHoujinKbnCd As Global.System.Data.DataColumn
        
        Private columnKouekiHoujinKbnCd As Global.System.Data.DataColumn
        
        Private columnHoujinBsSelKbnCd As Global.System.Data.DataColumn
        
        Private columnHoujinPlSelKbnCd As Global.System.Data.DataColumn
        
        Private columnKityuDataSaiyouKbnCd As Global.System.Data.DataColumn
        
        Private columnYosanHireiHaibunKbnCd As Global.System.Data.DataColumn
        
        Private columnSimulationStartKbnCd As Global.System.Data.DataColumn
        
        Private columnTeianSyoMei As Global.System.Data.DataColumn
        
        Private columnFenraNorRenkeiYmd As Global.System.Data.DataColumn
        
        Private columnHenkoYmd As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property KomonsakiCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FenraNorRenkeiTantoCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFenraNorRenkeiTantoCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FenraNorKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFenraNorKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoujinKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoujinKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KouekiHoujinKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKouekiHoujinKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoujinBsSelKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoujinBsSelKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoujinPlSelKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoujinPlSelKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KityuDataSaiyouKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKityuDataSaiyouKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YosanHireiHaibunKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosanHireiHaibunKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SimulationStartKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSimulationStartKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeianSyoMeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeianSyoMei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FenraNorRenkeiYmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFenraNorRenkeiYmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HenkoYmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenkoYmd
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
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnKomonsakiCd = MyBase.Columns("KomonsakiCd")
            Me.columnFenraNorRenkeiTantoCd = MyBase.Columns("FenraNorRenkeiTantoCd")
            Me.columnFenraNorKbnCd = MyBase.Columns("FenraNorKbnCd")
            Me.columnHoujinKbnCd = MyBase.Columns("HoujinKbnCd")
            Me.columnKouekiHoujinKbnCd = MyBase.Columns("KouekiHoujinKbnCd")
            Me.columnHoujinBsSelKbnCd = MyBase.Columns("HoujinBsSelKbnCd")
            Me.columnHoujinPlSelKbnCd = MyBase.Columns("HoujinPlSelKbnCd")
            Me.columnKityuDataSaiyouKbnCd = MyBase.Columns("KityuDataSaiyouKbnCd")
            Me.columnYosanHireiHaibunKbnCd = MyBase.Columns("YosanHireiHaibunKbnCd")
            Me.columnSimulationStartKbnCd = MyBase.Columns("SimulationStartKbnCd")
            Me.columnTeianSyoMei = MyBase.Columns("TeianSyoMei")
            Me.columnFenraNorRenkeiYmd = MyBase.Columns("FenraNorRenkeiYmd")
            Me.columnHenkoYmd = MyBase.Columns("HenkoYmd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLicenseNo = New Global.System.Data.DataColumn("LicenseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNo)
            Me.columnBunsekiRenban = New Global.System.Data.DataColumn("BunsekiRenban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunsekiRenban)
            Me.columnKomonsakiCd = New Global.System.Data.DataColumn("KomonsakiCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiCd)
            Me.columnFenraNorRenkeiTantoCd = New Global.System.Data.DataColumn("FenraNorRenkeiTantoCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFenraNorRenkeiTantoCd)
            Me.columnFenraNorKbnCd = New Global.System.Data.DataColumn("FenraNorKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFenraNorKbnCd)
            Me.columnHoujinKbnCd = New Global.System.Data.DataColumn("HoujinKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinKbnCd)
            Me.columnKouekiHoujinKbnCd = New Global.System.Data.DataColumn("KouekiHoujinKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKouekiHoujinKbnCd)
            Me.columnHoujinBsSelKbnCd = New Global.System.Data.DataColumn("HoujinBsSelKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinBsSelKbnCd)
            Me.columnHoujinPlSelKbnCd = New Global.System.Data.DataColumn("HoujinPlSelKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinPlSelKbnCd)
            Me.columnKityuDataSaiyouKbnCd = New Global.System.Data.DataColumn("KityuDataSaiyouKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKityuDataSaiyouKbnCd)
            Me.columnYosanHireiHaibunKbnCd = New Global.System.Data.DataColumn("YosanHireiHaibunKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanHireiHaibunKbnCd)
            Me.columnSimulationStartKbnCd = New Global.System.Data.DataColumn("SimulationStartKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSimulationStartKbnCd)
            Me.columnTeianSyoMei = New Global.System.Data.DataColumn("TeianSyoMei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeianSyoMei)
            Me.columnFenraNorRenkeiYmd = New Global.System.Data.DataColumn("FenraNorRenkeiYmd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFenraNorRenkeiYmd)
            Me.columnHenkoYmd = New Global.System.Data.DataColumn("HenkoYmd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenkoYmd)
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
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KomonsakiCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.KomonsakiCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'KomonsakiCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.KomonsakiCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FenraNorRenkeiTantoCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.FenraNorRenkeiTantoCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'FenraNorRenkeiTantoCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.FenraNorRenkeiTantoCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FenraNorKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.FenraNorKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'FenraNorKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.FenraNorKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoujinKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.HoujinKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'HoujinKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.HoujinKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KouekiHoujinKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.KouekiHoujinKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'KouekiHoujinKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.KouekiHoujinKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoujinBsSelKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.HoujinBsSelKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'HoujinBsSelKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.HoujinBsSelKbnCdColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KityuDataSaiyouKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.KityuDataSaiyouKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'KityuDataSaiyouKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.KityuDataSaiyouKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YosanHireiHaibunKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.YosanHireiHaibunKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'YosanHireiHaibunKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.YosanHireiHaibunKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SimulationStartKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.SimulationStartKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'SimulationStartKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.SimulationStartKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TeianSyoMei() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.TeianSyoMeiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'TeianSyoMei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.TeianSyoMeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FenraNorRenkeiYmd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.FenraNorRenkeiYmdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'FenraNorRenkeiYmd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.FenraNorRenkeiYmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HenkoYmd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIH.HenkoYmdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIH' にある列 'HenkoYmd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.HenkoYmdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class BUNSEKIRENBANDataTable
        Inherits Global.System.Data.TypedTableBase(Of BUNSEKIRENBANRow)
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BUNSEKIRENBAN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunsekiRenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunsekiRenban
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BUNSEKIRENBANRow
            Get
                Return CType(Me.Rows(index),BUNSEKIRENBANRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BUNSEKIRENBANDataTable = CType(MyBase.Clone,BUNSEKIRENBANDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BUNSEKIRENBANDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBunsekiRenban = New Global.System.Data.DataColumn("BunsekiRenban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunsekiRenban)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BUNSEKIRENBANRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BUNSEKIRENBANRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BUNSEKIRENBANRow
        Inherits Global.System.Data.DataRow
        
        Private tableBUNSEKIRENBAN As BUNSEKIRENBANDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBUNSEKIRENBAN = CType(Me.Table,BUNSEKIRENBANDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBUNSEKIRENBAN.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BUNSEKIRENBAN' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBUNSEKIRENBAN.BunsekiRenbanColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDRENKEIKINGAKUPROOFDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIKINGAKUPROOFRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnKiSuu As Global.System.Data.DataColumn
        
        Private columnJissekiYosanKbnCd As Global.System.Data.DataColumn
        
        Private columnFenraNorKmkCd As Global.System.Data.DataColumn
        
        Private columnFenraNorKmkNm As Global.System.Data.DataColumn
        
        Private columnSeiZanKbnCd As Global.System.Data.DataColumn
        
        Private columnFenraNorBsPlKbn As Global.System.Data.DataColumn
        
        Private columnKmkBunsekiCd As Global.System.Data.DataColumn
        
        Private columnProofKiSyuZandaka As Global.System.Data.DataColumn
        
        Private columnProof01NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProof02NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProof03NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProof04NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProof05NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProof06NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProof07NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProof08NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProof09NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProof10NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProof11NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProof12NaibuGetudoKinGaku As Global.System.Data.DataColumn
        
        Private columnProofKimatuZanDaka As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDRENKEIKINGAKUPROOF"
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
        Public ReadOnly Property KiSuuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiSuu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JissekiYosanKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJissekiYosanKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FenraNorKmkCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFenraNorKmkCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FenraNorKmkNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFenraNorKmkNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeiZanKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeiZanKbnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FenraNorBsPlKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFenraNorBsPlKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KmkBunsekiCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmkBunsekiCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProofKiSyuZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProofKiSyuZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof01NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof01NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof02NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof02NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof03NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof03NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof04NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof04NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof05NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof05NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof06NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof06NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof07NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof07NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof08NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof08NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof09NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof09NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof10NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof10NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof11NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof11NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proof12NaibuGetudoKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProof12NaibuGetudoKinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProofKimatuZanDakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProofKimatuZanDaka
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDRENKEIKINGAKUPROOFRow
            Get
                Return CType(Me.Rows(index),TDRENKEIKINGAKUPROOFRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDRENKEIKINGAKUPROOFDataTable = CType(MyBase.Clone,TDRENKEIKINGAKUPROOFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDRENKEIKINGAKUPROOFDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnKiSuu = MyBase.Columns("KiSuu")
            Me.columnJissekiYosanKbnCd = MyBase.Columns("JissekiYosanKbnCd")
            Me.columnFenraNorKmkCd = MyBase.Columns("FenraNorKmkCd")
            Me.columnFenraNorKmkNm = MyBase.Columns("FenraNorKmkNm")
            Me.columnSeiZanKbnCd = MyBase.Columns("SeiZanKbnCd")
            Me.columnFenraNorBsPlKbn = MyBase.Columns("FenraNorBsPlKbn")
            Me.columnKmkBunsekiCd = MyBase.Columns("KmkBunsekiCd")
            Me.columnProofKiSyuZandaka = MyBase.Columns("ProofKiSyuZandaka")
            Me.columnProof01NaibuGetudoKinGaku = MyBase.Columns("Proof01NaibuGetudoKinGaku")
            Me.columnProof02NaibuGetudoKinGaku = MyBase.Columns("Proof02NaibuGetudoKinGaku")
            Me.columnProof03NaibuGetudoKinGaku = MyBase.Columns("Proof03NaibuGetudoKinGaku")
            Me.columnProof04NaibuGetudoKinGaku = MyBase.Columns("Proof04NaibuGetudoKinGaku")
            Me.columnProof05NaibuGetudoKinGaku = MyBase.Columns("Proof05NaibuGetudoKinGaku")
            Me.columnProof06NaibuGetudoKinGaku = MyBase.Columns("Proof06NaibuGetudoKinGaku")
            Me.columnProof07NaibuGetudoKinGaku = MyBase.Columns("Proof07NaibuGetudoKinGaku")
            Me.columnProof08NaibuGetudoKinGaku = MyBase.Columns("Proof08NaibuGetudoKinGaku")
            Me.columnProof09NaibuGetudoKinGaku = MyBase.Columns("Proof09NaibuGetudoKinGaku")
            Me.columnProof10NaibuGetudoKinGaku = MyBase.Columns("Proof10NaibuGetudoKinGaku")
            Me.columnProof11NaibuGetudoKinGaku = MyBase.Columns("Proof11NaibuGetudoKinGaku")
            Me.columnProof12NaibuGetudoKinGaku = MyBase.Columns("Proof12NaibuGetudoKinGaku")
            Me.columnProofKimatuZanDaka = MyBase.Columns("ProofKimatuZanDaka")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLicenseNo = New Global.System.Data.DataColumn("LicenseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNo)
            Me.columnBunsekiRenban = New Global.System.Data.DataColumn("BunsekiRenban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunsekiRenban)
            Me.columnKiSuu = New Global.System.Data.DataColumn("KiSuu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu)
            Me.columnJissekiYosanKbnCd = New Global.System.Data.DataColumn("JissekiYosanKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJissekiYosanKbnCd)
            Me.columnFenraNorKmkCd = New Global.System.Data.DataColumn("FenraNorKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFenraNorKmkCd)
            Me.columnFenraNorKmkNm = New Global.System.Data.DataColumn("FenraNorKmkNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFenraNorKmkNm)
            Me.columnSeiZanKbnCd = New Global.System.Data.DataColumn("SeiZanKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeiZanKbnCd)
            Me.columnFenraNorBsPlKbn = New Global.System.Data.DataColumn("FenraNorBsPlKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFenraNorBsPlKbn)
            Me.columnKmkBunsekiCd = New Global.System.Data.DataColumn("KmkBunsekiCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmkBunsekiCd)
            Me.columnProofKiSyuZandaka = New Global.System.Data.DataColumn("ProofKiSyuZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProofKiSyuZandaka)
            Me.columnProof01NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof01NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof01NaibuGetudoKinGaku)
            Me.columnProof02NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof02NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof02NaibuGetudoKinGaku)
            Me.columnProof03NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof03NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof03NaibuGetudoKinGaku)
            Me.columnProof04NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof04NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof04NaibuGetudoKinGaku)
            Me.columnProof05NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof05NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof05NaibuGetudoKinGaku)
            Me.columnProof06NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof06NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof06NaibuGetudoKinGaku)
            Me.columnProof07NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof07NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof07NaibuGetudoKinGaku)
            Me.columnProof08NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof08NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof08NaibuGetudoKinGaku)
            Me.columnProof09NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof09NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof09NaibuGetudoKinGaku)
            Me.columnProof10NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof10NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof10NaibuGetudoKinGaku)
            Me.columnProof11NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof11NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof11NaibuGetudoKinGaku)
            Me.columnProof12NaibuGetudoKinGaku = New Global.System.Data.DataColumn("Proof12NaibuGetudoKinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProof12NaibuGetudoKinGaku)
            Me.columnProofKimatuZanDaka = New Global.System.Data.DataColumn("ProofKimatuZanDaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProofKimatuZanDaka)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDRENKEIKINGAKUPROOFRow() As TDRENKEIKINGAKUPROOFRow
            Return CType(Me.NewRow,TDRENKEIKINGAKUPROOFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDRENKEIKINGAKUPROOFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDRENKEIKINGAKUPROOFRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDRENKEIKINGAKUPROOFRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDRENKEIKINGAKUPROOF As TDRENKEIKINGAKUPROOFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDRENKEIKINGAKUPROOF = CType(Me.Table,TDRENKEIKINGAKUPROOFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.KiSuuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'KiSuu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.KiSuuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JissekiYosanKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.JissekiYosanKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'JissekiYosanKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.JissekiYosanKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FenraNorKmkCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.FenraNorKmkCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'FenraNorKmkCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.FenraNorKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FenraNorKmkNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.FenraNorKmkNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'FenraNorKmkNm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.FenraNorKmkNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeiZanKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.SeiZanKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'SeiZanKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.SeiZanKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FenraNorBsPlKbn() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.FenraNorBsPlKbnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'FenraNorBsPlKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.FenraNorBsPlKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkBunsekiCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.KmkBunsekiCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'KmkBunsekiCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.KmkBunsekiCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProofKiSyuZandaka() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.ProofKiSyuZandakaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'ProofKiSyuZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.ProofKiSyuZandakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof01NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof01NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof01NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof01NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof02NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof02NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof02NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof02NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof03NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof03NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof03NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof03NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof04NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof04NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof04NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof04NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof05NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof05NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof05NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof05NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof06NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof06NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof06NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof06NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof07NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof07NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof07NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof07NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof08NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof08NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof08NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof08NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof09NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof09NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof09NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof09NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof10NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof10NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof10NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof10NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof11NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof11NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof11NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof11NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proof12NaibuGetudoKinGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.Proof12NaibuGetudoKinGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'Proof12NaibuGetudoKinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.Proof12NaibuGetudoKinGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProofKimatuZanDaka() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKUPROOF.ProofKimatuZanDakaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKUPROOF' にある列 'ProofKimatuZanDaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKUPROOF.ProofKimatuZanDakaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDRENKEIKIMONTHDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIKIMONTHRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenKeiKiNoTouKi As Global.System.Data.DataColumn
        
        Private columnRenKeiMonthTouKi As Global.System.Data.DataColumn
        
        Private columnRenKeiKiNoBf1 As Global.System.Data.DataColumn
        
        Private columnRenKeiMonthBf1 As Global.System.Data.DataColumn
        
        Private columnRenKeiKiNoBf2 As Global.System.Data.DataColumn
        
        Private columnRenKeiMonthBf2 As Global.System.Data.DataColumn
        
        Private columnRenKeiKiNoBf3 As Global.System.Data.DataColumn
        
        Private columnRenKeiMonthBf3 As Global.System.Data.DataColumn
        
        Private columnRenKeiKiNoBf4 As Global.System.Data.DataColumn
        
        Private columnRenKeiMonthBf4 As Global.System.Data.DataColumn
        
        Private columnRenKeiKiNoBf5 As Global.System.Data.DataColumn
        
        Private columnRenKeiMonthBf5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDRENKEIKIMONTH"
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
        Public ReadOnly Property RenKeiKiNoTouKiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKiNoTouKi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiMonthTouKiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiMonthTouKi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKiNoBf1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKiNoBf1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiMonthBf1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiMonthBf1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKiNoBf2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKiNoBf2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiMonthBf2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiMonthBf2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKiNoBf3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKiNoBf3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiMonthBf3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiMonthBf3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKiNoBf4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKiNoBf4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiMonthBf4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiMonthBf4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKiNoBf5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKiNoBf5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiMonthBf5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiMonthBf5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDRENKEIKIMONTHRow
            Get
                Return CType(Me.Rows(index),TDRENKEIKIMONTHRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDRENKEIKIMONTHDataTable = CType(MyBase.Clone,TDRENKEIKIMONTHDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDRENKEIKIMONTHDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenKeiKiNoTouKi = MyBase.Columns("RenKeiKiNoTouKi")
            Me.columnRenKeiMonthTouKi = MyBase.Columns("RenKeiMonthTouKi")
            Me.columnRenKeiKiNoBf1 = MyBase.Columns("RenKeiKiNoBf1")
            Me.columnRenKeiMonthBf1 = MyBase.Columns("RenKeiMonthBf1")
            Me.columnRenKeiKiNoBf2 = MyBase.Columns("RenKeiKiNoBf2")
            Me.columnRenKeiMonthBf2 = MyBase.Columns("RenKeiMonthBf2")
            Me.columnRenKeiKiNoBf3 = MyBase.Columns("RenKeiKiNoBf3")
            Me.columnRenKeiMonthBf3 = MyBase.Columns("RenKeiMonthBf3")
            Me.columnRenKeiKiNoBf4 = MyBase.Columns("RenKeiKiNoBf4")
            Me.columnRenKeiMonthBf4 = MyBase.Columns("RenKeiMonthBf4")
            Me.columnRenKeiKiNoBf5 = MyBase.Columns("RenKeiKiNoBf5")
            Me.columnRenKeiMonthBf5 = MyBase.Columns("RenKeiMonthBf5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLicenseNo = New Global.System.Data.DataColumn("LicenseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNo)
            Me.columnBunsekiRenban = New Global.System.Data.DataColumn("BunsekiRenban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunsekiRenban)
            Me.columnRenKeiKiNoTouKi = New Global.System.Data.DataColumn("RenKeiKiNoTouKi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKiNoTouKi)
            Me.columnRenKeiMonthTouKi = New Global.System.Data.DataColumn("RenKeiMonthTouKi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiMonthTouKi)
            Me.columnRenKeiKiNoBf1 = New Global.System.Data.DataColumn("RenKeiKiNoBf1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKiNoBf1)
            Me.columnRenKeiMonthBf1 = New Global.System.Data.DataColumn("RenKeiMonthBf1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiMonthBf1)
            Me.columnRenKeiKiNoBf2 = New Global.System.Data.DataColumn("RenKeiKiNoBf2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKiNoBf2)
            Me.columnRenKeiMonthBf2 = New Global.System.Data.DataColumn("RenKeiMonthBf2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiMonthBf2)
            Me.columnRenKeiKiNoBf3 = New Global.System.Data.DataColumn("RenKeiKiNoBf3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKiNoBf3)
            Me.columnRenKeiMonthBf3 = New Global.System.Data.DataColumn("RenKeiMonthBf3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiMonthBf3)
            Me.columnRenKeiKiNoBf4 = New Global.System.Data.DataColumn("RenKeiKiNoBf4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKiNoBf4)
            Me.columnRenKeiMonthBf4 = New Global.System.Data.DataColumn("RenKeiMonthBf4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiMonthBf4)
            Me.columnRenKeiKiNoBf5 = New Global.System.Data.DataColumn("RenKeiKiNoBf5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiKiNoBf5)
            Me.columnRenKeiMonthBf5 = New Global.System.Data.DataColumn("RenKeiMonthBf5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenKeiMonthBf5)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDRENKEIKIMONTHRow() As TDRENKEIKIMONTHRow
            Return CType(Me.NewRow,TDRENKEIKIMONTHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDRENKEIKIMONTHRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDRENKEIKIMONTHRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDRENKEIKIMONTHRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDRENKEIKIMONTH As TDRENKEIKIMONTHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDRENKEIKIMONTH = CType(Me.Table,TDRENKEIKIMONTHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKiNoTouKi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoTouKiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiKiNoTouKi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoTouKiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthTouKi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthTouKiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiMonthTouKi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthTouKiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKiNoBf1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiKiNoBf1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthBf1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiMonthBf1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKiNoBf2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiKiNoBf2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthBf2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiMonthBf2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKiNoBf3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiKiNoBf3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthBf3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiMonthBf3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKiNoBf4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiKiNoBf4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthBf4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiMonthBf4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKiNoBf5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiKiNoBf5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthBf5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKIMONTH' にある列 'RenKeiMonthBf5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf5Column) = value
            End Set
        End Property
    End Class
End Class
