'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dstRptTaishokuKouseki
    Inherits Global.System.Data.DataSet
    
    Private tableTDTAISHOKUKOUSEKI As TDTAISHOKUKOUSEKIDataTable
    
    Private tableTDYAKUSHOKUSETTEITAIKOUSEKI As TDYAKUSHOKUSETTEITAIKOUSEKIDataTable
    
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
    Public ReadOnly Property TDTAISHOKUKOUSEKI() As TDTAISHOKUKOUSEKIDataTable
        Get
            Return Me.tableTDTAISHOKUKOUSEKI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TDYAKUSHOKUSETTEITAIKOUSEKI() As TDYAKUSHOKUSETTEITAIKOUSEKIDataTable
        Get
            Return Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstRptTaishokuKouseki"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstRptTaishokuKouseki.xsd"
        Me.EnforceConstraints = true
        Me.tableTDTAISHOKUKOUSEKI = New TDTAISHOKUKOUSEKIDataTable()
        MyBase.Tables.Add(Me.tableTDTAISHOKUKOUSEKI)
        Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI = New TDYAKUSHOKUSETTEITAIKOUSEKIDataTable()
        MyBase.Tables.Add(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDTAISHOKUKOUSEKIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDTAISHOKUKOUSEKIRow)
        
        Private columnYakuinRenBan As Global.System.Data.DataColumn
        
        Private columnYakuinNml As Global.System.Data.DataColumn
        
        Private columnNenrei As Global.System.Data.DataColumn
        
        Private columnYakushokuNm As Global.System.Data.DataColumn
        
        Private columnZaininKikan As Global.System.Data.DataColumn
        
        Private columnLastHoshuTsukigaku As Global.System.Data.DataColumn
        
        Private columnLastYakushokuNm As Global.System.Data.DataColumn
        
        Private columnTaishokuKin As Global.System.Data.DataColumn
        
        Private columnKoroKasanKin As Global.System.Data.DataColumn
        
        Private columnTaishokuKoroKin As Global.System.Data.DataColumn
        
        Private columnChoiKinGyomuChu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDTAISHOKUKOUSEKI"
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
        Public ReadOnly Property NenreiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenrei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakushokuNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakushokuNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZaininKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaininKikan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastHoshuTsukigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastHoshuTsukigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastYakushokuNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastYakushokuNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaishokuKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaishokuKin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoroKasanKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoroKasanKin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaishokuKoroKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaishokuKoroKin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoiKinGyomuChuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoiKinGyomuChu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDTAISHOKUKOUSEKIRow
            Get
                Return CType(Me.Rows(index),TDTAISHOKUKOUSEKIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDTAISHOKUKOUSEKIDataTable = CType(MyBase.Clone,TDTAISHOKUKOUSEKIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDTAISHOKUKOUSEKIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYakuinRenBan = MyBase.Columns("YakuinRenBan")
            Me.columnYakuinNml = MyBase.Columns("YakuinNml")
            Me.columnNenrei = MyBase.Columns("Nenrei")
            Me.columnYakushokuNm = MyBase.Columns("YakushokuNm")
            Me.columnZaininKikan = MyBase.Columns("ZaininKikan")
            Me.columnLastHoshuTsukigaku = MyBase.Columns("LastHoshuTsukigaku")
            Me.columnLastYakushokuNm = MyBase.Columns("LastYakushokuNm")
            Me.columnTaishokuKin = MyBase.Columns("TaishokuKin")
            Me.columnKoroKasanKin = MyBase.Columns("KoroKasanKin")
            Me.columnTaishokuKoroKin = MyBase.Columns("TaishokuKoroKin")
            Me.columnChoiKinGyomuChu = MyBase.Columns("ChoiKinGyomuChu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYakuinRenBan = New Global.System.Data.DataColumn("YakuinRenBan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinRenBan)
            Me.columnYakuinNml = New Global.System.Data.DataColumn("YakuinNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinNml)
            Me.columnNenrei = New Global.System.Data.DataColumn("Nenrei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenrei)
            Me.columnYakushokuNm = New Global.System.Data.DataColumn("YakushokuNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakushokuNm)
            Me.columnZaininKikan = New Global.System.Data.DataColumn("ZaininKikan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaininKikan)
            Me.columnLastHoshuTsukigaku = New Global.System.Data.DataColumn("LastHoshuTsukigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHoshuTsukigaku)
            Me.columnLastYakushokuNm = New Global.System.Data.DataColumn("LastYakushokuNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastYakushokuNm)
            Me.columnTaishokuKin = New Global.System.Data.DataColumn("TaishokuKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishokuKin)
            Me.columnKoroKasanKin = New Global.System.Data.DataColumn("KoroKasanKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoroKasanKin)
            Me.columnTaishokuKoroKin = New Global.System.Data.DataColumn("TaishokuKoroKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishokuKoroKin)
            Me.columnChoiKinGyomuChu = New Global.System.Data.DataColumn("ChoiKinGyomuChu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoiKinGyomuChu)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDTAISHOKUKOUSEKIRow() As TDTAISHOKUKOUSEKIRow
            Return CType(Me.NewRow,TDTAISHOKUKOUSEKIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDTAISHOKUKOUSEKIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDTAISHOKUKOUSEKIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDTAISHOKUKOUSEKIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDTAISHOKUKOUSEKI As TDTAISHOKUKOUSEKIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDTAISHOKUKOUSEKI = CType(Me.Table,TDTAISHOKUKOUSEKIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinRenBan() As Decimal
            Get
                Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.YakuinRenBanColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.YakuinRenBanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinNml() As String
            Get
                Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.YakuinNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.YakuinNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nenrei() As Decimal
            Get
                Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.NenreiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.NenreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakushokuNm() As String
            Get
                Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.YakushokuNmColumn),String)
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.YakushokuNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaininKikan() As Decimal
            Get
                Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.ZaininKikanColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.ZaininKikanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastHoshuTsukigaku() As Decimal
            Get
                Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.LastHoshuTsukigakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.LastHoshuTsukigakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastYakushokuNm() As String
            Get
                Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.LastYakushokuNmColumn),String)
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.LastYakushokuNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaishokuKin() As Decimal
            Get
                Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.TaishokuKinColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.TaishokuKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KoroKasanKin() As Decimal
            Get
                Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.KoroKasanKinColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.KoroKasanKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaishokuKoroKin() As Decimal
            Get
                Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.TaishokuKoroKinColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.TaishokuKoroKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChoiKinGyomuChu() As Decimal
            Get
                Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.ChoiKinGyomuChuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.ChoiKinGyomuChuColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDYAKUSHOKUSETTEITAIKOUSEKIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDYAKUSHOKUSETTEITAIKOUSEKIRow)
        
        Private columnYakushokuCd As Global.System.Data.DataColumn
        
        Private columnYakuSyokuNml As Global.System.Data.DataColumn
        
        Private columnKousekiRate As Global.System.Data.DataColumn
        
        Private columnKoroKasanRate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDYAKUSHOKUSETTEITAIKOUSEKI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakushokuCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakushokuCd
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
        Public ReadOnly Property KousekiRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKousekiRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoroKasanRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoroKasanRate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDYAKUSHOKUSETTEITAIKOUSEKIRow
            Get
                Return CType(Me.Rows(index),TDYAKUSHOKUSETTEITAIKOUSEKIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDYAKUSHOKUSETTEITAIKOUSEKIDataTable = CType(MyBase.Clone,TDYAKUSHOKUSETTEITAIKOUSEKIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDYAKUSHOKUSETTEITAIKOUSEKIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYakushokuCd = MyBase.Columns("YakushokuCd")
            Me.columnYakuSyokuNml = MyBase.Columns("YakuSyokuNml")
            Me.columnKousekiRate = MyBase.Columns("KousekiRate")
            Me.columnKoroKasanRate = MyBase.Columns("KoroKasanRate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYakushokuCd = New Global.System.Data.DataColumn("YakushokuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakushokuCd)
            Me.columnYakuSyokuNml = New Global.System.Data.DataColumn("YakuSyokuNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuSyokuNml)
            Me.columnKousekiRate = New Global.System.Data.DataColumn("KousekiRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKousekiRate)
            Me.columnKoroKasanRate = New Global.System.Data.DataColumn("KoroKasanRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoroKasanRate)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDYAKUSHOKUSETTEITAIKOUSEKIRow() As TDYAKUSHOKUSETTEITAIKOUSEKIRow
            Return CType(Me.NewRow,TDYAKUSHOKUSETTEITAIKOUSEKIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDYAKUSHOKUSETTEITAIKOUSEKIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDYAKUSHOKUSETTEITAIKOUSEKIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDYAKUSHOKUSETTEITAIKOUSEKIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDYAKUSHOKUSETTEITAIKOUSEKI As TDYAKUSHOKUSETTEITAIKOUSEKIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI = CType(Me.Table,TDYAKUSHOKUSETTEITAIKOUSEKIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakushokuCd() As String
            Get
                Return CType(Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.YakushokuCdColumn),String)
            End Get
            Set
                Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.YakushokuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuSyokuNml() As String
            Get
                Return CType(Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.YakuSyokuNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.YakuSyokuNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KousekiRate() As Decimal
            Get
                Return CType(Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.KousekiRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.KousekiRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KoroKasanRate() As Decimal
            Get
                Return CType(Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.KoroKasanRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.KoroKasanRateColumn) = value
            End Set
        End Property
    End Class
End Class
