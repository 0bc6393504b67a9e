'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstZaiBunseki"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dstZaiBunseki
    Inherits Global.System.Data.DataSet
    
    Private tableTDRENKEIKINGAKU As TDRENKEIKINGAKUDataTable
    
    Private tableTDZAIMUSHIHYOMEI As TDZAIMUSHIHYOMEIDataTable
    
    Private tableTDBUNSEKIH As TDBUNSEKIHDataTable
    
    Private tableTMGYOUSHU As TMGYOUSHUDataTable
    
    Private tableTMJUUGYOUINSU As TMJUUGYOUINSUDataTable
    
    Private tableTDRENKEIKIMONTH As TDRENKEIKIMONTHDataTable
    
    Private tableTDRENKEIHOUJIN As TDRENKEIHOUJINDataTable
    
    Private tableTMZAIMUSHIHYO As TMZAIMUSHIHYODataTable
    
    Private tableTMZAIMUSHIHYOKBN As TMZAIMUSHIHYOKBNDataTable
    
    Private tableTDZAIMUSHIHYOHED As TDZAIMUSHIHYOHEDDataTable
    
    Private tableTMCHUBUNRUI As TMCHUBUNRUIDataTable
    
    Private tableTMZAIMUSHIHYOCHUBUNRUI As TMZAIMUSHIHYOCHUBUNRUIDataTable
    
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
    Public ReadOnly Property TDRENKEIKINGAKU() As TDRENKEIKINGAKUDataTable
        Get
            Return Me.tableTDRENKEIKINGAKU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIMUSHIHYOMEI() As TDZAIMUSHIHYOMEIDataTable
        Get
            Return Me.tableTDZAIMUSHIHYOMEI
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
    Public ReadOnly Property TMGYOUSHU() As TMGYOUSHUDataTable
        Get
            Return Me.tableTMGYOUSHU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMJUUGYOUINSU() As TMJUUGYOUINSUDataTable
        Get
            Return Me.tableTMJUUGYOUINSU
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
    Public ReadOnly Property TMZAIMUSHIHYO() As TMZAIMUSHIHYODataTable
        Get
            Return Me.tableTMZAIMUSHIHYO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMZAIMUSHIHYOKBN() As TMZAIMUSHIHYOKBNDataTable
        Get
            Return Me.tableTMZAIMUSHIHYOKBN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIMUSHIHYOHED() As TDZAIMUSHIHYOHEDDataTable
        Get
            Return Me.tableTDZAIMUSHIHYOHED
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMCHUBUNRUI() As TMCHUBUNRUIDataTable
        Get
            Return Me.tableTMCHUBUNRUI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMZAIMUSHIHYOCHUBUNRUI() As TMZAIMUSHIHYOCHUBUNRUIDataTable
        Get
            Return Me.tableTMZAIMUSHIHYOCHUBUNRUI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstZaiBunseki"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstZaiBunseki.xsd"
        Me.EnforceConstraints = true
        Me.tableTDRENKEIKINGAKU = New TDRENKEIKINGAKUDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIKINGAKU)
        Me.tableTDZAIMUSHIHYOMEI = New TDZAIMUSHIHYOMEIDataTable()
        MyBase.Tables.Add(Me.tableTDZAIMUSHIHYOMEI)
        Me.tableTDBUNSEKIH = New TDBUNSEKIHDataTable()
        MyBase.Tables.Add(Me.tableTDBUNSEKIH)
        Me.tableTMGYOUSHU = New TMGYOUSHUDataTable()
        MyBase.Tables.Add(Me.tableTMGYOUSHU)
        Me.tableTMJUUGYOUINSU = New TMJUUGYOUINSUDataTable()
        MyBase.Tables.Add(Me.tableTMJUUGYOUINSU)
        Me.tableTDRENKEIKIMONTH = New TDRENKEIKIMONTHDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIKIMONTH)
        Me.tableTDRENKEIHOUJIN = New TDRENKEIHOUJINDataTable()
        MyBase.Tables.Add(Me.tableTDRENKEIHOUJIN)
        Me.tableTMZAIMUSHIHYO = New TMZAIMUSHIHYODataTable()
        MyBase.Tables.Add(Me.tableTMZAIMUSHIHYO)
        Me.tableTMZAIMUSHIHYOKBN = New TMZAIMUSHIHYOKBNDataTable()
        MyBase.Tables.Add(Me.tableTMZAIMUSHIHYOKBN)
        Me.tableTDZAIMUSHIHYOHED = New TDZAIMUSHIHYOHEDDataTable()
        MyBase.Tables.Add(Me.tableTDZAIMUSHIHYOHED)
        Me.tableTMCHUBUNRUI = New TMCHUBUNRUIDataTable()
        MyBase.Tables.Add(Me.tableTMCHUBUNRUI)
        Me.tableTMZAIMUSHIHYOCHUBUNRUI = New TMZAIMUSHIHYOCHUBUNRUIDataTable()
        MyBase.Tables.Add(Me.tableTMZAIMUSHIHYOCHUBUNRUI)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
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
            Me.columnKmkNml = MyBase.Columns("KmkNml")
            Me.columnYouyakuKasanKmkKbnCd = MyBase.Columns("YouyakuKasanKmkKbnCd")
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
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.YouyakuKmkCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'YouyakuKmkCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BsPlKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.BsPlKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'BsPlKbnCd' の値は DBNull です。", e)
                End Try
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
        Public Property YouyakuKasanKmkKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIKINGAKU.YouyakuKasanKmkKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIKINGAKU' にある列 'YouyakuKasanKmkKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIKINGAKU.YouyakuKasanKmkKbnCdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDZAIMUSHIHYOMEIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIMUSHIHYOMEIRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnZaimuShihyoKbn As Global.System.Data.DataColumn
        
        Private columnZaimuShihyouNmsl As Global.System.Data.DataColumn
        
        Private columnZaimuShihyouNml As Global.System.Data.DataColumn
        
        Private columnKeisanchi1Nml As Global.System.Data.DataColumn
        
        Private columnKeisanchi2Nml As Global.System.Data.DataColumn
        
        Private columnKeisanchi3Nml As Global.System.Data.DataColumn
        
        Private columnSanshutsuchiNml As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchiNml As Global.System.Data.DataColumn
        
        Private columnKiSuu_5 As Global.System.Data.DataColumn
        
        Private columnKeisanchi1_5 As Global.System.Data.DataColumn
        
        Private columnKeisanchi2_5 As Global.System.Data.DataColumn
        
        Private columnKeisanchi3_5 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_5 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_5 As Global.System.Data.DataColumn
        
        Private columnKiSuu_4 As Global.System.Data.DataColumn
        
        Private columnKeisanchi1_4 As Global.System.Data.DataColumn
        
        Private columnKeisanchi2_4 As Global.System.Data.DataColumn
        
        Private columnKeisanchi3_4 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_4 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_4 As Global.System.Data.DataColumn
        
        Private columnKiSuu_3 As Global.System.Data.DataColumn
        
        Private columnKeisanchi1_3 As Global.System.Data.DataColumn
        
        Private columnKeisanchi2_3 As Global.System.Data.DataColumn
        
        Private columnKeisanchi3_3 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_3 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_3 As Global.System.Data.DataColumn
        
        Private columnKiSuu_2 As Global.System.Data.DataColumn
        
        Private columnKeisanchi1_2 As Global.System.Data.DataColumn
        
        Private columnKeisanchi2_2 As Global.System.Data.DataColumn
        
        Private columnKeisanchi3_2 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_2 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_2 As Global.System.Data.DataColumn
        
        Private columnKiSuu_1 As Global.System.Data.DataColumn
        
        Private columnKeisanchi1_1 As Global.System.Data.DataColumn
        
        Private columnKeisanchi2_1 As Global.System.Data.DataColumn
        
        Private columnKeisanchi3_1 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_1 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIMUSHIHYOMEI"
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
        Public ReadOnly Property ZaimuShihyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaimuShihyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZaimuShihyouNmslColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaimuShihyouNmsl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZaimuShihyouNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaimuShihyouNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi1NmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi1Nml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi2NmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi2Nml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi3NmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi3Nml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SanshutsuchiNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuchiNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchiNmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchiNml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KiSuu_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiSuu_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi1_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi1_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi2_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi2_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi3_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi3_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsuchi_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuchi_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchi_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchi_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KiSuu_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiSuu_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi1_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi1_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi2_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi2_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi3_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi3_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsuchi_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuchi_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchi_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchi_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KiSuu_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiSuu_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi1_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi1_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi2_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi2_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi3_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi3_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsuchi_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuchi_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchi_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchi_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KiSuu_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiSuu_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi1_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi1_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi2_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi3_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi3_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsuchi_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuchi_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchi_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchi_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KiSuu_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiSuu_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi1_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi1_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi2_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi2_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Keisanchi3_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanchi3_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsuchi_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuchi_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchi_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchi_1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIMUSHIHYOMEIRow
            Get
                Return CType(Me.Rows(index),TDZAIMUSHIHYOMEIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIMUSHIHYOMEIDataTable = CType(MyBase.Clone,TDZAIMUSHIHYOMEIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIMUSHIHYOMEIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnZaimuShihyoKbn = MyBase.Columns("ZaimuShihyoKbn")
            Me.columnZaimuShihyouNmsl = MyBase.Columns("ZaimuShihyouNmsl")
            Me.columnZaimuShihyouNml = MyBase.Columns("ZaimuShihyouNml")
            Me.columnKeisanchi1Nml = MyBase.Columns("Keisanchi1Nml")
            Me.columnKeisanchi2Nml = MyBase.Columns("Keisanchi2Nml")
            Me.columnKeisanchi3Nml = MyBase.Columns("Keisanchi3Nml")
            Me.columnSanshutsuchiNml = MyBase.Columns("SanshutsuchiNml")
            Me.columnGyoushubetsuHyoujunchiNml = MyBase.Columns("GyoushubetsuHyoujunchiNml")
            Me.columnKiSuu_5 = MyBase.Columns("KiSuu_5")
            Me.columnKeisanchi1_5 = MyBase.Columns("Keisanchi1_5")
            Me.columnKeisanchi2_5 = MyBase.Columns("Keisanchi2_5")
            Me.columnKeisanchi3_5 = MyBase.Columns("Keisanchi3_5")
            Me.columnSanshutsuchi_5 = MyBase.Columns("Sanshutsuchi_5")
            Me.columnGyoushubetsuHyoujunchi_5 = MyBase.Columns("GyoushubetsuHyoujunchi_5")
            Me.columnKiSuu_4 = MyBase.Columns("KiSuu_4")
            Me.columnKeisanchi1_4 = MyBase.Columns("Keisanchi1_4")
            Me.columnKeisanchi2_4 = MyBase.Columns("Keisanchi2_4")
            Me.columnKeisanchi3_4 = MyBase.Columns("Keisanchi3_4")
            Me.columnSanshutsuchi_4 = MyBase.Columns("Sanshutsuchi_4")
            Me.columnGyoushubetsuHyoujunchi_4 = MyBase.Columns("GyoushubetsuHyoujunchi_4")
            Me.columnKiSuu_3 = MyBase.Columns("KiSuu_3")
            Me.columnKeisanchi1_3 = MyBase.Columns("Keisanchi1_3")
            Me.columnKeisanchi2_3 = MyBase.Columns("Keisanchi2_3")
            Me.columnKeisanchi3_3 = MyBase.Columns("Keisanchi3_3")
            Me.columnSanshutsuchi_3 = MyBase.Columns("Sanshutsuchi_3")
            Me.columnGyoushubetsuHyoujunchi_3 = MyBase.Columns("GyoushubetsuHyoujunchi_3")
            Me.columnKiSuu_2 = MyBase.Columns("KiSuu_2")
            Me.columnKeisanchi1_2 = MyBase.Columns("Keisanchi1_2")
            Me.columnKeisanchi2_2 = MyBase.Columns("Keisanchi2_2")
            Me.columnKeisanchi3_2 = MyBase.Columns("Keisanchi3_2")
            Me.columnSanshutsuchi_2 = MyBase.Columns("Sanshutsuchi_2")
            Me.columnGyoushubetsuHyoujunchi_2 = MyBase.Columns("GyoushubetsuHyoujunchi_2")
            Me.columnKiSuu_1 = MyBase.Columns("KiSuu_1")
            Me.columnKeisanchi1_1 = MyBase.Columns("Keisanchi1_1")
            Me.columnKeisanchi2_1 = MyBase.Columns("Keisanchi2_1")
            Me.columnKeisanchi3_1 = MyBase.Columns("Keisanchi3_1")
            Me.columnSanshutsuchi_1 = MyBase.Columns("Sanshutsuchi_1")
            Me.columnGyoushubetsuHyoujunchi_1 = MyBase.Columns("GyoushubetsuHyoujunchi_1")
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
            Me.columnZaimuShihyoKbn = New Global.System.Data.DataColumn("ZaimuShihyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaimuShihyoKbn)
            Me.columnZaimuShihyouNmsl = New Global.System.Data.DataColumn("ZaimuShihyouNmsl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaimuShihyouNmsl)
            Me.columnZaimuShihyouNml = New Global.System.Data.DataColumn("ZaimuShihyouNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaimuShihyouNml)
            Me.columnKeisanchi1Nml = New Global.System.Data.DataColumn("Keisanchi1Nml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi1Nml)
            Me.columnKeisanchi2Nml = New Global.System.Data.DataColumn("Keisanchi2Nml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi2Nml)
            Me.columnKeisanchi3Nml = New Global.System.Data.DataColumn("Keisanchi3Nml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi3Nml)
            Me.columnSanshutsuchiNml = New Global.System.Data.DataColumn("SanshutsuchiNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchiNml)
            Me.columnGyoushubetsuHyoujunchiNml = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchiNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchiNml)
            Me.columnKiSuu_5 = New Global.System.Data.DataColumn("KiSuu_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_5)
            Me.columnKeisanchi1_5 = New Global.System.Data.DataColumn("Keisanchi1_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi1_5)
            Me.columnKeisanchi2_5 = New Global.System.Data.DataColumn("Keisanchi2_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi2_5)
            Me.columnKeisanchi3_5 = New Global.System.Data.DataColumn("Keisanchi3_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi3_5)
            Me.columnSanshutsuchi_5 = New Global.System.Data.DataColumn("Sanshutsuchi_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_5)
            Me.columnGyoushubetsuHyoujunchi_5 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_5)
            Me.columnKiSuu_4 = New Global.System.Data.DataColumn("KiSuu_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_4)
            Me.columnKeisanchi1_4 = New Global.System.Data.DataColumn("Keisanchi1_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi1_4)
            Me.columnKeisanchi2_4 = New Global.System.Data.DataColumn("Keisanchi2_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi2_4)
            Me.columnKeisanchi3_4 = New Global.System.Data.DataColumn("Keisanchi3_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi3_4)
            Me.columnSanshutsuchi_4 = New Global.System.Data.DataColumn("Sanshutsuchi_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_4)
            Me.columnGyoushubetsuHyoujunchi_4 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_4)
            Me.columnKiSuu_3 = New Global.System.Data.DataColumn("KiSuu_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_3)
            Me.columnKeisanchi1_3 = New Global.System.Data.DataColumn("Keisanchi1_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi1_3)
            Me.columnKeisanchi2_3 = New Global.System.Data.DataColumn("Keisanchi2_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi2_3)
            Me.columnKeisanchi3_3 = New Global.System.Data.DataColumn("Keisanchi3_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi3_3)
            Me.columnSanshutsuchi_3 = New Global.System.Data.DataColumn("Sanshutsuchi_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_3)
            Me.columnGyoushubetsuHyoujunchi_3 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_3)
            Me.columnKiSuu_2 = New Global.System.Data.DataColumn("KiSuu_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_2)
            Me.columnKeisanchi1_2 = New Global.System.Data.DataColumn("Keisanchi1_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi1_2)
            Me.columnKeisanchi2_2 = New Global.System.Data.DataColumn("Keisanchi2_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi2_2)
            Me.columnKeisanchi3_2 = New Global.System.Data.DataColumn("Keisanchi3_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi3_2)
            Me.columnSanshutsuchi_2 = New Global.System.Data.DataColumn("Sanshutsuchi_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_2)
            Me.columnGyoushubetsuHyoujunchi_2 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_2)
            Me.columnKiSuu_1 = New Global.System.Data.DataColumn("KiSuu_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_1)
            Me.columnKeisanchi1_1 = New Global.System.Data.DataColumn("Keisanchi1_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi1_1)
            Me.columnKeisanchi2_1 = New Global.System.Data.DataColumn("Keisanchi2_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi2_1)
            Me.columnKeisanchi3_1 = New Global.System.Data.DataColumn("Keisanchi3_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanchi3_1)
            Me.columnSanshutsuchi_1 = New Global.System.Data.DataColumn("Sanshutsuchi_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_1)
            Me.columnGyoushubetsuHyoujunchi_1 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_1)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIMUSHIHYOMEIRow() As TDZAIMUSHIHYOMEIRow
            Return CType(Me.NewRow,TDZAIMUSHIHYOMEIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIMUSHIHYOMEIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIMUSHIHYOMEIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIMUSHIHYOMEIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIMUSHIHYOMEI As TDZAIMUSHIHYOMEIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIMUSHIHYOMEI = CType(Me.Table,TDZAIMUSHIHYOMEIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaimuShihyoKbn() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.ZaimuShihyoKbnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'ZaimuShihyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.ZaimuShihyoKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaimuShihyouNmsl() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.ZaimuShihyouNmslColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'ZaimuShihyouNmsl' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.ZaimuShihyouNmslColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaimuShihyouNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.ZaimuShihyouNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'ZaimuShihyouNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.ZaimuShihyouNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi1Nml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1NmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi1Nml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1NmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi2Nml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2NmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi2Nml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2NmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi3Nml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3NmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi3Nml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3NmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SanshutsuchiNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.SanshutsuchiNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'SanshutsuchiNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.SanshutsuchiNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchiNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchiNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'GyoushubetsuHyoujunchiNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchiNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'KiSuu_5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi1_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi1_5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi2_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi2_5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi3_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi3_5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Sanshutsuchi_5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'GyoushubetsuHyoujunchi_5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'KiSuu_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi1_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi1_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi2_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi2_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi3_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi3_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Sanshutsuchi_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'GyoushubetsuHyoujunchi_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'KiSuu_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi1_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi1_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi2_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi2_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi3_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi3_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Sanshutsuchi_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'GyoushubetsuHyoujunchi_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'KiSuu_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi1_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi1_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi2_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi2_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi3_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi3_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Sanshutsuchi_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'GyoushubetsuHyoujunchi_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'KiSuu_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi1_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi1_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi2_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi2_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi3_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Keisanchi3_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'Sanshutsuchi_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'GyoushubetsuHyoujunchi_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_1Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDBUNSEKIHDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDBUNSEKIHRow)
        
        Private columnHoujinBsSelKbnCd As Global.System.Data.DataColumn
        
        Private columnHoujinPlSelKbnCd As Global.System.Data.DataColumn
        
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
            Me.columnHoujinBsSelKbnCd = MyBase.Columns("HoujinBsSelKbnCd")
            Me.columnHoujinPlSelKbnCd = MyBase.Columns("HoujinPlSelKbnCd")
            Me.columnKityuDataSaiyouKbnCd = MyBase.Columns("KityuDataSaiyouKbnCd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHoujinBsSelKbnCd = New Global.System.Data.DataColumn("HoujinBsSelKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinBsSelKbnCd)
            Me.columnHoujinPlSelKbnCd = New Global.System.Data.DataColumn("HoujinPlSelKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinPlSelKbnCd)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMGYOUSHUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMGYOUSHURow)
        
        Private columnObjCd As Global.System.Data.DataColumn
        
        Private columnObjNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMGYOUSHU"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMGYOUSHURow
            Get
                Return CType(Me.Rows(index),TMGYOUSHURow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMGYOUSHUDataTable = CType(MyBase.Clone,TMGYOUSHUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMGYOUSHUDataTable()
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
            Return New TMGYOUSHURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMGYOUSHURow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMGYOUSHURow
        Inherits Global.System.Data.DataRow
        
        Private tableTMGYOUSHU As TMGYOUSHUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMGYOUSHU = CType(Me.Table,TMGYOUSHUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMGYOUSHU.ObjCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMGYOUSHU' にある列 'ObjCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMGYOUSHU.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMGYOUSHU.ObjNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMGYOUSHU' にある列 'ObjNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMGYOUSHU.ObjNmlColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMJUUGYOUINSUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMJUUGYOUINSURow)
        
        Private columnObjCd As Global.System.Data.DataColumn
        
        Private columnObjNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMJUUGYOUINSU"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMJUUGYOUINSURow
            Get
                Return CType(Me.Rows(index),TMJUUGYOUINSURow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMJUUGYOUINSUDataTable = CType(MyBase.Clone,TMJUUGYOUINSUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMJUUGYOUINSUDataTable()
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
            Return New TMJUUGYOUINSURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMJUUGYOUINSURow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMJUUGYOUINSURow
        Inherits Global.System.Data.DataRow
        
        Private tableTMJUUGYOUINSU As TMJUUGYOUINSUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMJUUGYOUINSU = CType(Me.Table,TMJUUGYOUINSUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMJUUGYOUINSU.ObjCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMJUUGYOUINSU' にある列 'ObjCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMJUUGYOUINSU.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMJUUGYOUINSU.ObjNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMJUUGYOUINSU' にある列 'ObjNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMJUUGYOUINSU.ObjNmlColumn) = value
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDRENKEIHOUJINDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIHOUJINRow)
        
        Private columnKiSuu As Global.System.Data.DataColumn
        
        Private columnKessanYmdStart As Global.System.Data.DataColumn
        
        Private columnKessanYmdEnd As Global.System.Data.DataColumn
        
        Private columnGyoushuNm As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property GyoushuNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushuNm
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
            Me.columnKessanYmdStart = MyBase.Columns("KessanYmdStart")
            Me.columnKessanYmdEnd = MyBase.Columns("KessanYmdEnd")
            Me.columnGyoushuNm = MyBase.Columns("GyoushuNm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKiSuu = New Global.System.Data.DataColumn("KiSuu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu)
            Me.columnKessanYmdStart = New Global.System.Data.DataColumn("KessanYmdStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanYmdStart)
            Me.columnKessanYmdEnd = New Global.System.Data.DataColumn("KessanYmdEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanYmdEnd)
            Me.columnGyoushuNm = New Global.System.Data.DataColumn("GyoushuNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushuNm)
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
        Public Property KiSuu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIHOUJIN.KiSuuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIHOUJIN' にある列 'KiSuu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIHOUJIN.KiSuuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KessanYmdStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIHOUJIN.KessanYmdStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIHOUJIN' にある列 'KessanYmdStart' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIHOUJIN.KessanYmdStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KessanYmdEnd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIHOUJIN.KessanYmdEndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIHOUJIN' にある列 'KessanYmdEnd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIHOUJIN.KessanYmdEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushuNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDRENKEIHOUJIN.GyoushuNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRENKEIHOUJIN' にある列 'GyoushuNm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRENKEIHOUJIN.GyoushuNmColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMZAIMUSHIHYODataTable
        Inherits Global.System.Data.TypedTableBase(Of TMZAIMUSHIHYORow)
        
        Private columnZaimuShihyoKbn As Global.System.Data.DataColumn
        
        Private columnNendo As Global.System.Data.DataColumn
        
        Private columnGyoushuCd As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchiKei As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchiKibo1 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchiKibo2 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchiKibo3 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchiKibo4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMZAIMUSHIHYO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZaimuShihyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaimuShihyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushuCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushuCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchiKei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchiKibo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchiKibo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchiKibo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchiKibo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchiKibo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchiKibo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchiKibo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchiKibo4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMZAIMUSHIHYORow
            Get
                Return CType(Me.Rows(index),TMZAIMUSHIHYORow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMZAIMUSHIHYODataTable = CType(MyBase.Clone,TMZAIMUSHIHYODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMZAIMUSHIHYODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnZaimuShihyoKbn = MyBase.Columns("ZaimuShihyoKbn")
            Me.columnNendo = MyBase.Columns("Nendo")
            Me.columnGyoushuCd = MyBase.Columns("GyoushuCd")
            Me.columnGyoushubetsuHyoujunchiKei = MyBase.Columns("GyoushubetsuHyoujunchiKei")
            Me.columnGyoushubetsuHyoujunchiKibo1 = MyBase.Columns("GyoushubetsuHyoujunchiKibo1")
            Me.columnGyoushubetsuHyoujunchiKibo2 = MyBase.Columns("GyoushubetsuHyoujunchiKibo2")
            Me.columnGyoushubetsuHyoujunchiKibo3 = MyBase.Columns("GyoushubetsuHyoujunchiKibo3")
            Me.columnGyoushubetsuHyoujunchiKibo4 = MyBase.Columns("GyoushubetsuHyoujunchiKibo4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnZaimuShihyoKbn = New Global.System.Data.DataColumn("ZaimuShihyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaimuShihyoKbn)
            Me.columnNendo = New Global.System.Data.DataColumn("Nendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo)
            Me.columnGyoushuCd = New Global.System.Data.DataColumn("GyoushuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushuCd)
            Me.columnGyoushubetsuHyoujunchiKei = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchiKei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchiKei)
            Me.columnGyoushubetsuHyoujunchiKibo1 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchiKibo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchiKibo1)
            Me.columnGyoushubetsuHyoujunchiKibo2 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchiKibo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchiKibo2)
            Me.columnGyoushubetsuHyoujunchiKibo3 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchiKibo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchiKibo3)
            Me.columnGyoushubetsuHyoujunchiKibo4 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchiKibo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchiKibo4)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMZAIMUSHIHYORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMZAIMUSHIHYORow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMZAIMUSHIHYORow
        Inherits Global.System.Data.DataRow
        
        Private tableTMZAIMUSHIHYO As TMZAIMUSHIHYODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMZAIMUSHIHYO = CType(Me.Table,TMZAIMUSHIHYODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaimuShihyoKbn() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYO.ZaimuShihyoKbnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYO' にある列 'ZaimuShihyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYO.ZaimuShihyoKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nendo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYO.NendoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYO' にある列 'Nendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYO.NendoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYO.GyoushuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYO' にある列 'GyoushuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYO.GyoushuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchiKei() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYO.GyoushubetsuHyoujunchiKeiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYO' にある列 'GyoushubetsuHyoujunchiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYO.GyoushubetsuHyoujunchiKeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchiKibo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYO.GyoushubetsuHyoujunchiKibo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYO' にある列 'GyoushubetsuHyoujunchiKibo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYO.GyoushubetsuHyoujunchiKibo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchiKibo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYO.GyoushubetsuHyoujunchiKibo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYO' にある列 'GyoushubetsuHyoujunchiKibo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYO.GyoushubetsuHyoujunchiKibo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchiKibo3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYO.GyoushubetsuHyoujunchiKibo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYO' にある列 'GyoushubetsuHyoujunchiKibo3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYO.GyoushubetsuHyoujunchiKibo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchiKibo4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYO.GyoushubetsuHyoujunchiKibo4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYO' にある列 'GyoushubetsuHyoujunchiKibo4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYO.GyoushubetsuHyoujunchiKibo4Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMZAIMUSHIHYOKBNDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMZAIMUSHIHYOKBNRow)
        
        Private columnObjCd As Global.System.Data.DataColumn
        
        Private columnObjNmsl As Global.System.Data.DataColumn
        
        Private columnObjNml As Global.System.Data.DataColumn
        
        Private columnObjNmm As Global.System.Data.DataColumn
        
        Private columnObjGrpNm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMZAIMUSHIHYOKBN"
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
        Public ReadOnly Property ObjNmslColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjNmsl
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjNmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjNmm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjGrpNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjGrpNm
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMZAIMUSHIHYOKBNRow
            Get
                Return CType(Me.Rows(index),TMZAIMUSHIHYOKBNRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMZAIMUSHIHYOKBNDataTable = CType(MyBase.Clone,TMZAIMUSHIHYOKBNDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMZAIMUSHIHYOKBNDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnObjCd = MyBase.Columns("ObjCd")
            Me.columnObjNmsl = MyBase.Columns("ObjNmsl")
            Me.columnObjNml = MyBase.Columns("ObjNml")
            Me.columnObjNmm = MyBase.Columns("ObjNmm")
            Me.columnObjGrpNm = MyBase.Columns("ObjGrpNm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnObjCd = New Global.System.Data.DataColumn("ObjCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjCd)
            Me.columnObjNmsl = New Global.System.Data.DataColumn("ObjNmsl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNmsl)
            Me.columnObjNml = New Global.System.Data.DataColumn("ObjNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNml)
            Me.columnObjNmm = New Global.System.Data.DataColumn("ObjNmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNmm)
            Me.columnObjGrpNm = New Global.System.Data.DataColumn("ObjGrpNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjGrpNm)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMZAIMUSHIHYOKBNRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMZAIMUSHIHYOKBNRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMZAIMUSHIHYOKBNRow
        Inherits Global.System.Data.DataRow
        
        Private tableTMZAIMUSHIHYOKBN As TMZAIMUSHIHYOKBNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMZAIMUSHIHYOKBN = CType(Me.Table,TMZAIMUSHIHYOKBNDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYOKBN.ObjCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYOKBN' にある列 'ObjCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYOKBN.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNmsl() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYOKBN.ObjNmslColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYOKBN' にある列 'ObjNmsl' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYOKBN.ObjNmslColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYOKBN.ObjNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYOKBN' にある列 'ObjNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYOKBN.ObjNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNmm() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYOKBN.ObjNmmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYOKBN' にある列 'ObjNmm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYOKBN.ObjNmmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjGrpNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYOKBN.ObjGrpNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYOKBN' にある列 'ObjGrpNm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYOKBN.ObjGrpNmColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDZAIMUSHIHYOHEDDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIMUSHIHYOHEDRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnGyoushuCd As Global.System.Data.DataColumn
        
        Private columnJuugyouinsuCd As Global.System.Data.DataColumn
        
        Private columnChuBunruiCd As Global.System.Data.DataColumn
        
        Private columnJugyoinChuBunruiKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIMUSHIHYOHED"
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
        Public ReadOnly Property GyoushuCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushuCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JuugyouinsuCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuugyouinsuCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChuBunruiCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChuBunruiCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JugyoinChuBunruiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoinChuBunruiKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIMUSHIHYOHEDRow
            Get
                Return CType(Me.Rows(index),TDZAIMUSHIHYOHEDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIMUSHIHYOHEDDataTable = CType(MyBase.Clone,TDZAIMUSHIHYOHEDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIMUSHIHYOHEDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnGyoushuCd = MyBase.Columns("GyoushuCd")
            Me.columnJuugyouinsuCd = MyBase.Columns("JuugyouinsuCd")
            Me.columnChuBunruiCd = MyBase.Columns("ChuBunruiCd")
            Me.columnJugyoinChuBunruiKbn = MyBase.Columns("JugyoinChuBunruiKbn")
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
            Me.columnGyoushuCd = New Global.System.Data.DataColumn("GyoushuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushuCd)
            Me.columnJuugyouinsuCd = New Global.System.Data.DataColumn("JuugyouinsuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuugyouinsuCd)
            Me.columnChuBunruiCd = New Global.System.Data.DataColumn("ChuBunruiCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChuBunruiCd)
            Me.columnJugyoinChuBunruiKbn = New Global.System.Data.DataColumn("JugyoinChuBunruiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJugyoinChuBunruiKbn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIMUSHIHYOHEDRow() As TDZAIMUSHIHYOHEDRow
            Return CType(Me.NewRow,TDZAIMUSHIHYOHEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIMUSHIHYOHEDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIMUSHIHYOHEDRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIMUSHIHYOHEDRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIMUSHIHYOHED As TDZAIMUSHIHYOHEDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIMUSHIHYOHED = CType(Me.Table,TDZAIMUSHIHYOHEDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOHED.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOHED' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOHED.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOHED.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOHED' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOHED.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOHED.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOHED' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOHED.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOHED.GyoushuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOHED' にある列 'GyoushuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOHED.GyoushuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JuugyouinsuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOHED.JuugyouinsuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOHED' にある列 'JuugyouinsuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOHED.JuugyouinsuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChuBunruiCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOHED.ChuBunruiCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOHED' にある列 'ChuBunruiCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOHED.ChuBunruiCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JugyoinChuBunruiKbn() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIMUSHIHYOHED.JugyoinChuBunruiKbnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOHED' にある列 'JugyoinChuBunruiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOHED.JugyoinChuBunruiKbnColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMCHUBUNRUIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMCHUBUNRUIRow)
        
        Private columnObjCd As Global.System.Data.DataColumn
        
        Private columnObjNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMCHUBUNRUI"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMCHUBUNRUIRow
            Get
                Return CType(Me.Rows(index),TMCHUBUNRUIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMCHUBUNRUIDataTable = CType(MyBase.Clone,TMCHUBUNRUIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMCHUBUNRUIDataTable()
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
            Return New TMCHUBUNRUIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMCHUBUNRUIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMCHUBUNRUIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTMCHUBUNRUI As TMCHUBUNRUIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMCHUBUNRUI = CType(Me.Table,TMCHUBUNRUIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMCHUBUNRUI.ObjCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMCHUBUNRUI' にある列 'ObjCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMCHUBUNRUI.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMCHUBUNRUI.ObjNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMCHUBUNRUI' にある列 'ObjNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMCHUBUNRUI.ObjNmlColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMZAIMUSHIHYOCHUBUNRUIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMZAIMUSHIHYOCHUBUNRUIRow)
        
        Private columnZaimuShihyoKbn As Global.System.Data.DataColumn
        
        Private columnNendo As Global.System.Data.DataColumn
        
        Private columnGyoushuCd As Global.System.Data.DataColumn
        
        Private columnChuBunruiCd As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMZAIMUSHIHYOCHUBUNRUI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZaimuShihyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaimuShihyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushuCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushuCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChuBunruiCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChuBunruiCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoushubetsuHyoujunchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushubetsuHyoujunchi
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMZAIMUSHIHYOCHUBUNRUIRow
            Get
                Return CType(Me.Rows(index),TMZAIMUSHIHYOCHUBUNRUIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMZAIMUSHIHYOCHUBUNRUIDataTable = CType(MyBase.Clone,TMZAIMUSHIHYOCHUBUNRUIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMZAIMUSHIHYOCHUBUNRUIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnZaimuShihyoKbn = MyBase.Columns("ZaimuShihyoKbn")
            Me.columnNendo = MyBase.Columns("Nendo")
            Me.columnGyoushuCd = MyBase.Columns("GyoushuCd")
            Me.columnChuBunruiCd = MyBase.Columns("ChuBunruiCd")
            Me.columnGyoushubetsuHyoujunchi = MyBase.Columns("GyoushubetsuHyoujunchi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnZaimuShihyoKbn = New Global.System.Data.DataColumn("ZaimuShihyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaimuShihyoKbn)
            Me.columnNendo = New Global.System.Data.DataColumn("Nendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNendo)
            Me.columnGyoushuCd = New Global.System.Data.DataColumn("GyoushuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushuCd)
            Me.columnChuBunruiCd = New Global.System.Data.DataColumn("ChuBunruiCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChuBunruiCd)
            Me.columnGyoushubetsuHyoujunchi = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMZAIMUSHIHYOCHUBUNRUIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMZAIMUSHIHYOCHUBUNRUIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMZAIMUSHIHYOCHUBUNRUIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTMZAIMUSHIHYOCHUBUNRUI As TMZAIMUSHIHYOCHUBUNRUIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMZAIMUSHIHYOCHUBUNRUI = CType(Me.Table,TMZAIMUSHIHYOCHUBUNRUIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaimuShihyoKbn() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYOCHUBUNRUI.ZaimuShihyoKbnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYOCHUBUNRUI' にある列 'ZaimuShihyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYOCHUBUNRUI.ZaimuShihyoKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nendo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYOCHUBUNRUI.NendoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYOCHUBUNRUI' にある列 'Nendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYOCHUBUNRUI.NendoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYOCHUBUNRUI.GyoushuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYOCHUBUNRUI' にある列 'GyoushuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYOCHUBUNRUI.GyoushuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChuBunruiCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYOCHUBUNRUI.ChuBunruiCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYOCHUBUNRUI' にある列 'ChuBunruiCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYOCHUBUNRUI.ChuBunruiCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMZAIMUSHIHYOCHUBUNRUI.GyoushubetsuHyoujunchiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMZAIMUSHIHYOCHUBUNRUI' にある列 'GyoushubetsuHyoujunchi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMZAIMUSHIHYOCHUBUNRUI.GyoushubetsuHyoujunchiColumn) = value
            End Set
        End Property
    End Class
End Class
