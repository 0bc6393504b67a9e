'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstJigHoshou03"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dstJigHoshou03
    Inherits Global.System.Data.DataSet
    
    Private tableTDJIGYOSHOBKJKHED As TDJIGYOSHOBKJKHEDDataTable
    
    Private tableTDJIGYOSHOBKJKMEI As TDJIGYOSHOBKJKMEIDataTable
    
    Private tableTDYOUYAKUKMK As TDYOUYAKUKMKDataTable
    
    Private tableTDSIYOUNENSU As TDSIYOUNENSUDataTable
    
    Private tableTDSIYOUTI As TDSIYOUTIDataTable
    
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
    Public ReadOnly Property TDJIGYOSHOBKJKHED() As TDJIGYOSHOBKJKHEDDataTable
        Get
            Return Me.tableTDJIGYOSHOBKJKHED
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDJIGYOSHOBKJKMEI() As TDJIGYOSHOBKJKMEIDataTable
        Get
            Return Me.tableTDJIGYOSHOBKJKMEI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDYOUYAKUKMK() As TDYOUYAKUKMKDataTable
        Get
            Return Me.tableTDYOUYAKUKMK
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstJigHoshou03"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstJigHoshou03.xsd"
        Me.EnforceConstraints = true
        Me.tableTDJIGYOSHOBKJKHED = New TDJIGYOSHOBKJKHEDDataTable()
        MyBase.Tables.Add(Me.tableTDJIGYOSHOBKJKHED)
        Me.tableTDJIGYOSHOBKJKMEI = New TDJIGYOSHOBKJKMEIDataTable()
        MyBase.Tables.Add(Me.tableTDJIGYOSHOBKJKMEI)
        Me.tableTDYOUYAKUKMK = New TDYOUYAKUKMKDataTable()
        MyBase.Tables.Add(Me.tableTDYOUYAKUKMK)
        Me.tableTDSIYOUNENSU = New TDSIYOUNENSUDataTable()
        MyBase.Tables.Add(Me.tableTDSIYOUNENSU)
        Me.tableTDSIYOUTI = New TDSIYOUTIDataTable()
        MyBase.Tables.Add(Me.tableTDSIYOUTI)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDJIGYOSHOBKJKHEDDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDJIGYOSHOBKJKHEDRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnShiyouNensuCd As Global.System.Data.DataColumn
        
        Private columnShiyouchiCd As Global.System.Data.DataColumn
        
        Private columnFukumiSoneki As Global.System.Data.DataColumn
        
        Private columnHitsuyoHosyoFukumiSon As Global.System.Data.DataColumn
        
        Private columnHoujinKoryoGaku As Global.System.Data.DataColumn
        
        Private columnHitsuyoHoshoGaku As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDJIGYOSHOBKJKHED"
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
        Public ReadOnly Property FukumiSonekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukumiSoneki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HitsuyoHosyoFukumiSonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHitsuyoHosyoFukumiSon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoujinKoryoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoujinKoryoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HitsuyoHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHitsuyoHoshoGaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDJIGYOSHOBKJKHEDRow
            Get
                Return CType(Me.Rows(index),TDJIGYOSHOBKJKHEDRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDJIGYOSHOBKJKHEDDataTable = CType(MyBase.Clone,TDJIGYOSHOBKJKHEDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDJIGYOSHOBKJKHEDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnShiyouNensuCd = MyBase.Columns("ShiyouNensuCd")
            Me.columnShiyouchiCd = MyBase.Columns("ShiyouchiCd")
            Me.columnFukumiSoneki = MyBase.Columns("FukumiSoneki")
            Me.columnHitsuyoHosyoFukumiSon = MyBase.Columns("HitsuyoHosyoFukumiSon")
            Me.columnHoujinKoryoGaku = MyBase.Columns("HoujinKoryoGaku")
            Me.columnHitsuyoHoshoGaku = MyBase.Columns("HitsuyoHoshoGaku")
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
            Me.columnFukumiSoneki = New Global.System.Data.DataColumn("FukumiSoneki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukumiSoneki)
            Me.columnHitsuyoHosyoFukumiSon = New Global.System.Data.DataColumn("HitsuyoHosyoFukumiSon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoHosyoFukumiSon)
            Me.columnHoujinKoryoGaku = New Global.System.Data.DataColumn("HoujinKoryoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinKoryoGaku)
            Me.columnHitsuyoHoshoGaku = New Global.System.Data.DataColumn("HitsuyoHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoHoshoGaku)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDJIGYOSHOBKJKHEDRow() As TDJIGYOSHOBKJKHEDRow
            Return CType(Me.NewRow,TDJIGYOSHOBKJKHEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDJIGYOSHOBKJKHEDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDJIGYOSHOBKJKHEDRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDJIGYOSHOBKJKHEDRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDJIGYOSHOBKJKHED As TDJIGYOSHOBKJKHEDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDJIGYOSHOBKJKHED = CType(Me.Table,TDJIGYOSHOBKJKHEDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKHED.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKHED' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKHED.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKHED.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKHED' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKHED.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKHED.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKHED' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKHED.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouNensuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKHED.ShiyouNensuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKHED' にある列 'ShiyouNensuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKHED.ShiyouNensuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouchiCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKHED.ShiyouchiCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKHED' にある列 'ShiyouchiCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKHED.ShiyouchiCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FukumiSoneki() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKHED.FukumiSonekiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKHED' にある列 'FukumiSoneki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKHED.FukumiSonekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoHosyoFukumiSon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKHED.HitsuyoHosyoFukumiSonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKHED' にある列 'HitsuyoHosyoFukumiSon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKHED.HitsuyoHosyoFukumiSonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoujinKoryoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKHED.HoujinKoryoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKHED' にある列 'HoujinKoryoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKHED.HoujinKoryoGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoHoshoGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKHED.HitsuyoHoshoGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKHED' にある列 'HitsuyoHoshoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKHED.HitsuyoHoshoGakuColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDJIGYOSHOBKJKMEIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDJIGYOSHOBKJKMEIRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnBoka As Global.System.Data.DataColumn
        
        Private columnJika As Global.System.Data.DataColumn
        
        Private columnHyoukaWariai As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDJIGYOSHOBKJKMEI"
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
        Public ReadOnly Property YouyakuKmkCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYouyakuKmkCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyoukaWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyoukaWariai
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDJIGYOSHOBKJKMEIRow
            Get
                Return CType(Me.Rows(index),TDJIGYOSHOBKJKMEIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDJIGYOSHOBKJKMEIDataTable = CType(MyBase.Clone,TDJIGYOSHOBKJKMEIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDJIGYOSHOBKJKMEIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnYouyakuKmkCd = MyBase.Columns("YouyakuKmkCd")
            Me.columnBoka = MyBase.Columns("Boka")
            Me.columnJika = MyBase.Columns("Jika")
            Me.columnHyoukaWariai = MyBase.Columns("HyoukaWariai")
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
            Me.columnYouyakuKmkCd = New Global.System.Data.DataColumn("YouyakuKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKmkCd)
            Me.columnBoka = New Global.System.Data.DataColumn("Boka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoka)
            Me.columnJika = New Global.System.Data.DataColumn("Jika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJika)
            Me.columnHyoukaWariai = New Global.System.Data.DataColumn("HyoukaWariai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoukaWariai)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDJIGYOSHOBKJKMEIRow() As TDJIGYOSHOBKJKMEIRow
            Return CType(Me.NewRow,TDJIGYOSHOBKJKMEIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDJIGYOSHOBKJKMEIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDJIGYOSHOBKJKMEIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDJIGYOSHOBKJKMEIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDJIGYOSHOBKJKMEI As TDJIGYOSHOBKJKMEIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDJIGYOSHOBKJKMEI = CType(Me.Table,TDJIGYOSHOBKJKMEIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKMEI.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKMEI' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKMEI.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKMEI.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKMEI' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKMEI.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKMEI.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKMEI' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKMEI.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKMEI.YouyakuKmkCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKMEI' にある列 'YouyakuKmkCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKMEI.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Boka() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKMEI.BokaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKMEI' にある列 'Boka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKMEI.BokaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jika() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKMEI.JikaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKMEI' にある列 'Jika' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKMEI.JikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HyoukaWariai() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDJIGYOSHOBKJKMEI.HyoukaWariaiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDJIGYOSHOBKJKMEI' にある列 'HyoukaWariai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDJIGYOSHOBKJKMEI.HyoukaWariaiColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDYOUYAKUKMKDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDYOUYAKUKMKRow)
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnObjNml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDYOUYAKUKMK"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDYOUYAKUKMKRow
            Get
                Return CType(Me.Rows(index),TDYOUYAKUKMKRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDYOUYAKUKMKDataTable = CType(MyBase.Clone,TDYOUYAKUKMKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDYOUYAKUKMKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYouyakuKmkCd = MyBase.Columns("YouyakuKmkCd")
            Me.columnObjNml = MyBase.Columns("ObjNml")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYouyakuKmkCd = New Global.System.Data.DataColumn("YouyakuKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKmkCd)
            Me.columnObjNml = New Global.System.Data.DataColumn("ObjNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjNml)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDYOUYAKUKMKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDYOUYAKUKMKRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDYOUYAKUKMKRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDYOUYAKUKMK As TDYOUYAKUKMKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDYOUYAKUKMK = CType(Me.Table,TDYOUYAKUKMKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDYOUYAKUKMK.YouyakuKmkCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDYOUYAKUKMK' にある列 'YouyakuKmkCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDYOUYAKUKMK.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDYOUYAKUKMK.ObjNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDYOUYAKUKMK' にある列 'ObjNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDYOUYAKUKMK.ObjNmlColumn) = value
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
End Class
