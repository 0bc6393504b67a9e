Option Strict Off
Option Explicit On

Partial Public Class dstJigHoshou04
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TDJIGYOHOSHOKANICALDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDJIGYOHOSHOKANICALRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDJIGYOHOSHOKANICALRowDeleted As TDJIGYOHOSHOKANICALRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTDJIGYOHOSHOKANICALRow(ByVal row As TDJIGYOHOSHOKANICALRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTDJIGYOHOSHOKANICALRow( _
                    ByVal LicenseNo As String,  _
                    ByVal BunsekiRenban As Decimal,  _
                    ByVal RenkeiEditKbnCd As String,  _
                    ByVal KariireKin_Ka As Decimal,  _
                    ByVal HoujinKoryo_Ka As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_Ka As Decimal,  _
                    ByVal UriageDaka_U As Decimal,  _
                    ByVal ArariekiRitu_U As Decimal,  _
                    ByVal GerakuWariai_U As Decimal,  _
                    ByVal HitsuyoNensu_U As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_U As Decimal,  _
                    ByVal JishaKabuKakaku_Ji As Decimal,  _
                    ByVal JishaKabuHoshiki_Ji As Decimal,  _
                    ByVal HoujinKoryo_Ji As Decimal,  _
                    ByVal MotiKabuHiritu_Ji As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_Ji As Decimal,  _
                    ByVal LastHoshuTsukigaku_So As Decimal,  _
                    ByVal YakuinZaininNensu_So As Decimal,  _
                    ByVal KousekiRate_So As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_So As Decimal,  _
                    ByVal Shibo1Sel_So As Decimal,  _
                    ByVal LastHoshuTsukigaku_Shibo1_So As Decimal,  _
                    ByVal Shibo2Sel_So As Decimal,  _
                    ByVal LastHoshuTsukigaku_Shibo2_So As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_Shibo_So As Decimal,  _
                    ByVal HitsuyoTaisakuShikin_Goukei As Decimal) As TDJIGYOHOSHOKANICALRow
            Dim rowTDJIGYOHOSHOKANICALRow As TDJIGYOHOSHOKANICALRow = CType(Me.NewRow,TDJIGYOHOSHOKANICALRow)
            Dim columnValuesArray() As Object = New Object() {LicenseNo, BunsekiRenban, RenkeiEditKbnCd, KariireKin_Ka, HoujinKoryo_Ka, HitsuyoTaisakuShikin_Ka, UriageDaka_U, ArariekiRitu_U, GerakuWariai_U, HitsuyoNensu_U, HitsuyoTaisakuShikin_U, JishaKabuKakaku_Ji, JishaKabuHoshiki_Ji, HoujinKoryo_Ji, MotiKabuHiritu_Ji, HitsuyoTaisakuShikin_Ji, LastHoshuTsukigaku_So, YakuinZaininNensu_So, KousekiRate_So, HitsuyoTaisakuShikin_So, Shibo1Sel_So, LastHoshuTsukigaku_Shibo1_So, Shibo2Sel_So, LastHoshuTsukigaku_Shibo2_So, HitsuyoTaisakuShikin_Shibo_So, HitsuyoTaisakuShikin_Goukei}
            rowTDJIGYOHOSHOKANICALRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTDJIGYOHOSHOKANICALRow)
            Return rowTDJIGYOHOSHOKANICALRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLicenseNoRenkeiEditKbnCdBunsekiRenban(ByVal LicenseNo As String, ByVal RenkeiEditKbnCd As String, ByVal BunsekiRenban As Decimal) As TDJIGYOHOSHOKANICALRow
            Return CType(Me.Rows.Find(New Object() {LicenseNo, RenkeiEditKbnCd, BunsekiRenban}),TDJIGYOHOSHOKANICALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TDJIGYOHOSHOKANICALDataTable = CType(MyBase.Clone,TDJIGYOHOSHOKANICALDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TDJIGYOHOSHOKANICALDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnBunsekiRenban = MyBase.Columns("BunsekiRenban")
            Me.columnRenkeiEditKbnCd = MyBase.Columns("RenkeiEditKbnCd")
            Me.columnKariireKin_Ka = MyBase.Columns("KariireKin_Ka")
            Me.columnHoujinKoryo_Ka = MyBase.Columns("HoujinKoryo_Ka")
            Me.columnHitsuyoTaisakuShikin_Ka = MyBase.Columns("HitsuyoTaisakuShikin_Ka")
            Me.columnUriageDaka_U = MyBase.Columns("UriageDaka_U")
            Me.columnArariekiRitu_U = MyBase.Columns("ArariekiRitu_U")
            Me.columnGerakuWariai_U = MyBase.Columns("GerakuWariai_U")
            Me.columnHitsuyoNensu_U = MyBase.Columns("HitsuyoNensu_U")
            Me.columnHitsuyoTaisakuShikin_U = MyBase.Columns("HitsuyoTaisakuShikin_U")
            Me.columnJishaKabuKakaku_Ji = MyBase.Columns("JishaKabuKakaku_Ji")
            Me.columnJishaKabuHoshiki_Ji = MyBase.Columns("JishaKabuHoshiki_Ji")
            Me.columnHoujinKoryo_Ji = MyBase.Columns("HoujinKoryo_Ji")
            Me.columnMotiKabuHiritu_Ji = MyBase.Columns("MotiKabuHiritu_Ji")
            Me.columnHitsuyoTaisakuShikin_Ji = MyBase.Columns("HitsuyoTaisakuShikin_Ji")
            Me.columnLastHoshuTsukigaku_So = MyBase.Columns("LastHoshuTsukigaku_So")
            Me.columnYakuinZaininNensu_So = MyBase.Columns("YakuinZaininNensu_So")
            Me.columnKousekiRate_So = MyBase.Columns("KousekiRate_So")
            Me.columnHitsuyoTaisakuShikin_So = MyBase.Columns("HitsuyoTaisakuShikin_So")
            Me.columnShibo1Sel_So = MyBase.Columns("Shibo1Sel_So")
            Me.columnLastHoshuTsukigaku_Shibo1_So = MyBase.Columns("LastHoshuTsukigaku_Shibo1_So")
            Me.columnShibo2Sel_So = MyBase.Columns("Shibo2Sel_So")
            Me.columnLastHoshuTsukigaku_Shibo2_So = MyBase.Columns("LastHoshuTsukigaku_Shibo2_So")
            Me.columnHitsuyoTaisakuShikin_Shibo_So = MyBase.Columns("HitsuyoTaisakuShikin_Shibo_So")
            Me.columnHitsuyoTaisakuShikin_Goukei = MyBase.Columns("HitsuyoTaisakuShikin_Goukei")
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
            Me.columnKariireKin_Ka = New Global.System.Data.DataColumn("KariireKin_Ka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariireKin_Ka)
            Me.columnHoujinKoryo_Ka = New Global.System.Data.DataColumn("HoujinKoryo_Ka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinKoryo_Ka)
            Me.columnHitsuyoTaisakuShikin_Ka = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_Ka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_Ka)
            Me.columnUriageDaka_U = New Global.System.Data.DataColumn("UriageDaka_U", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageDaka_U)
            Me.columnArariekiRitu_U = New Global.System.Data.DataColumn("ArariekiRitu_U", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArariekiRitu_U)
            Me.columnGerakuWariai_U = New Global.System.Data.DataColumn("GerakuWariai_U", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGerakuWariai_U)
            Me.columnHitsuyoNensu_U = New Global.System.Data.DataColumn("HitsuyoNensu_U", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoNensu_U)
            Me.columnHitsuyoTaisakuShikin_U = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_U", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_U)
            Me.columnJishaKabuKakaku_Ji = New Global.System.Data.DataColumn("JishaKabuKakaku_Ji", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJishaKabuKakaku_Ji)
            Me.columnJishaKabuHoshiki_Ji = New Global.System.Data.DataColumn("JishaKabuHoshiki_Ji", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJishaKabuHoshiki_Ji)
            Me.columnHoujinKoryo_Ji = New Global.System.Data.DataColumn("HoujinKoryo_Ji", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoujinKoryo_Ji)
            Me.columnMotiKabuHiritu_Ji = New Global.System.Data.DataColumn("MotiKabuHiritu_Ji", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotiKabuHiritu_Ji)
            Me.columnHitsuyoTaisakuShikin_Ji = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_Ji", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_Ji)
            Me.columnLastHoshuTsukigaku_So = New Global.System.Data.DataColumn("LastHoshuTsukigaku_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHoshuTsukigaku_So)
            Me.columnYakuinZaininNensu_So = New Global.System.Data.DataColumn("YakuinZaininNensu_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinZaininNensu_So)
            Me.columnKousekiRate_So = New Global.System.Data.DataColumn("KousekiRate_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKousekiRate_So)
            Me.columnHitsuyoTaisakuShikin_So = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_So)
            Me.columnShibo1Sel_So = New Global.System.Data.DataColumn("Shibo1Sel_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShibo1Sel_So)
            Me.columnLastHoshuTsukigaku_Shibo1_So = New Global.System.Data.DataColumn("LastHoshuTsukigaku_Shibo1_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHoshuTsukigaku_Shibo1_So)
            Me.columnShibo2Sel_So = New Global.System.Data.DataColumn("Shibo2Sel_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShibo2Sel_So)
            Me.columnLastHoshuTsukigaku_Shibo2_So = New Global.System.Data.DataColumn("LastHoshuTsukigaku_Shibo2_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHoshuTsukigaku_Shibo2_So)
            Me.columnHitsuyoTaisakuShikin_Shibo_So = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_Shibo_So", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_Shibo_So)
            Me.columnHitsuyoTaisakuShikin_Goukei = New Global.System.Data.DataColumn("HitsuyoTaisakuShikin_Goukei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHitsuyoTaisakuShikin_Goukei)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLicenseNo, Me.columnRenkeiEditKbnCd, Me.columnBunsekiRenban}, true))
            Me.columnLicenseNo.AllowDBNull = false
            Me.columnLicenseNo.MaxLength = 15
            Me.columnBunsekiRenban.AllowDBNull = false
            Me.columnRenkeiEditKbnCd.AllowDBNull = false
            Me.columnKariireKin_Ka.AllowDBNull = false
            Me.columnHoujinKoryo_Ka.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_Ka.AllowDBNull = false
            Me.columnUriageDaka_U.AllowDBNull = false
            Me.columnArariekiRitu_U.AllowDBNull = false
            Me.columnGerakuWariai_U.AllowDBNull = false
            Me.columnHitsuyoNensu_U.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_U.AllowDBNull = false
            Me.columnJishaKabuKakaku_Ji.AllowDBNull = false
            Me.columnJishaKabuHoshiki_Ji.AllowDBNull = false
            Me.columnHoujinKoryo_Ji.AllowDBNull = false
            Me.columnMotiKabuHiritu_Ji.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_Ji.AllowDBNull = false
            Me.columnLastHoshuTsukigaku_So.AllowDBNull = false
            Me.columnYakuinZaininNensu_So.AllowDBNull = false
            Me.columnKousekiRate_So.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_So.AllowDBNull = false
            Me.columnShibo1Sel_So.AllowDBNull = false
            Me.columnLastHoshuTsukigaku_Shibo1_So.AllowDBNull = false
            Me.columnShibo2Sel_So.AllowDBNull = false
            Me.columnLastHoshuTsukigaku_Shibo2_So.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_Shibo_So.AllowDBNull = false
            Me.columnHitsuyoTaisakuShikin_Goukei.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTDJIGYOHOSHOKANICALRow() As TDJIGYOHOSHOKANICALRow
            Return CType(Me.NewRow,TDJIGYOHOSHOKANICALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TDJIGYOHOSHOKANICALRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TDJIGYOHOSHOKANICALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TDJIGYOHOSHOKANICALRowChanged(Me, New TDJIGYOHOSHOKANICALRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANICALRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TDJIGYOHOSHOKANICALRowChanging(Me, New TDJIGYOHOSHOKANICALRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANICALRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TDJIGYOHOSHOKANICALRowDeleted(Me, New TDJIGYOHOSHOKANICALRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANICALRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TDJIGYOHOSHOKANICALRowDeleting(Me, New TDJIGYOHOSHOKANICALRowChangeEvent(CType(e.Row,TDJIGYOHOSHOKANICALRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTDJIGYOHOSHOKANICALRow(ByVal row As TDJIGYOHOSHOKANICALRow)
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
            attribute2.FixedValue = "TDJIGYOHOSHOKANICALDataTable"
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
    Partial Public Class TDRENKEIKINGAKUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TDRENKEIKINGAKURow)
        
        Private columnYouyakuKmkCd As Global.System.Data.DataColumn
        
        Private columnRenKeiKinYosan As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TDRENKEIKINGAKU"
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
        Public ReadOnly Property YouyakuKmkCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYouyakuKmkCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenKeiKinYosanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenKeiKinYosan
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TDRENKEIKINGAKURow
            Get
                Return CType(Me.Rows(index),TDRENKEIKINGAKURow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDRENKEIKINGAKURowChanging As TDRENKEIKINGAKURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDRENKEIKINGAKURowChanged As TDRENKEIKINGAKURowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TDRENKEIKINGAKURowDeleting As TDRENKEIKINGAKURowChangeEventHandler
        
    End Class
    
End Class
