Option Strict Off
Option Explicit On

Partial Public Class dstRptZaimuKyoukaSimu
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TDRENKEIHOUJINDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIHOUJINRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TDRENKEIHOUJINRowChangedEvent) Is Nothing) Then
                RaiseEvent TDRENKEIHOUJINRowChanged(Me, New TDRENKEIHOUJINRowChangeEvent(CType(e.Row,TDRENKEIHOUJINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TDRENKEIHOUJINRowChangingEvent) Is Nothing) Then
                RaiseEvent TDRENKEIHOUJINRowChanging(Me, New TDRENKEIHOUJINRowChangeEvent(CType(e.Row,TDRENKEIHOUJINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TDRENKEIHOUJINRowDeletedEvent) Is Nothing) Then
                RaiseEvent TDRENKEIHOUJINRowDeleted(Me, New TDRENKEIHOUJINRowChangeEvent(CType(e.Row,TDRENKEIHOUJINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TDRENKEIHOUJINRowDeletingEvent) Is Nothing) Then
                RaiseEvent TDRENKEIHOUJINRowDeleting(Me, New TDRENKEIHOUJINRowChangeEvent(CType(e.Row,TDRENKEIHOUJINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTDRENKEIHOUJINRow(ByVal row As TDRENKEIHOUJINRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "TDRENKEIHOUJINDataTable"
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
    Partial Public Class TDZAIKYOUKACALCKAIYAKUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCKAIYAKURow)
        
        Private columnRowNo As Global.System.Data.DataColumn
        
        Private columnKmkRefKbnCd As Global.System.Data.DataColumn
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnZaiUniqueKmkCd As Global.System.Data.DataColumn
        
        Private columnKinGaku1 As Global.System.Data.DataColumn
        
        Private columnKinGaku2 As Global.System.Data.DataColumn
        
        Private columnKinGaku3 As Global.System.Data.DataColumn
        
        Private columnKinGaku4 As Global.System.Data.DataColumn
        
        Private columnKinGaku5 As Global.System.Data.DataColumn
        
        Private columnKinGaku6 As Global.System.Data.DataColumn
        
        Private columnKinGaku7 As Global.System.Data.DataColumn
        
        Private columnKinGaku8 As Global.System.Data.DataColumn
        
        Private columnKinGaku9 As Global.System.Data.DataColumn
        
        Private columnKinGaku10 As Global.System.Data.DataColumn
        
        Private columnKmkNm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIKYOUKACALCKAIYAKU"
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
        Public ReadOnly Property RowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KmkRefKbnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmkRefKbnCd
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
        Public ReadOnly Property ZaiUniqueKmkCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaiUniqueKmkCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinGaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KmkNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmkNm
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIKYOUKACALCKAIYAKURow
            Get
                Return CType(Me.Rows(index),TDZAIKYOUKACALCKAIYAKURow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCKAIYAKURowChanging As TDZAIKYOUKACALCKAIYAKURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCKAIYAKURowChanged As TDZAIKYOUKACALCKAIYAKURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCKAIYAKURowDeleting As TDZAIKYOUKACALCKAIYAKURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCKAIYAKURowDeleted As TDZAIKYOUKACALCKAIYAKURowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTDZAIKYOUKACALCKAIYAKURow(ByVal row As TDZAIKYOUKACALCKAIYAKURow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTDZAIKYOUKACALCKAIYAKURow(ByVal RowNo As Decimal, ByVal KmkRefKbnCd As String, ByVal YouyakuKmkCd As String, ByVal ZaiUniqueKmkCd As String, ByVal KinGaku1 As Decimal, ByVal KinGaku2 As Decimal, ByVal KinGaku3 As Decimal, ByVal KinGaku4 As Decimal, ByVal KinGaku5 As Decimal, ByVal KinGaku6 As Decimal, ByVal KinGaku7 As Decimal, ByVal KinGaku8 As Decimal, ByVal KinGaku9 As Decimal, ByVal KinGaku10 As Decimal, ByVal KmkNm As String) As TDZAIKYOUKACALCKAIYAKURow
            Dim rowTDZAIKYOUKACALCKAIYAKURow As TDZAIKYOUKACALCKAIYAKURow = CType(Me.NewRow,TDZAIKYOUKACALCKAIYAKURow)
            Dim columnValuesArray() As Object = New Object() {RowNo, KmkRefKbnCd, YouyakuKmkCd, ZaiUniqueKmkCd, KinGaku1, KinGaku2, KinGaku3, KinGaku4, KinGaku5, KinGaku6, KinGaku7, KinGaku8, KinGaku9, KinGaku10, KmkNm}
            rowTDZAIKYOUKACALCKAIYAKURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTDZAIKYOUKACALCKAIYAKURow)
            Return rowTDZAIKYOUKACALCKAIYAKURow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRowNo(ByVal RowNo As Decimal) As TDZAIKYOUKACALCKAIYAKURow
            Return CType(Me.Rows.Find(New Object() {RowNo}),TDZAIKYOUKACALCKAIYAKURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIKYOUKACALCKAIYAKUDataTable = CType(MyBase.Clone,TDZAIKYOUKACALCKAIYAKUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIKYOUKACALCKAIYAKUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRowNo = MyBase.Columns("RowNo")
            Me.columnKmkRefKbnCd = MyBase.Columns("KmkRefKbnCd")
            Me.columnYouyakuKmkCd = MyBase.Columns("YouyakuKmkCd")
            Me.columnZaiUniqueKmkCd = MyBase.Columns("ZaiUniqueKmkCd")
            Me.columnKinGaku1 = MyBase.Columns("KinGaku1")
            Me.columnKinGaku2 = MyBase.Columns("KinGaku2")
            Me.columnKinGaku3 = MyBase.Columns("KinGaku3")
            Me.columnKinGaku4 = MyBase.Columns("KinGaku4")
            Me.columnKinGaku5 = MyBase.Columns("KinGaku5")
            Me.columnKinGaku6 = MyBase.Columns("KinGaku6")
            Me.columnKinGaku7 = MyBase.Columns("KinGaku7")
            Me.columnKinGaku8 = MyBase.Columns("KinGaku8")
            Me.columnKinGaku9 = MyBase.Columns("KinGaku9")
            Me.columnKinGaku10 = MyBase.Columns("KinGaku10")
            Me.columnKmkNm = MyBase.Columns("KmkNm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRowNo = New Global.System.Data.DataColumn("RowNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNo)
            Me.columnKmkRefKbnCd = New Global.System.Data.DataColumn("KmkRefKbnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmkRefKbnCd)
            Me.columnYouyakuKmkCd = New Global.System.Data.DataColumn("YouyakuKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYouyakuKmkCd)
            Me.columnZaiUniqueKmkCd = New Global.System.Data.DataColumn("ZaiUniqueKmkCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaiUniqueKmkCd)
            Me.columnKinGaku1 = New Global.System.Data.DataColumn("KinGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku1)
            Me.columnKinGaku2 = New Global.System.Data.DataColumn("KinGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku2)
            Me.columnKinGaku3 = New Global.System.Data.DataColumn("KinGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku3)
            Me.columnKinGaku4 = New Global.System.Data.DataColumn("KinGaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku4)
            Me.columnKinGaku5 = New Global.System.Data.DataColumn("KinGaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku5)
            Me.columnKinGaku6 = New Global.System.Data.DataColumn("KinGaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku6)
            Me.columnKinGaku7 = New Global.System.Data.DataColumn("KinGaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku7)
            Me.columnKinGaku8 = New Global.System.Data.DataColumn("KinGaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku8)
            Me.columnKinGaku9 = New Global.System.Data.DataColumn("KinGaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku9)
            Me.columnKinGaku10 = New Global.System.Data.DataColumn("KinGaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinGaku10)
            Me.columnKmkNm = New Global.System.Data.DataColumn("KmkNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmkNm)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRowNo}, true))
            Me.columnRowNo.AllowDBNull = false
            Me.columnRowNo.Unique = true
            Me.columnKmkRefKbnCd.MaxLength = 15
            Me.columnYouyakuKmkCd.AllowDBNull = false
            Me.columnYouyakuKmkCd.MaxLength = 15
            Me.columnZaiUniqueKmkCd.AllowDBNull = false
            Me.columnZaiUniqueKmkCd.MaxLength = 15
            Me.columnKinGaku1.AllowDBNull = false
            Me.columnKinGaku2.AllowDBNull = false
            Me.columnKinGaku3.AllowDBNull = false
            Me.columnKinGaku4.AllowDBNull = false
            Me.columnKinGaku5.AllowDBNull = false
            Me.columnKinGaku6.AllowDBNull = false
            Me.columnKinGaku7.AllowDBNull = false
            Me.columnKinGaku8.AllowDBNull = false
            Me.columnKinGaku9.AllowDBNull = false
            Me.columnKinGaku10.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIKYOUKACALCKAIYAKURow() As TDZAIKYOUKACALCKAIYAKURow
            Return CType(Me.NewRow,TDZAIKYOUKACALCKAIYAKURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIKYOUKACALCKAIYAKURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIKYOUKACALCKAIYAKURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TDZAIKYOUKACALCKAIYAKURowChangedEvent) Is Nothing) Then
                RaiseEvent TDZAIKYOUKACALCKAIYAKURowChanged(Me, New TDZAIKYOUKACALCKAIYAKURowChangeEvent(CType(e.Row,TDZAIKYOUKACALCKAIYAKURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TDZAIKYOUKACALCKAIYAKURowChangingEvent) Is Nothing) Then
                RaiseEvent TDZAIKYOUKACALCKAIYAKURowChanging(Me, New TDZAIKYOUKACALCKAIYAKURowChangeEvent(CType(e.Row,TDZAIKYOUKACALCKAIYAKURow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
