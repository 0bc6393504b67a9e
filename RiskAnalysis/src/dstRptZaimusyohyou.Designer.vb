'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dstRptZaimusyohyou
    Inherits Global.System.Data.DataSet
    
    Private tableTDRENKEIKIMONTH As TDRENKEIKIMONTHDataTable
    
    Private tableTDBUNSEKIH As TDBUNSEKIHDataTable
    
    Private tableTDRENKEIKINGAKU As TDRENKEIKINGAKUDataTable
    
    Private tableZAIMUSYOHYOU1 As ZAIMUSYOHYOU1DataTable
    
    Private tableZAIMUSYOHYOU2 As ZAIMUSYOHYOU2DataTable
    
    Private tableDISPKI As DISPKIDataTable
    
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
    Public ReadOnly Property TDRENKEIKIMONTH() As TDRENKEIKIMONTHDataTable
        Get
            Return Me.tableTDRENKEIKIMONTH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TDBUNSEKIH() As TDBUNSEKIHDataTable
        Get
            Return Me.tableTDBUNSEKIH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TDRENKEIKINGAKU() As TDRENKEIKINGAKUDataTable
        Get
            Return Me.tableTDRENKEIKINGAKU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property ZAIMUSYOHYOU1() As ZAIMUSYOHYOU1DataTable
        Get
            Return Me.tableZAIMUSYOHYOU1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property ZAIMUSYOHYOU2() As ZAIMUSYOHYOU2DataTable
        Get
            Return Me.tableZAIMUSYOHYOU2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property DISPKI() As DISPKIDataTable
        Get
            Return Me.tableDISPKI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstRptZaimusyohyou"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstRptZaimusyohyou.xsd"
        Me.EnforceConstraints = true
        Me.tableTDRENKEIKIMONTH = New TDRENKEIKIMONTHDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIKIMONTH)
        Me.tableTDBUNSEKIH = New TDBUNSEKIHDataTable()
        MyBase.Tables.Add(Me.tableTDBUNSEKIH)
        Me.tableTDRENKEIKINGAKU = New TDRENKEIKINGAKUDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIKINGAKU)
        Me.tableZAIMUSYOHYOU1 = New ZAIMUSYOHYOU1DataTable()
        MyBase.Tables.Add(Me.tableZAIMUSYOHYOU1)
        Me.tableZAIMUSYOHYOU2 = New ZAIMUSYOHYOU2DataTable()
        MyBase.Tables.Add(Me.tableZAIMUSYOHYOU2)
        Me.tableDISPKI = New DISPKIDataTable()
        MyBase.Tables.Add(Me.tableDISPKI)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDRENKEIKIMONTHDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIKIMONTHRow)
        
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
        Public Property RenKeiKiNoTouKi() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoTouKiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoTouKiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthTouKi() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthTouKiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthTouKiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKiNoBf1() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthBf1() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKiNoBf2() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthBf2() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKiNoBf3() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthBf3() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKiNoBf4() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthBf4() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKiNoBf5() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiKiNoBf5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiMonthBf5() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKIMONTH.RenKeiMonthBf5Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDBUNSEKIHDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDBUNSEKIHRow)
        
        Private columnKityuDataSaiyouKbnCd As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property KityuDataSaiyouKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKityuDataSaiyouKbnCd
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
            Me.columnKityuDataSaiyouKbnCd = MyBase.Columns("KityuDataSaiyouKbnCd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKityuDataSaiyouKbnCd = New Global.System.Data.DataColumn("KityuDataSaiyouKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKityuDataSaiyouKbnCd)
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
        Public Property KityuDataSaiyouKbnCd() As String
            Get
                Return CType(Me(Me.tableTDBUNSEKIH.KityuDataSaiyouKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableTDBUNSEKIH.KityuDataSaiyouKbnCdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDRENKEIKINGAKUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIKINGAKURow)
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnRenKeiKinBf5 As Global.System.Data.DataColumn
        
        Private columnRenKeiKinBf4 As Global.System.Data.DataColumn
        
        Private columnRenKeiKinBf3 As Global.System.Data.DataColumn
        
        Private columnRenKeiKinBf2 As Global.System.Data.DataColumn
        
        Private columnRenKeiKinBf1 As Global.System.Data.DataColumn
        
        Private columnKmkNml As Global.System.Data.DataColumn
        
        Private columnYouyakuKasanKmkKbnCd As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property YouyakuKmkCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYouyakuKmkCd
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
        Public ReadOnly Property KmkNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmkNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YouyakuKasanKmkKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYouyakuKasanKmkKbnCd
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
            Me.columnYouyakuKmkCd = MyBase.Columns("YouyakuKmkCd")
            Me.columnRenKeiKinBf5 = MyBase.Columns("RenKeiKinBf5")
            Me.columnRenKeiKinBf4 = MyBase.Columns("RenKeiKinBf4")
            Me.columnRenKeiKinBf3 = MyBase.Columns("RenKeiKinBf3")
            Me.columnRenKeiKinBf2 = MyBase.Columns("RenKeiKinBf2")
            Me.columnRenKeiKinBf1 = MyBase.Columns("RenKeiKinBf1")
            Me.columnKmkNml = MyBase.Columns("KmkNml")
            Me.columnYouyakuKasanKmkKbnCd = MyBase.Columns("YouyakuKasanKmkKbnCd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYouyakuKmkCd = New Global.System.Data.DataColumn("YouyakuKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKmkCd)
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
            Me.columnKmkNml = New Global.System.Data.DataColumn("KmkNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmkNml)
            Me.columnYouyakuKasanKmkKbnCd = New Global.System.Data.DataColumn("YouyakuKasanKmkKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKasanKmkKbnCd)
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
        Public Property RenKeiKinBf5() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKinBf4() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKinBf3() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKinBf2() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenKeiKinBf1() As Decimal
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenKeiKinBf1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkNml() As String
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.KmkNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.KmkNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKasanKmkKbnCd() As String
            Get
                Return CType(Me(Me.tableTDRENKEIKINGAKU.YouyakuKasanKmkKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.YouyakuKasanKmkKbnCdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ZAIMUSYOHYOU1DataTable
        Inherits Global.System.Data.TypedTableBase(Of ZAIMUSYOHYOU1Row)
        
        Private columnBSKbn As Global.System.Data.DataColumn
        
        Private columnYouyakuKasanKmkKbnCd As Global.System.Data.DataColumn
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnKmkNml As Global.System.Data.DataColumn
        
        Private columnKingaku_5 As Global.System.Data.DataColumn
        
        Private columnKingaku_4 As Global.System.Data.DataColumn
        
        Private columnKingaku_3 As Global.System.Data.DataColumn
        
        Private columnKingaku_2 As Global.System.Data.DataColumn
        
        Private columnKingaku_1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ZAIMUSYOHYOU1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YouyakuKasanKmkKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYouyakuKasanKmkKbnCd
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
        Public ReadOnly Property KmkNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmkNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku_1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZAIMUSYOHYOU1Row
            Get
                Return CType(Me.Rows(index),ZAIMUSYOHYOU1Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZAIMUSYOHYOU1DataTable = CType(MyBase.Clone,ZAIMUSYOHYOU1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZAIMUSYOHYOU1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBSKbn = MyBase.Columns("BSKbn")
            Me.columnYouyakuKasanKmkKbnCd = MyBase.Columns("YouyakuKasanKmkKbnCd")
            Me.columnYouyakuKmkCd = MyBase.Columns("YouyakuKmkCd")
            Me.columnKmkNml = MyBase.Columns("KmkNml")
            Me.columnKingaku_5 = MyBase.Columns("Kingaku_5")
            Me.columnKingaku_4 = MyBase.Columns("Kingaku_4")
            Me.columnKingaku_3 = MyBase.Columns("Kingaku_3")
            Me.columnKingaku_2 = MyBase.Columns("Kingaku_2")
            Me.columnKingaku_1 = MyBase.Columns("Kingaku_1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBSKbn = New Global.System.Data.DataColumn("BSKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSKbn)
            Me.columnYouyakuKasanKmkKbnCd = New Global.System.Data.DataColumn("YouyakuKasanKmkKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKasanKmkKbnCd)
            Me.columnYouyakuKmkCd = New Global.System.Data.DataColumn("YouyakuKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKmkCd)
            Me.columnKmkNml = New Global.System.Data.DataColumn("KmkNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmkNml)
            Me.columnKingaku_5 = New Global.System.Data.DataColumn("Kingaku_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku_5)
            Me.columnKingaku_4 = New Global.System.Data.DataColumn("Kingaku_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku_4)
            Me.columnKingaku_3 = New Global.System.Data.DataColumn("Kingaku_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku_3)
            Me.columnKingaku_2 = New Global.System.Data.DataColumn("Kingaku_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku_2)
            Me.columnKingaku_1 = New Global.System.Data.DataColumn("Kingaku_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku_1)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewZAIMUSYOHYOU1Row() As ZAIMUSYOHYOU1Row
            Return CType(Me.NewRow,ZAIMUSYOHYOU1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZAIMUSYOHYOU1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZAIMUSYOHYOU1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZAIMUSYOHYOU1Row
        Inherits Global.System.Data.DataRow
        
        Private tableZAIMUSYOHYOU1 As ZAIMUSYOHYOU1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZAIMUSYOHYOU1 = CType(Me.Table,ZAIMUSYOHYOU1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSKbn() As String
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU1.BSKbnColumn),String)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU1.BSKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKasanKmkKbnCd() As String
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU1.YouyakuKasanKmkKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU1.YouyakuKasanKmkKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU1.YouyakuKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU1.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkNml() As String
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU1.KmkNmlColumn),String)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU1.KmkNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kingaku_5() As Decimal
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU1.Kingaku_5Column),Decimal)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU1.Kingaku_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kingaku_4() As Decimal
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU1.Kingaku_4Column),Decimal)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU1.Kingaku_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kingaku_3() As Decimal
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU1.Kingaku_3Column),Decimal)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU1.Kingaku_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kingaku_2() As Decimal
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU1.Kingaku_2Column),Decimal)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU1.Kingaku_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kingaku_1() As Decimal
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU1.Kingaku_1Column),Decimal)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU1.Kingaku_1Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ZAIMUSYOHYOU2DataTable
        Inherits Global.System.Data.TypedTableBase(Of ZAIMUSYOHYOU2Row)
        
        Private columnLastRecFlg As Global.System.Data.DataColumn
        
        Private columnYouyakuKasanKmkKbnCd As Global.System.Data.DataColumn
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnKmkNml As Global.System.Data.DataColumn
        
        Private columnKingaku_5 As Global.System.Data.DataColumn
        
        Private columnKingaku_4 As Global.System.Data.DataColumn
        
        Private columnKingaku_3 As Global.System.Data.DataColumn
        
        Private columnKingaku_2 As Global.System.Data.DataColumn
        
        Private columnKingaku_1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ZAIMUSYOHYOU2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastRecFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastRecFlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YouyakuKasanKmkKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYouyakuKasanKmkKbnCd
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
        Public ReadOnly Property KmkNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmkNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kingaku_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku_1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZAIMUSYOHYOU2Row
            Get
                Return CType(Me.Rows(index),ZAIMUSYOHYOU2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZAIMUSYOHYOU2DataTable = CType(MyBase.Clone,ZAIMUSYOHYOU2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZAIMUSYOHYOU2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLastRecFlg = MyBase.Columns("LastRecFlg")
            Me.columnYouyakuKasanKmkKbnCd = MyBase.Columns("YouyakuKasanKmkKbnCd")
            Me.columnYouyakuKmkCd = MyBase.Columns("YouyakuKmkCd")
            Me.columnKmkNml = MyBase.Columns("KmkNml")
            Me.columnKingaku_5 = MyBase.Columns("Kingaku_5")
            Me.columnKingaku_4 = MyBase.Columns("Kingaku_4")
            Me.columnKingaku_3 = MyBase.Columns("Kingaku_3")
            Me.columnKingaku_2 = MyBase.Columns("Kingaku_2")
            Me.columnKingaku_1 = MyBase.Columns("Kingaku_1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLastRecFlg = New Global.System.Data.DataColumn("LastRecFlg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastRecFlg)
            Me.columnYouyakuKasanKmkKbnCd = New Global.System.Data.DataColumn("YouyakuKasanKmkKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKasanKmkKbnCd)
            Me.columnYouyakuKmkCd = New Global.System.Data.DataColumn("YouyakuKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKmkCd)
            Me.columnKmkNml = New Global.System.Data.DataColumn("KmkNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmkNml)
            Me.columnKingaku_5 = New Global.System.Data.DataColumn("Kingaku_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku_5)
            Me.columnKingaku_4 = New Global.System.Data.DataColumn("Kingaku_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku_4)
            Me.columnKingaku_3 = New Global.System.Data.DataColumn("Kingaku_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku_3)
            Me.columnKingaku_2 = New Global.System.Data.DataColumn("Kingaku_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku_2)
            Me.columnKingaku_1 = New Global.System.Data.DataColumn("Kingaku_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku_1)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewZAIMUSYOHYOU2Row() As ZAIMUSYOHYOU2Row
            Return CType(Me.NewRow,ZAIMUSYOHYOU2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZAIMUSYOHYOU2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZAIMUSYOHYOU2Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZAIMUSYOHYOU2Row
        Inherits Global.System.Data.DataRow
        
        Private tableZAIMUSYOHYOU2 As ZAIMUSYOHYOU2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZAIMUSYOHYOU2 = CType(Me.Table,ZAIMUSYOHYOU2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastRecFlg() As String
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU2.LastRecFlgColumn),String)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU2.LastRecFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKasanKmkKbnCd() As String
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU2.YouyakuKasanKmkKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU2.YouyakuKasanKmkKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU2.YouyakuKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU2.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkNml() As String
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU2.KmkNmlColumn),String)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU2.KmkNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kingaku_5() As Decimal
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU2.Kingaku_5Column),Decimal)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU2.Kingaku_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kingaku_4() As Decimal
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU2.Kingaku_4Column),Decimal)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU2.Kingaku_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kingaku_3() As Decimal
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU2.Kingaku_3Column),Decimal)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU2.Kingaku_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kingaku_2() As Decimal
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU2.Kingaku_2Column),Decimal)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU2.Kingaku_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kingaku_1() As Decimal
            Get
                Return CType(Me(Me.tableZAIMUSYOHYOU2.Kingaku_1Column),Decimal)
            End Get
            Set
                Me(Me.tableZAIMUSYOHYOU2.Kingaku_1Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DISPKIDataTable
        Inherits Global.System.Data.TypedTableBase(Of DISPKIRow)
        
        Private columnDispKi_5 As Global.System.Data.DataColumn
        
        Private columnDispKi_4 As Global.System.Data.DataColumn
        
        Private columnDispKi_3 As Global.System.Data.DataColumn
        
        Private columnDispKi_2 As Global.System.Data.DataColumn
        
        Private columnDispKi_1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DISPKI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispKi_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispKi_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispKi_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispKi_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispKi_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispKi_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispKi_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispKi_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispKi_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispKi_1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DISPKIRow
            Get
                Return CType(Me.Rows(index),DISPKIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DISPKIDataTable = CType(MyBase.Clone,DISPKIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DISPKIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDispKi_5 = MyBase.Columns("DispKi_5")
            Me.columnDispKi_4 = MyBase.Columns("DispKi_4")
            Me.columnDispKi_3 = MyBase.Columns("DispKi_3")
            Me.columnDispKi_2 = MyBase.Columns("DispKi_2")
            Me.columnDispKi_1 = MyBase.Columns("DispKi_1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDispKi_5 = New Global.System.Data.DataColumn("DispKi_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispKi_5)
            Me.columnDispKi_4 = New Global.System.Data.DataColumn("DispKi_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispKi_4)
            Me.columnDispKi_3 = New Global.System.Data.DataColumn("DispKi_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispKi_3)
            Me.columnDispKi_2 = New Global.System.Data.DataColumn("DispKi_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispKi_2)
            Me.columnDispKi_1 = New Global.System.Data.DataColumn("DispKi_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispKi_1)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDISPKIRow() As DISPKIRow
            Return CType(Me.NewRow,DISPKIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DISPKIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DISPKIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DISPKIRow
        Inherits Global.System.Data.DataRow
        
        Private tableDISPKI As DISPKIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDISPKI = CType(Me.Table,DISPKIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispKi_5() As String
            Get
                Return CType(Me(Me.tableDISPKI.DispKi_5Column),String)
            End Get
            Set
                Me(Me.tableDISPKI.DispKi_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispKi_4() As String
            Get
                Return CType(Me(Me.tableDISPKI.DispKi_4Column),String)
            End Get
            Set
                Me(Me.tableDISPKI.DispKi_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispKi_3() As String
            Get
                Return CType(Me(Me.tableDISPKI.DispKi_3Column),String)
            End Get
            Set
                Me(Me.tableDISPKI.DispKi_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispKi_2() As String
            Get
                Return CType(Me(Me.tableDISPKI.DispKi_2Column),String)
            End Get
            Set
                Me(Me.tableDISPKI.DispKi_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispKi_1() As String
            Get
                Return CType(Me(Me.tableDISPKI.DispKi_1Column),String)
            End Get
            Set
                Me(Me.tableDISPKI.DispKi_1Column) = value
            End Set
        End Property
    End Class
End Class
