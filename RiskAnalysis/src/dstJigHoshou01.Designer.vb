'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstJigHoshou01"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dstJigHoshou01
    Inherits Global.System.Data.DataSet
    
    Private tableTDJIGYOHOSHOKANI As TDJIGYOHOSHOKANIDataTable
    
    Private tableTDSIYOUNENSU As TDSIYOUNENSUDataTable
    
    Private tableTDSIYOUTI As TDSIYOUTIDataTable
    
    Private tableTDBUNSEKIHED As TDBUNSEKIHEDDataTable
    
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
    Public ReadOnly Property TDJIGYOHOSHOKANI() As TDJIGYOHOSHOKANIDataTable
        Get
            Return Me.tableTDJIGYOHOSHOKANI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDSIYOUNENSU() As TDSIYOUNENSUDataTable
        Get
            Return Me.tableTDSIYOUNENSU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDSIYOUTI() As TDSIYOUTIDataTable
        Get
            Return Me.tableTDSIYOUTI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDBUNSEKIHED() As TDBUNSEKIHEDDataTable
        Get
            Return Me.tableTDBUNSEKIHED
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstJigHoshou01"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstJigHoshou01.xsd"
        Me.EnforceConstraints = true
        Me.tableTDJIGYOHOSHOKANI = New TDJIGYOHOSHOKANIDataTable()
        MyBase.Tables.Add(Me.tableTDJIGYOHOSHOKANI)
        Me.tableTDSIYOUNENSU = New TDSIYOUNENSUDataTable()
        MyBase.Tables.Add(Me.tableTDSIYOUNENSU)
        Me.tableTDSIYOUTI = New TDSIYOUTIDataTable()
        MyBase.Tables.Add(Me.tableTDSIYOUTI)
        Me.tableTDBUNSEKIHED = New TDBUNSEKIHEDDataTable()
        MyBase.Tables.Add(Me.tableTDBUNSEKIHED)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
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
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouNensuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.ShiyouNensuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'ShiyouNensuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.ShiyouNensuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouchiCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.ShiyouchiCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'ShiyouchiCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.ShiyouchiCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SentakuShiki1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'SentakuShiki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SentakuShiki2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'SentakuShiki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SentakuShiki3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'SentakuShiki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SentakuShiki4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'SentakuShiki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SentakuShiki4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal1RyudoFusai() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal1RyudoFusaiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal1RyudoFusai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal1RyudoFusaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal1HoujinKoryoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal1HoujinKoryoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal1HoujinKoryoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal1HoujinKoryoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal1JugyoinKyuyoSoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal1JugyoinKyuyoSoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal1JugyoinKyuyoSoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal1JugyoinKyuyoSoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal1HitsuyoHoshoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal1HitsuyoHoshoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal1HitsuyoHoshoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal1HitsuyoHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal2FusaiSoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal2FusaiSoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal2FusaiSoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal2FusaiSoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal2HoujinKoryoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal2HoujinKoryoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal2HoujinKoryoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal2HoujinKoryoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal2UriageDaka() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal2UriageDakaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal2UriageDaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal2UriageDakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal2HitsuyoTsukisu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal2HitsuyoTsukisuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal2HitsuyoTsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal2HitsuyoTsukisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal2HitsuyoHoshoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal2HitsuyoHoshoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal2HitsuyoHoshoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal2HitsuyoHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal3RyudoFusai() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal3RyudoFusaiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal3RyudoFusai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal3RyudoFusaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal3KoteiFusai() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal3KoteiFusaiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal3KoteiFusai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal3KoteiFusaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal3HoujinKoryoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal3HoujinKoryoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal3HoujinKoryoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal3HoujinKoryoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal3JugyoinKyuyoSoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal3JugyoinKyuyoSoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal3JugyoinKyuyoSoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal3JugyoinKyuyoSoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal3HitsuyoHoshoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal3HitsuyoHoshoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal3HitsuyoHoshoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal3HitsuyoHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal4FusaiSoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal4FusaiSoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal4FusaiSoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal4FusaiSoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal4RyudoShisan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal4RyudoShisanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal4RyudoShisan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal4RyudoShisanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal4HoujinKoryoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal4HoujinKoryoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal4HoujinKoryoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal4HoujinKoryoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal4HitsuyoHoshoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.Cal4HitsuyoHoshoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'Cal4HitsuyoHoshoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.Cal4HitsuyoHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaikoHoshoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SaikoHoshoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'SaikoHoshoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SaikoHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HeikinHoshoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.HeikinHoshoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'HeikinHoshoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.HeikinHoshoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaiteiHoshoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOHOSHOKANI.SaiteiHoshoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOHOSHOKANI' にある列 'SaiteiHoshoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANI.SaiteiHoshoGakuColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDSIYOUNENSUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDSIYOUNENSURow)
        
        Private columnObjCd As Global.System.Data.DataColumn
        
        Private columnObjNmsl As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDSIYOUNENSU"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDSIYOUNENSURow
            Get
                Return CType(Me.Rows(index),TDSIYOUNENSURow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDSIYOUNENSUDataTable = CType(MyBase.Clone,TDSIYOUNENSUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDSIYOUNENSUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnObjCd = MyBase.Columns("ObjCd")
            Me.columnObjNmsl = MyBase.Columns("ObjNmsl")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnObjCd = New Global.System.Data.DataColumn("ObjCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjCd)
            Me.columnObjNmsl = New Global.System.Data.DataColumn("ObjNmsl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNmsl)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDSIYOUNENSURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDSIYOUNENSURow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDSIYOUNENSURow
        Inherits Global.System.Data.DataRow
        
        Private tableTDSIYOUNENSU As TDSIYOUNENSUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDSIYOUNENSU = CType(Me.Table,TDSIYOUNENSUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDSIYOUNENSU.ObjCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDSIYOUNENSU' にある列 'ObjCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDSIYOUNENSU.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNmsl() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDSIYOUNENSU.ObjNmslColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDSIYOUNENSU' にある列 'ObjNmsl' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDSIYOUNENSU.ObjNmslColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDSIYOUTIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDSIYOUTIRow)
        
        Private columnObjCd As Global.System.Data.DataColumn
        
        Private columnObjNmsl As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDSIYOUTI"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDSIYOUTIRow
            Get
                Return CType(Me.Rows(index),TDSIYOUTIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDSIYOUTIDataTable = CType(MyBase.Clone,TDSIYOUTIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDSIYOUTIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnObjCd = MyBase.Columns("ObjCd")
            Me.columnObjNmsl = MyBase.Columns("ObjNmsl")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnObjCd = New Global.System.Data.DataColumn("ObjCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjCd)
            Me.columnObjNmsl = New Global.System.Data.DataColumn("ObjNmsl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNmsl)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDSIYOUTIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDSIYOUTIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDSIYOUTIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDSIYOUTI As TDSIYOUTIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDSIYOUTI = CType(Me.Table,TDSIYOUTIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDSIYOUTI.ObjCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDSIYOUTI' にある列 'ObjCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDSIYOUTI.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNmsl() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDSIYOUTI.ObjNmslColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDSIYOUTI' にある列 'ObjNmsl' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDSIYOUTI.ObjNmslColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDBUNSEKIHEDDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDBUNSEKIHEDRow)
        
        Private columnHoujinPlSelKbnCd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDBUNSEKIHED"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDBUNSEKIHEDRow
            Get
                Return CType(Me.Rows(index),TDBUNSEKIHEDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDBUNSEKIHEDDataTable = CType(MyBase.Clone,TDBUNSEKIHEDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDBUNSEKIHEDDataTable()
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
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDBUNSEKIHEDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDBUNSEKIHEDRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDBUNSEKIHEDRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDBUNSEKIHED As TDBUNSEKIHEDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDBUNSEKIHED = CType(Me.Table,TDBUNSEKIHEDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoujinPlSelKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIHED.HoujinPlSelKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIHED' にある列 'HoujinPlSelKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIHED.HoujinPlSelKbnCdColumn) = value
            End Set
        End Property
    End Class
End Class
