Partial Class frmKomInfo
    Inherits RiskAnalysis.frmBaseForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKomInfo))
        Dim NumberSignDisplayField4 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField4 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim DateYearDisplayField23 As GrapeCity.Win.Editors.Fields.DateYearDisplayField = New GrapeCity.Win.Editors.Fields.DateYearDisplayField()
        Dim DateLiteralDisplayField18 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateMonthDisplayField24 As GrapeCity.Win.Editors.Fields.DateMonthDisplayField = New GrapeCity.Win.Editors.Fields.DateMonthDisplayField()
        Dim DateLiteralDisplayField24 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateDayDisplayField4 As GrapeCity.Win.Editors.Fields.DateDayDisplayField = New GrapeCity.Win.Editors.Fields.DateDayDisplayField()
        Dim DateLiteralDisplayField25 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateYearField70 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField25 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField71 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField26 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField5 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField27 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearDisplayField24 As GrapeCity.Win.Editors.Fields.DateYearDisplayField = New GrapeCity.Win.Editors.Fields.DateYearDisplayField()
        Dim DateLiteralDisplayField27 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateMonthDisplayField31 As GrapeCity.Win.Editors.Fields.DateMonthDisplayField = New GrapeCity.Win.Editors.Fields.DateMonthDisplayField()
        Dim DateLiteralDisplayField29 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateDayDisplayField5 As GrapeCity.Win.Editors.Fields.DateDayDisplayField = New GrapeCity.Win.Editors.Fields.DateDayDisplayField()
        Dim DateLiteralDisplayField30 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateYearField72 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField28 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField73 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField29 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField6 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField30 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim NumberSignDisplayField5 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField5 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim DateYearDisplayField25 As GrapeCity.Win.Editors.Fields.DateYearDisplayField = New GrapeCity.Win.Editors.Fields.DateYearDisplayField()
        Dim DateLiteralDisplayField31 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateMonthDisplayField32 As GrapeCity.Win.Editors.Fields.DateMonthDisplayField = New GrapeCity.Win.Editors.Fields.DateMonthDisplayField()
        Dim DateLiteralDisplayField32 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateDayDisplayField6 As GrapeCity.Win.Editors.Fields.DateDayDisplayField = New GrapeCity.Win.Editors.Fields.DateDayDisplayField()
        Dim DateLiteralDisplayField33 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateYearField74 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField33 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField75 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField34 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField7 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField35 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearDisplayField26 As GrapeCity.Win.Editors.Fields.DateYearDisplayField = New GrapeCity.Win.Editors.Fields.DateYearDisplayField()
        Dim DateLiteralDisplayField28 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateMonthDisplayField33 As GrapeCity.Win.Editors.Fields.DateMonthDisplayField = New GrapeCity.Win.Editors.Fields.DateMonthDisplayField()
        Dim DateLiteralDisplayField34 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateDayDisplayField7 As GrapeCity.Win.Editors.Fields.DateDayDisplayField = New GrapeCity.Win.Editors.Fields.DateDayDisplayField()
        Dim DateLiteralDisplayField35 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateYearField75 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField36 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField76 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField37 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField8 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField38 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim NumberSignDisplayField6 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField6 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim DateYearDisplayField27 As GrapeCity.Win.Editors.Fields.DateYearDisplayField = New GrapeCity.Win.Editors.Fields.DateYearDisplayField()
        Dim DateLiteralDisplayField36 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateMonthDisplayField34 As GrapeCity.Win.Editors.Fields.DateMonthDisplayField = New GrapeCity.Win.Editors.Fields.DateMonthDisplayField()
        Dim DateLiteralDisplayField37 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateDayDisplayField8 As GrapeCity.Win.Editors.Fields.DateDayDisplayField = New GrapeCity.Win.Editors.Fields.DateDayDisplayField()
        Dim DateLiteralDisplayField38 As GrapeCity.Win.Editors.Fields.DateLiteralDisplayField = New GrapeCity.Win.Editors.Fields.DateLiteralDisplayField()
        Dim DateYearField76 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField39 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField77 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField40 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField9 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField41 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlKmInfo_Zaimu = New System.Windows.Forms.Panel()
        Me.chkManualInput = New System.Windows.Forms.CheckBox()
        Me.tabZaimu = New GrapeCity.Win.Containers.GcTabControl()
        Me.GcTabPage1 = New GrapeCity.Win.Containers.GcTabPage()
        Me.lblInputPL = New System.Windows.Forms.Label()
        Me.grdPL = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.GcTabPage2 = New GrapeCity.Win.Containers.GcTabPage()
        Me.lblInputBS = New System.Windows.Forms.Label()
        Me.lblSabunComment = New System.Windows.Forms.Label()
        Me.grdSabun = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdBS = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.btnBackToYosokuInit = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.optYosokuHirei = New System.Windows.Forms.RadioButton()
        Me.optYosokuYosan = New System.Windows.Forms.RadioButton()
        Me.lblYosoku = New System.Windows.Forms.Label()
        Me.optKichuSinai = New System.Windows.Forms.RadioButton()
        Me.optKichuSuru = New System.Windows.Forms.RadioButton()
        Me.numZaimuKg = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.pnlKmInfo_Yakuin = New System.Windows.Forms.Panel()
        Me.lblGuide400 = New System.Windows.Forms.Label()
        Me.lblSub406E = New System.Windows.Forms.Label()
        Me.lblSub405E = New System.Windows.Forms.Label()
        Me.lblSub403E = New System.Windows.Forms.Label()
        Me.lblSub401E = New System.Windows.Forms.Label()
        Me.btnRowMoveDown = New System.Windows.Forms.Button()
        Me.btnRowMoveUp = New System.Windows.Forms.Button()
        Me.btnRowDel = New System.Windows.Forms.Button()
        Me.btnRowIns = New System.Windows.Forms.Button()
        Me.numGridEditNenrei = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.txtGridEditYakushoku = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.txtGridEditKana = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.txtGridEditNm = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.datGridEditBirthday = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.grdYakuin = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.pnlKmInfo_Joken = New System.Windows.Forms.Panel()
        Me.lblGuide700 = New System.Windows.Forms.Label()
        Me.pnlSub703 = New System.Windows.Forms.Panel()
        Me.lblSub703E = New System.Windows.Forms.Label()
        Me.datCalcKijyunYmd = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.tlblSub703 = New System.Windows.Forms.Label()
        Me.pnlSub702 = New System.Windows.Forms.Panel()
        Me.lblDispKinGakuTani = New System.Windows.Forms.Label()
        Me.tlblSub702 = New System.Windows.Forms.Label()
        Me.pnlSub701 = New System.Windows.Forms.Panel()
        Me.lblSub701E = New System.Windows.Forms.Label()
        Me.numJikkouZeiRitu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label36 = New System.Windows.Forms.Label()
        Me.tlblSub701 = New System.Windows.Forms.Label()
        Me.pnlKmInfo_Kmnsk = New System.Windows.Forms.Panel()
        Me.lblGuide100 = New System.Windows.Forms.Label()
        Me.tlblSub105 = New System.Windows.Forms.Label()
        Me.pnlFaxNo = New System.Windows.Forms.Panel()
        Me.txtFaxNoNmm = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblSub109 = New System.Windows.Forms.Label()
        Me.pnlTelNo = New System.Windows.Forms.Panel()
        Me.txtTelNoNmm = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblSub108 = New System.Windows.Forms.Label()
        Me.pnlAddr2Memo = New System.Windows.Forms.Panel()
        Me.tlblSub105Eda02 = New System.Windows.Forms.Label()
        Me.txtAddr2Memo = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnlAddr1Memo = New System.Windows.Forms.Panel()
        Me.tlblSub105Eda01 = New System.Windows.Forms.Label()
        Me.txtAddr1Memo = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnlPostCd = New System.Windows.Forms.Panel()
        Me.txtPostCdNms = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblSub104 = New System.Windows.Forms.Label()
        Me.pnlKomonsakiNml = New System.Windows.Forms.Panel()
        Me.lblSub101E = New System.Windows.Forms.Label()
        Me.txtKomonsakiNml = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblSub101 = New System.Windows.Forms.Label()
        Me.pnlKmInfo_Daihyo = New System.Windows.Forms.Panel()
        Me.lblGuide200 = New System.Windows.Forms.Label()
        Me.pnlSub205 = New System.Windows.Forms.Panel()
        Me.lblSub205E = New System.Windows.Forms.Label()
        Me.cboDHSeibetu = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.tlblSub205 = New System.Windows.Forms.Label()
        Me.pnlSub204 = New System.Windows.Forms.Panel()
        Me.lblSub204E = New System.Windows.Forms.Label()
        Me.numDHNenrei = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.optNenrei = New System.Windows.Forms.RadioButton()
        Me.datDHBirthYmd = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.tlblSub204 = New System.Windows.Forms.Label()
        Me.optBirth = New System.Windows.Forms.RadioButton()
        Me.pnlSub203 = New System.Windows.Forms.Panel()
        Me.lblSub203E = New System.Windows.Forms.Label()
        Me.txtDHYakuSyokuNml = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblSub203 = New System.Windows.Forms.Label()
        Me.pnlSub202 = New System.Windows.Forms.Panel()
        Me.txtDHDaihyosyaKana = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblSub202 = New System.Windows.Forms.Label()
        Me.pnlSub201 = New System.Windows.Forms.Panel()
        Me.lblSub201E = New System.Windows.Forms.Label()
        Me.txtDHDaihyosyaNml = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblSub201 = New System.Windows.Forms.Label()
        Me.lblKingakuTani = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.lblBlock = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.pnlKmInfo_Houjin = New System.Windows.Forms.Panel()
        Me.pnlPlSelKbn = New System.Windows.Forms.Panel()
        Me.lblPlSelKbn = New System.Windows.Forms.Label()
        Me.cboPlSelKbn = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton5 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblSub506E = New System.Windows.Forms.Label()
        Me.tlblPlSelKbn = New System.Windows.Forms.Label()
        Me.pnlBsSelKbn = New System.Windows.Forms.Panel()
        Me.lblBsSelKbn = New System.Windows.Forms.Label()
        Me.cboBsSelKbn = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblSub505E = New System.Windows.Forms.Label()
        Me.tlblBsSelKbn = New System.Windows.Forms.Label()
        Me.lblGuide500 = New System.Windows.Forms.Label()
        Me.pnlKibo = New System.Windows.Forms.Panel()
        Me.cboKibo = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton4 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblSub502E = New System.Windows.Forms.Label()
        Me.tlblKibo = New System.Windows.Forms.Label()
        Me.pnlGyoushu = New System.Windows.Forms.Panel()
        Me.cboGyoushu = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblSub501E = New System.Windows.Forms.Label()
        Me.tlblGyoushu = New System.Windows.Forms.Label()
        Me.lblKiSuu = New System.Windows.Forms.Label()
        Me.pnlSeturitu = New System.Windows.Forms.Panel()
        Me.datSeturituYmd = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.tlblSub504 = New System.Windows.Forms.Label()
        Me.pnlJikiKessan = New System.Windows.Forms.Panel()
        Me.lblKessanShuryou = New System.Windows.Forms.Label()
        Me.tlblSub503 = New System.Windows.Forms.Label()
        Me.pnlKiSuu = New System.Windows.Forms.Panel()
        Me.pnlKiSuuInp = New System.Windows.Forms.Panel()
        Me.numKiSuu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblKi_Ft = New System.Windows.Forms.Label()
        Me.lblKi_Hd = New System.Windows.Forms.Label()
        Me.lblSub503E = New System.Windows.Forms.Label()
        Me.lblKi = New System.Windows.Forms.Label()
        Me.tlblSub502 = New System.Windows.Forms.Label()
        Me.pnlKessan = New System.Windows.Forms.Panel()
        Me.datKessanKaishi = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.lblSub504E = New System.Windows.Forms.Label()
        Me.lblKessanKaishi = New System.Windows.Forms.Label()
        Me.tlblSub501 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlKmInfo_Zaimu.SuspendLayout()
        Me.tabZaimu.SuspendLayout()
        Me.GcTabPage1.SuspendLayout()
        CType(Me.grdPL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcTabPage2.SuspendLayout()
        CType(Me.grdSabun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.numZaimuKg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKmInfo_Yakuin.SuspendLayout()
        CType(Me.numGridEditNenrei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGridEditYakushoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGridEditKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGridEditNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datGridEditBirthday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdYakuin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKmInfo_Joken.SuspendLayout()
        Me.pnlSub703.SuspendLayout()
        CType(Me.datCalcKijyunYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSub702.SuspendLayout()
        Me.pnlSub701.SuspendLayout()
        CType(Me.numJikkouZeiRitu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKmInfo_Kmnsk.SuspendLayout()
        Me.pnlFaxNo.SuspendLayout()
        CType(Me.txtFaxNoNmm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTelNo.SuspendLayout()
        CType(Me.txtTelNoNmm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAddr2Memo.SuspendLayout()
        CType(Me.txtAddr2Memo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAddr1Memo.SuspendLayout()
        CType(Me.txtAddr1Memo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPostCd.SuspendLayout()
        CType(Me.txtPostCdNms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKomonsakiNml.SuspendLayout()
        CType(Me.txtKomonsakiNml, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKmInfo_Daihyo.SuspendLayout()
        Me.pnlSub205.SuspendLayout()
        CType(Me.cboDHSeibetu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSub204.SuspendLayout()
        CType(Me.numDHNenrei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datDHBirthYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSub203.SuspendLayout()
        CType(Me.txtDHYakuSyokuNml, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSub202.SuspendLayout()
        CType(Me.txtDHDaihyosyaKana, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSub201.SuspendLayout()
        CType(Me.txtDHDaihyosyaNml, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKmInfo_Houjin.SuspendLayout()
        Me.pnlPlSelKbn.SuspendLayout()
        CType(Me.cboPlSelKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBsSelKbn.SuspendLayout()
        CType(Me.cboBsSelKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKibo.SuspendLayout()
        CType(Me.cboKibo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGyoushu.SuspendLayout()
        CType(Me.cboGyoushu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSeturitu.SuspendLayout()
        CType(Me.datSeturituYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlJikiKessan.SuspendLayout()
        Me.pnlKiSuu.SuspendLayout()
        Me.pnlKiSuuInp.SuspendLayout()
        CType(Me.numKiSuu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKessan.SuspendLayout()
        CType(Me.datKessanKaishi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        'ToolTip1
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        'pnlKmInfo_Zaimu
        Me.pnlKmInfo_Zaimu.BackColor = System.Drawing.Color.Transparent
        Me.pnlKmInfo_Zaimu.Controls.Add(Me.chkManualInput)
        Me.pnlKmInfo_Zaimu.Controls.Add(Me.tabZaimu)
        Me.pnlKmInfo_Zaimu.Controls.Add(Me.btnBackToYosokuInit)
        Me.pnlKmInfo_Zaimu.Controls.Add(Me.Panel3)
        Me.pnlKmInfo_Zaimu.Controls.Add(Me.numZaimuKg)
        Me.pnlKmInfo_Zaimu.Location = New System.Drawing.Point(0, 60)
        Me.pnlKmInfo_Zaimu.Name = "pnlKmInfo_Zaimu"
        Me.pnlKmInfo_Zaimu.Size = New System.Drawing.Size(993, 508)
        Me.pnlKmInfo_Zaimu.TabIndex = 0
        'chkManualInput
        Me.chkManualInput.AutoSize = True
        Me.chkManualInput.Location = New System.Drawing.Point(863, 6)
        Me.chkManualInput.Name = "chkManualInput"
        Me.chkManualInput.Size = New System.Drawing.Size(103, 21)
        Me.chkManualInput.TabIndex = 17
        Me.chkManualInput.Text = "マニュアル操作"
        Me.chkManualInput.UseVisualStyleBackColor = True
        'tabZaimu
        Me.tabZaimu.Appearance = CType(10, GrapeCity.Win.Containers.TabAppearance)
        Me.tabZaimu.BackColor = System.Drawing.Color.White
        Me.tabZaimu.Cursor = System.Windows.Forms.Cursors.Default
        Me.tabZaimu.Location = New System.Drawing.Point(3, 29)
        Me.tabZaimu.Name = "tabZaimu"
        Me.tabZaimu.Size = New System.Drawing.Size(986, 476)
        Me.tabZaimu.TabIndex = 0
        Me.tabZaimu.TabPages.Add(Me.GcTabPage1)
        Me.tabZaimu.TabPages.Add(Me.GcTabPage2)
        Me.tabZaimu.TabStyle = New GrapeCity.Win.Containers.TabStyle(System.Drawing.Color.Empty, System.Drawing.Color.Empty, CType(Nothing, System.Drawing.Font), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Common.TextHAlign), CType(0, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.ImageAlign), CType(0, GrapeCity.Win.Common.TextWrapMode), CType(0, GrapeCity.Win.Common.EllipsisMode), CType(Nothing, GrapeCity.Win.Common.PatternEffect), CType(Nothing, GrapeCity.Win.Common.GradientEffect), New GrapeCity.Win.Common.Margins(0, 0, 0, 0), New System.Drawing.Size(115, 27))
        Me.tabZaimu.TransparentBackground = True
        'GcTabPage1
        Me.GcTabPage1.BackColor = System.Drawing.Color.White
        Me.GcTabPage1.Controls.Add(Me.lblInputPL)
        Me.GcTabPage1.Controls.Add(Me.grdPL)
        Me.GcTabPage1.Location = New System.Drawing.Point(4, 30)
        Me.GcTabPage1.Name = "GcTabPage1"
        Me.GcTabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.GcTabPage1.Size = New System.Drawing.Size(978, 442)
        Me.GcTabPage1.TabIndex = 0
        Me.GcTabPage1.Text = "損益計算書"
        'lblInputPL
        Me.lblInputPL.BackColor = System.Drawing.Color.Transparent
        Me.lblInputPL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputPL.Location = New System.Drawing.Point(0, 398)
        Me.lblInputPL.Name = "lblInputPL"
        Me.lblInputPL.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblInputPL.Size = New System.Drawing.Size(148, 25)
        Me.lblInputPL.TabIndex = 164
        Me.lblInputPL.Text = "白枠は入力可能です"
        Me.lblInputPL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'grdPL
        Me.grdPL.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdPL.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdPL.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdPL.ColumnInfo = resources.GetString("grdPL.ColumnInfo")
        Me.grdPL.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdPL.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdPL.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdPL.Location = New System.Drawing.Point(0, 0)
        Me.grdPL.Name = "grdPL"
        Me.grdPL.Rows.Count = 25
        Me.grdPL.Rows.DefaultSize = 23
        Me.grdPL.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdPL.ScrollOptions = CType(1, C1.Win.C1FlexGrid.ScrollFlags)
        Me.grdPL.SelectionMode = CType(1, C1.Win.C1FlexGrid.SelectionModeEnum)
        Me.grdPL.Size = New System.Drawing.Size(976, 395)
        Me.grdPL.StyleInfo = resources.GetString("grdPL.StyleInfo")
        Me.grdPL.TabIndex = 0
        'GcTabPage2
        Me.GcTabPage2.Controls.Add(Me.lblInputBS)
        Me.GcTabPage2.Controls.Add(Me.lblSabunComment)
        Me.GcTabPage2.Controls.Add(Me.grdSabun)
        Me.GcTabPage2.Controls.Add(Me.grdBS)
        Me.GcTabPage2.Location = New System.Drawing.Point(4, 30)
        Me.GcTabPage2.Name = "GcTabPage2"
        Me.GcTabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.GcTabPage2.Size = New System.Drawing.Size(978, 442)
        Me.GcTabPage2.TabIndex = 1
        Me.GcTabPage2.Text = "貸借対照表"
        Me.GcTabPage2.UseVisualStyleBackColor = True
        'lblInputBS
        Me.lblInputBS.BackColor = System.Drawing.Color.Transparent
        Me.lblInputBS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputBS.Location = New System.Drawing.Point(0, 398)
        Me.lblInputBS.Name = "lblInputBS"
        Me.lblInputBS.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblInputBS.Size = New System.Drawing.Size(148, 25)
        Me.lblInputBS.TabIndex = 165
        Me.lblInputBS.Text = "白枠は入力可能です"
        Me.lblInputBS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblSabunComment
        Me.lblSabunComment.BackColor = System.Drawing.Color.Transparent
        Me.lblSabunComment.ForeColor = System.Drawing.Color.Black
        Me.lblSabunComment.Location = New System.Drawing.Point(170, 426)
        Me.lblSabunComment.Name = "lblSabunComment"
        Me.lblSabunComment.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSabunComment.Size = New System.Drawing.Size(288, 20)
        Me.lblSabunComment.TabIndex = 4
        Me.lblSabunComment.Text = "※資産側が多い場合、プラス金額で表示されます。"
        Me.lblSabunComment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSabunComment.Visible = False
        'grdSabun
        Me.grdSabun.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdSabun.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdSabun.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdSabun.ColumnInfo = "2,1,0,0,0,115,Columns:0{Width:112;}" & Global.Microsoft.VisualBasic.ChrW(9) & "1{Width:115;AllowEditing:False;Style:""Font:Meiryo UI, 9.75pt;TextAlign:R" & _
    "ightCenter;"";StyleFixed:""TextAlign:RightCenter;"";}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.grdSabun.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdSabun.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdSabun.Location = New System.Drawing.Point(215, 404)
        Me.grdSabun.Name = "grdSabun"
        Me.grdSabun.Rows.Count = 1
        Me.grdSabun.Rows.DefaultSize = 23
        Me.grdSabun.Rows.Fixed = 0
        Me.grdSabun.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdSabun.SelectionMode = CType(1, C1.Win.C1FlexGrid.SelectionModeEnum)
        Me.grdSabun.Size = New System.Drawing.Size(231, 23)
        Me.grdSabun.StyleInfo = resources.GetString("grdSabun.StyleInfo")
        Me.grdSabun.TabIndex = 10
        Me.grdSabun.TabStop = False
        Me.grdSabun.Visible = False
        'grdBS
        Me.grdBS.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdBS.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdBS.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdBS.ColumnInfo = resources.GetString("grdBS.ColumnInfo")
        Me.grdBS.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdBS.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdBS.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdBS.Location = New System.Drawing.Point(0, 0)
        Me.grdBS.Name = "grdBS"
        Me.grdBS.Rows.Count = 25
        Me.grdBS.Rows.DefaultSize = 23
        Me.grdBS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdBS.ScrollOptions = CType(1, C1.Win.C1FlexGrid.ScrollFlags)
        Me.grdBS.SelectionMode = CType(1, C1.Win.C1FlexGrid.SelectionModeEnum)
        Me.grdBS.Size = New System.Drawing.Size(976, 395)
        Me.grdBS.StyleInfo = resources.GetString("grdBS.StyleInfo")
        Me.grdBS.TabIndex = 0
        'btnBackToYosokuInit
        Me.btnBackToYosokuInit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBackToYosokuInit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackToYosokuInit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBackToYosokuInit.Location = New System.Drawing.Point(863, 28)
        Me.btnBackToYosokuInit.Name = "btnBackToYosokuInit"
        Me.btnBackToYosokuInit.Size = New System.Drawing.Size(120, 25)
        Me.btnBackToYosokuInit.TabIndex = 2
        Me.btnBackToYosokuInit.Text = "初期値に戻す"
        Me.btnBackToYosokuInit.UseVisualStyleBackColor = False
        'Panel3
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Controls.Add(Me.optKichuSinai)
        Me.Panel3.Controls.Add(Me.optKichuSuru)
        Me.Panel3.Location = New System.Drawing.Point(438, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(411, 49)
        Me.Panel3.TabIndex = 1
        'Panel1
        Me.Panel1.Controls.Add(Me.optYosokuHirei)
        Me.Panel1.Controls.Add(Me.optYosokuYosan)
        Me.Panel1.Controls.Add(Me.lblYosoku)
        Me.Panel1.Location = New System.Drawing.Point(241, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(167, 45)
        Me.Panel1.TabIndex = 2
        'optYosokuHirei
        Me.optYosokuHirei.AutoSize = True
        Me.optYosokuHirei.Location = New System.Drawing.Point(83, 24)
        Me.optYosokuHirei.Name = "optYosokuHirei"
        Me.optYosokuHirei.Size = New System.Drawing.Size(78, 21)
        Me.optYosokuHirei.TabIndex = 1
        Me.optYosokuHirei.TabStop = True
        Me.optYosokuHirei.Text = "比例配分"
        Me.optYosokuHirei.UseVisualStyleBackColor = True
        'optYosokuYosan
        Me.optYosokuYosan.AutoSize = True
        Me.optYosokuYosan.Location = New System.Drawing.Point(83, 1)
        Me.optYosokuYosan.Name = "optYosokuYosan"
        Me.optYosokuYosan.Size = New System.Drawing.Size(52, 21)
        Me.optYosokuYosan.TabIndex = 0
        Me.optYosokuYosan.TabStop = True
        Me.optYosokuYosan.Text = "予算"
        Me.optYosokuYosan.UseVisualStyleBackColor = True
        'lblYosoku
        Me.lblYosoku.BackColor = System.Drawing.Color.Transparent
        Me.lblYosoku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYosoku.Location = New System.Drawing.Point(1, 1)
        Me.lblYosoku.Name = "lblYosoku"
        Me.lblYosoku.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblYosoku.Size = New System.Drawing.Size(72, 43)
        Me.lblYosoku.TabIndex = 2
        Me.lblYosoku.Text = "今期予測"
        Me.lblYosoku.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'optKichuSinai
        Me.optKichuSinai.Location = New System.Drawing.Point(7, 3)
        Me.optKichuSinai.Name = "optKichuSinai"
        Me.optKichuSinai.Size = New System.Drawing.Size(200, 21)
        Me.optKichuSinai.TabIndex = 0
        Me.optKichuSinai.TabStop = True
        Me.optKichuSinai.Text = "○期～○期のデータを使用する"
        Me.optKichuSinai.UseVisualStyleBackColor = True
        'optKichuSuru
        Me.optKichuSuru.Location = New System.Drawing.Point(7, 24)
        Me.optKichuSuru.Name = "optKichuSuru"
        Me.optKichuSuru.Size = New System.Drawing.Size(200, 21)
        Me.optKichuSuru.TabIndex = 1
        Me.optKichuSuru.TabStop = True
        Me.optKichuSuru.Text = "○期～○期のデータを使用する"
        Me.optKichuSuru.UseVisualStyleBackColor = True
        'numZaimuKg
        NumberIntegerPartDisplayField4.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numZaimuKg.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField4, NumberIntegerPartDisplayField4})
        Me.numZaimuKg.Fields.DecimalPart.MaxDigits = 0
        Me.numZaimuKg.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numZaimuKg.Fields.IntegerPart.MaxDigits = 12
        Me.numZaimuKg.Fields.IntegerPart.MinDigits = 1
        Me.numZaimuKg.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numZaimuKg.HighlightText = True
        Me.numZaimuKg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numZaimuKg.Location = New System.Drawing.Point(255, 0)
        Me.numZaimuKg.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numZaimuKg.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numZaimuKg.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numZaimuKg.Name = "numZaimuKg"
        Me.numZaimuKg.Size = New System.Drawing.Size(28, 24)
        Me.numZaimuKg.Spin.AllowSpin = False
        Me.numZaimuKg.TabIndex = 16
        'pnlKmInfo_Yakuin
        Me.pnlKmInfo_Yakuin.BackColor = System.Drawing.Color.Transparent
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.lblGuide400)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.lblSub406E)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.lblSub405E)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.lblSub403E)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.lblSub401E)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.btnRowMoveDown)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.btnRowMoveUp)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.btnRowDel)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.btnRowIns)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.numGridEditNenrei)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.txtGridEditYakushoku)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.txtGridEditKana)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.txtGridEditNm)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.datGridEditBirthday)
        Me.pnlKmInfo_Yakuin.Controls.Add(Me.grdYakuin)
        Me.pnlKmInfo_Yakuin.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKmInfo_Yakuin.Location = New System.Drawing.Point(23, 87)
        Me.pnlKmInfo_Yakuin.Name = "pnlKmInfo_Yakuin"
        Me.pnlKmInfo_Yakuin.Size = New System.Drawing.Size(950, 428)
        Me.pnlKmInfo_Yakuin.TabIndex = 23
        'lblGuide400
        Me.lblGuide400.BackColor = System.Drawing.Color.Transparent
        Me.lblGuide400.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGuide400.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide400.ForeColor = System.Drawing.Color.Red
        Me.lblGuide400.Location = New System.Drawing.Point(13, 273)
        Me.lblGuide400.Name = "lblGuide400"
        Me.lblGuide400.Size = New System.Drawing.Size(97, 19)
        Me.lblGuide400.TabIndex = 165
        Me.lblGuide400.Text = "※は必須入力"
        Me.lblGuide400.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblSub406E
        Me.lblSub406E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub406E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub406E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub406E.ForeColor = System.Drawing.Color.Red
        Me.lblSub406E.Location = New System.Drawing.Point(825, 13)
        Me.lblSub406E.Name = "lblSub406E"
        Me.lblSub406E.Size = New System.Drawing.Size(23, 19)
        Me.lblSub406E.TabIndex = 159
        Me.lblSub406E.Text = "※"
        Me.lblSub406E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblSub405E
        Me.lblSub405E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub405E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub405E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub405E.ForeColor = System.Drawing.Color.Red
        Me.lblSub405E.Location = New System.Drawing.Point(711, 13)
        Me.lblSub405E.Name = "lblSub405E"
        Me.lblSub405E.Size = New System.Drawing.Size(23, 19)
        Me.lblSub405E.TabIndex = 158
        Me.lblSub405E.Text = "※"
        Me.lblSub405E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblSub403E
        Me.lblSub403E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub403E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub403E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub403E.ForeColor = System.Drawing.Color.Red
        Me.lblSub403E.Location = New System.Drawing.Point(539, 13)
        Me.lblSub403E.Name = "lblSub403E"
        Me.lblSub403E.Size = New System.Drawing.Size(23, 19)
        Me.lblSub403E.TabIndex = 157
        Me.lblSub403E.Text = "※"
        Me.lblSub403E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblSub401E
        Me.lblSub401E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub401E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub401E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub401E.ForeColor = System.Drawing.Color.Red
        Me.lblSub401E.Location = New System.Drawing.Point(207, 13)
        Me.lblSub401E.Name = "lblSub401E"
        Me.lblSub401E.Size = New System.Drawing.Size(23, 19)
        Me.lblSub401E.TabIndex = 156
        Me.lblSub401E.Text = "※"
        Me.lblSub401E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'btnRowMoveDown
        Me.btnRowMoveDown.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRowMoveDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRowMoveDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRowMoveDown.Location = New System.Drawing.Point(896, 153)
        Me.btnRowMoveDown.Name = "btnRowMoveDown"
        Me.btnRowMoveDown.Size = New System.Drawing.Size(30, 25)
        Me.btnRowMoveDown.TabIndex = 5
        Me.btnRowMoveDown.Text = "↓"
        Me.btnRowMoveDown.UseVisualStyleBackColor = False
        'btnRowMoveUp
        Me.btnRowMoveUp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRowMoveUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRowMoveUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRowMoveUp.Location = New System.Drawing.Point(896, 118)
        Me.btnRowMoveUp.Name = "btnRowMoveUp"
        Me.btnRowMoveUp.Size = New System.Drawing.Size(30, 25)
        Me.btnRowMoveUp.TabIndex = 4
        Me.btnRowMoveUp.Text = "↑"
        Me.btnRowMoveUp.UseVisualStyleBackColor = False
        'btnRowDel
        Me.btnRowDel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRowDel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRowDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRowDel.Location = New System.Drawing.Point(768, 273)
        Me.btnRowDel.Name = "btnRowDel"
        Me.btnRowDel.Size = New System.Drawing.Size(120, 29)
        Me.btnRowDel.TabIndex = 3
        Me.btnRowDel.Text = "行削除"
        Me.btnRowDel.UseVisualStyleBackColor = False
        'btnRowIns
        Me.btnRowIns.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRowIns.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRowIns.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRowIns.Location = New System.Drawing.Point(642, 273)
        Me.btnRowIns.Name = "btnRowIns"
        Me.btnRowIns.Size = New System.Drawing.Size(120, 29)
        Me.btnRowIns.TabIndex = 2
        Me.btnRowIns.Text = "行追加"
        Me.btnRowIns.UseVisualStyleBackColor = False
        'numGridEditNenrei
        Me.numGridEditNenrei.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.numGridEditNenrei.Fields.DecimalPart.MaxDigits = 0
        Me.numGridEditNenrei.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numGridEditNenrei.Fields.IntegerPart.MaxDigits = 3
        Me.numGridEditNenrei.Fields.IntegerPart.MinDigits = 1
        Me.numGridEditNenrei.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numGridEditNenrei.HighlightText = True
        Me.numGridEditNenrei.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numGridEditNenrei.Location = New System.Drawing.Point(482, 372)
        Me.numGridEditNenrei.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numGridEditNenrei.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numGridEditNenrei.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numGridEditNenrei.Name = "numGridEditNenrei"
        Me.numGridEditNenrei.Size = New System.Drawing.Size(89, 20)
        Me.numGridEditNenrei.Spin.AllowSpin = False
        Me.numGridEditNenrei.TabIndex = 15
        'txtGridEditYakushoku
        Me.txtGridEditYakushoku.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtGridEditYakushoku.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGridEditYakushoku.HighlightText = True
        Me.txtGridEditYakushoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGridEditYakushoku.Location = New System.Drawing.Point(577, 372)
        Me.txtGridEditYakushoku.MaxLength = 40
        Me.txtGridEditYakushoku.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtGridEditYakushoku.Name = "txtGridEditYakushoku"
        Me.txtGridEditYakushoku.Size = New System.Drawing.Size(89, 20)
        Me.txtGridEditYakushoku.TabIndex = 14
        'txtGridEditKana
        Me.txtGridEditKana.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtGridEditKana.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGridEditKana.HighlightText = True
        Me.txtGridEditKana.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.txtGridEditKana.Location = New System.Drawing.Point(199, 372)
        Me.txtGridEditKana.MaxLength = 40
        Me.txtGridEditKana.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtGridEditKana.Name = "txtGridEditKana"
        Me.txtGridEditKana.Size = New System.Drawing.Size(89, 20)
        Me.txtGridEditKana.TabIndex = 13
        'txtGridEditNm
        Me.txtGridEditNm.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtGridEditNm.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGridEditNm.HighlightText = True
        Me.txtGridEditNm.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGridEditNm.Location = New System.Drawing.Point(104, 372)
        Me.txtGridEditNm.MaxLength = 40
        Me.txtGridEditNm.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtGridEditNm.Name = "txtGridEditNm"
        Me.txtGridEditNm.Size = New System.Drawing.Size(89, 20)
        Me.txtGridEditNm.TabIndex = 12
        'datGridEditBirthday
        Me.datGridEditBirthday.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        DateLiteralDisplayField18.Text = "年"
        DateMonthDisplayField24.ShowLeadingZero = True
        DateLiteralDisplayField24.Text = "月"
        DateDayDisplayField4.ShowLeadingZero = True
        DateLiteralDisplayField25.Text = "日"
        Me.datGridEditBirthday.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.DateDisplayField() {DateYearDisplayField23, DateLiteralDisplayField18, DateMonthDisplayField24, DateLiteralDisplayField24, DateDayDisplayField4, DateLiteralDisplayField25})
        DateLiteralField25.Text = "年"
        DateLiteralField26.Text = "月"
        DateLiteralField27.Text = "日"
        Me.datGridEditBirthday.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField70, DateLiteralField25, DateMonthField71, DateLiteralField26, DateDayField5, DateLiteralField27})
        Me.datGridEditBirthday.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.datGridEditBirthday.HighlightText = CType(1, GrapeCity.Win.Editors.HighlightText)
        Me.datGridEditBirthday.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.datGridEditBirthday.Location = New System.Drawing.Point(360, 372)
        Me.datGridEditBirthday.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.datGridEditBirthday.Name = "datGridEditBirthday"
        Me.datGridEditBirthday.Size = New System.Drawing.Size(116, 20)
        Me.datGridEditBirthday.Spin.AllowSpin = False
        Me.datGridEditBirthday.TabIndex = 10
        Me.datGridEditBirthday.Value = New Date(2012, 7, 12, 9, 13, 38, 0)
        'grdYakuin
        Me.grdYakuin.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdYakuin.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdYakuin.ColumnInfo = resources.GetString("grdYakuin.ColumnInfo")
        Me.grdYakuin.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdYakuin.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdYakuin.KeyActionEnter = CType(2, C1.Win.C1FlexGrid.KeyActionEnum)
        Me.grdYakuin.Location = New System.Drawing.Point(12, 10)
        Me.grdYakuin.Name = "grdYakuin"
        Me.grdYakuin.Rows.Count = 10
        Me.grdYakuin.Rows.DefaultSize = 23
        Me.grdYakuin.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdYakuin.ScrollOptions = CType(1, C1.Win.C1FlexGrid.ScrollFlags)
        Me.grdYakuin.SelectionMode = CType(1, C1.Win.C1FlexGrid.SelectionModeEnum)
        Me.grdYakuin.Size = New System.Drawing.Size(876, 257)
        Me.grdYakuin.StyleInfo = resources.GetString("grdYakuin.StyleInfo")
        Me.grdYakuin.TabIndex = 1
        'pnlKmInfo_Joken
        Me.pnlKmInfo_Joken.BackColor = System.Drawing.Color.Transparent
        Me.pnlKmInfo_Joken.Controls.Add(Me.lblGuide700)
        Me.pnlKmInfo_Joken.Controls.Add(Me.pnlSub703)
        Me.pnlKmInfo_Joken.Controls.Add(Me.pnlSub702)
        Me.pnlKmInfo_Joken.Controls.Add(Me.pnlSub701)
        Me.pnlKmInfo_Joken.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKmInfo_Joken.Location = New System.Drawing.Point(47, 111)
        Me.pnlKmInfo_Joken.Name = "pnlKmInfo_Joken"
        Me.pnlKmInfo_Joken.Size = New System.Drawing.Size(896, 423)
        Me.pnlKmInfo_Joken.TabIndex = 26
        'lblGuide700
        Me.lblGuide700.BackColor = System.Drawing.Color.Transparent
        Me.lblGuide700.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGuide700.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide700.ForeColor = System.Drawing.Color.Red
        Me.lblGuide700.Location = New System.Drawing.Point(13, 115)
        Me.lblGuide700.Name = "lblGuide700"
        Me.lblGuide700.Size = New System.Drawing.Size(94, 19)
        Me.lblGuide700.TabIndex = 159
        Me.lblGuide700.Text = "※は必須入力"
        Me.lblGuide700.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlSub703
        Me.pnlSub703.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSub703.Controls.Add(Me.lblSub703E)
        Me.pnlSub703.Controls.Add(Me.datCalcKijyunYmd)
        Me.pnlSub703.Controls.Add(Me.tlblSub703)
        Me.pnlSub703.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSub703.Location = New System.Drawing.Point(12, 74)
        Me.pnlSub703.Name = "pnlSub703"
        Me.pnlSub703.Size = New System.Drawing.Size(311, 33)
        Me.pnlSub703.TabIndex = 9
        'lblSub703E
        Me.lblSub703E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub703E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub703E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub703E.ForeColor = System.Drawing.Color.Red
        Me.lblSub703E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub703E.Name = "lblSub703E"
        Me.lblSub703E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub703E.TabIndex = 158
        Me.lblSub703E.Text = "※"
        Me.lblSub703E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'datCalcKijyunYmd
        Me.datCalcKijyunYmd.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        DateLiteralDisplayField27.Text = "年"
        DateMonthDisplayField31.ShowLeadingZero = True
        DateLiteralDisplayField29.Text = "月"
        DateDayDisplayField5.ShowLeadingZero = True
        DateLiteralDisplayField30.Text = "日"
        Me.datCalcKijyunYmd.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.DateDisplayField() {DateYearDisplayField24, DateLiteralDisplayField27, DateMonthDisplayField31, DateLiteralDisplayField29, DateDayDisplayField5, DateLiteralDisplayField30})
        DateLiteralField28.Text = "年"
        DateLiteralField29.Text = "月"
        DateLiteralField30.Text = "日"
        Me.datCalcKijyunYmd.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField72, DateLiteralField28, DateMonthField73, DateLiteralField29, DateDayField6, DateLiteralField30})
        Me.datCalcKijyunYmd.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.datCalcKijyunYmd.HighlightText = CType(2, GrapeCity.Win.Editors.HighlightText)
        Me.datCalcKijyunYmd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.datCalcKijyunYmd.Location = New System.Drawing.Point(143, 4)
        Me.datCalcKijyunYmd.MaxDate = New Date(2100, 12, 31, 23, 59, 59, 0)
        Me.datCalcKijyunYmd.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.datCalcKijyunYmd.Name = "datCalcKijyunYmd"
        Me.datCalcKijyunYmd.Size = New System.Drawing.Size(110, 24)
        Me.datCalcKijyunYmd.Spin.AllowSpin = False
        Me.datCalcKijyunYmd.TabIndex = 0
        Me.datCalcKijyunYmd.Value = New Date(2012, 7, 12, 9, 35, 53, 0)
        'tlblSub703
        Me.tlblSub703.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub703.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub703.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub703.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub703.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub703.Name = "tlblSub703"
        Me.tlblSub703.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub703.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub703.TabIndex = 1
        Me.tlblSub703.Text = "計算基準日"
        Me.tlblSub703.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlSub702
        Me.pnlSub702.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSub702.Controls.Add(Me.lblDispKinGakuTani)
        Me.pnlSub702.Controls.Add(Me.tlblSub702)
        Me.pnlSub702.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSub702.Location = New System.Drawing.Point(12, 42)
        Me.pnlSub702.Name = "pnlSub702"
        Me.pnlSub702.Size = New System.Drawing.Size(311, 33)
        Me.pnlSub702.TabIndex = 8
        'lblDispKinGakuTani
        Me.lblDispKinGakuTani.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDispKinGakuTani.Location = New System.Drawing.Point(143, 4)
        Me.lblDispKinGakuTani.Name = "lblDispKinGakuTani"
        Me.lblDispKinGakuTani.Size = New System.Drawing.Size(35, 20)
        Me.lblDispKinGakuTani.TabIndex = 161
        Me.lblDispKinGakuTani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'tlblSub702
        Me.tlblSub702.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub702.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub702.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub702.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub702.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub702.Name = "tlblSub702"
        Me.tlblSub702.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub702.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub702.TabIndex = 1
        Me.tlblSub702.Text = "金額の単位"
        Me.tlblSub702.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlSub701
        Me.pnlSub701.BackColor = System.Drawing.Color.Transparent
        Me.pnlSub701.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSub701.Controls.Add(Me.lblSub701E)
        Me.pnlSub701.Controls.Add(Me.numJikkouZeiRitu)
        Me.pnlSub701.Controls.Add(Me.Label36)
        Me.pnlSub701.Controls.Add(Me.tlblSub701)
        Me.pnlSub701.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSub701.Location = New System.Drawing.Point(12, 10)
        Me.pnlSub701.Name = "pnlSub701"
        Me.pnlSub701.Size = New System.Drawing.Size(311, 33)
        Me.pnlSub701.TabIndex = 7
        'lblSub701E
        Me.lblSub701E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub701E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub701E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub701E.ForeColor = System.Drawing.Color.Red
        Me.lblSub701E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub701E.Name = "lblSub701E"
        Me.lblSub701E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub701E.TabIndex = 156
        Me.lblSub701E.Text = "※"
        Me.lblSub701E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'numJikkouZeiRitu
        NumberIntegerPartDisplayField5.GroupSizes = New Integer() {0}
        Me.numJikkouZeiRitu.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField5, NumberIntegerPartDisplayField5})
        Me.numJikkouZeiRitu.Fields.DecimalPart.MaxDigits = 0
        Me.numJikkouZeiRitu.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numJikkouZeiRitu.Fields.IntegerPart.MaxDigits = 3
        Me.numJikkouZeiRitu.Fields.IntegerPart.MinDigits = 1
        Me.numJikkouZeiRitu.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numJikkouZeiRitu.HighlightText = True
        Me.numJikkouZeiRitu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numJikkouZeiRitu.Location = New System.Drawing.Point(143, 4)
        Me.numJikkouZeiRitu.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numJikkouZeiRitu.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numJikkouZeiRitu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numJikkouZeiRitu.Name = "numJikkouZeiRitu"
        Me.numJikkouZeiRitu.Size = New System.Drawing.Size(35, 24)
        Me.numJikkouZeiRitu.Spin.AllowSpin = False
        Me.numJikkouZeiRitu.TabIndex = 0
        Me.numJikkouZeiRitu.Value = New Decimal(New Integer() {100, 0, 0, 0})
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(184, 7)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(21, 17)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "％"
        'tlblSub701
        Me.tlblSub701.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub701.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub701.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub701.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub701.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub701.Name = "tlblSub701"
        Me.tlblSub701.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub701.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub701.TabIndex = 1
        Me.tlblSub701.Text = "実効税率"
        Me.tlblSub701.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlKmInfo_Kmnsk
        Me.pnlKmInfo_Kmnsk.BackColor = System.Drawing.Color.Transparent
        Me.pnlKmInfo_Kmnsk.Controls.Add(Me.lblGuide100)
        Me.pnlKmInfo_Kmnsk.Controls.Add(Me.tlblSub105)
        Me.pnlKmInfo_Kmnsk.Controls.Add(Me.pnlFaxNo)
        Me.pnlKmInfo_Kmnsk.Controls.Add(Me.pnlTelNo)
        Me.pnlKmInfo_Kmnsk.Controls.Add(Me.pnlAddr2Memo)
        Me.pnlKmInfo_Kmnsk.Controls.Add(Me.pnlAddr1Memo)
        Me.pnlKmInfo_Kmnsk.Controls.Add(Me.pnlPostCd)
        Me.pnlKmInfo_Kmnsk.Controls.Add(Me.pnlKomonsakiNml)
        Me.pnlKmInfo_Kmnsk.Location = New System.Drawing.Point(0, 50)
        Me.pnlKmInfo_Kmnsk.Name = "pnlKmInfo_Kmnsk"
        Me.pnlKmInfo_Kmnsk.Size = New System.Drawing.Size(885, 425)
        Me.pnlKmInfo_Kmnsk.TabIndex = 1
        'lblGuide100
        Me.lblGuide100.BackColor = System.Drawing.Color.Transparent
        Me.lblGuide100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGuide100.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide100.ForeColor = System.Drawing.Color.Red
        Me.lblGuide100.Location = New System.Drawing.Point(13, 210)
        Me.lblGuide100.Name = "lblGuide100"
        Me.lblGuide100.Size = New System.Drawing.Size(107, 19)
        Me.lblGuide100.TabIndex = 161
        Me.lblGuide100.Text = "※は必須入力"
        Me.lblGuide100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'tlblSub105
        Me.tlblSub105.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub105.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub105.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub105.Location = New System.Drawing.Point(13, 75)
        Me.tlblSub105.Name = "tlblSub105"
        Me.tlblSub105.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub105.Size = New System.Drawing.Size(135, 63)
        Me.tlblSub105.TabIndex = 21
        Me.tlblSub105.Text = "住所"
        Me.tlblSub105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlFaxNo
        Me.pnlFaxNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFaxNo.Controls.Add(Me.txtFaxNoNmm)
        Me.pnlFaxNo.Controls.Add(Me.tlblSub109)
        Me.pnlFaxNo.Location = New System.Drawing.Point(12, 170)
        Me.pnlFaxNo.Name = "pnlFaxNo"
        Me.pnlFaxNo.Size = New System.Drawing.Size(732, 33)
        Me.pnlFaxNo.TabIndex = 5
        'txtFaxNoNmm
        Me.txtFaxNoNmm.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFaxNoNmm.HighlightText = True
        Me.txtFaxNoNmm.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFaxNoNmm.Location = New System.Drawing.Point(143, 4)
        Me.txtFaxNoNmm.MaxLength = 20
        Me.txtFaxNoNmm.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtFaxNoNmm.Name = "txtFaxNoNmm"
        Me.txtFaxNoNmm.Size = New System.Drawing.Size(215, 24)
        Me.txtFaxNoNmm.TabIndex = 0
        Me.txtFaxNoNmm.Text = "WWWWWWWWWWWWWWWWWWWG"
        'tlblSub109
        Me.tlblSub109.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub109.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub109.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub109.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub109.Name = "tlblSub109"
        Me.tlblSub109.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub109.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub109.TabIndex = 1
        Me.tlblSub109.Text = "FAX番号"
        Me.tlblSub109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlTelNo
        Me.pnlTelNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTelNo.Controls.Add(Me.txtTelNoNmm)
        Me.pnlTelNo.Controls.Add(Me.tlblSub108)
        Me.pnlTelNo.Location = New System.Drawing.Point(12, 138)
        Me.pnlTelNo.Name = "pnlTelNo"
        Me.pnlTelNo.Size = New System.Drawing.Size(732, 33)
        Me.pnlTelNo.TabIndex = 4
        'txtTelNoNmm
        Me.txtTelNoNmm.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTelNoNmm.HighlightText = True
        Me.txtTelNoNmm.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTelNoNmm.Location = New System.Drawing.Point(143, 4)
        Me.txtTelNoNmm.MaxLength = 20
        Me.txtTelNoNmm.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtTelNoNmm.Name = "txtTelNoNmm"
        Me.txtTelNoNmm.Size = New System.Drawing.Size(215, 24)
        Me.txtTelNoNmm.TabIndex = 0
        Me.txtTelNoNmm.Text = "WWWWWWWWWWWWWWWWWWWG"
        'tlblSub108
        Me.tlblSub108.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub108.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub108.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub108.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub108.Name = "tlblSub108"
        Me.tlblSub108.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub108.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub108.TabIndex = 1
        Me.tlblSub108.Text = "電話番号"
        Me.tlblSub108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlAddr2Memo
        Me.pnlAddr2Memo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAddr2Memo.Controls.Add(Me.tlblSub105Eda02)
        Me.pnlAddr2Memo.Controls.Add(Me.txtAddr2Memo)
        Me.pnlAddr2Memo.Location = New System.Drawing.Point(12, 106)
        Me.pnlAddr2Memo.Name = "pnlAddr2Memo"
        Me.pnlAddr2Memo.Size = New System.Drawing.Size(732, 33)
        Me.pnlAddr2Memo.TabIndex = 3
        'tlblSub105Eda02
        Me.tlblSub105Eda02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub105Eda02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub105Eda02.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub105Eda02.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub105Eda02.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub105Eda02.Name = "tlblSub105Eda02"
        Me.tlblSub105Eda02.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub105Eda02.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub105Eda02.TabIndex = 3
        Me.tlblSub105Eda02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtAddr2Memo
        Me.txtAddr2Memo.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddr2Memo.HighlightText = True
        Me.txtAddr2Memo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtAddr2Memo.Location = New System.Drawing.Point(143, 4)
        Me.txtAddr2Memo.MaxLength = 255
        Me.txtAddr2Memo.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtAddr2Memo.Name = "txtAddr2Memo"
        Me.txtAddr2Memo.Size = New System.Drawing.Size(570, 24)
        Me.txtAddr2Memo.TabIndex = 0
        Me.txtAddr2Memo.Text = resources.GetString("txtAddr2Memo.Text")
        'pnlAddr1Memo
        Me.pnlAddr1Memo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAddr1Memo.Controls.Add(Me.tlblSub105Eda01)
        Me.pnlAddr1Memo.Controls.Add(Me.txtAddr1Memo)
        Me.pnlAddr1Memo.Location = New System.Drawing.Point(12, 74)
        Me.pnlAddr1Memo.Name = "pnlAddr1Memo"
        Me.pnlAddr1Memo.Size = New System.Drawing.Size(732, 33)
        Me.pnlAddr1Memo.TabIndex = 2
        'tlblSub105Eda01
        Me.tlblSub105Eda01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub105Eda01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub105Eda01.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub105Eda01.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub105Eda01.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub105Eda01.Name = "tlblSub105Eda01"
        Me.tlblSub105Eda01.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub105Eda01.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub105Eda01.TabIndex = 2
        Me.tlblSub105Eda01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtAddr1Memo
        Me.txtAddr1Memo.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddr1Memo.HighlightText = True
        Me.txtAddr1Memo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtAddr1Memo.Location = New System.Drawing.Point(143, 4)
        Me.txtAddr1Memo.MaxLength = 255
        Me.txtAddr1Memo.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtAddr1Memo.Name = "txtAddr1Memo"
        Me.txtAddr1Memo.Size = New System.Drawing.Size(570, 24)
        Me.txtAddr1Memo.TabIndex = 0
        Me.txtAddr1Memo.Text = resources.GetString("txtAddr1Memo.Text")
        'pnlPostCd
        Me.pnlPostCd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPostCd.Controls.Add(Me.txtPostCdNms)
        Me.pnlPostCd.Controls.Add(Me.tlblSub104)
        Me.pnlPostCd.Location = New System.Drawing.Point(12, 42)
        Me.pnlPostCd.Name = "pnlPostCd"
        Me.pnlPostCd.Size = New System.Drawing.Size(732, 33)
        Me.pnlPostCd.TabIndex = 1
        'txtPostCdNms
        Me.txtPostCdNms.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPostCdNms.HighlightText = True
        Me.txtPostCdNms.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPostCdNms.Location = New System.Drawing.Point(143, 4)
        Me.txtPostCdNms.MaxLength = 10
        Me.txtPostCdNms.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtPostCdNms.Name = "txtPostCdNms"
        Me.txtPostCdNms.Size = New System.Drawing.Size(115, 24)
        Me.txtPostCdNms.TabIndex = 0
        Me.txtPostCdNms.Text = "WWWWWWWWWG"
        'tlblSub104
        Me.tlblSub104.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub104.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub104.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub104.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub104.Name = "tlblSub104"
        Me.tlblSub104.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub104.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub104.TabIndex = 1
        Me.tlblSub104.Text = "郵便番号"
        Me.tlblSub104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlKomonsakiNml
        Me.pnlKomonsakiNml.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKomonsakiNml.Controls.Add(Me.lblSub101E)
        Me.pnlKomonsakiNml.Controls.Add(Me.txtKomonsakiNml)
        Me.pnlKomonsakiNml.Controls.Add(Me.tlblSub101)
        Me.pnlKomonsakiNml.Location = New System.Drawing.Point(12, 10)
        Me.pnlKomonsakiNml.Name = "pnlKomonsakiNml"
        Me.pnlKomonsakiNml.Size = New System.Drawing.Size(732, 33)
        Me.pnlKomonsakiNml.TabIndex = 0
        'lblSub101E
        Me.lblSub101E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub101E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub101E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub101E.ForeColor = System.Drawing.Color.Red
        Me.lblSub101E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub101E.Name = "lblSub101E"
        Me.lblSub101E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub101E.TabIndex = 156
        Me.lblSub101E.Text = "※"
        Me.lblSub101E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtKomonsakiNml
        Me.txtKomonsakiNml.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKomonsakiNml.HighlightText = True
        Me.txtKomonsakiNml.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtKomonsakiNml.Location = New System.Drawing.Point(143, 4)
        Me.txtKomonsakiNml.MaxLength = 60
        Me.txtKomonsakiNml.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtKomonsakiNml.Name = "txtKomonsakiNml"
        Me.txtKomonsakiNml.Size = New System.Drawing.Size(415, 24)
        Me.txtKomonsakiNml.TabIndex = 0
        Me.txtKomonsakiNml.Text = "WWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWG"
        'tlblSub101
        Me.tlblSub101.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub101.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub101.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub101.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub101.Name = "tlblSub101"
        Me.tlblSub101.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub101.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub101.TabIndex = 1
        Me.tlblSub101.Text = "顧問先名"
        Me.tlblSub101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlKmInfo_Daihyo
        Me.pnlKmInfo_Daihyo.BackColor = System.Drawing.Color.Transparent
        Me.pnlKmInfo_Daihyo.Controls.Add(Me.lblGuide200)
        Me.pnlKmInfo_Daihyo.Controls.Add(Me.pnlSub205)
        Me.pnlKmInfo_Daihyo.Controls.Add(Me.pnlSub204)
        Me.pnlKmInfo_Daihyo.Controls.Add(Me.pnlSub203)
        Me.pnlKmInfo_Daihyo.Controls.Add(Me.pnlSub202)
        Me.pnlKmInfo_Daihyo.Controls.Add(Me.pnlSub201)
        Me.pnlKmInfo_Daihyo.Location = New System.Drawing.Point(10, 74)
        Me.pnlKmInfo_Daihyo.Name = "pnlKmInfo_Daihyo"
        Me.pnlKmInfo_Daihyo.Size = New System.Drawing.Size(896, 423)
        Me.pnlKmInfo_Daihyo.TabIndex = 12
        'lblGuide200
        Me.lblGuide200.BackColor = System.Drawing.Color.Transparent
        Me.lblGuide200.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGuide200.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide200.ForeColor = System.Drawing.Color.Red
        Me.lblGuide200.Location = New System.Drawing.Point(13, 177)
        Me.lblGuide200.Name = "lblGuide200"
        Me.lblGuide200.Size = New System.Drawing.Size(110, 19)
        Me.lblGuide200.TabIndex = 163
        Me.lblGuide200.Text = "※は必須入力"
        Me.lblGuide200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlSub205
        Me.pnlSub205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSub205.Controls.Add(Me.lblSub205E)
        Me.pnlSub205.Controls.Add(Me.cboDHSeibetu)
        Me.pnlSub205.Controls.Add(Me.tlblSub205)
        Me.pnlSub205.Location = New System.Drawing.Point(12, 138)
        Me.pnlSub205.Name = "pnlSub205"
        Me.pnlSub205.Size = New System.Drawing.Size(732, 33)
        Me.pnlSub205.TabIndex = 16
        'lblSub205E
        Me.lblSub205E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub205E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub205E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub205E.ForeColor = System.Drawing.Color.Red
        Me.lblSub205E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub205E.Name = "lblSub205E"
        Me.lblSub205E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub205E.TabIndex = 158
        Me.lblSub205E.Text = "※"
        Me.lblSub205E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'cboDHSeibetu
        Me.cboDHSeibetu.DropDown.AllowResize = False
        Me.cboDHSeibetu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDHSeibetu.ListHeaderPane.Height = 24
        Me.cboDHSeibetu.ListHeaderPane.Visible = False
        Me.cboDHSeibetu.Location = New System.Drawing.Point(143, 4)
        Me.cboDHSeibetu.MaxDropDownItems = 10
        Me.cboDHSeibetu.Name = "cboDHSeibetu"
        Me.cboDHSeibetu.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.cboDHSeibetu.Size = New System.Drawing.Size(115, 24)
        Me.cboDHSeibetu.TabIndex = 0
        Me.cboDHSeibetu.UseCompatibleDrawing = True
        'DropDownButton1
        Me.DropDownButton1.Name = "DropDownButton1"
        'tlblSub205
        Me.tlblSub205.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub205.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub205.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub205.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub205.Name = "tlblSub205"
        Me.tlblSub205.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub205.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub205.TabIndex = 1
        Me.tlblSub205.Text = "性別"
        Me.tlblSub205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlSub204
        Me.pnlSub204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSub204.Controls.Add(Me.lblSub204E)
        Me.pnlSub204.Controls.Add(Me.numDHNenrei)
        Me.pnlSub204.Controls.Add(Me.optNenrei)
        Me.pnlSub204.Controls.Add(Me.datDHBirthYmd)
        Me.pnlSub204.Controls.Add(Me.tlblSub204)
        Me.pnlSub204.Controls.Add(Me.optBirth)
        Me.pnlSub204.Location = New System.Drawing.Point(12, 106)
        Me.pnlSub204.Name = "pnlSub204"
        Me.pnlSub204.Size = New System.Drawing.Size(732, 33)
        Me.pnlSub204.TabIndex = 15
        'lblSub204E
        Me.lblSub204E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub204E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub204E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub204E.ForeColor = System.Drawing.Color.Red
        Me.lblSub204E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub204E.Name = "lblSub204E"
        Me.lblSub204E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub204E.TabIndex = 157
        Me.lblSub204E.Text = "※"
        Me.lblSub204E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'numDHNenrei
        Me.numDHNenrei.Fields.DecimalPart.MaxDigits = 0
        Me.numDHNenrei.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numDHNenrei.Fields.IntegerPart.MaxDigits = 3
        Me.numDHNenrei.Fields.IntegerPart.MinDigits = 1
        Me.numDHNenrei.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numDHNenrei.HighlightText = True
        Me.numDHNenrei.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numDHNenrei.Location = New System.Drawing.Point(444, 4)
        Me.numDHNenrei.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numDHNenrei.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDHNenrei.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numDHNenrei.Name = "numDHNenrei"
        Me.numDHNenrei.Size = New System.Drawing.Size(34, 24)
        Me.numDHNenrei.Spin.AllowSpin = False
        Me.numDHNenrei.TabIndex = 4
        Me.numDHNenrei.Value = New Decimal(New Integer() {999, 0, 0, 0})
        'optNenrei
        Me.optNenrei.Location = New System.Drawing.Point(378, 4)
        Me.optNenrei.Name = "optNenrei"
        Me.optNenrei.Size = New System.Drawing.Size(60, 24)
        Me.optNenrei.TabIndex = 2
        Me.optNenrei.TabStop = True
        Me.optNenrei.Text = "年齢"
        Me.optNenrei.UseVisualStyleBackColor = True
        'datDHBirthYmd
        Me.datDHBirthYmd.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        DateLiteralDisplayField31.Text = "年"
        DateMonthDisplayField32.ShowLeadingZero = True
        DateLiteralDisplayField32.Text = "月"
        DateDayDisplayField6.ShowLeadingZero = True
        DateLiteralDisplayField33.Text = "日"
        Me.datDHBirthYmd.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.DateDisplayField() {DateYearDisplayField25, DateLiteralDisplayField31, DateMonthDisplayField32, DateLiteralDisplayField32, DateDayDisplayField6, DateLiteralDisplayField33})
        DateLiteralField33.Text = "年"
        DateLiteralField34.Text = "月"
        DateLiteralField35.Text = "日"
        Me.datDHBirthYmd.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField74, DateLiteralField33, DateMonthField75, DateLiteralField34, DateDayField7, DateLiteralField35})
        Me.datDHBirthYmd.HighlightText = CType(2, GrapeCity.Win.Editors.HighlightText)
        Me.datDHBirthYmd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.datDHBirthYmd.Location = New System.Drawing.Point(229, 4)
        Me.datDHBirthYmd.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.datDHBirthYmd.Name = "datDHBirthYmd"
        Me.datDHBirthYmd.Size = New System.Drawing.Size(115, 24)
        Me.datDHBirthYmd.Spin.AllowSpin = False
        Me.datDHBirthYmd.TabIndex = 1
        Me.datDHBirthYmd.Value = New Date(2012, 12, 31, 0, 0, 0, 0)
        'tlblSub204
        Me.tlblSub204.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub204.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub204.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub204.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub204.Name = "tlblSub204"
        Me.tlblSub204.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub204.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub204.TabIndex = 5
        Me.tlblSub204.Text = "生年月日"
        Me.tlblSub204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'optBirth
        Me.optBirth.BackColor = System.Drawing.Color.Transparent
        Me.optBirth.Location = New System.Drawing.Point(143, 4)
        Me.optBirth.Name = "optBirth"
        Me.optBirth.Size = New System.Drawing.Size(80, 24)
        Me.optBirth.TabIndex = 0
        Me.optBirth.TabStop = True
        Me.optBirth.Text = "生年月日"
        Me.optBirth.UseVisualStyleBackColor = False
        'pnlSub203
        Me.pnlSub203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSub203.Controls.Add(Me.lblSub203E)
        Me.pnlSub203.Controls.Add(Me.txtDHYakuSyokuNml)
        Me.pnlSub203.Controls.Add(Me.tlblSub203)
        Me.pnlSub203.Location = New System.Drawing.Point(12, 74)
        Me.pnlSub203.Name = "pnlSub203"
        Me.pnlSub203.Size = New System.Drawing.Size(732, 33)
        Me.pnlSub203.TabIndex = 14
        'lblSub203E
        Me.lblSub203E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub203E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub203E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub203E.ForeColor = System.Drawing.Color.Red
        Me.lblSub203E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub203E.Name = "lblSub203E"
        Me.lblSub203E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub203E.TabIndex = 157
        Me.lblSub203E.Text = "※"
        Me.lblSub203E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtDHYakuSyokuNml
        Me.txtDHYakuSyokuNml.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDHYakuSyokuNml.HighlightText = True
        Me.txtDHYakuSyokuNml.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDHYakuSyokuNml.Location = New System.Drawing.Point(143, 4)
        Me.txtDHYakuSyokuNml.MaxLength = 40
        Me.txtDHYakuSyokuNml.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtDHYakuSyokuNml.Name = "txtDHYakuSyokuNml"
        Me.txtDHYakuSyokuNml.Size = New System.Drawing.Size(532, 24)
        Me.txtDHYakuSyokuNml.TabIndex = 0
        Me.txtDHYakuSyokuNml.Text = "WWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWG"
        'tlblSub203
        Me.tlblSub203.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub203.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub203.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub203.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub203.Name = "tlblSub203"
        Me.tlblSub203.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub203.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub203.TabIndex = 1
        Me.tlblSub203.Text = "役職名"
        Me.tlblSub203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlSub202
        Me.pnlSub202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSub202.Controls.Add(Me.txtDHDaihyosyaKana)
        Me.pnlSub202.Controls.Add(Me.tlblSub202)
        Me.pnlSub202.Location = New System.Drawing.Point(12, 42)
        Me.pnlSub202.Name = "pnlSub202"
        Me.pnlSub202.Size = New System.Drawing.Size(732, 33)
        Me.pnlSub202.TabIndex = 13
        'txtDHDaihyosyaKana
        Me.txtDHDaihyosyaKana.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDHDaihyosyaKana.HighlightText = True
        Me.txtDHDaihyosyaKana.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.txtDHDaihyosyaKana.Location = New System.Drawing.Point(143, 4)
        Me.txtDHDaihyosyaKana.MaxLength = 40
        Me.txtDHDaihyosyaKana.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtDHDaihyosyaKana.Name = "txtDHDaihyosyaKana"
        Me.txtDHDaihyosyaKana.Size = New System.Drawing.Size(532, 24)
        Me.txtDHDaihyosyaKana.TabIndex = 0
        Me.txtDHDaihyosyaKana.Text = "WWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWG"
        'tlblSub202
        Me.tlblSub202.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub202.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub202.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub202.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub202.Name = "tlblSub202"
        Me.tlblSub202.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub202.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub202.TabIndex = 1
        Me.tlblSub202.Text = "代表者カナ"
        Me.tlblSub202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlSub201
        Me.pnlSub201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSub201.Controls.Add(Me.lblSub201E)
        Me.pnlSub201.Controls.Add(Me.txtDHDaihyosyaNml)
        Me.pnlSub201.Controls.Add(Me.tlblSub201)
        Me.pnlSub201.Location = New System.Drawing.Point(12, 10)
        Me.pnlSub201.Name = "pnlSub201"
        Me.pnlSub201.Size = New System.Drawing.Size(732, 33)
        Me.pnlSub201.TabIndex = 12
        'lblSub201E
        Me.lblSub201E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub201E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub201E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub201E.ForeColor = System.Drawing.Color.Red
        Me.lblSub201E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub201E.Name = "lblSub201E"
        Me.lblSub201E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub201E.TabIndex = 156
        Me.lblSub201E.Text = "※"
        Me.lblSub201E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtDHDaihyosyaNml
        Me.txtDHDaihyosyaNml.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDHDaihyosyaNml.HighlightText = True
        Me.txtDHDaihyosyaNml.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDHDaihyosyaNml.Location = New System.Drawing.Point(143, 4)
        Me.txtDHDaihyosyaNml.MaxLength = 40
        Me.txtDHDaihyosyaNml.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtDHDaihyosyaNml.Name = "txtDHDaihyosyaNml"
        Me.txtDHDaihyosyaNml.Size = New System.Drawing.Size(532, 24)
        Me.txtDHDaihyosyaNml.TabIndex = 0
        Me.txtDHDaihyosyaNml.Text = "WWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWG"
        'tlblSub201
        Me.tlblSub201.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub201.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub201.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub201.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub201.Name = "tlblSub201"
        Me.tlblSub201.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub201.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub201.TabIndex = 1
        Me.tlblSub201.Text = "代表者名"
        Me.tlblSub201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblKingakuTani
        Me.lblKingakuTani.BackColor = System.Drawing.Color.Transparent
        Me.lblKingakuTani.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingakuTani.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKingakuTani.Location = New System.Drawing.Point(758, 12)
        Me.lblKingakuTani.Name = "lblKingakuTani"
        Me.lblKingakuTani.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblKingakuTani.Size = New System.Drawing.Size(118, 25)
        Me.lblKingakuTani.TabIndex = 163
        Me.lblKingakuTani.Text = "（単位：百万円）"
        Me.lblKingakuTani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKingakuTani.Visible = False
        'btnSave
        Me.btnSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSave.Location = New System.Drawing.Point(882, 12)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 25)
        Me.btnSave.TabIndex = 161
        Me.btnSave.Text = "保存"
        Me.btnSave.UseVisualStyleBackColor = False
        'btnNext
        Me.btnNext.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnNext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNext.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNext.Location = New System.Drawing.Point(859, 562)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(130, 25)
        Me.btnNext.TabIndex = 27
        Me.btnNext.Text = "保存して次へ"
        Me.btnNext.UseVisualStyleBackColor = False
        'btnPrevious
        Me.btnPrevious.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrevious.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrevious.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrevious.Location = New System.Drawing.Point(723, 562)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(130, 25)
        Me.btnPrevious.TabIndex = 28
        Me.btnPrevious.Text = "保存して前へ"
        Me.btnPrevious.UseVisualStyleBackColor = False
        'lblBlock
        Me.lblBlock.BackColor = System.Drawing.Color.Black
        Me.lblBlock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBlock.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBlock.Location = New System.Drawing.Point(12, 9)
        Me.lblBlock.Name = "lblBlock"
        Me.lblBlock.Size = New System.Drawing.Size(10, 35)
        Me.lblBlock.TabIndex = 21
        'lblOperation
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(30, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(702, 30)
        Me.lblOperation.TabIndex = 22
        Me.lblOperation.Text = "新規ファイル作成 ＞ 名称/所在地"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlKmInfo_Houjin
        Me.pnlKmInfo_Houjin.BackColor = System.Drawing.Color.Transparent
        Me.pnlKmInfo_Houjin.Controls.Add(Me.pnlPlSelKbn)
        Me.pnlKmInfo_Houjin.Controls.Add(Me.pnlBsSelKbn)
        Me.pnlKmInfo_Houjin.Controls.Add(Me.lblGuide500)
        Me.pnlKmInfo_Houjin.Controls.Add(Me.pnlKibo)
        Me.pnlKmInfo_Houjin.Controls.Add(Me.pnlGyoushu)
        Me.pnlKmInfo_Houjin.Controls.Add(Me.lblKiSuu)
        Me.pnlKmInfo_Houjin.Controls.Add(Me.pnlSeturitu)
        Me.pnlKmInfo_Houjin.Controls.Add(Me.pnlJikiKessan)
        Me.pnlKmInfo_Houjin.Controls.Add(Me.pnlKiSuu)
        Me.pnlKmInfo_Houjin.Controls.Add(Me.pnlKessan)
        Me.pnlKmInfo_Houjin.Location = New System.Drawing.Point(37, 109)
        Me.pnlKmInfo_Houjin.Name = "pnlKmInfo_Houjin"
        Me.pnlKmInfo_Houjin.Size = New System.Drawing.Size(896, 423)
        Me.pnlKmInfo_Houjin.TabIndex = 24
        'pnlPlSelKbn
        Me.pnlPlSelKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPlSelKbn.Controls.Add(Me.lblPlSelKbn)
        Me.pnlPlSelKbn.Controls.Add(Me.cboPlSelKbn)
        Me.pnlPlSelKbn.Controls.Add(Me.lblSub506E)
        Me.pnlPlSelKbn.Controls.Add(Me.tlblPlSelKbn)
        Me.pnlPlSelKbn.Location = New System.Drawing.Point(181, 234)
        Me.pnlPlSelKbn.Name = "pnlPlSelKbn"
        Me.pnlPlSelKbn.Size = New System.Drawing.Size(374, 33)
        Me.pnlPlSelKbn.TabIndex = 8
        Me.pnlPlSelKbn.Visible = False
        'lblPlSelKbn
        Me.lblPlSelKbn.BackColor = System.Drawing.Color.Transparent
        Me.lblPlSelKbn.Location = New System.Drawing.Point(266, 3)
        Me.lblPlSelKbn.Name = "lblPlSelKbn"
        Me.lblPlSelKbn.Padding = New System.Windows.Forms.Padding(1)
        Me.lblPlSelKbn.Size = New System.Drawing.Size(115, 24)
        Me.lblPlSelKbn.TabIndex = 164
        Me.lblPlSelKbn.Text = "医療法人２"
        Me.lblPlSelKbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboPlSelKbn
        Me.cboPlSelKbn.DropDown.AllowResize = False
        Me.cboPlSelKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPlSelKbn.ListHeaderPane.Height = 24
        Me.cboPlSelKbn.ListHeaderPane.Visible = False
        Me.cboPlSelKbn.Location = New System.Drawing.Point(143, 4)
        Me.cboPlSelKbn.MaxDropDownItems = 10
        Me.cboPlSelKbn.Name = "cboPlSelKbn"
        Me.cboPlSelKbn.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton5})
        Me.cboPlSelKbn.Size = New System.Drawing.Size(117, 24)
        Me.cboPlSelKbn.TabIndex = 162
        Me.cboPlSelKbn.UseCompatibleDrawing = True
        'DropDownButton5
        Me.DropDownButton5.Name = "DropDownButton5"
        'lblSub506E
        Me.lblSub506E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub506E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub506E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub506E.ForeColor = System.Drawing.Color.Red
        Me.lblSub506E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub506E.Name = "lblSub506E"
        Me.lblSub506E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub506E.TabIndex = 161
        Me.lblSub506E.Text = "※"
        Me.lblSub506E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'tlblPlSelKbn
        Me.tlblPlSelKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblPlSelKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblPlSelKbn.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblPlSelKbn.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblPlSelKbn.Location = New System.Drawing.Point(-1, -1)
        Me.tlblPlSelKbn.Name = "tlblPlSelKbn"
        Me.tlblPlSelKbn.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblPlSelKbn.Size = New System.Drawing.Size(137, 33)
        Me.tlblPlSelKbn.TabIndex = 1
        Me.tlblPlSelKbn.Text = "P/L法人選択区分"
        Me.tlblPlSelKbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlBsSelKbn
        Me.pnlBsSelKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBsSelKbn.Controls.Add(Me.lblBsSelKbn)
        Me.pnlBsSelKbn.Controls.Add(Me.cboBsSelKbn)
        Me.pnlBsSelKbn.Controls.Add(Me.lblSub505E)
        Me.pnlBsSelKbn.Controls.Add(Me.tlblBsSelKbn)
        Me.pnlBsSelKbn.Location = New System.Drawing.Point(181, 202)
        Me.pnlBsSelKbn.Name = "pnlBsSelKbn"
        Me.pnlBsSelKbn.Size = New System.Drawing.Size(374, 33)
        Me.pnlBsSelKbn.TabIndex = 7
        Me.pnlBsSelKbn.Visible = False
        'lblBsSelKbn
        Me.lblBsSelKbn.BackColor = System.Drawing.Color.Transparent
        Me.lblBsSelKbn.Location = New System.Drawing.Point(266, 3)
        Me.lblBsSelKbn.Name = "lblBsSelKbn"
        Me.lblBsSelKbn.Padding = New System.Windows.Forms.Padding(1)
        Me.lblBsSelKbn.Size = New System.Drawing.Size(115, 24)
        Me.lblBsSelKbn.TabIndex = 163
        Me.lblBsSelKbn.Text = "法人"
        Me.lblBsSelKbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'cboBsSelKbn
        Me.cboBsSelKbn.DropDown.AllowResize = False
        Me.cboBsSelKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBsSelKbn.ListHeaderPane.Height = 24
        Me.cboBsSelKbn.ListHeaderPane.Visible = False
        Me.cboBsSelKbn.Location = New System.Drawing.Point(143, 4)
        Me.cboBsSelKbn.MaxDropDownItems = 10
        Me.cboBsSelKbn.Name = "cboBsSelKbn"
        Me.cboBsSelKbn.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.cboBsSelKbn.Size = New System.Drawing.Size(117, 24)
        Me.cboBsSelKbn.TabIndex = 162
        Me.cboBsSelKbn.UseCompatibleDrawing = True
        'DropDownButton2
        Me.DropDownButton2.Name = "DropDownButton2"
        'lblSub505E
        Me.lblSub505E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub505E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub505E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub505E.ForeColor = System.Drawing.Color.Red
        Me.lblSub505E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub505E.Name = "lblSub505E"
        Me.lblSub505E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub505E.TabIndex = 161
        Me.lblSub505E.Text = "※"
        Me.lblSub505E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'tlblBsSelKbn
        Me.tlblBsSelKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblBsSelKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblBsSelKbn.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblBsSelKbn.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblBsSelKbn.Location = New System.Drawing.Point(-1, -1)
        Me.tlblBsSelKbn.Name = "tlblBsSelKbn"
        Me.tlblBsSelKbn.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblBsSelKbn.Size = New System.Drawing.Size(137, 33)
        Me.tlblBsSelKbn.TabIndex = 1
        Me.tlblBsSelKbn.Text = "B/S法人選択区分"
        Me.tlblBsSelKbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblGuide500
        Me.lblGuide500.BackColor = System.Drawing.Color.Transparent
        Me.lblGuide500.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGuide500.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide500.ForeColor = System.Drawing.Color.Red
        Me.lblGuide500.Location = New System.Drawing.Point(13, 211)
        Me.lblGuide500.Name = "lblGuide500"
        Me.lblGuide500.Size = New System.Drawing.Size(109, 19)
        Me.lblGuide500.TabIndex = 163
        Me.lblGuide500.Text = "※は必須入力"
        Me.lblGuide500.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlKibo
        Me.pnlKibo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKibo.Controls.Add(Me.cboKibo)
        Me.pnlKibo.Controls.Add(Me.lblSub502E)
        Me.pnlKibo.Controls.Add(Me.tlblKibo)
        Me.pnlKibo.Location = New System.Drawing.Point(12, 170)
        Me.pnlKibo.Name = "pnlKibo"
        Me.pnlKibo.Size = New System.Drawing.Size(374, 33)
        Me.pnlKibo.TabIndex = 6
        'cboKibo
        Me.cboKibo.DropDown.AllowResize = False
        Me.cboKibo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKibo.ListHeaderPane.Height = 24
        Me.cboKibo.ListHeaderPane.Visible = False
        Me.cboKibo.Location = New System.Drawing.Point(143, 4)
        Me.cboKibo.MaxDropDownItems = 10
        Me.cboKibo.Name = "cboKibo"
        Me.cboKibo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton4})
        Me.cboKibo.Size = New System.Drawing.Size(80, 24)
        Me.cboKibo.TabIndex = 163
        Me.cboKibo.UseCompatibleDrawing = True
        'DropDownButton4
        Me.DropDownButton4.Name = "DropDownButton4"
        'lblSub502E
        Me.lblSub502E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub502E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub502E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub502E.ForeColor = System.Drawing.Color.Red
        Me.lblSub502E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub502E.Name = "lblSub502E"
        Me.lblSub502E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub502E.TabIndex = 162
        Me.lblSub502E.Text = "※"
        Me.lblSub502E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'tlblKibo
        Me.tlblKibo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblKibo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblKibo.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblKibo.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblKibo.Location = New System.Drawing.Point(-1, -1)
        Me.tlblKibo.Name = "tlblKibo"
        Me.tlblKibo.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblKibo.Size = New System.Drawing.Size(137, 33)
        Me.tlblKibo.TabIndex = 1
        Me.tlblKibo.Text = "従業員規模"
        Me.tlblKibo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlGyoushu
        Me.pnlGyoushu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGyoushu.Controls.Add(Me.cboGyoushu)
        Me.pnlGyoushu.Controls.Add(Me.lblSub501E)
        Me.pnlGyoushu.Controls.Add(Me.tlblGyoushu)
        Me.pnlGyoushu.Location = New System.Drawing.Point(12, 138)
        Me.pnlGyoushu.Name = "pnlGyoushu"
        Me.pnlGyoushu.Size = New System.Drawing.Size(374, 33)
        Me.pnlGyoushu.TabIndex = 5
        'cboGyoushu
        Me.cboGyoushu.DropDown.AllowResize = False
        Me.cboGyoushu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGyoushu.ListHeaderPane.Height = 24
        Me.cboGyoushu.ListHeaderPane.Visible = False
        Me.cboGyoushu.Location = New System.Drawing.Point(143, 4)
        Me.cboGyoushu.MaxDropDownItems = 10
        Me.cboGyoushu.Name = "cboGyoushu"
        Me.cboGyoushu.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.cboGyoushu.Size = New System.Drawing.Size(217, 24)
        Me.cboGyoushu.TabIndex = 162
        Me.cboGyoushu.UseCompatibleDrawing = True
        'DropDownButton3
        Me.DropDownButton3.Name = "DropDownButton3"
        'lblSub501E
        Me.lblSub501E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub501E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub501E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub501E.ForeColor = System.Drawing.Color.Red
        Me.lblSub501E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub501E.Name = "lblSub501E"
        Me.lblSub501E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub501E.TabIndex = 161
        Me.lblSub501E.Text = "※"
        Me.lblSub501E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'tlblGyoushu
        Me.tlblGyoushu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblGyoushu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblGyoushu.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblGyoushu.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblGyoushu.Location = New System.Drawing.Point(-1, -1)
        Me.tlblGyoushu.Name = "tlblGyoushu"
        Me.tlblGyoushu.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblGyoushu.Size = New System.Drawing.Size(137, 33)
        Me.tlblGyoushu.TabIndex = 1
        Me.tlblGyoushu.Text = "業種"
        Me.tlblGyoushu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblKiSuu
        Me.lblKiSuu.BackColor = System.Drawing.Color.LightSalmon
        Me.lblKiSuu.Location = New System.Drawing.Point(398, 14)
        Me.lblKiSuu.Name = "lblKiSuu"
        Me.lblKiSuu.Size = New System.Drawing.Size(24, 20)
        Me.lblKiSuu.TabIndex = 4
        Me.lblKiSuu.Text = "XX"
        Me.lblKiSuu.Visible = False
        'pnlSeturitu
        Me.pnlSeturitu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSeturitu.Controls.Add(Me.datSeturituYmd)
        Me.pnlSeturitu.Controls.Add(Me.tlblSub504)
        Me.pnlSeturitu.Location = New System.Drawing.Point(12, 106)
        Me.pnlSeturitu.Name = "pnlSeturitu"
        Me.pnlSeturitu.Size = New System.Drawing.Size(374, 33)
        Me.pnlSeturitu.TabIndex = 3
        'datSeturituYmd
        Me.datSeturituYmd.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        DateLiteralDisplayField28.Text = "年"
        DateMonthDisplayField33.ShowLeadingZero = True
        DateLiteralDisplayField34.Text = "月"
        DateDayDisplayField7.ShowLeadingZero = True
        DateLiteralDisplayField35.Text = "日"
        Me.datSeturituYmd.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.DateDisplayField() {DateYearDisplayField26, DateLiteralDisplayField28, DateMonthDisplayField33, DateLiteralDisplayField34, DateDayDisplayField7, DateLiteralDisplayField35})
        DateLiteralField36.Text = "年"
        DateLiteralField37.Text = "月"
        DateLiteralField38.Text = "日"
        Me.datSeturituYmd.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField75, DateLiteralField36, DateMonthField76, DateLiteralField37, DateDayField8, DateLiteralField38})
        Me.datSeturituYmd.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.datSeturituYmd.HighlightText = CType(2, GrapeCity.Win.Editors.HighlightText)
        Me.datSeturituYmd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.datSeturituYmd.Location = New System.Drawing.Point(142, 4)
        Me.datSeturituYmd.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.datSeturituYmd.Name = "datSeturituYmd"
        Me.datSeturituYmd.Size = New System.Drawing.Size(115, 24)
        Me.datSeturituYmd.Spin.AllowSpin = False
        Me.datSeturituYmd.TabIndex = 2
        Me.datSeturituYmd.Value = New Date(2012, 7, 12, 9, 35, 53, 0)
        'tlblSub504
        Me.tlblSub504.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub504.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub504.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub504.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub504.Name = "tlblSub504"
        Me.tlblSub504.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub504.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub504.TabIndex = 1
        Me.tlblSub504.Text = "設立年月日"
        Me.tlblSub504.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlJikiKessan
        Me.pnlJikiKessan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlJikiKessan.Controls.Add(Me.lblKessanShuryou)
        Me.pnlJikiKessan.Controls.Add(Me.tlblSub503)
        Me.pnlJikiKessan.Location = New System.Drawing.Point(12, 74)
        Me.pnlJikiKessan.Name = "pnlJikiKessan"
        Me.pnlJikiKessan.Size = New System.Drawing.Size(374, 33)
        Me.pnlJikiKessan.TabIndex = 2
        'lblKessanShuryou
        Me.lblKessanShuryou.BackColor = System.Drawing.Color.Transparent
        Me.lblKessanShuryou.Location = New System.Drawing.Point(144, 3)
        Me.lblKessanShuryou.Name = "lblKessanShuryou"
        Me.lblKessanShuryou.Padding = New System.Windows.Forms.Padding(1)
        Me.lblKessanShuryou.Size = New System.Drawing.Size(115, 24)
        Me.lblKessanShuryou.TabIndex = 3
        Me.lblKessanShuryou.Text = "2012年3月31日"
        Me.lblKessanShuryou.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'tlblSub503
        Me.tlblSub503.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub503.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub503.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub503.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub503.Name = "tlblSub503"
        Me.tlblSub503.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub503.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub503.TabIndex = 1
        Me.tlblSub503.Text = "決算終了日"
        Me.tlblSub503.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlKiSuu
        Me.pnlKiSuu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKiSuu.Controls.Add(Me.pnlKiSuuInp)
        Me.pnlKiSuu.Controls.Add(Me.lblSub503E)
        Me.pnlKiSuu.Controls.Add(Me.lblKi)
        Me.pnlKiSuu.Controls.Add(Me.tlblSub502)
        Me.pnlKiSuu.Location = New System.Drawing.Point(12, 10)
        Me.pnlKiSuu.Name = "pnlKiSuu"
        Me.pnlKiSuu.Size = New System.Drawing.Size(374, 33)
        Me.pnlKiSuu.TabIndex = 0
        'pnlKiSuuInp
        Me.pnlKiSuuInp.Controls.Add(Me.numKiSuu)
        Me.pnlKiSuuInp.Controls.Add(Me.lblKi_Ft)
        Me.pnlKiSuuInp.Controls.Add(Me.lblKi_Hd)
        Me.pnlKiSuuInp.Location = New System.Drawing.Point(260, 1)
        Me.pnlKiSuuInp.Name = "pnlKiSuuInp"
        Me.pnlKiSuuInp.Size = New System.Drawing.Size(106, 27)
        Me.pnlKiSuuInp.TabIndex = 4
        'numKiSuu
        Me.numKiSuu.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField6.GroupSizes = New Integer() {0}
        Me.numKiSuu.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField6, NumberIntegerPartDisplayField6})
        Me.numKiSuu.Fields.DecimalPart.MaxDigits = 0
        Me.numKiSuu.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numKiSuu.Fields.IntegerPart.MaxDigits = 3
        Me.numKiSuu.Fields.IntegerPart.MinDigits = 1
        Me.numKiSuu.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numKiSuu.HighlightText = True
        Me.numKiSuu.Location = New System.Drawing.Point(40, 2)
        Me.numKiSuu.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numKiSuu.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKiSuu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numKiSuu.Name = "numKiSuu"
        Me.numKiSuu.Size = New System.Drawing.Size(30, 24)
        Me.numKiSuu.Spin.AllowSpin = False
        Me.numKiSuu.TabIndex = 2
        Me.numKiSuu.Value = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKiSuu.ValueSign = CType(1, GrapeCity.Win.Editors.ValueSignControl)
        'lblKi_Ft
        Me.lblKi_Ft.Location = New System.Drawing.Point(70, 2)
        Me.lblKi_Ft.Name = "lblKi_Ft"
        Me.lblKi_Ft.Padding = New System.Windows.Forms.Padding(1)
        Me.lblKi_Ft.Size = New System.Drawing.Size(27, 24)
        Me.lblKi_Ft.TabIndex = 3
        Me.lblKi_Ft.Text = "期"
        Me.lblKi_Ft.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblKi_Hd
        Me.lblKi_Hd.Location = New System.Drawing.Point(5, 2)
        Me.lblKi_Hd.Name = "lblKi_Hd"
        Me.lblKi_Hd.Padding = New System.Windows.Forms.Padding(1)
        Me.lblKi_Hd.Size = New System.Drawing.Size(32, 24)
        Me.lblKi_Hd.TabIndex = 1
        Me.lblKi_Hd.Text = "第"
        Me.lblKi_Hd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblSub503E
        Me.lblSub503E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub503E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub503E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub503E.ForeColor = System.Drawing.Color.Red
        Me.lblSub503E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub503E.Name = "lblSub503E"
        Me.lblSub503E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub503E.TabIndex = 2
        Me.lblSub503E.Text = "※"
        Me.lblSub503E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSub503E.Visible = False
        'lblKi
        Me.lblKi.Location = New System.Drawing.Point(144, 3)
        Me.lblKi.Name = "lblKi"
        Me.lblKi.Padding = New System.Windows.Forms.Padding(1)
        Me.lblKi.Size = New System.Drawing.Size(115, 24)
        Me.lblKi.TabIndex = 3
        Me.lblKi.Text = "第XX期"
        Me.lblKi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'tlblSub502
        Me.tlblSub502.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub502.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub502.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub502.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub502.Name = "tlblSub502"
        Me.tlblSub502.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub502.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub502.TabIndex = 1
        Me.tlblSub502.Text = "期数"
        Me.tlblSub502.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlKessan
        Me.pnlKessan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKessan.Controls.Add(Me.datKessanKaishi)
        Me.pnlKessan.Controls.Add(Me.lblSub504E)
        Me.pnlKessan.Controls.Add(Me.lblKessanKaishi)
        Me.pnlKessan.Controls.Add(Me.tlblSub501)
        Me.pnlKessan.Location = New System.Drawing.Point(12, 42)
        Me.pnlKessan.Name = "pnlKessan"
        Me.pnlKessan.Size = New System.Drawing.Size(374, 33)
        Me.pnlKessan.TabIndex = 1
        'datKessanKaishi
        Me.datKessanKaishi.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        DateLiteralDisplayField36.Text = "年"
        DateMonthDisplayField34.ShowLeadingZero = True
        DateLiteralDisplayField37.Text = "月"
        DateDayDisplayField8.ShowLeadingZero = True
        DateLiteralDisplayField38.Text = "日"
        Me.datKessanKaishi.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.DateDisplayField() {DateYearDisplayField27, DateLiteralDisplayField36, DateMonthDisplayField34, DateLiteralDisplayField37, DateDayDisplayField8, DateLiteralDisplayField38})
        DateLiteralField39.Text = "年"
        DateLiteralField40.Text = "月"
        DateLiteralField41.Text = "日"
        Me.datKessanKaishi.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField76, DateLiteralField39, DateMonthField77, DateLiteralField40, DateDayField9, DateLiteralField41})
        Me.datKessanKaishi.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.datKessanKaishi.HighlightText = CType(2, GrapeCity.Win.Editors.HighlightText)
        Me.datKessanKaishi.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.datKessanKaishi.Location = New System.Drawing.Point(268, 4)
        Me.datKessanKaishi.MaxDate = New Date(2100, 12, 31, 23, 59, 59, 0)
        Me.datKessanKaishi.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.datKessanKaishi.Name = "datKessanKaishi"
        Me.datKessanKaishi.Size = New System.Drawing.Size(115, 24)
        Me.datKessanKaishi.Spin.AllowSpin = False
        Me.datKessanKaishi.TabIndex = 4
        Me.datKessanKaishi.Value = New Date(2012, 7, 12, 9, 35, 53, 0)
        Me.datKessanKaishi.Visible = False
        'lblSub504E
        Me.lblSub504E.BackColor = System.Drawing.Color.Transparent
        Me.lblSub504E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSub504E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub504E.ForeColor = System.Drawing.Color.Red
        Me.lblSub504E.Location = New System.Drawing.Point(110, 4)
        Me.lblSub504E.Name = "lblSub504E"
        Me.lblSub504E.Size = New System.Drawing.Size(24, 23)
        Me.lblSub504E.TabIndex = 2
        Me.lblSub504E.Text = "※"
        Me.lblSub504E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSub504E.Visible = False
        'lblKessanKaishi
        Me.lblKessanKaishi.BackColor = System.Drawing.Color.Transparent
        Me.lblKessanKaishi.Location = New System.Drawing.Point(144, 3)
        Me.lblKessanKaishi.Name = "lblKessanKaishi"
        Me.lblKessanKaishi.Padding = New System.Windows.Forms.Padding(1)
        Me.lblKessanKaishi.Size = New System.Drawing.Size(115, 24)
        Me.lblKessanKaishi.TabIndex = 3
        Me.lblKessanKaishi.Text = "2011年4月1日"
        Me.lblKessanKaishi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'tlblSub501
        Me.tlblSub501.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSub501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblSub501.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSub501.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSub501.Location = New System.Drawing.Point(-1, -1)
        Me.tlblSub501.Name = "tlblSub501"
        Me.tlblSub501.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSub501.Size = New System.Drawing.Size(137, 33)
        Me.tlblSub501.TabIndex = 1
        Me.tlblSub501.Text = "決算開始日"
        Me.tlblSub501.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSave})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(994, 24)
        Me.MenuStrip1.TabIndex = 162
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        'mnuSave
        Me.mnuSave.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSave.Size = New System.Drawing.Size(138, 20)
        Me.mnuSave.Text = "ToolStripMenuItem1"
        'frmKomInfo
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 590)
        Me.Controls.Add(Me.pnlKmInfo_Zaimu)
        Me.Controls.Add(Me.pnlKmInfo_Joken)
        Me.Controls.Add(Me.pnlKmInfo_Kmnsk)
        Me.Controls.Add(Me.pnlKmInfo_Daihyo)
        Me.Controls.Add(Me.pnlKmInfo_Yakuin)
        Me.Controls.Add(Me.pnlKmInfo_Houjin)
        Me.Controls.Add(Me.lblKingakuTani)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.lblBlock)
        Me.Controls.Add(Me.lblOperation)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmKomInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBase"
        Me.pnlKmInfo_Zaimu.ResumeLayout(False)
        Me.pnlKmInfo_Zaimu.PerformLayout()
        Me.tabZaimu.ResumeLayout(False)
        Me.GcTabPage1.ResumeLayout(False)
        CType(Me.grdPL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcTabPage2.ResumeLayout(False)
        CType(Me.grdSabun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.numZaimuKg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKmInfo_Yakuin.ResumeLayout(False)
        CType(Me.numGridEditNenrei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGridEditYakushoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGridEditKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGridEditNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datGridEditBirthday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdYakuin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKmInfo_Joken.ResumeLayout(False)
        Me.pnlSub703.ResumeLayout(False)
        CType(Me.datCalcKijyunYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSub702.ResumeLayout(False)
        Me.pnlSub701.ResumeLayout(False)
        Me.pnlSub701.PerformLayout()
        CType(Me.numJikkouZeiRitu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKmInfo_Kmnsk.ResumeLayout(False)
        Me.pnlFaxNo.ResumeLayout(False)
        CType(Me.txtFaxNoNmm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTelNo.ResumeLayout(False)
        CType(Me.txtTelNoNmm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAddr2Memo.ResumeLayout(False)
        CType(Me.txtAddr2Memo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAddr1Memo.ResumeLayout(False)
        CType(Me.txtAddr1Memo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPostCd.ResumeLayout(False)
        CType(Me.txtPostCdNms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKomonsakiNml.ResumeLayout(False)
        CType(Me.txtKomonsakiNml, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKmInfo_Daihyo.ResumeLayout(False)
        Me.pnlSub205.ResumeLayout(False)
        CType(Me.cboDHSeibetu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSub204.ResumeLayout(False)
        CType(Me.numDHNenrei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datDHBirthYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSub203.ResumeLayout(False)
        CType(Me.txtDHYakuSyokuNml, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSub202.ResumeLayout(False)
        CType(Me.txtDHDaihyosyaKana, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSub201.ResumeLayout(False)
        CType(Me.txtDHDaihyosyaNml, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKmInfo_Houjin.ResumeLayout(False)
        Me.pnlPlSelKbn.ResumeLayout(False)
        CType(Me.cboPlSelKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBsSelKbn.ResumeLayout(False)
        CType(Me.cboBsSelKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKibo.ResumeLayout(False)
        CType(Me.cboKibo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGyoushu.ResumeLayout(False)
        CType(Me.cboGyoushu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSeturitu.ResumeLayout(False)
        CType(Me.datSeturituYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlJikiKessan.ResumeLayout(False)
        Me.pnlKiSuu.ResumeLayout(False)
        Me.pnlKiSuuInp.ResumeLayout(False)
        CType(Me.numKiSuu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKessan.ResumeLayout(False)
        CType(Me.datKessanKaishi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
