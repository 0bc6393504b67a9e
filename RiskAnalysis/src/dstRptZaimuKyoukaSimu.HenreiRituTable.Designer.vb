Partial Public Class dstRptZaimuKyoukaSimu
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TDZAIKYOUKACALCRIEKIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCRIEKIRow)
        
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
            attribute2.FixedValue = "TDZAIKYOUKACALCRIEKIDataTable"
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
    Public Class TDZAIKYOUKACALCHENREIRITUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCHENREIRITURow)
        
        Private columnRitu1 As Global.System.Data.DataColumn
        
        Private columnRitu2 As Global.System.Data.DataColumn
        
        Private columnRitu3 As Global.System.Data.DataColumn
        
        Private columnRitu4 As Global.System.Data.DataColumn
        
        Private columnRitu5 As Global.System.Data.DataColumn
        
        Private columnRitu6 As Global.System.Data.DataColumn
        
        Private columnRitu7 As Global.System.Data.DataColumn
        
        Private columnRitu8 As Global.System.Data.DataColumn
        
        Private columnRitu9 As Global.System.Data.DataColumn
        
        Private columnRitu10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDZAIKYOUKACALCHENREIRITU"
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
        Public ReadOnly Property Ritu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ritu10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitu10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDZAIKYOUKACALCHENREIRITURow
            Get
                Return CType(Me.Rows(index),TDZAIKYOUKACALCHENREIRITURow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCHENREIRITURowChanging As TDZAIKYOUKACALCHENREIRITURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCHENREIRITURowChanged As TDZAIKYOUKACALCHENREIRITURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCHENREIRITURowDeleting As TDZAIKYOUKACALCHENREIRITURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCHENREIRITURowDeleted As TDZAIKYOUKACALCHENREIRITURowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTDZAIKYOUKACALCHENREIRITURow(ByVal row As TDZAIKYOUKACALCHENREIRITURow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTDZAIKYOUKACALCHENREIRITURow(ByVal Ritu1 As Decimal, ByVal Ritu2 As Decimal, ByVal Ritu3 As Decimal, ByVal Ritu4 As Decimal, ByVal Ritu5 As Decimal, ByVal Ritu6 As Decimal, ByVal Ritu7 As Decimal, ByVal Ritu8 As Decimal, ByVal Ritu9 As Decimal, ByVal Ritu10 As Decimal) As TDZAIKYOUKACALCHENREIRITURow
            Dim rowTDZAIKYOUKACALCHENREIRITURow As TDZAIKYOUKACALCHENREIRITURow = CType(Me.NewRow,TDZAIKYOUKACALCHENREIRITURow)
            Dim columnValuesArray() As Object = New Object() {Ritu1, Ritu2, Ritu3, Ritu4, Ritu5, Ritu6, Ritu7, Ritu8, Ritu9, Ritu10}
            rowTDZAIKYOUKACALCHENREIRITURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTDZAIKYOUKACALCHENREIRITURow)
            Return rowTDZAIKYOUKACALCHENREIRITURow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDZAIKYOUKACALCHENREIRITUDataTable = CType(MyBase.Clone,TDZAIKYOUKACALCHENREIRITUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDZAIKYOUKACALCHENREIRITUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRitu1 = MyBase.Columns("Ritu1")
            Me.columnRitu2 = MyBase.Columns("Ritu2")
            Me.columnRitu3 = MyBase.Columns("Ritu3")
            Me.columnRitu4 = MyBase.Columns("Ritu4")
            Me.columnRitu5 = MyBase.Columns("Ritu5")
            Me.columnRitu6 = MyBase.Columns("Ritu6")
            Me.columnRitu7 = MyBase.Columns("Ritu7")
            Me.columnRitu8 = MyBase.Columns("Ritu8")
            Me.columnRitu9 = MyBase.Columns("Ritu9")
            Me.columnRitu10 = MyBase.Columns("Ritu10")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRitu1 = New Global.System.Data.DataColumn("Ritu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu1)
            Me.columnRitu2 = New Global.System.Data.DataColumn("Ritu2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu2)
            Me.columnRitu3 = New Global.System.Data.DataColumn("Ritu3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu3)
            Me.columnRitu4 = New Global.System.Data.DataColumn("Ritu4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu4)
            Me.columnRitu5 = New Global.System.Data.DataColumn("Ritu5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu5)
            Me.columnRitu6 = New Global.System.Data.DataColumn("Ritu6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu6)
            Me.columnRitu7 = New Global.System.Data.DataColumn("Ritu7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu7)
            Me.columnRitu8 = New Global.System.Data.DataColumn("Ritu8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu8)
            Me.columnRitu9 = New Global.System.Data.DataColumn("Ritu9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu9)
            Me.columnRitu10 = New Global.System.Data.DataColumn("Ritu10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitu10)
            Me.columnRitu1.AllowDBNull = false
            Me.columnRitu2.AllowDBNull = false
            Me.columnRitu3.AllowDBNull = false
            Me.columnRitu4.AllowDBNull = false
            Me.columnRitu5.AllowDBNull = false
            Me.columnRitu6.AllowDBNull = false
            Me.columnRitu7.AllowDBNull = false
            Me.columnRitu8.AllowDBNull = false
            Me.columnRitu9.AllowDBNull = false
            Me.columnRitu10.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDZAIKYOUKACALCHENREIRITURow() As TDZAIKYOUKACALCHENREIRITURow
            Return CType(Me.NewRow,TDZAIKYOUKACALCHENREIRITURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDZAIKYOUKACALCHENREIRITURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDZAIKYOUKACALCHENREIRITURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TDZAIKYOUKACALCHENREIRITURowChangedEvent) Is Nothing) Then
                RaiseEvent TDZAIKYOUKACALCHENREIRITURowChanged(Me, New TDZAIKYOUKACALCHENREIRITURowChangeEvent(CType(e.Row,TDZAIKYOUKACALCHENREIRITURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TDZAIKYOUKACALCHENREIRITURowChangingEvent) Is Nothing) Then
                RaiseEvent TDZAIKYOUKACALCHENREIRITURowChanging(Me, New TDZAIKYOUKACALCHENREIRITURowChangeEvent(CType(e.Row,TDZAIKYOUKACALCHENREIRITURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TDZAIKYOUKACALCHENREIRITURowDeletedEvent) Is Nothing) Then
                RaiseEvent TDZAIKYOUKACALCHENREIRITURowDeleted(Me, New TDZAIKYOUKACALCHENREIRITURowChangeEvent(CType(e.Row,TDZAIKYOUKACALCHENREIRITURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TDZAIKYOUKACALCHENREIRITURowDeletingEvent) Is Nothing) Then
                RaiseEvent TDZAIKYOUKACALCHENREIRITURowDeleting(Me, New TDZAIKYOUKACALCHENREIRITURowChangeEvent(CType(e.Row,TDZAIKYOUKACALCHENREIRITURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTDZAIKYOUKACALCHENREIRITURow(ByVal row As TDZAIKYOUKACALCHENREIRITURow)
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
            attribute2.FixedValue = "TDZAIKYOUKACALCHENREIRITUDataTable"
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
    Partial Public Class TDZAIKYOUKACALCSIMUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCSIMURow)
        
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
            Me.TableName = "TDZAIKYOUKACALCSIMU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCSIMURowChanging As TDZAIKYOUKACALCSIMURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCSIMURowChanged As TDZAIKYOUKACALCSIMURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCSIMURowDeleting As TDZAIKYOUKACALCSIMURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDZAIKYOUKACALCSIMURowDeleted As TDZAIKYOUKACALCSIMURowChangeEventHandler
        
    End Class
    
End Class
