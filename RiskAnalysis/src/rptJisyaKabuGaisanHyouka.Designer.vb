Partial Public Class rptJisyaKabuGaisanHyouka
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports デザイナで生成されたコード"

    '''<summary>
    '''デザイナの変更サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptJisyaKabuGaisanHyouka))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
        Me.Shape3 = New DataDynamics.ActiveReports.Shape()
        Me.Shape2 = New DataDynamics.ActiveReports.Shape()
        Me.Shape48 = New DataDynamics.ActiveReports.Shape()
        Me.Shape32 = New DataDynamics.ActiveReports.Shape()
        Me.Shape33 = New DataDynamics.ActiveReports.Shape()
        Me.Shape35 = New DataDynamics.ActiveReports.Shape()
        Me.Shape36 = New DataDynamics.ActiveReports.Shape()
        Me.Shape39 = New DataDynamics.ActiveReports.Shape()
        Me.Shape38 = New DataDynamics.ActiveReports.Shape()
        Me.Shape31 = New DataDynamics.ActiveReports.Shape()
        Me.Shape8 = New DataDynamics.ActiveReports.Shape()
        Me.Shape6 = New DataDynamics.ActiveReports.Shape()
        Me.Shape13 = New DataDynamics.ActiveReports.Shape()
        Me.Shape14 = New DataDynamics.ActiveReports.Shape()
        Me.Shape16 = New DataDynamics.ActiveReports.Shape()
        Me.Shape15 = New DataDynamics.ActiveReports.Shape()
        Me.Shape21 = New DataDynamics.ActiveReports.Shape()
        Me.Shape20 = New DataDynamics.ActiveReports.Shape()
        Me.Shape9 = New DataDynamics.ActiveReports.Shape()
        Me.lblTitle = New DataDynamics.ActiveReports.Label()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.Line1 = New DataDynamics.ActiveReports.Line()
        Me.lblSakuseibi = New DataDynamics.ActiveReports.Label()
        Me.Label5 = New DataDynamics.ActiveReports.Label()
        Me.Line2 = New DataDynamics.ActiveReports.Line()
        Me.Line3 = New DataDynamics.ActiveReports.Line()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.Label4 = New DataDynamics.ActiveReports.Label()
        Me.Label6 = New DataDynamics.ActiveReports.Label()
        Me.Shape4 = New DataDynamics.ActiveReports.Shape()
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox()
        Me.Label15 = New DataDynamics.ActiveReports.Label()
        Me.Label7 = New DataDynamics.ActiveReports.Label()
        Me.Label8 = New DataDynamics.ActiveReports.Label()
        Me.Label9 = New DataDynamics.ActiveReports.Label()
        Me.Label10 = New DataDynamics.ActiveReports.Label()
        Me.Label11 = New DataDynamics.ActiveReports.Label()
        Me.Shape11 = New DataDynamics.ActiveReports.Shape()
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox()
        Me.Label12 = New DataDynamics.ActiveReports.Label()
        Me.Shape12 = New DataDynamics.ActiveReports.Shape()
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox()
        Me.Label13 = New DataDynamics.ActiveReports.Label()
        Me.Label14 = New DataDynamics.ActiveReports.Label()
        Me.Label16 = New DataDynamics.ActiveReports.Label()
        Me.Label17 = New DataDynamics.ActiveReports.Label()
        Me.Line4 = New DataDynamics.ActiveReports.Line()
        Me.Line5 = New DataDynamics.ActiveReports.Line()
        Me.Shape17 = New DataDynamics.ActiveReports.Shape()
        Me.txtTotiJika = New DataDynamics.ActiveReports.TextBox()
        Me.Label18 = New DataDynamics.ActiveReports.Label()
        Me.Shape18 = New DataDynamics.ActiveReports.Shape()
        Me.txtEtcJika = New DataDynamics.ActiveReports.TextBox()
        Me.Label19 = New DataDynamics.ActiveReports.Label()
        Me.Shape19 = New DataDynamics.ActiveReports.Shape()
        Me.txtTotiBoka = New DataDynamics.ActiveReports.TextBox()
        Me.Label20 = New DataDynamics.ActiveReports.Label()
        Me.txtEtcBoka = New DataDynamics.ActiveReports.TextBox()
        Me.Label21 = New DataDynamics.ActiveReports.Label()
        Me.Label22 = New DataDynamics.ActiveReports.Label()
        Me.Label23 = New DataDynamics.ActiveReports.Label()
        Me.Label24 = New DataDynamics.ActiveReports.Label()
        Me.Shape10 = New DataDynamics.ActiveReports.Shape()
        Me.txtHukumieki = New DataDynamics.ActiveReports.TextBox()
        Me.Label25 = New DataDynamics.ActiveReports.Label()
        Me.Label26 = New DataDynamics.ActiveReports.Label()
        Me.Label27 = New DataDynamics.ActiveReports.Label()
        Me.Label28 = New DataDynamics.ActiveReports.Label()
        Me.Label29 = New DataDynamics.ActiveReports.Label()
        Me.txtHoujinzeiHukumieki = New DataDynamics.ActiveReports.TextBox()
        Me.Shape22 = New DataDynamics.ActiveReports.Shape()
        Me.txtHoujinzei2 = New DataDynamics.ActiveReports.TextBox()
        Me.Label30 = New DataDynamics.ActiveReports.Label()
        Me.Label31 = New DataDynamics.ActiveReports.Label()
        Me.Shape23 = New DataDynamics.ActiveReports.Shape()
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox()
        Me.Label32 = New DataDynamics.ActiveReports.Label()
        Me.Label33 = New DataDynamics.ActiveReports.Label()
        Me.Label34 = New DataDynamics.ActiveReports.Label()
        Me.Shape1 = New DataDynamics.ActiveReports.Shape()
        Me.Shape24 = New DataDynamics.ActiveReports.Shape()
        Me.Label35 = New DataDynamics.ActiveReports.Label()
        Me.Shape25 = New DataDynamics.ActiveReports.Shape()
        Me.Shape26 = New DataDynamics.ActiveReports.Shape()
        Me.Label36 = New DataDynamics.ActiveReports.Label()
        Me.Label37 = New DataDynamics.ActiveReports.Label()
        Me.Shape27 = New DataDynamics.ActiveReports.Shape()
        Me.txtHakkouKabusiki = New DataDynamics.ActiveReports.TextBox()
        Me.Label38 = New DataDynamics.ActiveReports.Label()
        Me.Label39 = New DataDynamics.ActiveReports.Label()
        Me.Shape28 = New DataDynamics.ActiveReports.Shape()
        Me.Label40 = New DataDynamics.ActiveReports.Label()
        Me.txtHoyuKabusiki = New DataDynamics.ActiveReports.TextBox()
        Me.Label41 = New DataDynamics.ActiveReports.Label()
        Me.Shape29 = New DataDynamics.ActiveReports.Shape()
        Me.Label42 = New DataDynamics.ActiveReports.Label()
        Me.Shape30 = New DataDynamics.ActiveReports.Shape()
        Me.Label43 = New DataDynamics.ActiveReports.Label()
        Me.txtHoyuKabusikiWariai = New DataDynamics.ActiveReports.TextBox()
        Me.Label44 = New DataDynamics.ActiveReports.Label()
        Me.Label45 = New DataDynamics.ActiveReports.Label()
        Me.Label46 = New DataDynamics.ActiveReports.Label()
        Me.Shape37 = New DataDynamics.ActiveReports.Shape()
        Me.Label47 = New DataDynamics.ActiveReports.Label()
        Me.Label48 = New DataDynamics.ActiveReports.Label()
        Me.Label49 = New DataDynamics.ActiveReports.Label()
        Me.Label50 = New DataDynamics.ActiveReports.Label()
        Me.Label51 = New DataDynamics.ActiveReports.Label()
        Me.Label52 = New DataDynamics.ActiveReports.Label()
        Me.Label53 = New DataDynamics.ActiveReports.Label()
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox()
        Me.Label54 = New DataDynamics.ActiveReports.Label()
        Me.Label55 = New DataDynamics.ActiveReports.Label()
        Me.Label56 = New DataDynamics.ActiveReports.Label()
        Me.Label57 = New DataDynamics.ActiveReports.Label()
        Me.Label58 = New DataDynamics.ActiveReports.Label()
        Me.Label59 = New DataDynamics.ActiveReports.Label()
        Me.Label60 = New DataDynamics.ActiveReports.Label()
        Me.Label61 = New DataDynamics.ActiveReports.Label()
        Me.Label62 = New DataDynamics.ActiveReports.Label()
        Me.Label63 = New DataDynamics.ActiveReports.Label()
        Me.Label64 = New DataDynamics.ActiveReports.Label()
        Me.Label65 = New DataDynamics.ActiveReports.Label()
        Me.Label66 = New DataDynamics.ActiveReports.Label()
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox()
        Me.Label67 = New DataDynamics.ActiveReports.Label()
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox()
        Me.Label68 = New DataDynamics.ActiveReports.Label()
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox()
        Me.Label69 = New DataDynamics.ActiveReports.Label()
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox()
        Me.Label71 = New DataDynamics.ActiveReports.Label()
        Me.Label72 = New DataDynamics.ActiveReports.Label()
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox()
        Me.Label73 = New DataDynamics.ActiveReports.Label()
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox()
        Me.Label74 = New DataDynamics.ActiveReports.Label()
        Me.Label70 = New DataDynamics.ActiveReports.Label()
        Me.Label75 = New DataDynamics.ActiveReports.Label()
        Me.Label76 = New DataDynamics.ActiveReports.Label()
        Me.Label77 = New DataDynamics.ActiveReports.Label()
        Me.Label78 = New DataDynamics.ActiveReports.Label()
        Me.Label79 = New DataDynamics.ActiveReports.Label()
        Me.Shape40 = New DataDynamics.ActiveReports.Shape()
        Me.Shape41 = New DataDynamics.ActiveReports.Shape()
        Me.Shape42 = New DataDynamics.ActiveReports.Shape()
        Me.Label80 = New DataDynamics.ActiveReports.Label()
        Me.Label81 = New DataDynamics.ActiveReports.Label()
        Me.Label82 = New DataDynamics.ActiveReports.Label()
        Me.Label83 = New DataDynamics.ActiveReports.Label()
        Me.Shape43 = New DataDynamics.ActiveReports.Shape()
        Me.Shape44 = New DataDynamics.ActiveReports.Shape()
        Me.Shape45 = New DataDynamics.ActiveReports.Shape()
        Me.Label84 = New DataDynamics.ActiveReports.Label()
        Me.Label85 = New DataDynamics.ActiveReports.Label()
        Me.Label86 = New DataDynamics.ActiveReports.Label()
        Me.Label87 = New DataDynamics.ActiveReports.Label()
        Me.Label88 = New DataDynamics.ActiveReports.Label()
        Me.Shape46 = New DataDynamics.ActiveReports.Shape()
        Me.Shape47 = New DataDynamics.ActiveReports.Shape()
        Me.Label89 = New DataDynamics.ActiveReports.Label()
        Me.Label90 = New DataDynamics.ActiveReports.Label()
        Me.Label91 = New DataDynamics.ActiveReports.Label()
        Me.Shape5 = New DataDynamics.ActiveReports.Shape()
        Me.Line6 = New DataDynamics.ActiveReports.Line()
        Me.Line7 = New DataDynamics.ActiveReports.Line()
        Me.Line8 = New DataDynamics.ActiveReports.Line()
        Me.Line9 = New DataDynamics.ActiveReports.Line()
        Me.Line10 = New DataDynamics.ActiveReports.Line()
        Me.txtHukumieki2 = New DataDynamics.ActiveReports.TextBox()
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
        Me.txtPage = New DataDynamics.ActiveReports.TextBox()
        Me.txtChui = New DataDynamics.ActiveReports.TextBox()
        Me.lblIdFooter = New DataDynamics.ActiveReports.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotiJika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEtcJika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotiBoka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEtcBoka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHukumieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoujinzeiHukumieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoujinzei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHakkouKabusiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoyuKabusiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoyuKabusikiWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHukumieki2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Shape3, Me.Shape2, Me.Shape48, Me.Shape32, Me.Shape33, Me.Shape35, Me.Shape36, Me.Shape39, Me.Shape38, Me.Shape31, Me.Shape8, Me.Shape6, Me.Shape13, Me.Shape14, Me.Shape16, Me.Shape15, Me.Shape21, Me.Shape20, Me.Shape9, Me.lblTitle, Me.Label2, Me.Line1, Me.lblSakuseibi, Me.Label5, Me.Line2, Me.Line3, Me.Label1, Me.Label3, Me.Label4, Me.Label6, Me.Shape4, Me.TextBox3, Me.Label15, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Shape11, Me.TextBox4, Me.Label12, Me.Shape12, Me.TextBox5, Me.Label13, Me.Label14, Me.Label16, Me.Label17, Me.Line4, Me.Line5, Me.Shape17, Me.txtTotiJika, Me.Label18, Me.Shape18, Me.txtEtcJika, Me.Label19, Me.Shape19, Me.txtTotiBoka, Me.Label20, Me.txtEtcBoka, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Shape10, Me.txtHukumieki, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.txtHoujinzeiHukumieki, Me.Shape22, Me.txtHoujinzei2, Me.Label30, Me.Label31, Me.Shape23, Me.TextBox12, Me.Label32, Me.Label33, Me.Label34, Me.Shape1, Me.Shape24, Me.Label35, Me.Shape25, Me.Shape26, Me.Label36, Me.Label37, Me.Shape27, Me.txtHakkouKabusiki, Me.Label38, Me.Label39, Me.Shape28, Me.Label40, Me.txtHoyuKabusiki, Me.Label41, Me.Shape29, Me.Label42, Me.Shape30, Me.Label43, Me.txtHoyuKabusikiWariai, Me.Label44, Me.Label45, Me.Label46, Me.Shape37, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.TextBox15, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.TextBox16, Me.Label67, Me.TextBox17, Me.Label68, Me.TextBox18, Me.Label69, Me.TextBox21, Me.TextBox22, Me.Label71, Me.Label72, Me.TextBox23, Me.Label73, Me.TextBox24, Me.Label74, Me.Label70, Me.Label75, Me.Label76, Me.Label77, Me.Label78, Me.Label79, Me.Shape40, Me.Shape41, Me.Shape42, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Shape43, Me.Shape44, Me.Shape45, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Shape46, Me.Shape47, Me.Label89, Me.Label90, Me.Label91, Me.Shape5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.txtHukumieki2})
        Me.PageHeader.Height = 10.433!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 1.574409!
        Me.Shape3.Left = 3.738976!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 0.5417323!
        Me.Shape3.Width = 3.385827!
        '
        'Shape2
        '
        Me.Shape2.Height = 1.970268!
        Me.Shape2.Left = 0.3570866!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 9.999999!
        Me.Shape2.Top = 0.5417323!
        Me.Shape2.Width = 3.385827!
        '
        'Shape48
        '
        Me.Shape48.Height = 0.1771663!
        Me.Shape48.Left = 5.979!
        Me.Shape48.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Shape48.Name = "Shape48"
        Me.Shape48.RoundingRadius = 9.999999!
        Me.Shape48.Top = 8.704!
        Me.Shape48.Width = 0.9842521!
        '
        'Shape32
        '
        Me.Shape32.Height = 0.3937007!
        Me.Shape32.Left = 0.614!
        Me.Shape32.Name = "Shape32"
        Me.Shape32.RoundingRadius = 9.999999!
        Me.Shape32.Top = 5.675!
        Me.Shape32.Width = 6.511024!
        '
        'Shape33
        '
        Me.Shape33.BackColor = System.Drawing.Color.Azure
        Me.Shape33.Height = 0.4015748!
        Me.Shape33.Left = 0.613717!
        Me.Shape33.Name = "Shape33"
        Me.Shape33.RoundingRadius = 9.999999!
        Me.Shape33.Top = 6.053157!
        Me.Shape33.Width = 6.511024!
        '
        'Shape35
        '
        Me.Shape35.BackColor = System.Drawing.Color.Azure
        Me.Shape35.Height = 0.4110237!
        Me.Shape35.Left = 0.614!
        Me.Shape35.Name = "Shape35"
        Me.Shape35.RoundingRadius = 9.999999!
        Me.Shape35.Top = 6.855!
        Me.Shape35.Width = 6.5!
        '
        'Shape36
        '
        Me.Shape36.Height = 1.688!
        Me.Shape36.Left = 0.614!
        Me.Shape36.Name = "Shape36"
        Me.Shape36.RoundingRadius = 9.999999!
        Me.Shape36.Top = 7.314!
        Me.Shape36.Width = 6.511!
        '
        'Shape39
        '
        Me.Shape39.Height = 3.57!
        Me.Shape39.Left = 4.763!
        Me.Shape39.LineColor = System.Drawing.Color.Orange
        Me.Shape39.LineWeight = 5.0!
        Me.Shape39.Name = "Shape39"
        Me.Shape39.RoundingRadius = 9.999999!
        Me.Shape39.Top = 5.431!
        Me.Shape39.Width = 2.362!
        '
        'Shape38
        '
        Me.Shape38.Height = 3.57!
        Me.Shape38.Left = 2.395!
        Me.Shape38.LineColor = System.Drawing.Color.RoyalBlue
        Me.Shape38.LineWeight = 5.0!
        Me.Shape38.Name = "Shape38"
        Me.Shape38.RoundingRadius = 9.999999!
        Me.Shape38.Top = 5.431!
        Me.Shape38.Width = 2.362205!
        '
        'Shape31
        '
        Me.Shape31.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Shape31.Height = 1.581102!
        Me.Shape31.Left = 0.358!
        Me.Shape31.Name = "Shape31"
        Me.Shape31.RoundingRadius = 9.999999!
        Me.Shape31.Top = 5.675!
        Me.Shape31.Width = 0.2665355!
        '
        'Shape8
        '
        Me.Shape8.Height = 0.3891661!
        Me.Shape8.Left = 3.738977!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = 9.999999!
        Me.Shape8.Top = 2.122834!
        Me.Shape8.Width = 3.385827!
        '
        'Shape6
        '
        Me.Shape6.Height = 0.3937008!
        Me.Shape6.Left = 3.738977!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = 9.999999!
        Me.Shape6.Top = 1.332283!
        Me.Shape6.Width = 3.385827!
        '
        'Shape13
        '
        Me.Shape13.Height = 0.8070866!
        Me.Shape13.Left = 3.738977!
        Me.Shape13.LineColor = System.Drawing.Color.RoyalBlue
        Me.Shape13.LineWeight = 5.0!
        Me.Shape13.Name = "Shape13"
        Me.Shape13.RoundingRadius = 9.999999!
        Me.Shape13.Top = 1.324409!
        Me.Shape13.Width = 3.385827!
        '
        'Shape14
        '
        Me.Shape14.Height = 1.799213!
        Me.Shape14.Left = 0.357!
        Me.Shape14.Name = "Shape14"
        Me.Shape14.RoundingRadius = 9.999999!
        Me.Shape14.Top = 2.814!
        Me.Shape14.Width = 3.385827!
        '
        'Shape16
        '
        Me.Shape16.Height = 0.748819!
        Me.Shape16.Left = 3.739!
        Me.Shape16.Name = "Shape16"
        Me.Shape16.RoundingRadius = 9.999999!
        Me.Shape16.Top = 3.863!
        Me.Shape16.Width = 3.385827!
        '
        'Shape15
        '
        Me.Shape15.Height = 1.055118!
        Me.Shape15.Left = 3.739!
        Me.Shape15.LineColor = System.Drawing.Color.Orange
        Me.Shape15.LineWeight = 5.0!
        Me.Shape15.Name = "Shape15"
        Me.Shape15.RoundingRadius = 9.999999!
        Me.Shape15.Top = 2.814!
        Me.Shape15.Width = 3.385827!
        '
        'Shape21
        '
        Me.Shape21.Height = 0.2913387!
        Me.Shape21.Left = 5.997!
        Me.Shape21.Name = "Shape21"
        Me.Shape21.RoundingRadius = 9.999999!
        Me.Shape21.Top = 3.165!
        Me.Shape21.Width = 0.992!
        '
        'Shape20
        '
        Me.Shape20.Height = 0.2913387!
        Me.Shape20.Left = 1.178!
        Me.Shape20.Name = "Shape20"
        Me.Shape20.RoundingRadius = 9.999999!
        Me.Shape20.Top = 3.51!
        Me.Shape20.Width = 0.992!
        '
        'Shape9
        '
        Me.Shape9.Height = 0.3958581!
        Me.Shape9.Left = 0.3570866!
        Me.Shape9.Name = "Shape9"
        Me.Shape9.RoundingRadius = 9.999999!
        Me.Shape9.Top = 2.116142!
        Me.Shape9.Width = 3.385827!
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.25!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "font-size: 14.25pt; font-weight: bold"
        Me.lblTitle.Text = "【自社株概算評価額】"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 5.27126!
        '
        'Label2
        '
        Me.Label2.Height = 0.146063!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.99!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8pt; text-align: right; ddo-char-set: 1"
        Me.Label2.Text = "出力日："
        Me.Label2.Top = 0.134!
        Me.Label2.Width = 0.4985271!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 5.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2889764!
        Me.Line1.Width = 7.468896!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.468896!
        Me.Line1.Y1 = 0.2889764!
        Me.Line1.Y2 = 0.2889764!
        '
        'lblSakuseibi
        '
        Me.lblSakuseibi.Height = 0.1459154!
        Me.lblSakuseibi.HyperLink = Nothing
        Me.lblSakuseibi.Left = 6.489!
        Me.lblSakuseibi.Name = "lblSakuseibi"
        Me.lblSakuseibi.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.lblSakuseibi.Text = "2019年12月31日"
        Me.lblSakuseibi.Top = 0.1336063!
        Me.lblSakuseibi.Width = 0.9185042!
        '
        'Label5
        '
        Me.Label5.Height = 0.1980316!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.072835!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label5.Text = "貸借対照表"
        Me.Label5.Top = 0.3216535!
        Me.Label5.Width = 1.181102!
        '
        'Line2
        '
        Me.Line2.Height = 1.969292!
        Me.Line2.Left = 2.072835!
        Me.Line2.LineStyle = DataDynamics.ActiveReports.LineStyle.Dash
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.5417323!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 2.072835!
        Me.Line2.X2 = 2.072835!
        Me.Line2.Y1 = 0.5417323!
        Me.Line2.Y2 = 2.511024!
        '
        'Line3
        '
        Me.Line3.Height = 1.96929!
        Me.Line3.Left = 5.489764!
        Me.Line3.LineStyle = DataDynamics.ActiveReports.LineStyle.Dash
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.5535433!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 5.489764!
        Me.Line3.X2 = 5.489764!
        Me.Line3.Y1 = 0.5535433!
        Me.Line3.Y2 = 2.522833!
        '
        'Label1
        '
        Me.Label1.Height = 0.1980316!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.943701!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.Label1.Text = "単位：千円"
        Me.Label1.Top = 0.3216535!
        Me.Label1.Width = 1.181102!
        '
        'Label3
        '
        Me.Label3.Height = 0.1980316!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.6248032!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label3.Text = "（資産の部）"
        Me.Label3.Top = 0.5452756!
        Me.Label3.Width = 1.181102!
        '
        'Label4
        '
        Me.Label4.Height = 0.1980316!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.006299!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label4.Text = "（負債の部）"
        Me.Label4.Top = 0.5452756!
        Me.Label4.Width = 1.181102!
        '
        'Label6
        '
        Me.Label6.Height = 0.1980316!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.6248032!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label6.Text = "資産の部　合計"
        Me.Label6.Top = 2.218897!
        Me.Label6.Width = 1.181102!
        '
        'Shape4
        '
        Me.Shape4.Height = 0.2913387!
        Me.Shape4.Left = 2.622835!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = 9.999999!
        Me.Shape4.Top = 2.167717!
        Me.Shape4.Width = 0.992!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "Sisan"
        Me.TextBox3.Height = 0.1979167!
        Me.TextBox3.Left = 2.622835!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.TextBox3.Text = "123,456,789"
        Me.TextBox3.Top = 2.218898!
        Me.TextBox3.Width = 0.932!
        '
        'Label15
        '
        Me.Label15.Height = 0.1979167!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.424803!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label15.Text = "①"
        Me.Label15.Top = 2.218898!
        Me.Label15.Width = 0.1980315!
        '
        'Label7
        '
        Me.Label7.Height = 0.1980316!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.006299!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label7.Text = "負債の部　合計"
        Me.Label7.Top = 1.035434!
        Me.Label7.Width = 1.181102!
        '
        'Label8
        '
        Me.Label8.Height = 0.1980316!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.006299!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label8.Text = "（純資産の部）"
        Me.Label8.Top = 1.341338!
        Me.Label8.Width = 1.181102!
        '
        'Label9
        '
        Me.Label9.Height = 0.1980316!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.006299!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label9.Text = "資本金"
        Me.Label9.Top = 1.534646!
        Me.Label9.Width = 1.181102!
        '
        'Label10
        '
        Me.Label10.Height = 0.1980316!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.006299!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label10.Text = "純資産　合計"
        Me.Label10.Top = 1.840551!
        Me.Label10.Width = 1.181102!
        '
        'Label11
        '
        Me.Label11.Height = 0.1980316!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.006299!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label11.Text = "負債・純資産の部　合計"
        Me.Label11.Top = 2.228346!
        Me.Label11.Width = 1.181102!
        '
        'Shape11
        '
        Me.Shape11.Height = 0.2913387!
        Me.Shape11.Left = 5.997244!
        Me.Shape11.Name = "Shape11"
        Me.Shape11.RoundingRadius = 9.999999!
        Me.Shape11.Top = 0.9944885!
        Me.Shape11.Width = 0.992!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "Husai"
        Me.TextBox4.Height = 0.1979167!
        Me.TextBox4.Left = 5.997244!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.TextBox4.Text = "123,456,789"
        Me.TextBox4.Top = 1.04567!
        Me.TextBox4.Width = 0.932!
        '
        'Label12
        '
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.799212!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label12.Text = "②"
        Me.Label12.Top = 1.04567!
        Me.Label12.Width = 0.1980315!
        '
        'Shape12
        '
        Me.Shape12.Height = 0.2913387!
        Me.Shape12.Left = 5.997244!
        Me.Shape12.Name = "Shape12"
        Me.Shape12.RoundingRadius = 9.999999!
        Me.Shape12.Top = 1.392519!
        Me.Shape12.Width = 0.992!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "Sihon"
        Me.TextBox5.Height = 0.1979167!
        Me.TextBox5.Left = 5.997244!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.TextBox5.Text = "123,456,789"
        Me.TextBox5.Top = 1.443701!
        Me.TextBox5.Width = 0.932!
        '
        'Label13
        '
        Me.Label13.Height = 0.1979167!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.799212!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label13.Text = "③"
        Me.Label13.Top = 1.443701!
        Me.Label13.Width = 0.1980315!
        '
        'Label14
        '
        Me.Label14.Height = 0.1980316!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.006!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label14.Text = "法人税を考慮した含み益"
        Me.Label14.Top = 3.211!
        Me.Label14.Width = 1.535433!
        '
        'Label16
        '
        Me.Label16.Height = 0.1980316!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.993!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label16.Text = "簿価"
        Me.Label16.Top = 2.869!
        Me.Label16.Width = 1.181102!
        '
        'Label17
        '
        Me.Label17.Height = 0.1980316!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.462685!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label17.Text = "時価"
        Me.Label17.Top = 2.869!
        Me.Label17.Width = 1.181102!
        '
        'Line4
        '
        Me.Line4.Height = 0.99685!
        Me.Line4.Left = 2.278!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.878!
        Me.Line4.Width = 0!
        Me.Line4.X1 = 2.278!
        Me.Line4.X2 = 2.278!
        Me.Line4.Y1 = 2.878!
        Me.Line4.Y2 = 3.87485!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.486!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 3.098!
        Me.Line5.Width = 3.182283!
        Me.Line5.X1 = 0.486!
        Me.Line5.X2 = 3.668283!
        Me.Line5.Y1 = 3.098!
        Me.Line5.Y2 = 3.098!
        '
        'Shape17
        '
        Me.Shape17.Height = 0.2913387!
        Me.Shape17.Left = 2.623!
        Me.Shape17.Name = "Shape17"
        Me.Shape17.RoundingRadius = 9.999999!
        Me.Shape17.Top = 3.15!
        Me.Shape17.Width = 0.992!
        '
        'txtTotiJika
        '
        Me.txtTotiJika.DataField = "TotiJika"
        Me.txtTotiJika.Height = 0.1979167!
        Me.txtTotiJika.Left = 2.623!
        Me.txtTotiJika.Name = "txtTotiJika"
        Me.txtTotiJika.OutputFormat = resources.GetString("txtTotiJika.OutputFormat")
        Me.txtTotiJika.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.txtTotiJika.Text = "123,456,789"
        Me.txtTotiJika.Top = 3.201!
        Me.txtTotiJika.Width = 0.932!
        '
        'Label18
        '
        Me.Label18.Height = 0.1979167!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.425!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label18.Text = "⑤"
        Me.Label18.Top = 3.201!
        Me.Label18.Width = 0.1980315!
        '
        'Shape18
        '
        Me.Shape18.Height = 0.2913387!
        Me.Shape18.Left = 2.623!
        Me.Shape18.Name = "Shape18"
        Me.Shape18.RoundingRadius = 9.999999!
        Me.Shape18.Top = 3.509!
        Me.Shape18.Width = 0.992!
        '
        'txtEtcJika
        '
        Me.txtEtcJika.DataField = "EtcJika"
        Me.txtEtcJika.Height = 0.1979167!
        Me.txtEtcJika.Left = 2.623!
        Me.txtEtcJika.Name = "txtEtcJika"
        Me.txtEtcJika.OutputFormat = resources.GetString("txtEtcJika.OutputFormat")
        Me.txtEtcJika.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.txtEtcJika.Text = "123,456,789"
        Me.txtEtcJika.Top = 3.559268!
        Me.txtEtcJika.Width = 0.932!
        '
        'Label19
        '
        Me.Label19.Height = 0.1979167!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.425!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label19.Text = "⑦"
        Me.Label19.Top = 3.559268!
        Me.Label19.Width = 0.1980315!
        '
        'Shape19
        '
        Me.Shape19.Height = 0.2913387!
        Me.Shape19.Left = 1.178!
        Me.Shape19.Name = "Shape19"
        Me.Shape19.RoundingRadius = 9.999999!
        Me.Shape19.Top = 3.162!
        Me.Shape19.Width = 0.992!
        '
        'txtTotiBoka
        '
        Me.txtTotiBoka.DataField = "TotiBoka"
        Me.txtTotiBoka.Height = 0.1979167!
        Me.txtTotiBoka.Left = 1.178!
        Me.txtTotiBoka.Name = "txtTotiBoka"
        Me.txtTotiBoka.OutputFormat = resources.GetString("txtTotiBoka.OutputFormat")
        Me.txtTotiBoka.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.txtTotiBoka.Text = "123,456,789"
        Me.txtTotiBoka.Top = 3.213!
        Me.txtTotiBoka.Width = 0.932!
        '
        'Label20
        '
        Me.Label20.Height = 0.1979167!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.98!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label20.Text = "④"
        Me.Label20.Top = 3.213!
        Me.Label20.Width = 0.1980315!
        '
        'txtEtcBoka
        '
        Me.txtEtcBoka.DataField = "EtcBoka"
        Me.txtEtcBoka.Height = 0.1979167!
        Me.txtEtcBoka.Left = 1.178!
        Me.txtEtcBoka.Name = "txtEtcBoka"
        Me.txtEtcBoka.OutputFormat = resources.GetString("txtEtcBoka.OutputFormat")
        Me.txtEtcBoka.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.txtEtcBoka.Text = "123,456,789"
        Me.txtEtcBoka.Top = 3.561032!
        Me.txtEtcBoka.Width = 0.932!
        '
        'Label21
        '
        Me.Label21.Height = 0.1979167!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.9800004!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label21.Text = "⑥"
        Me.Label21.Top = 3.561032!
        Me.Label21.Width = 0.1980315!
        '
        'Label22
        '
        Me.Label22.Height = 0.1980316!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.501!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 8.25pt; text-align: left; vertical-align: middle"
        Me.Label22.Text = "土地"
        Me.Label22.Top = 3.216!
        Me.Label22.Width = 0.4417323!
        '
        'Label23
        '
        Me.Label23.Height = 0.1980316!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.501!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 8.25pt; text-align: left; vertical-align: middle"
        Me.Label23.Text = "その他"
        Me.Label23.Top = 3.562851!
        Me.Label23.Width = 0.4417323!
        '
        'Label24
        '
        Me.Label24.Height = 0.1980316!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 1.528!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.Label24.Text = "含み益（土地やその他、有価証券など）"
        Me.Label24.Top = 3.875!
        Me.Label24.Width = 2.087402!
        '
        'Shape10
        '
        Me.Shape10.Height = 0.2913387!
        Me.Shape10.Left = 2.623!
        Me.Shape10.Name = "Shape10"
        Me.Shape10.RoundingRadius = 9.999999!
        Me.Shape10.Top = 4.272!
        Me.Shape10.Width = 0.992!
        '
        'txtHukumieki
        '
        Me.txtHukumieki.DataField = "ResultHukumieki"
        Me.txtHukumieki.Height = 0.1979167!
        Me.txtHukumieki.Left = 2.623!
        Me.txtHukumieki.Name = "txtHukumieki"
        Me.txtHukumieki.OutputFormat = resources.GetString("txtHukumieki.OutputFormat")
        Me.txtHukumieki.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.txtHukumieki.Text = "123,456,789"
        Me.txtHukumieki.Top = 4.324!
        Me.txtHukumieki.Width = 0.932!
        '
        'Label25
        '
        Me.Label25.Height = 0.1979167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.425!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label25.Text = "⑧"
        Me.Label25.Top = 4.324!
        Me.Label25.Width = 0.1980315!
        '
        'Label26
        '
        Me.Label26.Height = 0.1980316!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 2.425!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.Label26.Text = "(⑤-④)+(⑦-⑥)"
        Me.Label26.Top = 4.068!
        Me.Label26.Width = 1.190157!
        '
        'Label27
        '
        Me.Label27.Height = 0.1980316!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.006!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label27.Text = "含み益に対する法人税等"
        Me.Label27.Top = 3.875!
        Me.Label27.Width = 1.535433!
        '
        'Label28
        '
        Me.Label28.Height = 0.1979167!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.799!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label28.Text = "⑪"
        Me.Label28.Top = 3.216!
        Me.Label28.Width = 0.1980315!
        '
        'Label29
        '
        Me.Label29.Height = 0.1980316!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 5.997!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label29.Text = "⑧-⑩"
        Me.Label29.Top = 2.961!
        Me.Label29.Width = 0.9830713!
        '
        'txtHoujinzeiHukumieki
        '
        Me.txtHoujinzeiHukumieki.DataField = "ResultHoujinzeiHukumieki"
        Me.txtHoujinzeiHukumieki.Height = 0.1979167!
        Me.txtHoujinzeiHukumieki.Left = 5.997!
        Me.txtHoujinzeiHukumieki.Name = "txtHoujinzeiHukumieki"
        Me.txtHoujinzeiHukumieki.OutputFormat = resources.GetString("txtHoujinzeiHukumieki.OutputFormat")
        Me.txtHoujinzeiHukumieki.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.txtHoujinzeiHukumieki.Text = "123,456,789"
        Me.txtHoujinzeiHukumieki.Top = 3.216!
        Me.txtHoujinzeiHukumieki.Width = 0.932!
        '
        'Shape22
        '
        Me.Shape22.Height = 0.2913387!
        Me.Shape22.Left = 5.997!
        Me.Shape22.Name = "Shape22"
        Me.Shape22.RoundingRadius = 9.999999!
        Me.Shape22.Top = 4.28!
        Me.Shape22.Width = 0.992!
        '
        'txtHoujinzei2
        '
        Me.txtHoujinzei2.DataField = "Houjinzei2"
        Me.txtHoujinzei2.Height = 0.1979167!
        Me.txtHoujinzei2.Left = 5.997!
        Me.txtHoujinzei2.Name = "txtHoujinzei2"
        Me.txtHoujinzei2.OutputFormat = resources.GetString("txtHoujinzei2.OutputFormat")
        Me.txtHoujinzei2.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.txtHoujinzei2.Text = "123,456,789"
        Me.txtHoujinzei2.Top = 4.332!
        Me.txtHoujinzei2.Width = 0.932!
        '
        'Label30
        '
        Me.Label30.Height = 0.1980316!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 5.997!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label30.Text = "⑧×⑨"
        Me.Label30.Top = 4.076!
        Me.Label30.Width = 0.9830716!
        '
        'Label31
        '
        Me.Label31.Height = 0.1979167!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.799!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label31.Text = "⑩"
        Me.Label31.Top = 4.332!
        Me.Label31.Width = 0.1980315!
        '
        'Shape23
        '
        Me.Shape23.Height = 0.2913386!
        Me.Shape23.Left = 4.612!
        Me.Shape23.Name = "Shape23"
        Me.Shape23.RoundingRadius = 9.999999!
        Me.Shape23.Top = 4.28!
        Me.Shape23.Width = 0.5519686!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "Houjinzei1"
        Me.TextBox12.Height = 0.1979167!
        Me.TextBox12.Left = 4.612!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: center; vertical-align: m" & _
    "iddle; white-space: nowrap"
        Me.TextBox12.Text = "0.0"
        Me.TextBox12.Top = 4.332!
        Me.TextBox12.Width = 0.5519686!
        '
        'Label32
        '
        Me.Label32.Height = 0.1979167!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 4.407!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label32.Text = "⑨"
        Me.Label32.Top = 4.33!
        Me.Label32.Width = 0.1980315!
        '
        'Label33
        '
        Me.Label33.Height = 0.1979167!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 5.177!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label33.Text = "％"
        Me.Label33.Top = 4.332!
        Me.Label33.Width = 0.1980315!
        '
        'Label34
        '
        Me.Label34.Height = 0.1980316!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 5.944!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.Label34.Text = "単位：千円"
        Me.Label34.Top = 2.583!
        Me.Label34.Width = 1.181102!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Gray
        Me.Shape1.Height = 0.08700778!
        Me.Shape1.Left = 3.592!
        Me.Shape1.LineColor = System.Drawing.Color.Gray
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 2.611!
        Me.Shape1.Width = 0.3149607!
        '
        'Shape24
        '
        Me.Shape24.BackColor = System.Drawing.Color.Gray
        Me.Shape24.Height = 0.191733!
        Me.Shape24.Left = 3.689!
        Me.Shape24.LineColor = System.Drawing.Color.Gray
        Me.Shape24.Name = "Shape24"
        Me.Shape24.RoundingRadius = 9.999999!
        Me.Shape24.Top = 2.558!
        Me.Shape24.Width = 0.1181102!
        '
        'Label35
        '
        Me.Label35.Height = 0.1980316!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.358!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-size: 8.25pt; text-align: justify; vertical-align: bottom"
        Me.Label35.Text = "＜その他の情報＞"
        Me.Label35.Top = 4.638!
        Me.Label35.Width = 1.181102!
        '
        'Shape25
        '
        Me.Shape25.Height = 0.2204724!
        Me.Shape25.Left = 0.358!
        Me.Shape25.Name = "Shape25"
        Me.Shape25.RoundingRadius = 9.999999!
        Me.Shape25.Top = 4.836!
        Me.Shape25.Width = 1.69685!
        '
        'Shape26
        '
        Me.Shape26.Height = 0.2204724!
        Me.Shape26.Left = 2.048157!
        Me.Shape26.Name = "Shape26"
        Me.Shape26.RoundingRadius = 9.999999!
        Me.Shape26.Top = 4.835999!
        Me.Shape26.Width = 1.690552!
        '
        'Label36
        '
        Me.Label36.Height = 0.1980316!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.5930392!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label36.Text = "発行株式総数"
        Me.Label36.Top = 4.846237!
        Me.Label36.Width = 1.181102!
        '
        'Label37
        '
        Me.Label37.Height = 0.1980316!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 2.318236!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label37.Text = "経営者保有株式数"
        Me.Label37.Top = 4.846236!
        Me.Label37.Width = 1.181102!
        '
        'Shape27
        '
        Me.Shape27.Height = 0.3!
        Me.Shape27.Left = 0.358!
        Me.Shape27.Name = "Shape27"
        Me.Shape27.RoundingRadius = 9.999999!
        Me.Shape27.Top = 5.048!
        Me.Shape27.Width = 1.696851!
        '
        'txtHakkouKabusiki
        '
        Me.txtHakkouKabusiki.DataField = "HakkouKabusiki"
        Me.txtHakkouKabusiki.Height = 0.1979167!
        Me.txtHakkouKabusiki.Left = 0.5007244!
        Me.txtHakkouKabusiki.Name = "txtHakkouKabusiki"
        Me.txtHakkouKabusiki.OutputFormat = resources.GetString("txtHakkouKabusiki.OutputFormat")
        Me.txtHakkouKabusiki.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.txtHakkouKabusiki.Text = "123,456,789"
        Me.txtHakkouKabusiki.Top = 5.112482!
        Me.txtHakkouKabusiki.Width = 1.253!
        '
        'Label38
        '
        Me.Label38.Height = 0.1979167!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.395!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label38.Text = "A"
        Me.Label38.Top = 5.112!
        Me.Label38.Width = 0.1980315!
        '
        'Label39
        '
        Me.Label39.Height = 0.1979167!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 1.763897!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label39.Text = "株"
        Me.Label39.Top = 5.112!
        Me.Label39.Width = 0.1980315!
        '
        'Shape28
        '
        Me.Shape28.Height = 0.3!
        Me.Shape28.Left = 2.048!
        Me.Shape28.Name = "Shape28"
        Me.Shape28.RoundingRadius = 9.999999!
        Me.Shape28.Top = 5.048!
        Me.Shape28.Width = 1.690551!
        '
        'Label40
        '
        Me.Label40.Height = 0.1979167!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 3.460898!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label40.Text = "株"
        Me.Label40.Top = 5.112!
        Me.Label40.Width = 0.1980315!
        '
        'txtHoyuKabusiki
        '
        Me.txtHoyuKabusiki.DataField = "HoyuKabusiki"
        Me.txtHoyuKabusiki.Height = 0.1979167!
        Me.txtHoyuKabusiki.Left = 2.197874!
        Me.txtHoyuKabusiki.Name = "txtHoyuKabusiki"
        Me.txtHoyuKabusiki.OutputFormat = resources.GetString("txtHoyuKabusiki.OutputFormat")
        Me.txtHoyuKabusiki.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.txtHoyuKabusiki.Text = "123,456,789"
        Me.txtHoyuKabusiki.Top = 5.112482!
        Me.txtHoyuKabusiki.Width = 1.253!
        '
        'Label41
        '
        Me.Label41.Height = 0.1979167!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 2.092!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label41.Text = "B"
        Me.Label41.Top = 5.112!
        Me.Label41.Width = 0.1980315!
        '
        'Shape29
        '
        Me.Shape29.Height = 0.2204724!
        Me.Shape29.Left = 4.667842!
        Me.Shape29.Name = "Shape29"
        Me.Shape29.RoundingRadius = 9.999999!
        Me.Shape29.Top = 4.835999!
        Me.Shape29.Width = 1.696851!
        '
        'Label42
        '
        Me.Label42.Height = 0.1980316!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.927685!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label42.Text = "経営者保有株式数"
        Me.Label42.Top = 4.846236!
        Me.Label42.Width = 1.181102!
        '
        'Shape30
        '
        Me.Shape30.Height = 0.3!
        Me.Shape30.Left = 4.668!
        Me.Shape30.Name = "Shape30"
        Me.Shape30.RoundingRadius = 9.999999!
        Me.Shape30.Top = 5.048!
        Me.Shape30.Width = 1.696851!
        '
        'Label43
        '
        Me.Label43.Height = 0.1979167!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 6.070899!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label43.Text = "％"
        Me.Label43.Top = 5.112!
        Me.Label43.Width = 0.1980315!
        '
        'txtHoyuKabusikiWariai
        '
        Me.txtHoyuKabusikiWariai.DataField = "ResultHoyuKabusikiWariai"
        Me.txtHoyuKabusikiWariai.Height = 0.1979167!
        Me.txtHoyuKabusikiWariai.Left = 5.127985!
        Me.txtHoyuKabusikiWariai.Name = "txtHoyuKabusikiWariai"
        Me.txtHoyuKabusikiWariai.OutputFormat = resources.GetString("txtHoyuKabusikiWariai.OutputFormat")
        Me.txtHoyuKabusikiWariai.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.txtHoyuKabusikiWariai.Text = "0.0"
        Me.txtHoyuKabusikiWariai.Top = 5.112!
        Me.txtHoyuKabusikiWariai.Width = 0.932!
        '
        'Label44
        '
        Me.Label44.Height = 0.1979167!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 4.702!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label44.Text = "C"
        Me.Label44.Top = 5.112!
        Me.Label44.Width = 0.1980315!
        '
        'Label45
        '
        Me.Label45.Height = 0.1980316!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 3.807!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label45.Text = "または"
        Me.Label45.Top = 5.112!
        Me.Label45.Width = 0.7921264!
        '
        'Label46
        '
        Me.Label46.Height = 0.9795282!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.395!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label46.Text = "試" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "結" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "果"
        Me.Label46.Top = 6.001!
        Me.Label46.Width = 0.2185039!
        '
        'Shape37
        '
        Me.Shape37.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Shape37.Height = 1.687796!
        Me.Shape37.Left = 0.3579921!
        Me.Shape37.Name = "Shape37"
        Me.Shape37.RoundingRadius = 9.999999!
        Me.Shape37.Top = 7.313844!
        Me.Shape37.Width = 0.2665356!
        '
        'Label47
        '
        Me.Label47.Height = 0.9795285!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.395!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label47.Text = "概" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "要"
        Me.Label47.Top = 7.604001!
        Me.Label47.Width = 0.218504!
        '
        'Label48
        '
        Me.Label48.Height = 0.259!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 2.395!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "background-color: RoyalBlue; color: White; font-size: 8.25pt; font-weight: bold; " & _
    "text-align: center; vertical-align: middle"
        Me.Label48.Text = "純資産方式"
        Me.Label48.Top = 5.416!
        Me.Label48.Width = 2.362!
        '
        'Label49
        '
        Me.Label49.Height = 0.2586614!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 4.762966!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "background-color: Orange; color: White; font-size: 8.25pt; font-weight: bold; tex" & _
    "t-align: center; vertical-align: middle"
        Me.Label49.Text = "含み益方式"
        Me.Label49.Top = 5.416039!
        Me.Label49.Width = 2.362205!
        '
        'Label50
        '
        Me.Label50.Height = 0.1980316!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.696283!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-size: 8.25pt; text-align: justify; vertical-align: middle"
        Me.Label50.Text = "時価総額（概算）"
        Me.Label50.Top = 5.76555!
        Me.Label50.Width = 1.181102!
        '
        'Label51
        '
        Me.Label51.Height = 0.1980316!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.696!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-size: 8.25pt; text-align: justify; vertical-align: middle"
        Me.Label51.Text = "時価総額／資本金額"
        Me.Label51.Top = 6.163!
        Me.Label51.Width = 1.181102!
        '
        'Label52
        '
        Me.Label52.Height = 0.1980316!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.696!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-size: 8.25pt; text-align: justify; vertical-align: middle"
        Me.Label52.Text = "現在株価（概算）"
        Me.Label52.Top = 6.561!
        Me.Label52.Width = 1.181102!
        '
        'Label53
        '
        Me.Label53.Height = 0.2964575!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.696283!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-size: 8.25pt; text-align: justify; vertical-align: middle"
        Me.Label53.Text = "自社株　概算評価額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（経営者保有分）"
        Me.Label53.Top = 6.938858!
        Me.Label53.Width = 1.181102!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "ResultJikaGaisan1"
        Me.TextBox15.Height = 0.1979167!
        Me.TextBox15.Left = 3.460062!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.TextBox15.Text = "123,456,789"
        Me.TextBox15.Top = 5.861221!
        Me.TextBox15.Width = 0.932!
        '
        'Label54
        '
        Me.Label54.Height = 0.1979167!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.402978!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.Label54.Text = "千円"
        Me.Label54.Top = 5.861221!
        Me.Label54.Width = 0.2988187!
        '
        'Label55
        '
        Me.Label55.Height = 0.1979167!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 2.450613!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label55.Text = "ア"
        Me.Label55.Top = 5.861221!
        Me.Label55.Width = 0.1980315!
        '
        'Label56
        '
        Me.Label56.Height = 0.1979167!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 2.45033!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label56.Text = "ウ"
        Me.Label56.Top = 6.258554!
        Me.Label56.Width = 0.1980315!
        '
        'Label57
        '
        Me.Label57.Height = 0.1979167!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 2.45033!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label57.Text = "オ"
        Me.Label57.Top = 6.65644!
        Me.Label57.Width = 0.1980315!
        '
        'Label58
        '
        Me.Label58.Height = 0.1979167!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 2.450613!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label58.Text = "キ"
        Me.Label58.Top = 7.064891!
        Me.Label58.Width = 0.1980315!
        '
        'Label59
        '
        Me.Label59.Height = 0.1979167!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 4.825418!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label59.Text = "イ"
        Me.Label59.Top = 5.861221!
        Me.Label59.Width = 0.1980315!
        '
        'Label60
        '
        Me.Label60.Height = 0.1979167!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 4.825135!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label60.Text = "エ"
        Me.Label60.Top = 6.258554!
        Me.Label60.Width = 0.1980315!
        '
        'Label61
        '
        Me.Label61.Height = 0.1979167!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 4.825135!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label61.Text = "カ"
        Me.Label61.Top = 6.65644!
        Me.Label61.Width = 0.1980315!
        '
        'Label62
        '
        Me.Label62.Height = 0.1979167!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 4.825418!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label62.Text = "ク"
        Me.Label62.Top = 7.064891!
        Me.Label62.Width = 0.1980315!
        '
        'Label63
        '
        Me.Label63.Height = 0.1980316!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 2.963607!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label63.Text = "①－②"
        Me.Label63.Top = 5.676967!
        Me.Label63.Width = 1.181102!
        '
        'Label64
        '
        Me.Label64.Height = 0.1980316!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 2.963324!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label64.Text = "ア÷③"
        Me.Label64.Top = 6.074417!
        Me.Label64.Width = 1.181102!
        '
        'Label65
        '
        Me.Label65.Height = 0.1980316!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 2.963324!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label65.Text = "ア÷A"
        Me.Label65.Top = 6.472417!
        Me.Label65.Width = 1.181102!
        '
        'Label66
        '
        Me.Label66.Height = 0.1980316!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 2.963607!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label66.Text = "ア×(B／A) or C"
        Me.Label66.Top = 6.870748!
        Me.Label66.Width = 1.181102!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "ResultJika1"
        Me.TextBox16.Height = 0.1979167!
        Me.TextBox16.Left = 3.459779!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.TextBox16.Text = "1.00"
        Me.TextBox16.Top = 6.258554!
        Me.TextBox16.Width = 0.932!
        '
        'Label67
        '
        Me.Label67.Height = 0.1979167!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 4.402696!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.Label67.Text = "倍"
        Me.Label67.Top = 6.258554!
        Me.Label67.Width = 0.2988188!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "ResultKabu1"
        Me.TextBox17.Height = 0.1979167!
        Me.TextBox17.Left = 3.138938!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.TextBox17.Text = "123,456,789"
        Me.TextBox17.Top = 6.656425!
        Me.TextBox17.Width = 1.253!
        '
        'Label68
        '
        Me.Label68.Height = 0.1979167!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 4.402696!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.Label68.Text = "円"
        Me.Label68.Top = 6.65644!
        Me.Label68.Width = 0.2988188!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "ResultKabuHyouka1"
        Me.TextBox18.Height = 0.1979167!
        Me.TextBox18.Left = 3.460062!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.TextBox18.Text = "123,456,789"
        Me.TextBox18.Top = 7.064891!
        Me.TextBox18.Width = 0.932!
        '
        'Label69
        '
        Me.Label69.Height = 0.1979167!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 4.402979!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.Label69.Text = "千円"
        Me.Label69.Top = 7.064891!
        Me.Label69.Width = 0.2988188!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "ResultJika2"
        Me.TextBox21.Height = 0.1979167!
        Me.TextBox21.Left = 5.81923!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.TextBox21.Text = "1.00"
        Me.TextBox21.Top = 6.258554!
        Me.TextBox21.Width = 0.932!
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "ResultJikaGaisan2"
        Me.TextBox22.Height = 0.1979167!
        Me.TextBox22.Left = 5.819513!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        Me.TextBox22.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.TextBox22.Text = "123,456,789"
        Me.TextBox22.Top = 5.861221!
        Me.TextBox22.Width = 0.932!
        '
        'Label71
        '
        Me.Label71.Height = 0.1979167!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 6.762428!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.Label71.Text = "千円"
        Me.Label71.Top = 5.861221!
        Me.Label71.Width = 0.2988188!
        '
        'Label72
        '
        Me.Label72.Height = 0.1979167!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 6.762143!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.Label72.Text = "倍"
        Me.Label72.Top = 6.263392!
        Me.Label72.Width = 0.2988188!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "ResultKabu2"
        Me.TextBox23.Height = 0.1979167!
        Me.TextBox23.Left = 5.498938!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        Me.TextBox23.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.TextBox23.Text = "123,456,789"
        Me.TextBox23.Top = 6.651425!
        Me.TextBox23.Width = 1.253!
        '
        'Label73
        '
        Me.Label73.Height = 0.1979167!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 6.762143!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.Label73.Text = "円"
        Me.Label73.Top = 6.651158!
        Me.Label73.Width = 0.2988188!
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "ResultKabuHyouka2"
        Me.TextBox24.Height = 0.1979167!
        Me.TextBox24.Left = 5.819513!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        Me.TextBox24.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle; white-space: nowrap"
        Me.TextBox24.Text = "123,456,789"
        Me.TextBox24.Top = 7.059331!
        Me.TextBox24.Width = 0.932!
        '
        'Label74
        '
        Me.Label74.Height = 0.1979167!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 6.762426!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.Label74.Text = "千円"
        Me.Label74.Top = 7.059331!
        Me.Label74.Width = 0.2988188!
        '
        'Label70
        '
        Me.Label70.Height = 0.1980316!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 5.332896!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label70.Text = "ア＋⑪"
        Me.Label70.Top = 5.676183!
        Me.Label70.Width = 1.181102!
        '
        'Label75
        '
        Me.Label75.Height = 0.1980316!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 5.332613!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label75.Text = "イ÷③"
        Me.Label75.Top = 6.073629!
        Me.Label75.Width = 1.181102!
        '
        'Label76
        '
        Me.Label76.Height = 0.1980316!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 5.332613!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label76.Text = "イ÷A"
        Me.Label76.Top = 6.471632!
        Me.Label76.Width = 1.181102!
        '
        'Label77
        '
        Me.Label77.Height = 0.1980316!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 5.332896!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label77.Text = "イ×(B／A) or C"
        Me.Label77.Top = 6.869962!
        Me.Label77.Width = 1.181102!
        '
        'Label78
        '
        Me.Label78.Height = 0.3937008!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 2.463!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-size: 8pt; text-align: justify; vertical-align: top; ddo-char-set: 128"
        Me.Label78.Text = "「資産の部　合計」と「負債の部　合計」の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "差額を時価総額と仮定して算出します。"
        Me.Label78.Top = 7.364!
        Me.Label78.Width = 2.238583!
        '
        'Label79
        '
        Me.Label79.Height = 0.4749997!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.822!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-size: 8pt; text-align: justify; vertical-align: top; ddo-char-set: 128"
        Me.Label79.Text = "純資産方式で算出した時価総額に加え、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "土地などの含み益を考慮した額を時価総額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "と仮定して算出します。"
        Me.Label79.Top = 7.365001!
        Me.Label79.Width = 2.238583!
        '
        'Shape40
        '
        Me.Shape40.Height = 0.3543313!
        Me.Shape40.Left = 2.613!
        Me.Shape40.Name = "Shape40"
        Me.Shape40.RoundingRadius = 9.999999!
        Me.Shape40.Top = 7.967!
        Me.Shape40.Width = 0.984252!
        '
        'Shape41
        '
        Me.Shape41.Height = 0.1771663!
        Me.Shape41.Left = 3.594!
        Me.Shape41.Name = "Shape41"
        Me.Shape41.RoundingRadius = 9.999999!
        Me.Shape41.Top = 7.967!
        Me.Shape41.Width = 0.984252!
        '
        'Shape42
        '
        Me.Shape42.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Shape42.Height = 0.1771663!
        Me.Shape42.Left = 3.594!
        Me.Shape42.Name = "Shape42"
        Me.Shape42.RoundingRadius = 9.999999!
        Me.Shape42.Top = 8.144!
        Me.Shape42.Width = 0.984252!
        '
        'Label80
        '
        Me.Label80.Height = 0.1980316!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 2.679!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label80.Text = "資産の部　合計"
        Me.Label80.Top = 8.036!
        Me.Label80.Width = 0.8523624!
        '
        'Label81
        '
        Me.Label81.Height = 0.1980316!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 3.669!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label81.Text = "負債の部　合計"
        Me.Label81.Top = 7.967!
        Me.Label81.Width = 0.8523625!
        '
        'Label82
        '
        Me.Label82.Height = 0.1980316!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 3.669!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label82.Text = "①－②"
        Me.Label82.Top = 8.150001!
        Me.Label82.Width = 0.8523625!
        '
        'Label83
        '
        Me.Label83.Height = 0.1980316!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 3.659!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.Label83.Text = "イメージ図"
        Me.Label83.Top = 7.759!
        Me.Label83.Width = 0.8523625!
        '
        'Shape43
        '
        Me.Shape43.Height = 0.3543313!
        Me.Shape43.Left = 5.0!
        Me.Shape43.Name = "Shape43"
        Me.Shape43.RoundingRadius = 9.999999!
        Me.Shape43.Top = 7.967!
        Me.Shape43.Width = 0.9842521!
        '
        'Shape44
        '
        Me.Shape44.Height = 0.1771663!
        Me.Shape44.Left = 5.981!
        Me.Shape44.Name = "Shape44"
        Me.Shape44.RoundingRadius = 9.999999!
        Me.Shape44.Top = 7.967!
        Me.Shape44.Width = 0.9842521!
        '
        'Shape45
        '
        Me.Shape45.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Shape45.Height = 0.1771663!
        Me.Shape45.Left = 5.981!
        Me.Shape45.Name = "Shape45"
        Me.Shape45.RoundingRadius = 9.999999!
        Me.Shape45.Top = 8.144!
        Me.Shape45.Width = 0.9842521!
        '
        'Label84
        '
        Me.Label84.Height = 0.1980316!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 5.066!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label84.Text = "資産の部　合計"
        Me.Label84.Top = 8.036!
        Me.Label84.Width = 0.8523625!
        '
        'Label85
        '
        Me.Label85.Height = 0.1980316!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 6.056!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label85.Text = "負債の部　合計"
        Me.Label85.Top = 7.966001!
        Me.Label85.Width = 0.8523625!
        '
        'Label86
        '
        Me.Label86.Height = 0.1980316!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 6.056!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label86.Text = "①－②"
        Me.Label86.Top = 8.149!
        Me.Label86.Width = 0.8523625!
        '
        'Label87
        '
        Me.Label87.Height = 0.1980316!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 6.046!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.Label87.Text = "イメージ図"
        Me.Label87.Top = 7.759!
        Me.Label87.Width = 0.8523625!
        '
        'Label88
        '
        Me.Label88.Height = 0.1979167!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 5.89!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label88.Text = "＋"
        Me.Label88.Top = 8.323!
        Me.Label88.Width = 0.1980315!
        '
        'Shape46
        '
        Me.Shape46.BackColor = System.Drawing.Color.LightGray
        Me.Shape46.Height = 0.3543313!
        Me.Shape46.Left = 5.0!
        Me.Shape46.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Shape46.Name = "Shape46"
        Me.Shape46.RoundingRadius = 9.999999!
        Me.Shape46.Top = 8.527!
        Me.Shape46.Width = 0.9842521!
        '
        'Shape47
        '
        Me.Shape47.BackColor = System.Drawing.Color.PeachPuff
        Me.Shape47.Height = 0.1771663!
        Me.Shape47.Left = 5.981!
        Me.Shape47.Name = "Shape47"
        Me.Shape47.RoundingRadius = 9.999999!
        Me.Shape47.Top = 8.527!
        Me.Shape47.Width = 0.9842521!
        '
        'Label89
        '
        Me.Label89.Height = 0.1980316!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 5.065845!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label89.Text = "資産の部　合計"
        Me.Label89.Top = 8.606285!
        Me.Label89.Width = 0.8523625!
        '
        'Label90
        '
        Me.Label90.Height = 0.1980316!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 6.056!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label90.Text = "⑪"
        Me.Label90.Top = 8.537001!
        Me.Label90.Width = 0.8523625!
        '
        'Label91
        '
        Me.Label91.Height = 1.376999!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 0.357!
        Me.Label91.LineSpacing = 2.0!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-size: 7pt; text-align: justify; vertical-align: top; ddo-char-set: 128"
        Me.Label91.Text = resources.GetString("Label91.Text")
        Me.Label91.Top = 9.044001!
        Me.Label91.Width = 6.768111!
        '
        'Shape5
        '
        Me.Shape5.Height = 0.3937007!
        Me.Shape5.Left = 3.738977!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = 9.999999!
        Me.Shape5.Top = 0.5417323!
        Me.Shape5.Width = 3.385827!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 3.298!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 9.18!
        Me.Line6.Width = 0.5920389!
        Me.Line6.X1 = 3.298!
        Me.Line6.X2 = 3.890039!
        Me.Line6.Y1 = 9.18!
        Me.Line6.Y2 = 9.18!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.7920001!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 9.33!
        Me.Line7.Width = 2.272599!
        Me.Line7.X1 = 0.7920001!
        Me.Line7.X2 = 3.064599!
        Me.Line7.Y1 = 9.33!
        Me.Line7.Y2 = 9.33!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 3.271!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 9.33!
        Me.Line8.Width = 1.376449!
        Me.Line8.X1 = 3.271!
        Me.Line8.X2 = 4.647449!
        Me.Line8.Y1 = 9.33!
        Me.Line8.Y2 = 9.33!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.432!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 9.48!
        Me.Line9.Width = 2.996898!
        Me.Line9.X1 = 0.432!
        Me.Line9.X2 = 3.428898!
        Me.Line9.Y1 = 9.48!
        Me.Line9.Y2 = 9.48!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 1.163!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 9.63!
        Me.Line10.Width = 2.570154!
        Me.Line10.X1 = 1.163!
        Me.Line10.X2 = 3.733154!
        Me.Line10.Y1 = 9.63!
        Me.Line10.Y2 = 9.63!
        '
        'txtHukumieki2
        '
        Me.txtHukumieki2.DataField = "Hukumieki2"
        Me.txtHukumieki2.Height = 0.1979167!
        Me.txtHukumieki2.Left = 6.488709!
        Me.txtHukumieki2.Name = "txtHukumieki2"
        Me.txtHukumieki2.OutputFormat = resources.GetString("txtHukumieki2.OutputFormat")
        Me.txtHukumieki2.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
    "ddle"
        Me.txtHukumieki2.Text = "999"
        Me.txtHukumieki2.Top = 4.836!
        Me.txtHukumieki2.Visible = False
        Me.txtHukumieki2.Width = 0.5720471!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Height = 0!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPage, Me.txtChui, Me.lblIdFooter})
        Me.PageFooter.Height = 0.394!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPage
        '
        Me.txtPage.Height = 0.197!
        Me.txtPage.Left = 3.326378!
        Me.txtPage.MultiLine = False
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtPage.Text = "XX/XX"
        Me.txtPage.Top = 0.03267717!
        Me.txtPage.Width = 0.591!
        '
        'txtChui
        '
        Me.txtChui.Height = 0.1968504!
        Me.txtChui.Left = 5.347!
        Me.txtChui.MultiLine = False
        Me.txtChui.Name = "txtChui"
        Me.txtChui.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.txtChui.Text = "表紙の注意書きを必ずご確認ください"
        Me.txtChui.Top = 0!
        Me.txtChui.Width = 1.923551!
        '
        'lblIdFooter
        '
        Me.lblIdFooter.Height = 0.1968504!
        Me.lblIdFooter.HyperLink = Nothing
        Me.lblIdFooter.Left = 5.347!
        Me.lblIdFooter.Name = "lblIdFooter"
        Me.lblIdFooter.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.lblIdFooter.Text = "NN-S20/02601"
        Me.lblIdFooter.Top = 0.197!
        Me.lblIdFooter.Width = 1.924!
        '
        'rptJisyaKabuGaisanHyouka
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3897638!
        Me.PageSettings.Margins.Left = 0.468504!
        Me.PageSettings.Margins.Right = 0.2007874!
        Me.PageSettings.Margins.Top = 0.3897638!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.469008!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; colo" &
            "r: Black; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 186", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotiJika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEtcJika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotiBoka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEtcBoka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHukumieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoujinzeiHukumieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoujinzei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakkouKabusiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoyuKabusiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoyuKabusikiWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHukumieki2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
