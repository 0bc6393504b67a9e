'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dstRptZaimuShihyo
    Inherits Global.System.Data.DataSet
    
    Private tableTDZAIMUSHIHYOMEI As TDZAIMUSHIHYOMEIDataTable
    
    Private tableTDZAIMUSHIHYOMEISUB As TDZAIMUSHIHYOMEISUBDataTable
    
    Private tableTDRPTZAIMUSUB As TDRPTZAIMUSUBDataTable
    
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
    Public ReadOnly Property TDZAIMUSHIHYOMEI() As TDZAIMUSHIHYOMEIDataTable
        Get
            Return Me.tableTDZAIMUSHIHYOMEI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TDZAIMUSHIHYOMEISUB() As TDZAIMUSHIHYOMEISUBDataTable
        Get
            Return Me.tableTDZAIMUSHIHYOMEISUB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TDRPTZAIMUSUB() As TDRPTZAIMUSUBDataTable
        Get
            Return Me.tableTDRPTZAIMUSUB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstRptZaimuShihyo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstRptZaimuShihyo.xsd"
        Me.EnforceConstraints = true
        Me.tableTDZAIMUSHIHYOMEI = New TDZAIMUSHIHYOMEIDataTable()
        MyBase.Tables.Add(Me.tableTDZAIMUSHIHYOMEI)
        Me.tableTDZAIMUSHIHYOMEISUB = New TDZAIMUSHIHYOMEISUBDataTable()
        MyBase.Tables.Add(Me.tableTDZAIMUSHIHYOMEISUB)
        Me.tableTDRPTZAIMUSUB = New TDRPTZAIMUSUBDataTable()
        MyBase.Tables.Add(Me.tableTDRPTZAIMUSUB)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDZAIMUSHIHYOMEIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIMUSHIHYOMEIRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnZaimuShihyoKbn As Global.System.Data.DataColumn
        
        Private columnZaimuShihyouNml As Global.System.Data.DataColumn
        
        Private columnKeisanchi1Nml As Global.System.Data.DataColumn
        
        Private columnKeisanchi2Nml As Global.System.Data.DataColumn
        
        Private columnKeisanchi3Nml As Global.System.Data.DataColumn
        
        Private columnSanshutsuchiNml As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchiNml As Global.System.Data.DataColumn
        
        Private columnKiSuu_5 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_5 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_5 As Global.System.Data.DataColumn
        
        Private columnKiSuu_4 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_4 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_4 As Global.System.Data.DataColumn
        
        Private columnKiSuu_3 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_3 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_3 As Global.System.Data.DataColumn
        
        Private columnKiSuu_2 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_2 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_2 As Global.System.Data.DataColumn
        
        Private columnKiSuu_1 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_1 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_1 As Global.System.Data.DataColumn
        
        Private columnJugyoinChuBunruiKbn As Global.System.Data.DataColumn
        
        Private columnGyoushuCd As Global.System.Data.DataColumn
        
        Private columnGyoushuNm As Global.System.Data.DataColumn
        
        Private columnChuBunruiCd As Global.System.Data.DataColumn
        
        Private columnChuBunruiNm As Global.System.Data.DataColumn
        
        Private columnSiki As Global.System.Data.DataColumn
        
        Private columnTani As Global.System.Data.DataColumn
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JugyoinChuBunruiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoinChuBunruiKbn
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
        Public ReadOnly Property GyoushuNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoushuNm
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
        Public ReadOnly Property ChuBunruiNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChuBunruiNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTani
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
            Me.columnZaimuShihyouNml = MyBase.Columns("ZaimuShihyouNml")
            Me.columnKeisanchi1Nml = MyBase.Columns("Keisanchi1Nml")
            Me.columnKeisanchi2Nml = MyBase.Columns("Keisanchi2Nml")
            Me.columnKeisanchi3Nml = MyBase.Columns("Keisanchi3Nml")
            Me.columnSanshutsuchiNml = MyBase.Columns("SanshutsuchiNml")
            Me.columnGyoushubetsuHyoujunchiNml = MyBase.Columns("GyoushubetsuHyoujunchiNml")
            Me.columnKiSuu_5 = MyBase.Columns("KiSuu_5")
            Me.columnSanshutsuchi_5 = MyBase.Columns("Sanshutsuchi_5")
            Me.columnGyoushubetsuHyoujunchi_5 = MyBase.Columns("GyoushubetsuHyoujunchi_5")
            Me.columnKiSuu_4 = MyBase.Columns("KiSuu_4")
            Me.columnSanshutsuchi_4 = MyBase.Columns("Sanshutsuchi_4")
            Me.columnGyoushubetsuHyoujunchi_4 = MyBase.Columns("GyoushubetsuHyoujunchi_4")
            Me.columnKiSuu_3 = MyBase.Columns("KiSuu_3")
            Me.columnSanshutsuchi_3 = MyBase.Columns("Sanshutsuchi_3")
            Me.columnGyoushubetsuHyoujunchi_3 = MyBase.Columns("GyoushubetsuHyoujunchi_3")
            Me.columnKiSuu_2 = MyBase.Columns("KiSuu_2")
            Me.columnSanshutsuchi_2 = MyBase.Columns("Sanshutsuchi_2")
            Me.columnGyoushubetsuHyoujunchi_2 = MyBase.Columns("GyoushubetsuHyoujunchi_2")
            Me.columnKiSuu_1 = MyBase.Columns("KiSuu_1")
            Me.columnSanshutsuchi_1 = MyBase.Columns("Sanshutsuchi_1")
            Me.columnGyoushubetsuHyoujunchi_1 = MyBase.Columns("GyoushubetsuHyoujunchi_1")
            Me.columnJugyoinChuBunruiKbn = MyBase.Columns("JugyoinChuBunruiKbn")
            Me.columnGyoushuCd = MyBase.Columns("GyoushuCd")
            Me.columnGyoushuNm = MyBase.Columns("GyoushuNm")
            Me.columnChuBunruiCd = MyBase.Columns("ChuBunruiCd")
            Me.columnChuBunruiNm = MyBase.Columns("ChuBunruiNm")
            Me.columnSiki = MyBase.Columns("Siki")
            Me.columnTani = MyBase.Columns("Tani")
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
            Me.columnSanshutsuchi_5 = New Global.System.Data.DataColumn("Sanshutsuchi_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_5)
            Me.columnGyoushubetsuHyoujunchi_5 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_5)
            Me.columnKiSuu_4 = New Global.System.Data.DataColumn("KiSuu_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_4)
            Me.columnSanshutsuchi_4 = New Global.System.Data.DataColumn("Sanshutsuchi_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_4)
            Me.columnGyoushubetsuHyoujunchi_4 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_4)
            Me.columnKiSuu_3 = New Global.System.Data.DataColumn("KiSuu_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_3)
            Me.columnSanshutsuchi_3 = New Global.System.Data.DataColumn("Sanshutsuchi_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_3)
            Me.columnGyoushubetsuHyoujunchi_3 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_3)
            Me.columnKiSuu_2 = New Global.System.Data.DataColumn("KiSuu_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_2)
            Me.columnSanshutsuchi_2 = New Global.System.Data.DataColumn("Sanshutsuchi_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_2)
            Me.columnGyoushubetsuHyoujunchi_2 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_2)
            Me.columnKiSuu_1 = New Global.System.Data.DataColumn("KiSuu_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_1)
            Me.columnSanshutsuchi_1 = New Global.System.Data.DataColumn("Sanshutsuchi_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_1)
            Me.columnGyoushubetsuHyoujunchi_1 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_1)
            Me.columnJugyoinChuBunruiKbn = New Global.System.Data.DataColumn("JugyoinChuBunruiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJugyoinChuBunruiKbn)
            Me.columnGyoushuCd = New Global.System.Data.DataColumn("GyoushuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushuCd)
            Me.columnGyoushuNm = New Global.System.Data.DataColumn("GyoushuNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushuNm)
            Me.columnChuBunruiCd = New Global.System.Data.DataColumn("ChuBunruiCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChuBunruiCd)
            Me.columnChuBunruiNm = New Global.System.Data.DataColumn("ChuBunruiNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChuBunruiNm)
            Me.columnSiki = New Global.System.Data.DataColumn("Siki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiki)
            Me.columnTani = New Global.System.Data.DataColumn("Tani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTani)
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
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.LicenseNoColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.BunsekiRenbanColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.RenkeiEditKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaimuShihyoKbn() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.ZaimuShihyoKbnColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.ZaimuShihyoKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaimuShihyouNml() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.ZaimuShihyouNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.ZaimuShihyouNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi1Nml() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1NmlColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi1NmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi2Nml() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2NmlColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi2NmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisanchi3Nml() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3NmlColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Keisanchi3NmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SanshutsuchiNml() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.SanshutsuchiNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.SanshutsuchiNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchiNml() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchiNmlColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchiNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu_5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_5() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_5Column),Decimal)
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
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_4() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_4() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_4Column),Decimal)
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
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_3() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_3() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_3Column),Decimal)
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
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_2() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_2Column),Decimal)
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
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.KiSuu_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_1() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.Sanshutsuchi_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_1() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEI' にある列 'GyoushubetsuHyoujunchi_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JugyoinChuBunruiKbn() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.JugyoinChuBunruiKbnColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.JugyoinChuBunruiKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushuCd() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushuCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.GyoushuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushuNm() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.GyoushuNmColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.GyoushuNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChuBunruiCd() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.ChuBunruiCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.ChuBunruiCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChuBunruiNm() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.ChuBunruiNmColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.ChuBunruiNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Siki() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.SikiColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.SikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tani() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEI.TaniColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEI.TaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoushubetsuHyoujunchi_5Null() As Boolean
            Return Me.IsNull(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoushubetsuHyoujunchi_5Null()
            Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoushubetsuHyoujunchi_4Null() As Boolean
            Return Me.IsNull(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoushubetsuHyoujunchi_4Null()
            Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoushubetsuHyoujunchi_3Null() As Boolean
            Return Me.IsNull(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoushubetsuHyoujunchi_3Null()
            Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoushubetsuHyoujunchi_2Null() As Boolean
            Return Me.IsNull(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoushubetsuHyoujunchi_2Null()
            Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoushubetsuHyoujunchi_1Null() As Boolean
            Return Me.IsNull(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoushubetsuHyoujunchi_1Null()
            Me(Me.tableTDZAIMUSHIHYOMEI.GyoushubetsuHyoujunchi_1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDZAIMUSHIHYOMEISUBDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIMUSHIHYOMEISUBRow)
        
        Private columnZaimuShihyoKbn As Global.System.Data.DataColumn
        
        Private columnKiSuu_5 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_5 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_5 As Global.System.Data.DataColumn
        
        Private columnKiSuu_4 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_4 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_4 As Global.System.Data.DataColumn
        
        Private columnKiSuu_3 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_3 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_3 As Global.System.Data.DataColumn
        
        Private columnKiSuu_2 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_2 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_2 As Global.System.Data.DataColumn
        
        Private columnKiSuu_1 As Global.System.Data.DataColumn
        
        Private columnSanshutsuchi_1 As Global.System.Data.DataColumn
        
        Private columnGyoushubetsuHyoujunchi_1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIMUSHIHYOMEISUB"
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
        Public ReadOnly Property KiSuu_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiSuu_5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIMUSHIHYOMEISUBRow
            Get
                Return CType(Me.Rows(index),TDZAIMUSHIHYOMEISUBRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIMUSHIHYOMEISUBDataTable = CType(MyBase.Clone,TDZAIMUSHIHYOMEISUBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIMUSHIHYOMEISUBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnZaimuShihyoKbn = MyBase.Columns("ZaimuShihyoKbn")
            Me.columnKiSuu_5 = MyBase.Columns("KiSuu_5")
            Me.columnSanshutsuchi_5 = MyBase.Columns("Sanshutsuchi_5")
            Me.columnGyoushubetsuHyoujunchi_5 = MyBase.Columns("GyoushubetsuHyoujunchi_5")
            Me.columnKiSuu_4 = MyBase.Columns("KiSuu_4")
            Me.columnSanshutsuchi_4 = MyBase.Columns("Sanshutsuchi_4")
            Me.columnGyoushubetsuHyoujunchi_4 = MyBase.Columns("GyoushubetsuHyoujunchi_4")
            Me.columnKiSuu_3 = MyBase.Columns("KiSuu_3")
            Me.columnSanshutsuchi_3 = MyBase.Columns("Sanshutsuchi_3")
            Me.columnGyoushubetsuHyoujunchi_3 = MyBase.Columns("GyoushubetsuHyoujunchi_3")
            Me.columnKiSuu_2 = MyBase.Columns("KiSuu_2")
            Me.columnSanshutsuchi_2 = MyBase.Columns("Sanshutsuchi_2")
            Me.columnGyoushubetsuHyoujunchi_2 = MyBase.Columns("GyoushubetsuHyoujunchi_2")
            Me.columnKiSuu_1 = MyBase.Columns("KiSuu_1")
            Me.columnSanshutsuchi_1 = MyBase.Columns("Sanshutsuchi_1")
            Me.columnGyoushubetsuHyoujunchi_1 = MyBase.Columns("GyoushubetsuHyoujunchi_1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnZaimuShihyoKbn = New Global.System.Data.DataColumn("ZaimuShihyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaimuShihyoKbn)
            Me.columnKiSuu_5 = New Global.System.Data.DataColumn("KiSuu_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_5)
            Me.columnSanshutsuchi_5 = New Global.System.Data.DataColumn("Sanshutsuchi_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_5)
            Me.columnGyoushubetsuHyoujunchi_5 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_5)
            Me.columnKiSuu_4 = New Global.System.Data.DataColumn("KiSuu_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_4)
            Me.columnSanshutsuchi_4 = New Global.System.Data.DataColumn("Sanshutsuchi_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_4)
            Me.columnGyoushubetsuHyoujunchi_4 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_4)
            Me.columnKiSuu_3 = New Global.System.Data.DataColumn("KiSuu_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_3)
            Me.columnSanshutsuchi_3 = New Global.System.Data.DataColumn("Sanshutsuchi_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_3)
            Me.columnGyoushubetsuHyoujunchi_3 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_3)
            Me.columnKiSuu_2 = New Global.System.Data.DataColumn("KiSuu_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_2)
            Me.columnSanshutsuchi_2 = New Global.System.Data.DataColumn("Sanshutsuchi_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_2)
            Me.columnGyoushubetsuHyoujunchi_2 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_2)
            Me.columnKiSuu_1 = New Global.System.Data.DataColumn("KiSuu_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiSuu_1)
            Me.columnSanshutsuchi_1 = New Global.System.Data.DataColumn("Sanshutsuchi_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuchi_1)
            Me.columnGyoushubetsuHyoujunchi_1 = New Global.System.Data.DataColumn("GyoushubetsuHyoujunchi_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoushubetsuHyoujunchi_1)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIMUSHIHYOMEISUBRow() As TDZAIMUSHIHYOMEISUBRow
            Return CType(Me.NewRow,TDZAIMUSHIHYOMEISUBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIMUSHIHYOMEISUBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIMUSHIHYOMEISUBRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIMUSHIHYOMEISUBRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIMUSHIHYOMEISUB As TDZAIMUSHIHYOMEISUBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIMUSHIHYOMEISUB = CType(Me.Table,TDZAIMUSHIHYOMEISUBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaimuShihyoKbn() As String
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.ZaimuShihyoKbnColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.ZaimuShihyoKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu_5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.KiSuu_5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.KiSuu_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.Sanshutsuchi_5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.Sanshutsuchi_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_5() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEISUB' にある列 'GyoushubetsuHyoujunchi_5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu_4() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.KiSuu_4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.KiSuu_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_4() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.Sanshutsuchi_4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.Sanshutsuchi_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_4() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEISUB' にある列 'GyoushubetsuHyoujunchi_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu_3() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.KiSuu_3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.KiSuu_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_3() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.Sanshutsuchi_3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.Sanshutsuchi_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_3() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEISUB' にある列 'GyoushubetsuHyoujunchi_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu_2() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.KiSuu_2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.KiSuu_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_2() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.Sanshutsuchi_2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.Sanshutsuchi_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEISUB' にある列 'GyoushubetsuHyoujunchi_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiSuu_1() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.KiSuu_1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.KiSuu_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sanshutsuchi_1() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.Sanshutsuchi_1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.Sanshutsuchi_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GyoushubetsuHyoujunchi_1() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIMUSHIHYOMEISUB' にある列 'GyoushubetsuHyoujunchi_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoushubetsuHyoujunchi_5Null() As Boolean
            Return Me.IsNull(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoushubetsuHyoujunchi_5Null()
            Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoushubetsuHyoujunchi_4Null() As Boolean
            Return Me.IsNull(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoushubetsuHyoujunchi_4Null()
            Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoushubetsuHyoujunchi_3Null() As Boolean
            Return Me.IsNull(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoushubetsuHyoujunchi_3Null()
            Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoushubetsuHyoujunchi_2Null() As Boolean
            Return Me.IsNull(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoushubetsuHyoujunchi_2Null()
            Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoushubetsuHyoujunchi_1Null() As Boolean
            Return Me.IsNull(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoushubetsuHyoujunchi_1Null()
            Me(Me.tableTDZAIMUSHIHYOMEISUB.GyoushubetsuHyoujunchi_1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TDRPTZAIMUSUBDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRPTZAIMUSUBRow)
        
        Private columnX As Global.System.Data.DataColumn
        
        Private columnY As Global.System.Data.DataColumn
        
        Private columnX2 As Global.System.Data.DataColumn
        
        Private columnY2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDRPTZAIMUSUB"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property X2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnX2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Y2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnY2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDRPTZAIMUSUBRow
            Get
                Return CType(Me.Rows(index),TDRPTZAIMUSUBRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDRPTZAIMUSUBDataTable = CType(MyBase.Clone,TDRPTZAIMUSUBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDRPTZAIMUSUBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnX = MyBase.Columns("X")
            Me.columnY = MyBase.Columns("Y")
            Me.columnX2 = MyBase.Columns("X2")
            Me.columnY2 = MyBase.Columns("Y2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnX = New Global.System.Data.DataColumn("X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX)
            Me.columnY = New Global.System.Data.DataColumn("Y", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY)
            Me.columnX2 = New Global.System.Data.DataColumn("X2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX2)
            Me.columnY2 = New Global.System.Data.DataColumn("Y2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDRPTZAIMUSUBRow() As TDRPTZAIMUSUBRow
            Return CType(Me.NewRow,TDRPTZAIMUSUBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDRPTZAIMUSUBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDRPTZAIMUSUBRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDRPTZAIMUSUBRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDRPTZAIMUSUB As TDRPTZAIMUSUBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDRPTZAIMUSUB = CType(Me.Table,TDRPTZAIMUSUBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property X() As Decimal
            Get
                Return CType(Me(Me.tableTDRPTZAIMUSUB.XColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRPTZAIMUSUB.XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Y() As Decimal
            Get
                Return CType(Me(Me.tableTDRPTZAIMUSUB.YColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDRPTZAIMUSUB.YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property X2() As Decimal
            Get
                Return CType(Me(Me.tableTDRPTZAIMUSUB.X2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDRPTZAIMUSUB.X2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Y2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTDRPTZAIMUSUB.Y2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDRPTZAIMUSUB' にある列 'Y2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDRPTZAIMUSUB.Y2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsY2Null() As Boolean
            Return Me.IsNull(Me.tableTDRPTZAIMUSUB.Y2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetY2Null()
            Me(Me.tableTDRPTZAIMUSUB.Y2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
