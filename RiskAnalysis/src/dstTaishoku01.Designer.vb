'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dstTaishoku01"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dstTaishoku01
    Inherits Global.System.Data.DataSet
    
    Private tableTDTAISHOKUKOUSEKI As TDTAISHOKUKOUSEKIDataTable
    
    Private tableTMYAKUSHOKUSETTEI As TMYAKUSHOKUSETTEIDataTable
    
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDTAISHOKUKOUSEKI() As TDTAISHOKUKOUSEKIDataTable
        Get
            Return Me.tableTDTAISHOKUKOUSEKI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMYAKUSHOKUSETTEI() As TMYAKUSHOKUSETTEIDataTable
        Get
            Return Me.tableTMYAKUSHOKUSETTEI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TDYAKUSHOKUSETTEITAIKOUSEKI() As TDYAKUSHOKUSETTEITAIKOUSEKIDataTable
        Get
            Return Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dstTaishoku01"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstTaishoku01.xsd"
        Me.EnforceConstraints = true
        Me.tableTDTAISHOKUKOUSEKI = New TDTAISHOKUKOUSEKIDataTable()
        MyBase.Tables.Add(Me.tableTDTAISHOKUKOUSEKI)
        Me.tableTMYAKUSHOKUSETTEI = New TMYAKUSHOKUSETTEIDataTable()
        MyBase.Tables.Add(Me.tableTMYAKUSHOKUSETTEI)
        Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI = New TDYAKUSHOKUSETTEITAIKOUSEKIDataTable()
        MyBase.Tables.Add(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDTAISHOKUKOUSEKIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDTAISHOKUKOUSEKIRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
        Private columnYakuinRenBan As Global.System.Data.DataColumn
        
        Private columnYakushokuCd As Global.System.Data.DataColumn
        
        Private columnYakuinShuninAge As Global.System.Data.DataColumn
        
        Private columnTaishokuYoteiAge As Global.System.Data.DataColumn
        
        Private columnLastHoshuTsukigaku As Global.System.Data.DataColumn
        
        Private columnLastYakushokuCd As Global.System.Data.DataColumn
        
        Private columnTaishokuKin As Global.System.Data.DataColumn
        
        Private columnKoroKasanKin As Global.System.Data.DataColumn
        
        Private columnChoiKinGyomuChu As Global.System.Data.DataColumn
        
        Private columnChoiKinGyomuGai As Global.System.Data.DataColumn
        
        Private columnPrintKbn As Global.System.Data.DataColumn
        
        Private columnIchinenGaku As Global.System.Data.DataColumn
        
        Private columnYakuinNml As Global.System.Data.DataColumn
        
        Private columnNenrei As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property YakuinRenBanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinRenBan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakushokuCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakushokuCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YakuinShuninAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinShuninAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaishokuYoteiAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaishokuYoteiAge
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
        Public ReadOnly Property LastYakushokuCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastYakushokuCd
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
        Public ReadOnly Property ChoiKinGyomuChuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoiKinGyomuChu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoiKinGyomuGaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoiKinGyomuGai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IchinenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIchinenGaku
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
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnYakuinRenBan = MyBase.Columns("YakuinRenBan")
            Me.columnYakushokuCd = MyBase.Columns("YakushokuCd")
            Me.columnYakuinShuninAge = MyBase.Columns("YakuinShuninAge")
            Me.columnTaishokuYoteiAge = MyBase.Columns("TaishokuYoteiAge")
            Me.columnLastHoshuTsukigaku = MyBase.Columns("LastHoshuTsukigaku")
            Me.columnLastYakushokuCd = MyBase.Columns("LastYakushokuCd")
            Me.columnTaishokuKin = MyBase.Columns("TaishokuKin")
            Me.columnKoroKasanKin = MyBase.Columns("KoroKasanKin")
            Me.columnChoiKinGyomuChu = MyBase.Columns("ChoiKinGyomuChu")
            Me.columnChoiKinGyomuGai = MyBase.Columns("ChoiKinGyomuGai")
            Me.columnPrintKbn = MyBase.Columns("PrintKbn")
            Me.columnIchinenGaku = MyBase.Columns("IchinenGaku")
            Me.columnYakuinNml = MyBase.Columns("YakuinNml")
            Me.columnNenrei = MyBase.Columns("Nenrei")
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
            Me.columnYakuinRenBan = New Global.System.Data.DataColumn("YakuinRenBan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinRenBan)
            Me.columnYakushokuCd = New Global.System.Data.DataColumn("YakushokuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakushokuCd)
            Me.columnYakuinShuninAge = New Global.System.Data.DataColumn("YakuinShuninAge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinShuninAge)
            Me.columnTaishokuYoteiAge = New Global.System.Data.DataColumn("TaishokuYoteiAge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishokuYoteiAge)
            Me.columnLastHoshuTsukigaku = New Global.System.Data.DataColumn("LastHoshuTsukigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHoshuTsukigaku)
            Me.columnLastYakushokuCd = New Global.System.Data.DataColumn("LastYakushokuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastYakushokuCd)
            Me.columnTaishokuKin = New Global.System.Data.DataColumn("TaishokuKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishokuKin)
            Me.columnKoroKasanKin = New Global.System.Data.DataColumn("KoroKasanKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoroKasanKin)
            Me.columnChoiKinGyomuChu = New Global.System.Data.DataColumn("ChoiKinGyomuChu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoiKinGyomuChu)
            Me.columnChoiKinGyomuGai = New Global.System.Data.DataColumn("ChoiKinGyomuGai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoiKinGyomuGai)
            Me.columnPrintKbn = New Global.System.Data.DataColumn("PrintKbn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintKbn)
            Me.columnIchinenGaku = New Global.System.Data.DataColumn("IchinenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIchinenGaku)
            Me.columnYakuinNml = New Global.System.Data.DataColumn("YakuinNml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinNml)
            Me.columnNenrei = New Global.System.Data.DataColumn("Nenrei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenrei)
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
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinRenBan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.YakuinRenBanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'YakuinRenBan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.YakuinRenBanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakushokuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.YakushokuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'YakushokuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.YakushokuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinShuninAge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.YakuinShuninAgeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'YakuinShuninAge' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.YakuinShuninAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaishokuYoteiAge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.TaishokuYoteiAgeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'TaishokuYoteiAge' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.TaishokuYoteiAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastHoshuTsukigaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.LastHoshuTsukigakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'LastHoshuTsukigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.LastHoshuTsukigakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastYakushokuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.LastYakushokuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'LastYakushokuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.LastYakushokuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaishokuKin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.TaishokuKinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'TaishokuKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.TaishokuKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KoroKasanKin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.KoroKasanKinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'KoroKasanKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.KoroKasanKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChoiKinGyomuChu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.ChoiKinGyomuChuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'ChoiKinGyomuChu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.ChoiKinGyomuChuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChoiKinGyomuGai() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.ChoiKinGyomuGaiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'ChoiKinGyomuGai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.ChoiKinGyomuGaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintKbn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.PrintKbnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'PrintKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.PrintKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IchinenGaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.IchinenGakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'IchinenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.IchinenGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.YakuinNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'YakuinNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.YakuinNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nenrei() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDTAISHOKUKOUSEKI.NenreiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDTAISHOKUKOUSEKI' にある列 'Nenrei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDTAISHOKUKOUSEKI.NenreiColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TMYAKUSHOKUSETTEIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TMYAKUSHOKUSETTEIRow)
        
        Private columnYakushokuCd As Global.System.Data.DataColumn
        
        Private columnYakuSyokuNml As Global.System.Data.DataColumn
        
        Private columnKousekiRate As Global.System.Data.DataColumn
        
        Private columnKoroKasanRate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TMYAKUSHOKUSETTEI"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TMYAKUSHOKUSETTEIRow
            Get
                Return CType(Me.Rows(index),TMYAKUSHOKUSETTEIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TMYAKUSHOKUSETTEIDataTable = CType(MyBase.Clone,TMYAKUSHOKUSETTEIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TMYAKUSHOKUSETTEIDataTable()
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
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TMYAKUSHOKUSETTEIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TMYAKUSHOKUSETTEIRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TMYAKUSHOKUSETTEIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTMYAKUSHOKUSETTEI As TMYAKUSHOKUSETTEIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTMYAKUSHOKUSETTEI = CType(Me.Table,TMYAKUSHOKUSETTEIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakushokuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMYAKUSHOKUSETTEI.YakushokuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMYAKUSHOKUSETTEI' にある列 'YakushokuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMYAKUSHOKUSETTEI.YakushokuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuSyokuNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTMYAKUSHOKUSETTEI.YakuSyokuNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMYAKUSHOKUSETTEI' にある列 'YakuSyokuNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMYAKUSHOKUSETTEI.YakuSyokuNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KousekiRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMYAKUSHOKUSETTEI.KousekiRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMYAKUSHOKUSETTEI' にある列 'KousekiRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMYAKUSHOKUSETTEI.KousekiRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KoroKasanRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTMYAKUSHOKUSETTEI.KoroKasanRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TMYAKUSHOKUSETTEI' にある列 'KoroKasanRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTMYAKUSHOKUSETTEI.KoroKasanRateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TDYAKUSHOKUSETTEITAIKOUSEKIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDYAKUSHOKUSETTEITAIKOUSEKIRow)
        
        Private columnLicenseNo As Global.System.Data.DataColumn
        
        Private columnBunsekiRenban As Global.System.Data.DataColumn
        
        Private columnRenkeiEditKbnCd As Global.System.Data.DataColumn
        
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
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnYakushokuCd = MyBase.Columns("YakushokuCd")
            Me.columnYakuSyokuNml = MyBase.Columns("YakuSyokuNml")
            Me.columnKousekiRate = MyBase.Columns("KousekiRate")
            Me.columnKoroKasanRate = MyBase.Columns("KoroKasanRate")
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
        Public Property LicenseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.LicenseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDYAKUSHOKUSETTEITAIKOUSEKI' にある列 'LicenseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.BunsekiRenbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDYAKUSHOKUSETTEITAIKOUSEKI' にある列 'BunsekiRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.RenkeiEditKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDYAKUSHOKUSETTEITAIKOUSEKI' にある列 'RenkeiEditKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakushokuCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.YakushokuCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDYAKUSHOKUSETTEITAIKOUSEKI' にある列 'YakushokuCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.YakushokuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuSyokuNml() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.YakuSyokuNmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDYAKUSHOKUSETTEITAIKOUSEKI' にある列 'YakuSyokuNml' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.YakuSyokuNmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KousekiRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.KousekiRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDYAKUSHOKUSETTEITAIKOUSEKI' にある列 'KousekiRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.KousekiRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KoroKasanRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.KoroKasanRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDYAKUSHOKUSETTEITAIKOUSEKI' にある列 'KoroKasanRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDYAKUSHOKUSETTEITAIKOUSEKI.KoroKasanRateColumn) = value
            End Set
        End Property
    End Class
End Class
