'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dstRptZenteiMain
    Inherits Global.System.Data.DataSet
    
    Private tableTDRENKEIKOMONSAKI As TDRENKEIKOMONSAKIDataTable
    
    Private tableTDRENKEIDAIHYOSYA As TDRENKEIDAIHYOSYADataTable
    
    Private tableTDRENKEIYAKUIN As TDRENKEIYAKUINDataTable
    
    Private tableTDRENKEIHOUJIN As TDRENKEIHOUJINDataTable
    
    Private tableTDRENKEIZENTEIJOKEN As TDRENKEIZENTEIJOKENDataTable
    
    Private tableZENTEI_MAIN As ZENTEI_MAINDataTable
    
    Private tableZENTEI_SUB As ZENTEI_SUBDataTable
    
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
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TDRENKEIKOMONSAKI() As TDRENKEIKOMONSAKIDataTable
        Get
            Return Me.tableTDRENKEIKOMONSAKI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TDRENKEIDAIHYOSYA() As TDRENKEIDAIHYOSYADataTable
        Get
            Return Me.tableTDRENKEIDAIHYOSYA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TDRENKEIYAKUIN() As TDRENKEIYAKUINDataTable
        Get
            Return Me.tableTDRENKEIYAKUIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TDRENKEIHOUJIN() As TDRENKEIHOUJINDataTable
        Get
            Return Me.tableTDRENKEIHOUJIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TDRENKEIZENTEIJOKEN() As TDRENKEIZENTEIJOKENDataTable
        Get
            Return Me.tableTDRENKEIZENTEIJOKEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property ZENTEI_MAIN() As ZENTEI_MAINDataTable
        Get
            Return Me.tableZENTEI_MAIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property ZENTEI_SUB() As ZENTEI_SUBDataTable
        Get
            Return Me.tableZENTEI_SUB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstRptZenteiMain"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstRptZenteiMain.xsd"
        Me.EnforceConstraints = true
        Me.tableTDRENKEIKOMONSAKI = New TDRENKEIKOMONSAKIDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIKOMONSAKI)
        Me.tableTDRENKEIDAIHYOSYA = New TDRENKEIDAIHYOSYADataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIDAIHYOSYA)
        Me.tableTDRENKEIYAKUIN = New TDRENKEIYAKUINDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIYAKUIN)
        Me.tableTDRENKEIHOUJIN = New TDRENKEIHOUJINDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIHOUJIN)
        Me.tableTDRENKEIZENTEIJOKEN = New TDRENKEIZENTEIJOKENDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIZENTEIJOKEN)
        Me.tableZENTEI_MAIN = New ZENTEI_MAINDataTable()
        MyBase.Tables.Add(Me.tableZENTEI_MAIN)
        Me.tableZENTEI_SUB = New ZENTEI_SUBDataTable()
        MyBase.Tables.Add(Me.tableZENTEI_SUB)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDRENKEIKOMONSAKIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIKOMONSAKIRow)
        
        Private columnKomonsakiNml As Global.System.Data.DataColumn
        
        Private columnPostCdNms As Global.System.Data.DataColumn
        
        Private columnAddr1Memo As Global.System.Data.DataColumn
        
        Private columnAddr2Memo As Global.System.Data.DataColumn
        
        Private columnTelNoNmm As Global.System.Data.DataColumn
        
        Private columnFaxNoNmm As Global.System.Data.DataColumn
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PostCdNmsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCdNms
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
        Public ReadOnly Property Addr2MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr2Memo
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxNoNmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxNoNmm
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
            Me.columnPostCdNms = MyBase.Columns("PostCdNms")
            Me.columnAddr1Memo = MyBase.Columns("Addr1Memo")
            Me.columnAddr2Memo = MyBase.Columns("Addr2Memo")
            Me.columnTelNoNmm = MyBase.Columns("TelNoNmm")
            Me.columnFaxNoNmm = MyBase.Columns("FaxNoNmm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKomonsakiNml = New Global.System.Data.DataColumn("KomonsakiNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiNml)
            Me.columnPostCdNms = New Global.System.Data.DataColumn("PostCdNms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCdNms)
            Me.columnAddr1Memo = New Global.System.Data.DataColumn("Addr1Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr1Memo)
            Me.columnAddr2Memo = New Global.System.Data.DataColumn("Addr2Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr2Memo)
            Me.columnTelNoNmm = New Global.System.Data.DataColumn("TelNoNmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelNoNmm)
            Me.columnFaxNoNmm = New Global.System.Data.DataColumn("FaxNoNmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxNoNmm)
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
                Return CType(Me(Me.tableTDRENKEIKOMONSAKI.KomonsakiNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKOMONSAKI.KomonsakiNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PostCdNms() As String
            Get
                Return CType(Me(Me.tableTDRENKEIKOMONSAKI.PostCdNmsColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKOMONSAKI.PostCdNmsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Addr1Memo() As String
            Get
                Return CType(Me(Me.tableTDRENKEIKOMONSAKI.Addr1MemoColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKOMONSAKI.Addr1MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Addr2Memo() As String
            Get
                Return CType(Me(Me.tableTDRENKEIKOMONSAKI.Addr2MemoColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKOMONSAKI.Addr2MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TelNoNmm() As String
            Get
                Return CType(Me(Me.tableTDRENKEIKOMONSAKI.TelNoNmmColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKOMONSAKI.TelNoNmmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaxNoNmm() As String
            Get
                Return CType(Me(Me.tableTDRENKEIKOMONSAKI.FaxNoNmmColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKOMONSAKI.FaxNoNmmColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDRENKEIDAIHYOSYADataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIDAIHYOSYARow)
        
        Private columnDaihyosyaNml As Global.System.Data.DataColumn
        
        Private columnDaihyosyaKana As Global.System.Data.DataColumn
        
        Private columnYakuSyokuNml As Global.System.Data.DataColumn
        
        Private columnBirthYmd As Global.System.Data.DataColumn
        
        Private columnNenrei As Global.System.Data.DataColumn
        
        Private columnSeibetuNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDRENKEIDAIHYOSYA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaihyosyaNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyosyaNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaihyosyaKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyosyaKana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuSyokuNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuSyokuNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BirthYmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthYmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NenreiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenrei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeibetuNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeibetuNml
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDRENKEIDAIHYOSYARow
            Get
                Return CType(Me.Rows(index),TDRENKEIDAIHYOSYARow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDRENKEIDAIHYOSYADataTable = CType(MyBase.Clone,TDRENKEIDAIHYOSYADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDRENKEIDAIHYOSYADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDaihyosyaNml = MyBase.Columns("DaihyosyaNml")
            Me.columnDaihyosyaKana = MyBase.Columns("DaihyosyaKana")
            Me.columnYakuSyokuNml = MyBase.Columns("YakuSyokuNml")
            Me.columnBirthYmd = MyBase.Columns("BirthYmd")
            Me.columnNenrei = MyBase.Columns("Nenrei")
            Me.columnSeibetuNml = MyBase.Columns("SeibetuNml")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDaihyosyaNml = New Global.System.Data.DataColumn("DaihyosyaNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyosyaNml)
            Me.columnDaihyosyaKana = New Global.System.Data.DataColumn("DaihyosyaKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyosyaKana)
            Me.columnYakuSyokuNml = New Global.System.Data.DataColumn("YakuSyokuNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuSyokuNml)
            Me.columnBirthYmd = New Global.System.Data.DataColumn("BirthYmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthYmd)
            Me.columnNenrei = New Global.System.Data.DataColumn("Nenrei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenrei)
            Me.columnSeibetuNml = New Global.System.Data.DataColumn("SeibetuNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeibetuNml)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDRENKEIDAIHYOSYARow() As TDRENKEIDAIHYOSYARow
            Return CType(Me.NewRow,TDRENKEIDAIHYOSYARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDRENKEIDAIHYOSYARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDRENKEIDAIHYOSYARow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDRENKEIDAIHYOSYARow
        Inherits Global.System.Data.DataRow
        
        Private tableTDRENKEIDAIHYOSYA As TDRENKEIDAIHYOSYADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDRENKEIDAIHYOSYA = CType(Me.Table,TDRENKEIDAIHYOSYADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DaihyosyaNml() As String
            Get
                Return CType(Me(Me.tableTDRENKEIDAIHYOSYA.DaihyosyaNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIDAIHYOSYA.DaihyosyaNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DaihyosyaKana() As String
            Get
                Return CType(Me(Me.tableTDRENKEIDAIHYOSYA.DaihyosyaKanaColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIDAIHYOSYA.DaihyosyaKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuSyokuNml() As String
            Get
                Return CType(Me(Me.tableTDRENKEIDAIHYOSYA.YakuSyokuNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIDAIHYOSYA.YakuSyokuNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BirthYmd() As String
            Get
                Return CType(Me(Me.tableTDRENKEIDAIHYOSYA.BirthYmdColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIDAIHYOSYA.BirthYmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nenrei() As String
            Get
                Return CType(Me(Me.tableTDRENKEIDAIHYOSYA.NenreiColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIDAIHYOSYA.NenreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeibetuNml() As String
            Get
                Return CType(Me(Me.tableTDRENKEIDAIHYOSYA.SeibetuNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIDAIHYOSYA.SeibetuNmlColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDRENKEIYAKUINDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIYAKUINRow)
        
        Private columnYakuinRenBan As Global.System.Data.DataColumn
        
        Private columnYakuinNml As Global.System.Data.DataColumn
        
        Private columnYakuinKana As Global.System.Data.DataColumn
        
        Private columnSeibetuNml As Global.System.Data.DataColumn
        
        Private columnBirthYmd As Global.System.Data.DataColumn
        
        Private columnNenrei As Global.System.Data.DataColumn
        
        Private columnYakuSyokuNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDRENKEIYAKUIN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuinRenBanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinRenBan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuinNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuinKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinKana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeibetuNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeibetuNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BirthYmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthYmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NenreiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenrei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuSyokuNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuSyokuNml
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDRENKEIYAKUINRow
            Get
                Return CType(Me.Rows(index),TDRENKEIYAKUINRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDRENKEIYAKUINDataTable = CType(MyBase.Clone,TDRENKEIYAKUINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDRENKEIYAKUINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYakuinRenBan = MyBase.Columns("YakuinRenBan")
            Me.columnYakuinNml = MyBase.Columns("YakuinNml")
            Me.columnYakuinKana = MyBase.Columns("YakuinKana")
            Me.columnSeibetuNml = MyBase.Columns("SeibetuNml")
            Me.columnBirthYmd = MyBase.Columns("BirthYmd")
            Me.columnNenrei = MyBase.Columns("Nenrei")
            Me.columnYakuSyokuNml = MyBase.Columns("YakuSyokuNml")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYakuinRenBan = New Global.System.Data.DataColumn("YakuinRenBan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinRenBan)
            Me.columnYakuinNml = New Global.System.Data.DataColumn("YakuinNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinNml)
            Me.columnYakuinKana = New Global.System.Data.DataColumn("YakuinKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinKana)
            Me.columnSeibetuNml = New Global.System.Data.DataColumn("SeibetuNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeibetuNml)
            Me.columnBirthYmd = New Global.System.Data.DataColumn("BirthYmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthYmd)
            Me.columnNenrei = New Global.System.Data.DataColumn("Nenrei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenrei)
            Me.columnYakuSyokuNml = New Global.System.Data.DataColumn("YakuSyokuNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuSyokuNml)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDRENKEIYAKUINRow() As TDRENKEIYAKUINRow
            Return CType(Me.NewRow,TDRENKEIYAKUINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDRENKEIYAKUINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDRENKEIYAKUINRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDRENKEIYAKUINRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDRENKEIYAKUIN As TDRENKEIYAKUINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDRENKEIYAKUIN = CType(Me.Table,TDRENKEIYAKUINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinRenBan() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIYAKUIN.YakuinRenBanColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIYAKUIN.YakuinRenBanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinNml() As String
            Get
                Return CType(Me(Me.tableTDRENKEIYAKUIN.YakuinNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIYAKUIN.YakuinNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinKana() As String
            Get
                Return CType(Me(Me.tableTDRENKEIYAKUIN.YakuinKanaColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIYAKUIN.YakuinKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeibetuNml() As String
            Get
                Return CType(Me(Me.tableTDRENKEIYAKUIN.SeibetuNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIYAKUIN.SeibetuNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BirthYmd() As String
            Get
                Return CType(Me(Me.tableTDRENKEIYAKUIN.BirthYmdColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIYAKUIN.BirthYmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nenrei() As String
            Get
                Return CType(Me(Me.tableTDRENKEIYAKUIN.NenreiColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIYAKUIN.NenreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuSyokuNml() As String
            Get
                Return CType(Me(Me.tableTDRENKEIYAKUIN.YakuSyokuNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIYAKUIN.YakuSyokuNmlColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDRENKEIHOUJINDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIHOUJINRow)
        
        Private columnKessanYmdStart As Global.System.Data.DataColumn
        
        Private columnKessanYmdEnd As Global.System.Data.DataColumn
        
        Private columnKiSuu As Global.System.Data.DataColumn
        
        Private columnSeturituYmd As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property KessanYmdStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanYmdStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanYmdEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanYmdEnd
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
        Public ReadOnly Property SeturituYmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeturituYmd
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
            Me.columnKessanYmdStart = MyBase.Columns("KessanYmdStart")
            Me.columnKessanYmdEnd = MyBase.Columns("KessanYmdEnd")
            Me.columnKiSuu = MyBase.Columns("KiSuu")
            Me.columnSeturituYmd = MyBase.Columns("SeturituYmd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKessanYmdStart = New Global.System.Data.DataColumn("KessanYmdStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanYmdStart)
            Me.columnKessanYmdEnd = New Global.System.Data.DataColumn("KessanYmdEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanYmdEnd)
            Me.columnKiSuu = New Global.System.Data.DataColumn("KiSuu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu)
            Me.columnSeturituYmd = New Global.System.Data.DataColumn("SeturituYmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeturituYmd)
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
        Public Property KessanYmdStart() As String
            Get
                Return CType(Me(Me.tableTDRENKEIHOUJIN.KessanYmdStartColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIHOUJIN.KessanYmdStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KessanYmdEnd() As String
            Get
                Return CType(Me(Me.tableTDRENKEIHOUJIN.KessanYmdEndColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIHOUJIN.KessanYmdEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu() As String
            Get
                Return CType(Me(Me.tableTDRENKEIHOUJIN.KiSuuColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIHOUJIN.KiSuuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeturituYmd() As String
            Get
                If Me.IsNull(Me.tableTDRENKEIHOUJIN.SeturituYmdColumn) Then Return String.Empty
                Return CType(Me(Me.tableTDRENKEIHOUJIN.SeturituYmdColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIHOUJIN.SeturituYmdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDRENKEIZENTEIJOKENDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIZENTEIJOKENRow)
        
        Private columnJikkouZeiRitu As Global.System.Data.DataColumn
        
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
            Me.columnCalcKijyunYmd = MyBase.Columns("CalcKijyunYmd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJikkouZeiRitu = New Global.System.Data.DataColumn("JikkouZeiRitu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJikkouZeiRitu)
            Me.columnCalcKijyunYmd = New Global.System.Data.DataColumn("CalcKijyunYmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
        Public Property JikkouZeiRitu() As String
            Get
                Return CType(Me(Me.tableTDRENKEIZENTEIJOKEN.JikkouZeiRituColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIZENTEIJOKEN.JikkouZeiRituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalcKijyunYmd() As String
            Get
                Return CType(Me(Me.tableTDRENKEIZENTEIJOKEN.CalcKijyunYmdColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIZENTEIJOKEN.CalcKijyunYmdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ZENTEI_MAINDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZENTEI_MAINRow)
        
        Private columnKomonsakiNml As Global.System.Data.DataColumn
        
        Private columnPostCdNms As Global.System.Data.DataColumn
        
        Private columnAddr1Memo As Global.System.Data.DataColumn
        
        Private columnAddr2Memo As Global.System.Data.DataColumn
        
        Private columnTelNoNmm As Global.System.Data.DataColumn
        
        Private columnFaxNoNmm As Global.System.Data.DataColumn
        
        Private columnDaihyosyaNml As Global.System.Data.DataColumn
        
        Private columnDaihyosyaKana As Global.System.Data.DataColumn
        
        Private columnYakuSyokuNml As Global.System.Data.DataColumn
        
        Private columnBirthYmd As Global.System.Data.DataColumn
        
        Private columnNenrei As Global.System.Data.DataColumn
        
        Private columnSeibetuNml As Global.System.Data.DataColumn
        
        Private columnKessanYmdStart As Global.System.Data.DataColumn
        
        Private columnKessanYmdEnd As Global.System.Data.DataColumn
        
        Private columnKiSuu As Global.System.Data.DataColumn
        
        Private columnSeturituYmd As Global.System.Data.DataColumn
        
        Private columnJikkouZeiRitu As Global.System.Data.DataColumn
        
        Private columnCalcKijyunYmd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ZENTEI_MAIN"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PostCdNmsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCdNms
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
        Public ReadOnly Property Addr2MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr2Memo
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxNoNmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxNoNmm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaihyosyaNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyosyaNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaihyosyaKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyosyaKana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuSyokuNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuSyokuNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BirthYmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthYmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NenreiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenrei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeibetuNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeibetuNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanYmdStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanYmdStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanYmdEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanYmdEnd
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
        Public ReadOnly Property SeturituYmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeturituYmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JikkouZeiRituColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJikkouZeiRitu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZENTEI_MAINRow
            Get
                Return CType(Me.Rows(index),ZENTEI_MAINRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZENTEI_MAINDataTable = CType(MyBase.Clone,ZENTEI_MAINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZENTEI_MAINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKomonsakiNml = MyBase.Columns("KomonsakiNml")
            Me.columnPostCdNms = MyBase.Columns("PostCdNms")
            Me.columnAddr1Memo = MyBase.Columns("Addr1Memo")
            Me.columnAddr2Memo = MyBase.Columns("Addr2Memo")
            Me.columnTelNoNmm = MyBase.Columns("TelNoNmm")
            Me.columnFaxNoNmm = MyBase.Columns("FaxNoNmm")
            Me.columnDaihyosyaNml = MyBase.Columns("DaihyosyaNml")
            Me.columnDaihyosyaKana = MyBase.Columns("DaihyosyaKana")
            Me.columnYakuSyokuNml = MyBase.Columns("YakuSyokuNml")
            Me.columnBirthYmd = MyBase.Columns("BirthYmd")
            Me.columnNenrei = MyBase.Columns("Nenrei")
            Me.columnSeibetuNml = MyBase.Columns("SeibetuNml")
            Me.columnKessanYmdStart = MyBase.Columns("KessanYmdStart")
            Me.columnKessanYmdEnd = MyBase.Columns("KessanYmdEnd")
            Me.columnKiSuu = MyBase.Columns("KiSuu")
            Me.columnSeturituYmd = MyBase.Columns("SeturituYmd")
            Me.columnJikkouZeiRitu = MyBase.Columns("JikkouZeiRitu")
            Me.columnCalcKijyunYmd = MyBase.Columns("CalcKijyunYmd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKomonsakiNml = New Global.System.Data.DataColumn("KomonsakiNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiNml)
            Me.columnPostCdNms = New Global.System.Data.DataColumn("PostCdNms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCdNms)
            Me.columnAddr1Memo = New Global.System.Data.DataColumn("Addr1Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr1Memo)
            Me.columnAddr2Memo = New Global.System.Data.DataColumn("Addr2Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr2Memo)
            Me.columnTelNoNmm = New Global.System.Data.DataColumn("TelNoNmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelNoNmm)
            Me.columnFaxNoNmm = New Global.System.Data.DataColumn("FaxNoNmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxNoNmm)
            Me.columnDaihyosyaNml = New Global.System.Data.DataColumn("DaihyosyaNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyosyaNml)
            Me.columnDaihyosyaKana = New Global.System.Data.DataColumn("DaihyosyaKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyosyaKana)
            Me.columnYakuSyokuNml = New Global.System.Data.DataColumn("YakuSyokuNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuSyokuNml)
            Me.columnBirthYmd = New Global.System.Data.DataColumn("BirthYmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthYmd)
            Me.columnNenrei = New Global.System.Data.DataColumn("Nenrei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenrei)
            Me.columnSeibetuNml = New Global.System.Data.DataColumn("SeibetuNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeibetuNml)
            Me.columnKessanYmdStart = New Global.System.Data.DataColumn("KessanYmdStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanYmdStart)
            Me.columnKessanYmdEnd = New Global.System.Data.DataColumn("KessanYmdEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanYmdEnd)
            Me.columnKiSuu = New Global.System.Data.DataColumn("KiSuu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu)
            Me.columnSeturituYmd = New Global.System.Data.DataColumn("SeturituYmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeturituYmd)
            Me.columnJikkouZeiRitu = New Global.System.Data.DataColumn("JikkouZeiRitu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJikkouZeiRitu)
            Me.columnCalcKijyunYmd = New Global.System.Data.DataColumn("CalcKijyunYmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcKijyunYmd)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewZENTEI_MAINRow() As ZENTEI_MAINRow
            Return CType(Me.NewRow,ZENTEI_MAINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZENTEI_MAINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZENTEI_MAINRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZENTEI_MAINRow
        Inherits Global.System.Data.DataRow
        
        Private tableZENTEI_MAIN As ZENTEI_MAINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZENTEI_MAIN = CType(Me.Table,ZENTEI_MAINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KomonsakiNml() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.KomonsakiNmlColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.KomonsakiNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PostCdNms() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.PostCdNmsColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.PostCdNmsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Addr1Memo() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.Addr1MemoColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.Addr1MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Addr2Memo() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.Addr2MemoColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.Addr2MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TelNoNmm() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.TelNoNmmColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.TelNoNmmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaxNoNmm() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.FaxNoNmmColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.FaxNoNmmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DaihyosyaNml() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.DaihyosyaNmlColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.DaihyosyaNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DaihyosyaKana() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.DaihyosyaKanaColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.DaihyosyaKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuSyokuNml() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.YakuSyokuNmlColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.YakuSyokuNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BirthYmd() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.BirthYmdColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.BirthYmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nenrei() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.NenreiColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.NenreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeibetuNml() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.SeibetuNmlColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.SeibetuNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KessanYmdStart() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.KessanYmdStartColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.KessanYmdStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KessanYmdEnd() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.KessanYmdEndColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.KessanYmdEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.KiSuuColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.KiSuuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeturituYmd() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.SeturituYmdColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.SeturituYmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JikkouZeiRitu() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.JikkouZeiRituColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.JikkouZeiRituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalcKijyunYmd() As String
            Get
                Return CType(Me(Me.tableZENTEI_MAIN.CalcKijyunYmdColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_MAIN.CalcKijyunYmdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ZENTEI_SUBDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZENTEI_SUBRow)
        
        Private columnYakuinRenBan As Global.System.Data.DataColumn
        
        Private columnYakuinRenBanNm As Global.System.Data.DataColumn
        
        Private columnYakuinNml As Global.System.Data.DataColumn
        
        Private columnYakuinKana As Global.System.Data.DataColumn
        
        Private columnSeibetuNml As Global.System.Data.DataColumn
        
        Private columnBirthYmd As Global.System.Data.DataColumn
        
        Private columnNenrei As Global.System.Data.DataColumn
        
        Private columnYakuSyokuNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ZENTEI_SUB"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuinRenBanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinRenBan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuinRenBanNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinRenBanNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuinNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuinKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinKana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeibetuNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeibetuNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BirthYmdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthYmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NenreiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenrei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuSyokuNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuSyokuNml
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZENTEI_SUBRow
            Get
                Return CType(Me.Rows(index),ZENTEI_SUBRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZENTEI_SUBDataTable = CType(MyBase.Clone,ZENTEI_SUBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZENTEI_SUBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYakuinRenBan = MyBase.Columns("YakuinRenBan")
            Me.columnYakuinRenBanNm = MyBase.Columns("YakuinRenBanNm")
            Me.columnYakuinNml = MyBase.Columns("YakuinNml")
            Me.columnYakuinKana = MyBase.Columns("YakuinKana")
            Me.columnSeibetuNml = MyBase.Columns("SeibetuNml")
            Me.columnBirthYmd = MyBase.Columns("BirthYmd")
            Me.columnNenrei = MyBase.Columns("Nenrei")
            Me.columnYakuSyokuNml = MyBase.Columns("YakuSyokuNml")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYakuinRenBan = New Global.System.Data.DataColumn("YakuinRenBan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinRenBan)
            Me.columnYakuinRenBanNm = New Global.System.Data.DataColumn("YakuinRenBanNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinRenBanNm)
            Me.columnYakuinNml = New Global.System.Data.DataColumn("YakuinNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinNml)
            Me.columnYakuinKana = New Global.System.Data.DataColumn("YakuinKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinKana)
            Me.columnSeibetuNml = New Global.System.Data.DataColumn("SeibetuNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeibetuNml)
            Me.columnBirthYmd = New Global.System.Data.DataColumn("BirthYmd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthYmd)
            Me.columnNenrei = New Global.System.Data.DataColumn("Nenrei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenrei)
            Me.columnYakuSyokuNml = New Global.System.Data.DataColumn("YakuSyokuNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuSyokuNml)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewZENTEI_SUBRow() As ZENTEI_SUBRow
            Return CType(Me.NewRow,ZENTEI_SUBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZENTEI_SUBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZENTEI_SUBRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZENTEI_SUBRow
        Inherits Global.System.Data.DataRow
        
        Private tableZENTEI_SUB As ZENTEI_SUBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZENTEI_SUB = CType(Me.Table,ZENTEI_SUBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinRenBan() As Decimal
            Get
                Return CType(Me(Me.tableZENTEI_SUB.YakuinRenBanColumn),Decimal)
            End Get
            Set
                Me(Me.tableZENTEI_SUB.YakuinRenBanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinRenBanNm() As String
            Get
                Return CType(Me(Me.tableZENTEI_SUB.YakuinRenBanNmColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_SUB.YakuinRenBanNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinNml() As String
            Get
                Return CType(Me(Me.tableZENTEI_SUB.YakuinNmlColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_SUB.YakuinNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinKana() As String
            Get
                Return CType(Me(Me.tableZENTEI_SUB.YakuinKanaColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_SUB.YakuinKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeibetuNml() As String
            Get
                Return CType(Me(Me.tableZENTEI_SUB.SeibetuNmlColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_SUB.SeibetuNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BirthYmd() As String
            Get
                Return CType(Me(Me.tableZENTEI_SUB.BirthYmdColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_SUB.BirthYmdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nenrei() As String
            Get
                Return CType(Me(Me.tableZENTEI_SUB.NenreiColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_SUB.NenreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuSyokuNml() As String
            Get
                Return CType(Me(Me.tableZENTEI_SUB.YakuSyokuNmlColumn),String)
            End Get
            Set
                Me(Me.tableZENTEI_SUB.YakuSyokuNmlColumn) = value
            End Set
        End Property
    End Class
End Class
