'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstZaimuKyouka01"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dstZaimuKyouka01
    Inherits Global.System.Data.DataSet
    
    Private tableTDBUNSEKIHED As TDBUNSEKIHEDDataTable
    
    Private tableTDSIYOUNENSU As TDSIYOUNENSUDataTable
    
    Private tableTDSHOYOINITVALUE As TDSHOYOINITVALUEDataTable
    
    Private tableTDZAIKYOUKAKANI As TDZAIKYOUKAKANIDataTable
    
    Private tableTDYOUYAKUKMK As TDYOUYAKUKMKDataTable
    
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
    Public ReadOnly Property TDBUNSEKIHED() As TDBUNSEKIHEDDataTable
        Get
            Return Me.tableTDBUNSEKIHED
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
    Public ReadOnly Property TDSHOYOINITVALUE() As TDSHOYOINITVALUEDataTable
        Get
            Return Me.tableTDSHOYOINITVALUE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDZAIKYOUKAKANI() As TDZAIKYOUKAKANIDataTable
        Get
            Return Me.tableTDZAIKYOUKAKANI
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstZaimuKyouka01"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstZaimuKyouka01.xsd"
        Me.EnforceConstraints = true
        Me.tableTDBUNSEKIHED = New TDBUNSEKIHEDDataTable()
        MyBase.Tables.Add(Me.tableTDBUNSEKIHED)
        Me.tableTDSIYOUNENSU = New TDSIYOUNENSUDataTable()
        MyBase.Tables.Add(Me.tableTDSIYOUNENSU)
        Me.tableTDSHOYOINITVALUE = New TDSHOYOINITVALUEDataTable()
        MyBase.Tables.Add(Me.tableTDSHOYOINITVALUE)
        Me.tableTDZAIKYOUKAKANI = New TDZAIKYOUKAKANIDataTable()
        MyBase.Tables.Add(Me.tableTDZAIKYOUKAKANI)
        Me.tableTDYOUYAKUKMK = New TDYOUYAKUKMKDataTable()
        MyBase.Tables.Add(Me.tableTDYOUYAKUKMK)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDBUNSEKIHEDDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDBUNSEKIHEDRow)
        
        Private columnHoujinBsSelKbnCd As Global.System.Data.DataColumn
        
        Private columnHoujinPlSelKbnCd As Global.System.Data.DataColumn
        
        Private columnKityuDataSaiyouKbnCd As Global.System.Data.DataColumn
        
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
        Public Property HoujinBsSelKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIHED.HoujinBsSelKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIHED' にある列 'HoujinBsSelKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIHED.HoujinBsSelKbnCdColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KityuDataSaiyouKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDBUNSEKIHED.KityuDataSaiyouKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDBUNSEKIHED' にある列 'KityuDataSaiyouKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDBUNSEKIHED.KityuDataSaiyouKbnCdColumn) = value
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
    Partial Public Class TDSHOYOINITVALUEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDSHOYOINITVALUERow)
        
        Private columnShoyo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDSHOYOINITVALUE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShoyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShoyo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDSHOYOINITVALUERow
            Get
                Return CType(Me.Rows(index),TDSHOYOINITVALUERow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDSHOYOINITVALUEDataTable = CType(MyBase.Clone,TDSHOYOINITVALUEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDSHOYOINITVALUEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnShoyo = MyBase.Columns("Shoyo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnShoyo = New Global.System.Data.DataColumn("Shoyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoyo)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDSHOYOINITVALUERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDSHOYOINITVALUERow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDSHOYOINITVALUERow
        Inherits Global.System.Data.DataRow
        
        Private tableTDSHOYOINITVALUE As TDSHOYOINITVALUEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDSHOYOINITVALUE = CType(Me.Table,TDSHOYOINITVALUEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shoyo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDSHOYOINITVALUE.ShoyoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDSHOYOINITVALUE' にある列 'Shoyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDSHOYOINITVALUE.ShoyoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDZAIKYOUKAKANIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKAKANIRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnShiyouNensuCd As Global.System.Data.DataColumn
        
        Private columnRowNo As Global.System.Data.DataColumn
        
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
            Me.TableName = "TDZAIKYOUKAKANI"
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
        Public ReadOnly Property RowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowNo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIKYOUKAKANIRow
            Get
                Return CType(Me.Rows(index),TDZAIKYOUKAKANIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIKYOUKAKANIDataTable = CType(MyBase.Clone,TDZAIKYOUKAKANIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIKYOUKAKANIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnShiyouNensuCd = MyBase.Columns("ShiyouNensuCd")
            Me.columnRowNo = MyBase.Columns("RowNo")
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
            Me.columnLicenseNo = New Global.System.Data.DataColumn("LicenseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNo)
            Me.columnBunsekiRenban = New Global.System.Data.DataColumn("BunsekiRenban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunsekiRenban)
            Me.columnRenkeiEditKbnCd = New Global.System.Data.DataColumn("RenkeiEditKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenkeiEditKbnCd)
            Me.columnShiyouNensuCd = New Global.System.Data.DataColumn("ShiyouNensuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiyouNensuCd)
            Me.columnRowNo = New Global.System.Data.DataColumn("RowNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNo)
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
        Public Function NewTDZAIKYOUKAKANIRow() As TDZAIKYOUKAKANIRow
            Return CType(Me.NewRow,TDZAIKYOUKAKANIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIKYOUKAKANIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIKYOUKAKANIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIKYOUKAKANIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKAKANI As TDZAIKYOUKAKANIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKAKANI = CType(Me.Table,TDZAIKYOUKAKANIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouNensuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.ShiyouNensuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'ShiyouNensuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.ShiyouNensuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.RowNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'RowNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxRieki() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.MaxRiekiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'MaxRieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.MaxRiekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AveRieki() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.AveRiekiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'AveRieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.AveRiekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinRieki() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.MinRiekiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'MinRieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.MinRiekiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shoyo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.ShoyoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'Shoyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.ShoyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxHokenryo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.MaxHokenryoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'MaxHokenryo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.MaxHokenryoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AveHokenryo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.AveHokenryoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'AveHokenryo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.AveHokenryoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinHokenryo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKAKANI.MinHokenryoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKAKANI' にある列 'MinHokenryo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKAKANI.MinHokenryoColumn) = value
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
End Class
