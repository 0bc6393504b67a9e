Partial Public Class rptTaishokuKouseki

#Region "インスタンス変数"

    '総数格納用
    Private _mintPageTotal As Integer
    '頁数格納用
    Private _mintPageCnt As Integer
    'ディスクレーマー
    Private _mstrDisclaimer As String
    '役職設定データ（サブレポート用）
    Private _SubData As dstRptTaishokuKouseki.TDYAKUSHOKUSETTEITAIKOUSEKIDataTable

#End Region

    ''' <summary>
    ''' Declared WithEvents so that PageHeader_Format can subscribe through its Handles clause;
    ''' renaming this field or dropping WithEvents breaks that handler, and the same holds for
    ''' PageFooter and GroupFooter1 below.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    ''' <summary>
    ''' Any design-time text on this label is replaced each time the page header formats, because
    ''' PageHeader_Format writes the current date into it.
    ''' </summary>
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents txtLastYakushokuNm As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtZaininKikan As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtYakushokuNm As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtNenrei As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtYakuinNml As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtLastHoshuTsukigaku As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblLastHoshuTsukigaku As DataDynamics.ActiveReports.Label
    Private WithEvents txtTaishokuKin As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKoroKasanKin As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblTaishokuKin As DataDynamics.ActiveReports.Label
    Private WithEvents lblKoroKasanKin As DataDynamics.ActiveReports.Label
    Private WithEvents txtTaishokuKoroKin As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblTaishokuKoroKin As DataDynamics.ActiveReports.Label
    Private WithEvents lblChoiKinGyomuChu As DataDynamics.ActiveReports.Label
    Private WithEvents txtChoiKinGyomuChu As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line8 As DataDynamics.ActiveReports.Line
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line
    Private WithEvents Line10 As DataDynamics.ActiveReports.Line
    Private WithEvents Line11 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' PageFooter_Format handles this section's Format event and fills txtPage from the two stored
    ''' page values.
    ''' </summary>
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label57 As DataDynamics.ActiveReports.Label
    Private WithEvents Label40 As DataDynamics.ActiveReports.Label
    Private WithEvents Label41 As DataDynamics.ActiveReports.Label
    Private WithEvents Label42 As DataDynamics.ActiveReports.Label
    Private WithEvents Label43 As DataDynamics.ActiveReports.Label
    Private WithEvents Label44 As DataDynamics.ActiveReports.Label
    Private WithEvents Label45 As DataDynamics.ActiveReports.Label
    Private WithEvents Label46 As DataDynamics.ActiveReports.Label
    Private WithEvents Label47 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox8 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox9 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox11 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox12 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox13 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox14 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox15 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox17 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox19 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox20 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox21 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox23 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox24 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox25 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label48 As DataDynamics.ActiveReports.Label
    Private WithEvents Label49 As DataDynamics.ActiveReports.Label
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents Label51 As DataDynamics.ActiveReports.Label
    Private WithEvents Label52 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox26 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox27 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox28 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox29 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox30 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox31 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox32 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox33 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox34 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox35 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox36 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox37 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox38 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox39 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox40 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox41 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox42 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox43 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox44 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox46 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox48 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox49 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox50 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox51 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox52 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox53 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox54 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox55 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox56 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox57 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox58 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox59 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox60 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label53 As DataDynamics.ActiveReports.Label
    Private WithEvents Label54 As DataDynamics.ActiveReports.Label
    Private WithEvents Label56 As DataDynamics.ActiveReports.Label
    Private WithEvents Line23 As DataDynamics.ActiveReports.Line
    Private WithEvents Line24 As DataDynamics.ActiveReports.Line
    Private WithEvents Line25 As DataDynamics.ActiveReports.Line
    Private WithEvents Line26 As DataDynamics.ActiveReports.Line
    Private WithEvents Line27 As DataDynamics.ActiveReports.Line
    Private WithEvents Line28 As DataDynamics.ActiveReports.Line
    Private WithEvents Line29 As DataDynamics.ActiveReports.Line
    Private WithEvents Line30 As DataDynamics.ActiveReports.Line
    Private WithEvents Line31 As DataDynamics.ActiveReports.Line
    Private WithEvents Line32 As DataDynamics.ActiveReports.Line
    Private WithEvents Line33 As DataDynamics.ActiveReports.Line
    Private WithEvents Line34 As DataDynamics.ActiveReports.Line
    Private WithEvents Line35 As DataDynamics.ActiveReports.Line
    Private WithEvents Line36 As DataDynamics.ActiveReports.Line
    Private WithEvents Line37 As DataDynamics.ActiveReports.Line
    Private WithEvents Line38 As DataDynamics.ActiveReports.Line
    Private WithEvents Line39 As DataDynamics.ActiveReports.Line
    Private WithEvents Line40 As DataDynamics.ActiveReports.Line
    Private WithEvents Line41 As DataDynamics.ActiveReports.Line
    Private WithEvents Line42 As DataDynamics.ActiveReports.Line
    Private WithEvents Line43 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' The page label is written by PageFooter_Format from the caller's PageCnt and PageTotal
    ''' values, not from the report engine's own page numbering, so it is only as accurate as those
    ''' two values.
    ''' </summary>
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtChui As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label55 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape3 As DataDynamics.ActiveReports.Shape
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents Label12 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents CrossSectionLine1 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    Private WithEvents CrossSectionLine2 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents CrossSectionLine3 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine4 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents CrossSectionLine5 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine6 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine7 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine8 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine9 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine10 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine11 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' The disclaimer text and the subreport are both assigned when this footer formats, so they
    ''' print only where this footer prints, not in the detail rows or the page bands.
    ''' </summary>
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents txtTotalTaishokuKin As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTotalKoroKasanKin As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTotalTaishokuKoroKin As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTotalChoiKinGyomuChu As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents Label25 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label58 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Holds no report until GroupFooter1_Format assigns one; each footer format gives it a new
    ''' rptTaishokuKousekiSub bound to the SubData table.
    ''' </summary>
    Private WithEvents subRptYakushokuSettei As DataDynamics.ActiveReports.SubReport
    ''' <summary>
    ''' Filled from the Disclaimer property during GroupFooter1_Format, so its design-time text is
    ''' replaced before the footer is drawn.
    ''' </summary>
    Private WithEvents txtDisclaimer As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape4 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape5 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape6 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape7 As DataDynamics.ActiveReports.Shape
    Private WithEvents lblIdFooter As DataDynamics.ActiveReports.Label

    ''' <summary>
    ''' InitializeComponent must run first: the WithEvents sections and controls are Nothing until
    ''' it does, and the Handles-based Format handlers can only fire once those sections exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Write-only, so the value cannot be read back and is kept only for PageFooter_Format. An
    ''' unset total stays 0, so PageCnt 1 with no total prints "1/0". No range check is made, so 0
    ''' or a negative value prints as given.
    ''' </summary>
    Public WriteOnly Property PageTotal() As Integer
        Set(ByVal value As Integer)
            _mintPageTotal = value
        End Set
    End Property

    ''' <summary>
    ''' Sets the page number shown in the footer. The report never increments it itself, so every
    ''' footer formatted after one assignment prints the same number; for example, PageCnt 2 and
    ''' PageTotal 7 give "2/7" on each such page.
    ''' </summary>
    Public WriteOnly Property PageCnt() As Integer
        Set(ByVal value As Integer)
            _mintPageCnt = value
        End Set
    End Property

    ''' <summary>
    ''' The text is stored now and copied into txtDisclaimer only when GroupFooter1 formats, so a
    ''' value set after that footer has formatted does not reach it.
    ''' </summary>
    Public WriteOnly Property Disclaimer() As String
        Set(ByVal value As String)
            _mstrDisclaimer = value
        End Set
    End Property

    ''' <summary>
    ''' Only the reference to the caller's table is stored, not a copy of its rows.
    ''' GroupFooter1_Format binds this same table to every subreport it creates, so every footer's
    ''' subreport reads from one table.
    ''' </summary>
    Public WriteOnly Property SubData() As dstRptTaishokuKouseki.TDYAKUSHOKUSETTEITAIKOUSEKIDataTable
        Set(ByVal value As dstRptTaishokuKouseki.TDYAKUSHOKUSETTEITAIKOUSEKIDataTable)
            _SubData = value
        End Set
    End Property

    ''' <summary>
    ''' The date is taken from the system clock at each page header format, not once per run, so a
    ''' run spanning midnight can print two different dates. Month and day are zero-padded, so month
    ''' 3 prints as 03.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Me.lblSakuseibi.Text = DateTime.Now.ToString("yyyy年MM月dd日")
    End Sub

    ''' <summary>
    ''' A fresh rptTaishokuKousekiSub is created on every footer format rather than reused, so a
    ''' report with several group footers gives each its own subreport instance, all reading the
    ''' same SubData table.
    ''' </summary>
    Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
        ' When Disclaimer was never set, the field is Nothing and the text box is given Nothing
        ' rather than an empty string.
        Me.txtDisclaimer.Text = _mstrDisclaimer

        '役職設定（功績倍率・功労加算率）
        Dim rptSub As New rptTaishokuKousekiSub
        ' DataSource becomes Nothing if SubData was never set before the run.
        rptSub.DataSource = _SubData
        ' Replaces whatever report the subreport control held before, so the control only shows
        ' the instance built in this call.
        Me.subRptYakushokuSettei.Report = rptSub
    End Sub

    ''' <summary>
    ''' Joins the two stored values with a slash; for example PageCnt 3 and PageTotal 10 give
    ''' "3/10". Both fields default to 0, so with neither property set each footer reads "0/0".
    ''' </summary>
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        Me.txtPage.Text = _mintPageCnt.ToString & "/" & _mintPageTotal.ToString
    End Sub

End Class
