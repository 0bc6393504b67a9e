'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dstJisyaKabuGaisanHyouka
    Inherits Global.System.Data.DataSet
    
    Private tableJISYAKABUGAISANHYOUKA As JISYAKABUGAISANHYOUKADataTable
    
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
    Public ReadOnly Property JISYAKABUGAISANHYOUKA() As JISYAKABUGAISANHYOUKADataTable
        Get
            Return Me.tableJISYAKABUGAISANHYOUKA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstJisyaKabuGaisanHyouka"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstJisyaKabuGaisanHyouka.xsd"
        Me.EnforceConstraints = true
        Me.tableJISYAKABUGAISANHYOUKA = New JISYAKABUGAISANHYOUKADataTable()
        MyBase.Tables.Add(Me.tableJISYAKABUGAISANHYOUKA)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class JISYAKABUGAISANHYOUKADataTable
        Inherits Global.System.Data.TypedTableBase(Of JISYAKABUGAISANHYOUKARow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnSisan As Global.System.Data.DataColumn
        
        Private columnHusai As Global.System.Data.DataColumn
        
        Private columnSihon As Global.System.Data.DataColumn
        
        Private columnHakkouKabusiki As Global.System.Data.DataColumn
        
        Private columnHoyuKabusiki As Global.System.Data.DataColumn
        
        Private columnHoyuKabusikiWariai1 As Global.System.Data.DataColumn
        
        Private columnHoyuKabusikiWariai2 As Global.System.Data.DataColumn
        
        Private columnTotiBoka As Global.System.Data.DataColumn
        
        Private columnTotiJika As Global.System.Data.DataColumn
        
        Private columnEtcBoka As Global.System.Data.DataColumn
        
        Private columnEtcJika As Global.System.Data.DataColumn
        
        Private columnHukumieki1 As Global.System.Data.DataColumn
        
        Private columnHukumieki2 As Global.System.Data.DataColumn
        
        Private columnHoujinzei1 As Global.System.Data.DataColumn
        
        Private columnHoujinzei2 As Global.System.Data.DataColumn
        
        Private columnResultHoyuKabusikiWariai As Global.System.Data.DataColumn
        
        Private columnResultHukumieki As Global.System.Data.DataColumn
        
        Private columnResultHoujinzeiHukumieki As Global.System.Data.DataColumn
        
        Private columnResultJikaGaisan1 As Global.System.Data.DataColumn
        
        Private columnResultJikaGaisan2 As Global.System.Data.DataColumn
        
        Private columnResultJika1 As Global.System.Data.DataColumn
        
        Private columnResultJika2 As Global.System.Data.DataColumn
        
        Private columnResultKabu1 As Global.System.Data.DataColumn
        
        Private columnResultKabu2 As Global.System.Data.DataColumn
        
        Private columnResultKabuHyouka1 As Global.System.Data.DataColumn
        
        Private columnResultKabuHyouka2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JISYAKABUGAISANHYOUKA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JISYAKABUGAISANHYOUKARow
            Get
                Return CType(Me.Rows(index),JISYAKABUGAISANHYOUKARow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JISYAKABUGAISANHYOUKADataTable = CType(MyBase.Clone,JISYAKABUGAISANHYOUKADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JISYAKABUGAISANHYOUKADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnSisan = MyBase.Columns("Sisan")
            Me.columnHusai = MyBase.Columns("Husai")
            Me.columnSihon = MyBase.Columns("Sihon")
            Me.columnHakkouKabusiki = MyBase.Columns("HakkouKabusiki")
            Me.columnHoyuKabusiki = MyBase.Columns("HoyuKabusiki")
            Me.columnHoyuKabusikiWariai1 = MyBase.Columns("HoyuKabusikiWariai1")
            Me.columnHoyuKabusikiWariai2 = MyBase.Columns("HoyuKabusikiWariai2")
            Me.columnTotiBoka = MyBase.Columns("TotiBoka")
            Me.columnTotiJika = MyBase.Columns("TotiJika")
            Me.columnEtcBoka = MyBase.Columns("EtcBoka")
            Me.columnEtcJika = MyBase.Columns("EtcJika")
            Me.columnHukumieki1 = MyBase.Columns("Hukumieki1")
            Me.columnHukumieki2 = MyBase.Columns("Hukumieki2")
            Me.columnHoujinzei1 = MyBase.Columns("Houjinzei1")
            Me.columnHoujinzei2 = MyBase.Columns("Houjinzei2")
            Me.columnResultHoyuKabusikiWariai = MyBase.Columns("ResultHoyuKabusikiWariai")
            Me.columnResultHukumieki = MyBase.Columns("ResultHukumieki")
            Me.columnResultHoujinzeiHukumieki = MyBase.Columns("ResultHoujinzeiHukumieki")
            Me.columnResultJikaGaisan1 = MyBase.Columns("ResultJikaGaisan1")
            Me.columnResultJikaGaisan2 = MyBase.Columns("ResultJikaGaisan2")
            Me.columnResultJika1 = MyBase.Columns("ResultJika1")
            Me.columnResultJika2 = MyBase.Columns("ResultJika2")
            Me.columnResultKabu1 = MyBase.Columns("ResultKabu1")
            Me.columnResultKabu2 = MyBase.Columns("ResultKabu2")
            Me.columnResultKabuHyouka1 = MyBase.Columns("ResultKabuHyouka1")
            Me.columnResultKabuHyouka2 = MyBase.Columns("ResultKabuHyouka2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLicenseNo = New Global.System.Data.DataColumn("LicenseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNo)
            Me.columnBunsekiRenban = New Global.System.Data.DataColumn("BunsekiRenban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunsekiRenban)
            Me.columnRenkeiEditKbnCd = New Global.System.Data.DataColumn("RenkeiEditKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenkeiEditKbnCd)
            Me.columnSisan = New Global.System.Data.DataColumn("Sisan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSisan)
            Me.columnHusai = New Global.System.Data.DataColumn("Husai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHusai)
            Me.columnSihon = New Global.System.Data.DataColumn("Sihon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSihon)
            Me.columnHakkouKabusiki = New Global.System.Data.DataColumn("HakkouKabusiki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHakkouKabusiki)
            Me.columnHoyuKabusiki = New Global.System.Data.DataColumn("HoyuKabusiki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoyuKabusiki)
            Me.columnHoyuKabusikiWariai1 = New Global.System.Data.DataColumn("HoyuKabusikiWariai1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoyuKabusikiWariai1)
            Me.columnHoyuKabusikiWariai2 = New Global.System.Data.DataColumn("HoyuKabusikiWariai2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoyuKabusikiWariai2)
            Me.columnTotiBoka = New Global.System.Data.DataColumn("TotiBoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotiBoka)
            Me.columnTotiJika = New Global.System.Data.DataColumn("TotiJika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotiJika)
            Me.columnEtcBoka = New Global.System.Data.DataColumn("EtcBoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtcBoka)
            Me.columnEtcJika = New Global.System.Data.DataColumn("EtcJika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtcJika)
            Me.columnHukumieki1 = New Global.System.Data.DataColumn("Hukumieki1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHukumieki1)
            Me.columnHukumieki2 = New Global.System.Data.DataColumn("Hukumieki2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHukumieki2)
            Me.columnHoujinzei1 = New Global.System.Data.DataColumn("Houjinzei1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinzei1)
            Me.columnHoujinzei2 = New Global.System.Data.DataColumn("Houjinzei2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinzei2)
            Me.columnResultHoyuKabusikiWariai = New Global.System.Data.DataColumn("ResultHoyuKabusikiWariai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultHoyuKabusikiWariai)
            Me.columnResultHukumieki = New Global.System.Data.DataColumn("ResultHukumieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultHukumieki)
            Me.columnResultHoujinzeiHukumieki = New Global.System.Data.DataColumn("ResultHoujinzeiHukumieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultHoujinzeiHukumieki)
            Me.columnResultJikaGaisan1 = New Global.System.Data.DataColumn("ResultJikaGaisan1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultJikaGaisan1)
            Me.columnResultJikaGaisan2 = New Global.System.Data.DataColumn("ResultJikaGaisan2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultJikaGaisan2)
            Me.columnResultJika1 = New Global.System.Data.DataColumn("ResultJika1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultJika1)
            Me.columnResultJika2 = New Global.System.Data.DataColumn("ResultJika2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultJika2)
            Me.columnResultKabu1 = New Global.System.Data.DataColumn("ResultKabu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultKabu1)
            Me.columnResultKabu2 = New Global.System.Data.DataColumn("ResultKabu2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultKabu2)
            Me.columnResultKabuHyouka1 = New Global.System.Data.DataColumn("ResultKabuHyouka1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultKabuHyouka1)
            Me.columnResultKabuHyouka2 = New Global.System.Data.DataColumn("ResultKabuHyouka2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultKabuHyouka2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJISYAKABUGAISANHYOUKARow() As JISYAKABUGAISANHYOUKARow
            Return CType(Me.NewRow,JISYAKABUGAISANHYOUKARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JISYAKABUGAISANHYOUKARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JISYAKABUGAISANHYOUKARow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JISYAKABUGAISANHYOUKARow
        Inherits Global.System.Data.DataRow
        
        Private tableJISYAKABUGAISANHYOUKA As JISYAKABUGAISANHYOUKADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJISYAKABUGAISANHYOUKA = CType(Me.Table,JISYAKABUGAISANHYOUKADataTable)
        End Sub
    End Class
End Class
