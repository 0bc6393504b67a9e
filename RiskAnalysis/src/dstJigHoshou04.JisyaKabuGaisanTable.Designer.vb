Partial Public Class dstJigHoshou04
    Inherits Global.System.Data.DataSet
    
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
        Public Overloads Function AddJISYAKABUGAISANHYOUKARow( _
                    ByVal LicenseNo As String,  _
                    ByVal BunsekiRenban As String,  _
                    ByVal RenkeiEditKbnCd As String,  _
                    ByVal Sisan As Decimal,  _
                    ByVal Husai As Decimal,  _
                    ByVal Sihon As Decimal,  _
                    ByVal HakkouKabusiki As Decimal,  _
                    ByVal HoyuKabusiki As Decimal,  _
                    ByVal HoyuKabusikiWariai1 As Decimal,  _
                    ByVal HoyuKabusikiWariai2 As Decimal,  _
                    ByVal TotiBoka As Decimal,  _
                    ByVal TotiJika As Decimal,  _
                    ByVal EtcBoka As Decimal,  _
                    ByVal EtcJika As Decimal,  _
                    ByVal Hukumieki1 As Decimal,  _
                    ByVal Hukumieki2 As Decimal,  _
                    ByVal Houjinzei1 As Decimal,  _
                    ByVal Houjinzei2 As Decimal,  _
                    ByVal ResultHoyuKabusikiWariai As Decimal,  _
                    ByVal ResultHukumieki As Decimal,  _
                    ByVal ResultHoujinzeiHukumieki As Decimal,  _
                    ByVal ResultJikaGaisan1 As Decimal,  _
                    ByVal ResultJikaGaisan2 As Decimal,  _
                    ByVal ResultJika1 As Decimal,  _
                    ByVal ResultJika2 As Decimal,  _
                    ByVal ResultKabu1 As Decimal,  _
                    ByVal ResultKabu2 As Decimal,  _
                    ByVal ResultKabuHyouka1 As Decimal,  _
                    ByVal ResultKabuHyouka2 As Decimal) As JISYAKABUGAISANHYOUKARow
            Dim rowJISYAKABUGAISANHYOUKARow As JISYAKABUGAISANHYOUKARow = CType(Me.NewRow,JISYAKABUGAISANHYOUKARow)
            Dim columnValuesArray() As Object = New Object() {LicenseNo, BunsekiRenban, RenkeiEditKbnCd, Sisan, Husai, Sihon, HakkouKabusiki, HoyuKabusiki, HoyuKabusikiWariai1, HoyuKabusikiWariai2, TotiBoka, TotiJika, EtcBoka, EtcJika, Hukumieki1, Hukumieki2, Houjinzei1, Houjinzei2, ResultHoyuKabusikiWariai, ResultHukumieki, ResultHoujinzeiHukumieki, ResultJikaGaisan1, ResultJikaGaisan2, ResultJika1, ResultJika2, ResultKabu1, ResultKabu2, ResultKabuHyouka1, ResultKabuHyouka2}
            rowJISYAKABUGAISANHYOUKARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJISYAKABUGAISANHYOUKARow)
            Return rowJISYAKABUGAISANHYOUKARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLicenseNoRenkeiEditKbnCdBunsekiRenban(ByVal LicenseNo As String, ByVal RenkeiEditKbnCd As String, ByVal BunsekiRenban As String) As JISYAKABUGAISANHYOUKARow
            Return CType(Me.Rows.Find(New Object() {LicenseNo, RenkeiEditKbnCd, BunsekiRenban}),JISYAKABUGAISANHYOUKARow)
        End Function
        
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLicenseNo, Me.columnRenkeiEditKbnCd, Me.columnBunsekiRenban}, true))
            Me.columnLicenseNo.AllowDBNull = false
            Me.columnBunsekiRenban.AllowDBNull = false
            Me.columnRenkeiEditKbnCd.AllowDBNull = false
            Me.columnSisan.AllowDBNull = false
            Me.columnHusai.AllowDBNull = false
            Me.columnSihon.AllowDBNull = false
            Me.columnHakkouKabusiki.AllowDBNull = false
            Me.columnHoyuKabusiki.AllowDBNull = false
            Me.columnHoyuKabusikiWariai1.AllowDBNull = false
            Me.columnHoyuKabusikiWariai2.AllowDBNull = false
            Me.columnTotiBoka.AllowDBNull = false
            Me.columnTotiJika.AllowDBNull = false
            Me.columnEtcBoka.AllowDBNull = false
            Me.columnEtcJika.AllowDBNull = false
            Me.columnHukumieki1.AllowDBNull = false
            Me.columnHukumieki2.AllowDBNull = false
            Me.columnHoujinzei1.AllowDBNull = false
            Me.columnHoujinzei2.AllowDBNull = false
            Me.columnResultHoyuKabusikiWariai.AllowDBNull = false
            Me.columnResultHukumieki.AllowDBNull = false
            Me.columnResultHoujinzeiHukumieki.AllowDBNull = false
            Me.columnResultJikaGaisan1.AllowDBNull = false
            Me.columnResultJikaGaisan2.AllowDBNull = false
            Me.columnResultJika1.AllowDBNull = false
            Me.columnResultJika2.AllowDBNull = false
            Me.columnResultKabu1.AllowDBNull = false
            Me.columnResultKabu2.AllowDBNull = false
            Me.columnResultKabuHyouka1.AllowDBNull = false
            Me.columnResultKabuHyouka2.AllowDBNull = false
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JISYAKABUGAISANHYOUKARowChangedEvent) Is Nothing) Then
                RaiseEvent JISYAKABUGAISANHYOUKARowChanged(Me, New JISYAKABUGAISANHYOUKARowChangeEvent(CType(e.Row,JISYAKABUGAISANHYOUKARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JISYAKABUGAISANHYOUKARowChangingEvent) Is Nothing) Then
                RaiseEvent JISYAKABUGAISANHYOUKARowChanging(Me, New JISYAKABUGAISANHYOUKARowChangeEvent(CType(e.Row,JISYAKABUGAISANHYOUKARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JISYAKABUGAISANHYOUKARowDeletedEvent) Is Nothing) Then
                RaiseEvent JISYAKABUGAISANHYOUKARowDeleted(Me, New JISYAKABUGAISANHYOUKARowChangeEvent(CType(e.Row,JISYAKABUGAISANHYOUKARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JISYAKABUGAISANHYOUKARowDeletingEvent) Is Nothing) Then
                RaiseEvent JISYAKABUGAISANHYOUKARowDeleting(Me, New JISYAKABUGAISANHYOUKARowChangeEvent(CType(e.Row,JISYAKABUGAISANHYOUKARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJISYAKABUGAISANHYOUKARow(ByVal row As JISYAKABUGAISANHYOUKARow)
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
            attribute2.FixedValue = "JISYAKABUGAISANHYOUKADataTable"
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
    Partial Public Class TAISHOKUKOUSEKIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAISHOKUKOUSEKIRow)

        Private columnLastHoshuTsukigaku As Global.System.Data.DataColumn

        Private columnNenrei As Global.System.Data.DataColumn

        Private columnYakuinShuninAge As Global.System.Data.DataColumn

        Private columnKousekiRate As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "TAISHOKUKOUSEKI"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property LastHoshuTsukigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastHoshuTsukigaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property NenreiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenrei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property YakuinShuninAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYakuinShuninAge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property KousekiRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKousekiRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAISHOKUKOUSEKIRow
            Get
                Return CType(Me.Rows(index), TAISHOKUKOUSEKIRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event TAISHOKUKOUSEKIRowChanging As TAISHOKUKOUSEKIRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event TAISHOKUKOUSEKIRowChanged As TAISHOKUKOUSEKIRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event TAISHOKUKOUSEKIRowDeleting As TAISHOKUKOUSEKIRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event TAISHOKUKOUSEKIRowDeleted As TAISHOKUKOUSEKIRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub AddTAISHOKUKOUSEKIRow(ByVal row As TAISHOKUKOUSEKIRow)
            Me.Rows.Add(row)
        End Sub

    End Class

End Class
