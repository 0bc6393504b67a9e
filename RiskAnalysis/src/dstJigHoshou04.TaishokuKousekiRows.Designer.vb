Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dstJigHoshou04
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAISHOKUKOUSEKIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAISHOKUKOUSEKIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTAISHOKUKOUSEKIRow(ByVal LastHoshuTsukigaku As Decimal, ByVal Nenrei As Decimal, ByVal YakuinShuninAge As Decimal, ByVal KousekiRate As Decimal) As TAISHOKUKOUSEKIRow
            Dim rowTAISHOKUKOUSEKIRow As TAISHOKUKOUSEKIRow = CType(Me.NewRow,TAISHOKUKOUSEKIRow)
            Dim columnValuesArray() As Object = New Object() {LastHoshuTsukigaku, Nenrei, YakuinShuninAge, KousekiRate}
            rowTAISHOKUKOUSEKIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAISHOKUKOUSEKIRow)
            Return rowTAISHOKUKOUSEKIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAISHOKUKOUSEKIDataTable = CType(MyBase.Clone,TAISHOKUKOUSEKIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAISHOKUKOUSEKIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLastHoshuTsukigaku = MyBase.Columns("LastHoshuTsukigaku")
            Me.columnNenrei = MyBase.Columns("Nenrei")
            Me.columnYakuinShuninAge = MyBase.Columns("YakuinShuninAge")
            Me.columnKousekiRate = MyBase.Columns("KousekiRate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLastHoshuTsukigaku = New Global.System.Data.DataColumn("LastHoshuTsukigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHoshuTsukigaku)
            Me.columnNenrei = New Global.System.Data.DataColumn("Nenrei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenrei)
            Me.columnYakuinShuninAge = New Global.System.Data.DataColumn("YakuinShuninAge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinShuninAge)
            Me.columnKousekiRate = New Global.System.Data.DataColumn("KousekiRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKousekiRate)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTAISHOKUKOUSEKIRow() As TAISHOKUKOUSEKIRow
            Return CType(Me.NewRow,TAISHOKUKOUSEKIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAISHOKUKOUSEKIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAISHOKUKOUSEKIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAISHOKUKOUSEKIRowChanged(Me, New TAISHOKUKOUSEKIRowChangeEvent(CType(e.Row,TAISHOKUKOUSEKIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TAISHOKUKOUSEKIRowChanging(Me, New TAISHOKUKOUSEKIRowChangeEvent(CType(e.Row,TAISHOKUKOUSEKIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TAISHOKUKOUSEKIRowDeleted(Me, New TAISHOKUKOUSEKIRowChangeEvent(CType(e.Row,TAISHOKUKOUSEKIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TAISHOKUKOUSEKIRowDeleting(Me, New TAISHOKUKOUSEKIRowChangeEvent(CType(e.Row,TAISHOKUKOUSEKIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTAISHOKUKOUSEKIRow(ByVal row As TAISHOKUKOUSEKIRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstJigHoshou04 = New dstJigHoshou04()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TAISHOKUKOUSEKIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDSIYOUNENSURow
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
                Return CType(Me(Me.tableTDSIYOUNENSU.ObjCdColumn),String)
            End Get
            Set
                Me(Me.tableTDSIYOUNENSU.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNmsl() As String
            Get
                Return CType(Me(Me.tableTDSIYOUNENSU.ObjNmslColumn),String)
            End Get
            Set
                Me(Me.tableTDSIYOUNENSU.ObjNmslColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDBUNSEKIHEDRow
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
                Return CType(Me(Me.tableTDBUNSEKIHED.HoujinPlSelKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableTDBUNSEKIHED.HoujinPlSelKbnCdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GERAKUWARIAIRow
        Inherits Global.System.Data.DataRow
        
        Private tableGERAKUWARIAI As GERAKUWARIAIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGERAKUWARIAI = CType(Me.Table,GERAKUWARIAIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjCd() As String
            Get
                Return CType(Me(Me.tableGERAKUWARIAI.ObjCdColumn),String)
            End Get
            Set
                Me(Me.tableGERAKUWARIAI.ObjCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObjNmsl() As String
            Get
                Return CType(Me(Me.tableGERAKUWARIAI.ObjNmslColumn),String)
            End Get
            Set
                Me(Me.tableGERAKUWARIAI.ObjNmslColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDJIGYOHOSHOKANICALRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDJIGYOHOSHOKANICAL As TDJIGYOHOSHOKANICALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDJIGYOHOSHOKANICAL = CType(Me.Table,TDJIGYOHOSHOKANICALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.LicenseNoColumn),String)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunsekiRenban() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.BunsekiRenbanColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.BunsekiRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RenkeiEditKbnCd() As String
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.RenkeiEditKbnCdColumn),String)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.RenkeiEditKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KariireKin_Ka() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.KariireKin_KaColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.KariireKin_KaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoujinKoryo_Ka() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HoujinKoryo_KaColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HoujinKoryo_KaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_Ka() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_KaColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_KaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UriageDaka_U() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.UriageDaka_UColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.UriageDaka_UColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArariekiRitu_U() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.ArariekiRitu_UColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.ArariekiRitu_UColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GerakuWariai_U() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.GerakuWariai_UColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.GerakuWariai_UColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoNensu_U() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoNensu_UColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoNensu_UColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_U() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_UColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_UColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JishaKabuKakaku_Ji() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.JishaKabuKakaku_JiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.JishaKabuKakaku_JiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JishaKabuHoshiki_Ji() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.JishaKabuHoshiki_JiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.JishaKabuHoshiki_JiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoujinKoryo_Ji() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HoujinKoryo_JiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HoujinKoryo_JiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MotiKabuHiritu_Ji() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.MotiKabuHiritu_JiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.MotiKabuHiritu_JiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_Ji() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_JiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_JiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastHoshuTsukigaku_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YakuinZaininNensu_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.YakuinZaininNensu_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.YakuinZaininNensu_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KousekiRate_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.KousekiRate_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.KousekiRate_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shibo1Sel_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.Shibo1Sel_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.Shibo1Sel_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastHoshuTsukigaku_Shibo1_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_Shibo1_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_Shibo1_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shibo2Sel_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.Shibo2Sel_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.Shibo2Sel_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastHoshuTsukigaku_Shibo2_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_Shibo2_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.LastHoshuTsukigaku_Shibo2_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_Shibo_So() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_Shibo_SoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_Shibo_SoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HitsuyoTaisakuShikin_Goukei() As Decimal
            Get
                Return CType(Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_GoukeiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDJIGYOHOSHOKANICAL.HitsuyoTaisakuShikin_GoukeiColumn) = value
            End Set
        End Property
    End Class
    
End Class
