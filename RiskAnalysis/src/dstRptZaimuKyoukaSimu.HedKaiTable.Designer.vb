Option Strict Off
Option Explicit On

Partial Public Class dstRptZaimuKyoukaSimu
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TDZAIKYOUKACALCSIMUKAIYAKUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCSIMUKAIYAKURow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstRptZaimuKyoukaSimu = New dstRptZaimuKyoukaSimu()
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
            attribute2.FixedValue = "TDZAIKYOUKACALCSIMUKAIYAKUDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TDZAIKYOUKACALCHEDKAIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCHEDKAIRow)
        
        Private columnShiyouNensuCd As Global.System.Data.DataColumn
        
        Private columnShiyouchiCd As Global.System.Data.DataColumn
        
        Private columnSonkinRitu As Global.System.Data.DataColumn
        
        Private columnNenHokenryou As Global.System.Data.DataColumn
        
        Private columnKaiyakuNen As Global.System.Data.DataColumn
        
        Private columnHenreiRituCd As Global.System.Data.DataColumn
        
        Private columnHokenRuikeiKai As Global.System.Data.DataColumn
        
        Private columnHenreiGakuKai As Global.System.Data.DataColumn
        
        Private columnSetuzeiGakuKai As Global.System.Data.DataColumn
        
        Private columnFutanHokenGakuKai As Global.System.Data.DataColumn
        
        Private columnFutanHokenRituKai As Global.System.Data.DataColumn
        
        Private columnSiyouNensu As Global.System.Data.DataColumn
        
        Private columnSiyouchi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIKYOUKACALCHEDKAI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
        Public ReadOnly Property SonkinRituColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinRitu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NenHokenryouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenHokenryou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaiyakuNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaiyakuNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HenreiRituCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenreiRituCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HokenRuikeiKaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHokenRuikeiKai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HenreiGakuKaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenreiGakuKai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SetuzeiGakuKaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetuzeiGakuKai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FutanHokenGakuKaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFutanHokenGakuKai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FutanHokenRituKaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFutanHokenRituKai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiyouNensuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiyouNensu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiyouchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiyouchi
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIKYOUKACALCHEDKAIRow
            Get
                Return CType(Me.Rows(index),TDZAIKYOUKACALCHEDKAIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCHEDKAIRowChanging As TDZAIKYOUKACALCHEDKAIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCHEDKAIRowChanged As TDZAIKYOUKACALCHEDKAIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCHEDKAIRowDeleting As TDZAIKYOUKACALCHEDKAIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCHEDKAIRowDeleted As TDZAIKYOUKACALCHEDKAIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTDZAIKYOUKACALCHEDKAIRow(ByVal row As TDZAIKYOUKACALCHEDKAIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTDZAIKYOUKACALCHEDKAIRow(ByVal ShiyouNensuCd As String, ByVal ShiyouchiCd As String, ByVal SonkinRitu As Decimal, ByVal NenHokenryou As Decimal, ByVal KaiyakuNen As Decimal, ByVal HenreiRituCd As String, ByVal HokenRuikeiKai As Decimal, ByVal HenreiGakuKai As Decimal, ByVal SetuzeiGakuKai As Decimal, ByVal FutanHokenGakuKai As Decimal, ByVal FutanHokenRituKai As Decimal, ByVal SiyouNensu As String, ByVal Siyouchi As String) As TDZAIKYOUKACALCHEDKAIRow
            Dim rowTDZAIKYOUKACALCHEDKAIRow As TDZAIKYOUKACALCHEDKAIRow = CType(Me.NewRow,TDZAIKYOUKACALCHEDKAIRow)
            Dim columnValuesArray() As Object = New Object() {ShiyouNensuCd, ShiyouchiCd, SonkinRitu, NenHokenryou, KaiyakuNen, HenreiRituCd, HokenRuikeiKai, HenreiGakuKai, SetuzeiGakuKai, FutanHokenGakuKai, FutanHokenRituKai, SiyouNensu, Siyouchi}
            rowTDZAIKYOUKACALCHEDKAIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTDZAIKYOUKACALCHEDKAIRow)
            Return rowTDZAIKYOUKACALCHEDKAIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIKYOUKACALCHEDKAIDataTable = CType(MyBase.Clone,TDZAIKYOUKACALCHEDKAIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIKYOUKACALCHEDKAIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnShiyouNensuCd = MyBase.Columns("ShiyouNensuCd")
            Me.columnShiyouchiCd = MyBase.Columns("ShiyouchiCd")
            Me.columnSonkinRitu = MyBase.Columns("SonkinRitu")
            Me.columnNenHokenryou = MyBase.Columns("NenHokenryou")
            Me.columnKaiyakuNen = MyBase.Columns("KaiyakuNen")
            Me.columnHenreiRituCd = MyBase.Columns("HenreiRituCd")
            Me.columnHokenRuikeiKai = MyBase.Columns("HokenRuikeiKai")
            Me.columnHenreiGakuKai = MyBase.Columns("HenreiGakuKai")
            Me.columnSetuzeiGakuKai = MyBase.Columns("SetuzeiGakuKai")
            Me.columnFutanHokenGakuKai = MyBase.Columns("FutanHokenGakuKai")
            Me.columnFutanHokenRituKai = MyBase.Columns("FutanHokenRituKai")
            Me.columnSiyouNensu = MyBase.Columns("SiyouNensu")
            Me.columnSiyouchi = MyBase.Columns("Siyouchi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnShiyouNensuCd = New Global.System.Data.DataColumn("ShiyouNensuCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiyouNensuCd)
            Me.columnShiyouchiCd = New Global.System.Data.DataColumn("ShiyouchiCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiyouchiCd)
            Me.columnSonkinRitu = New Global.System.Data.DataColumn("SonkinRitu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinRitu)
            Me.columnNenHokenryou = New Global.System.Data.DataColumn("NenHokenryou", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenHokenryou)
            Me.columnKaiyakuNen = New Global.System.Data.DataColumn("KaiyakuNen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaiyakuNen)
            Me.columnHenreiRituCd = New Global.System.Data.DataColumn("HenreiRituCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenreiRituCd)
            Me.columnHokenRuikeiKai = New Global.System.Data.DataColumn("HokenRuikeiKai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHokenRuikeiKai)
            Me.columnHenreiGakuKai = New Global.System.Data.DataColumn("HenreiGakuKai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenreiGakuKai)
            Me.columnSetuzeiGakuKai = New Global.System.Data.DataColumn("SetuzeiGakuKai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetuzeiGakuKai)
            Me.columnFutanHokenGakuKai = New Global.System.Data.DataColumn("FutanHokenGakuKai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFutanHokenGakuKai)
            Me.columnFutanHokenRituKai = New Global.System.Data.DataColumn("FutanHokenRituKai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFutanHokenRituKai)
            Me.columnSiyouNensu = New Global.System.Data.DataColumn("SiyouNensu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiyouNensu)
            Me.columnSiyouchi = New Global.System.Data.DataColumn("Siyouchi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiyouchi)
            Me.columnShiyouNensuCd.AllowDBNull = false
            Me.columnShiyouNensuCd.MaxLength = 15
            Me.columnShiyouchiCd.AllowDBNull = false
            Me.columnShiyouchiCd.MaxLength = 15
            Me.columnSonkinRitu.AllowDBNull = false
            Me.columnNenHokenryou.AllowDBNull = false
            Me.columnKaiyakuNen.AllowDBNull = false
            Me.columnHenreiRituCd.AllowDBNull = false
            Me.columnHenreiRituCd.MaxLength = 15
            Me.columnHokenRuikeiKai.AllowDBNull = false
            Me.columnHenreiGakuKai.AllowDBNull = false
            Me.columnSetuzeiGakuKai.AllowDBNull = false
            Me.columnFutanHokenGakuKai.AllowDBNull = false
            Me.columnFutanHokenRituKai.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIKYOUKACALCHEDKAIRow() As TDZAIKYOUKACALCHEDKAIRow
            Return CType(Me.NewRow,TDZAIKYOUKACALCHEDKAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIKYOUKACALCHEDKAIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIKYOUKACALCHEDKAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TDZAIKYOUKACALCHEDKAIRowChangedEvent) Is Nothing) Then
                RaiseEvent TDZAIKYOUKACALCHEDKAIRowChanged(Me, New TDZAIKYOUKACALCHEDKAIRowChangeEvent(CType(e.Row,TDZAIKYOUKACALCHEDKAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TDZAIKYOUKACALCHEDKAIRowChangingEvent) Is Nothing) Then
                RaiseEvent TDZAIKYOUKACALCHEDKAIRowChanging(Me, New TDZAIKYOUKACALCHEDKAIRowChangeEvent(CType(e.Row,TDZAIKYOUKACALCHEDKAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TDZAIKYOUKACALCHEDKAIRowDeletedEvent) Is Nothing) Then
                RaiseEvent TDZAIKYOUKACALCHEDKAIRowDeleted(Me, New TDZAIKYOUKACALCHEDKAIRowChangeEvent(CType(e.Row,TDZAIKYOUKACALCHEDKAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TDZAIKYOUKACALCHEDKAIRowDeletingEvent) Is Nothing) Then
                RaiseEvent TDZAIKYOUKACALCHEDKAIRowDeleting(Me, New TDZAIKYOUKACALCHEDKAIRowChangeEvent(CType(e.Row,TDZAIKYOUKACALCHEDKAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTDZAIKYOUKACALCHEDKAIRow(ByVal row As TDZAIKYOUKACALCHEDKAIRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
