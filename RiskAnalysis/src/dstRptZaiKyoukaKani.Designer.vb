'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dstRptZaiKyoukaKani
    Inherits Global.System.Data.DataSet
    
    Private tableTDRPTZAIKYOUKAKANI As TDRPTZAIKYOUKAKANIDataTable
    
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
    Public ReadOnly Property TDRPTZAIKYOUKAKANI() As TDRPTZAIKYOUKAKANIDataTable
        Get
            Return Me.tableTDRPTZAIKYOUKAKANI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstRptZaiKyoukaKani"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstRptZaiKyoukaKani.xsd"
        Me.EnforceConstraints = true
        Me.tableTDRPTZAIKYOUKAKANI = New TDRPTZAIKYOUKAKANIDataTable()
        MyBase.Tables.Add(Me.tableTDRPTZAIKYOUKAKANI)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDRPTZAIKYOUKAKANIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRPTZAIKYOUKAKANIRow)
        
        Private columnRowNo As Global.System.Data.DataColumn
        
        Private columnMaxShiyouNensu As Global.System.Data.DataColumn
        
        Private columnAveShiyouNensu As Global.System.Data.DataColumn
        
        Private columnMinShiyouNensu As Global.System.Data.DataColumn
        
        Private columnMaxRieki As Global.System.Data.DataColumn
        
        Private columnAveRieki As Global.System.Data.DataColumn
        
        Private columnMinRieki As Global.System.Data.DataColumn
        
        Private columnShoyo As Global.System.Data.DataColumn
        
        Private columnMaxHokenryo As Global.System.Data.DataColumn
        
        Private columnAveHokenryo As Global.System.Data.DataColumn
        
        Private columnMinHokenryo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDRPTZAIKYOUKAKANI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxShiyouNensuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxShiyouNensu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AveShiyouNensuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAveShiyouNensu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinShiyouNensuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinShiyouNensu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AveRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAveRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShoyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShoyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxHokenryoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxHokenryo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AveHokenryoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAveHokenryo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinHokenryoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinHokenryo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDRPTZAIKYOUKAKANIRow
            Get
                Return CType(Me.Rows(index),TDRPTZAIKYOUKAKANIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDRPTZAIKYOUKAKANIDataTable = CType(MyBase.Clone,TDRPTZAIKYOUKAKANIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDRPTZAIKYOUKAKANIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRowNo = MyBase.Columns("RowNo")
            Me.columnMaxShiyouNensu = MyBase.Columns("MaxShiyouNensu")
            Me.columnAveShiyouNensu = MyBase.Columns("AveShiyouNensu")
            Me.columnMinShiyouNensu = MyBase.Columns("MinShiyouNensu")
            Me.columnMaxRieki = MyBase.Columns("MaxRieki")
            Me.columnAveRieki = MyBase.Columns("AveRieki")
            Me.columnMinRieki = MyBase.Columns("MinRieki")
            Me.columnShoyo = MyBase.Columns("Shoyo")
            Me.columnMaxHokenryo = MyBase.Columns("MaxHokenryo")
            Me.columnAveHokenryo = MyBase.Columns("AveHokenryo")
            Me.columnMinHokenryo = MyBase.Columns("MinHokenryo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRowNo = New Global.System.Data.DataColumn("RowNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNo)
            Me.columnMaxShiyouNensu = New Global.System.Data.DataColumn("MaxShiyouNensu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxShiyouNensu)
            Me.columnAveShiyouNensu = New Global.System.Data.DataColumn("AveShiyouNensu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAveShiyouNensu)
            Me.columnMinShiyouNensu = New Global.System.Data.DataColumn("MinShiyouNensu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinShiyouNensu)
            Me.columnMaxRieki = New Global.System.Data.DataColumn("MaxRieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxRieki)
            Me.columnAveRieki = New Global.System.Data.DataColumn("AveRieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAveRieki)
            Me.columnMinRieki = New Global.System.Data.DataColumn("MinRieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinRieki)
            Me.columnShoyo = New Global.System.Data.DataColumn("Shoyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoyo)
            Me.columnMaxHokenryo = New Global.System.Data.DataColumn("MaxHokenryo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxHokenryo)
            Me.columnAveHokenryo = New Global.System.Data.DataColumn("AveHokenryo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAveHokenryo)
            Me.columnMinHokenryo = New Global.System.Data.DataColumn("MinHokenryo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinHokenryo)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDRPTZAIKYOUKAKANIRow() As TDRPTZAIKYOUKAKANIRow
            Return CType(Me.NewRow,TDRPTZAIKYOUKAKANIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDRPTZAIKYOUKAKANIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDRPTZAIKYOUKAKANIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDRPTZAIKYOUKAKANIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDRPTZAIKYOUKAKANI As TDRPTZAIKYOUKAKANIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDRPTZAIKYOUKAKANI = CType(Me.Table,TDRPTZAIKYOUKAKANIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Return CType(Me(Me.tableTDRPTZAIKYOUKAKANI.RowNoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRPTZAIKYOUKAKANI.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxShiyouNensu() As String
            Get
                Return CType(Me(Me.tableTDRPTZAIKYOUKAKANI.MaxShiyouNensuColumn),String)
            End Get
            Set
                Me(Me.tableTDRPTZAIKYOUKAKANI.MaxShiyouNensuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AveShiyouNensu() As String
            Get
                Return CType(Me(Me.tableTDRPTZAIKYOUKAKANI.AveShiyouNensuColumn),String)
            End Get
            Set
                Me(Me.tableTDRPTZAIKYOUKAKANI.AveShiyouNensuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinShiyouNensu() As String
            Get
                Return CType(Me(Me.tableTDRPTZAIKYOUKAKANI.MinShiyouNensuColumn),String)
            End Get
            Set
                Me(Me.tableTDRPTZAIKYOUKAKANI.MinShiyouNensuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxRieki() As Decimal
            Get
                Return CType(Me(Me.tableTDRPTZAIKYOUKAKANI.MaxRiekiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRPTZAIKYOUKAKANI.MaxRiekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AveRieki() As Decimal
            Get
                Return CType(Me(Me.tableTDRPTZAIKYOUKAKANI.AveRiekiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRPTZAIKYOUKAKANI.AveRiekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinRieki() As Decimal
            Get
                Return CType(Me(Me.tableTDRPTZAIKYOUKAKANI.MinRiekiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRPTZAIKYOUKAKANI.MinRiekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shoyo() As Decimal
            Get
                Return CType(Me(Me.tableTDRPTZAIKYOUKAKANI.ShoyoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRPTZAIKYOUKAKANI.ShoyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxHokenryo() As Decimal
            Get
                Return CType(Me(Me.tableTDRPTZAIKYOUKAKANI.MaxHokenryoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRPTZAIKYOUKAKANI.MaxHokenryoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AveHokenryo() As Decimal
            Get
                Return CType(Me(Me.tableTDRPTZAIKYOUKAKANI.AveHokenryoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRPTZAIKYOUKAKANI.AveHokenryoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinHokenryo() As Decimal
            Get
                Return CType(Me(Me.tableTDRPTZAIKYOUKAKANI.MinHokenryoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRPTZAIKYOUKAKANI.MinHokenryoColumn) = value
            End Set
        End Property
    End Class
End Class
