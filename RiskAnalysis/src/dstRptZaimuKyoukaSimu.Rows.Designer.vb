Option Strict Off
Option Explicit On

Partial Public Class dstRptZaimuKyoukaSimu
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TDZAIKYOUKACALCHEDKAIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDZAIKYOUKACALCHEDKAIRow)
        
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
            attribute2.FixedValue = "TDZAIKYOUKACALCHEDKAIDataTable"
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
    Public Class TDZAIKYOUKACALCHEDRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCHED As TDZAIKYOUKACALCHEDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCHED = CType(Me.Table,TDZAIKYOUKACALCHEDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouNensuCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHED.ShiyouNensuCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.ShiyouNensuCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShiyouchiCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHED.ShiyouchiCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.ShiyouchiCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonkinRitu() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHED.SonkinRituColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.SonkinRituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NenHokenryou() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHED.NenHokenryouColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.NenHokenryouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KaiyakuNen() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHED.KaiyakuNenColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.KaiyakuNenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HenreiRituCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHED.HenreiRituCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.HenreiRituCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HokenRuikei() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHED.HokenRuikeiColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.HokenRuikeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HenreiGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHED.HenreiGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.HenreiGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SetuzeiGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHED.SetuzeiGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.SetuzeiGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FutanHokenGaku() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenGakuColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FutanHokenRitu() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenRituColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.FutanHokenRituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiyouNensu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.SiyouNensuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'SiyouNensu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.SiyouNensuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Siyouchi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCHED.SiyouchiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCHED' にある列 'Siyouchi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHED.SiyouchiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSiyouNensuNull() As Boolean
            Return Me.IsNull(Me.tableTDZAIKYOUKACALCHED.SiyouNensuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSiyouNensuNull()
            Me(Me.tableTDZAIKYOUKACALCHED.SiyouNensuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSiyouchiNull() As Boolean
            Return Me.IsNull(Me.tableTDZAIKYOUKACALCHED.SiyouchiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSiyouchiNull()
            Me(Me.tableTDZAIKYOUKACALCHED.SiyouchiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TDZAIKYOUKACALCRIEKIRow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCRIEKI As TDZAIKYOUKACALCRIEKIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCRIEKI = CType(Me.Table,TDZAIKYOUKACALCRIEKIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowNo() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.RowNoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkRefKbnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KmkRefKbnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KmkRefKbnCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KmkRefKbnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YouyakuKmkCd() As String
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.YouyakuKmkCdColumn),String)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.YouyakuKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZaiUniqueKmkCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.ZaiUniqueKmkCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'ZaiUniqueKmkCd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.ZaiUniqueKmkCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku1() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku2() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku3() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku4() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku6() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku6Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku7() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku7Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku8() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku8Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku9() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku9Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinGaku10() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku10Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KinGaku10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmkNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableTDZAIKYOUKACALCRIEKI.KmkNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'TDZAIKYOUKACALCRIEKI' にある列 'KmkNm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCRIEKI.KmkNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKmkRefKbnCdNull() As Boolean
            Return Me.IsNull(Me.tableTDZAIKYOUKACALCRIEKI.KmkRefKbnCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKmkRefKbnCdNull()
            Me(Me.tableTDZAIKYOUKACALCRIEKI.KmkRefKbnCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZaiUniqueKmkCdNull() As Boolean
            Return Me.IsNull(Me.tableTDZAIKYOUKACALCRIEKI.ZaiUniqueKmkCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZaiUniqueKmkCdNull()
            Me(Me.tableTDZAIKYOUKACALCRIEKI.ZaiUniqueKmkCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKmkNmNull() As Boolean
            Return Me.IsNull(Me.tableTDZAIKYOUKACALCRIEKI.KmkNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKmkNmNull()
            Me(Me.tableTDZAIKYOUKACALCRIEKI.KmkNmColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TDZAIKYOUKACALCHENREIRITURow
        Inherits Global.System.Data.DataRow
        
        Private tableTDZAIKYOUKACALCHENREIRITU As TDZAIKYOUKACALCHENREIRITUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTDZAIKYOUKACALCHENREIRITU = CType(Me.Table,TDZAIKYOUKACALCHENREIRITUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu1() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu1Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu2() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu2Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu3() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu3Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu4() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu4Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu5() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu5Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu6() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu6Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu7() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu7Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu8() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu8Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ritu9() As Decimal
            Get
                Return CType(Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu9Column),Decimal)
            End Get
            Set
                Me(Me.tableTDZAIKYOUKACALCHENREIRITU.Ritu9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
