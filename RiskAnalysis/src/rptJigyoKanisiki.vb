' Renders a report whose content comes only from values the caller pushes in through write-only
' properties before running it. The page header shows the disclaimer and the current date. The
' detail section copies the three calc strings into labels. The page footer attaches a
' rptYakuinSubKani sub-report bound to the SubDataYakuin table and prints the page text. The
' properties, SubDataYakuin above all, must be set before the report formats.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class rptJigyoKanisiki

    Private _SubDataTableYakuin As Data.DataTable
    Private _mintPageTotal As Integer
    Private _mintPageCnt As Integer
    Private _mstrDisclaimer As String
    Private _mstrMaxCalc As String
    Private _mstrAveCalc As String
    Private _mstrMinCalc As String

    '-------------------------------------------------------
    'プロパティ
    '-------------------------------------------------------
    Public WriteOnly Property SubDataYakuin() As Data.DataTable
        Set(ByVal Value As Data.DataTable)
            _SubDataTableYakuin = Value
        End Set
    End Property

    Public WriteOnly Property PageTotal() As Integer
        Set(ByVal Value As Integer)
            _mintPageTotal = Value
        End Set
    End Property

    Public WriteOnly Property PageCnt() As Integer
        Set(ByVal Value As Integer)
            _mintPageCnt = Value
        End Set
    End Property

    Public WriteOnly Property Disclaimer() As String
        Set(ByVal Value As String)
            _mstrDisclaimer = Value
        End Set
    End Property

    Public WriteOnly Property MaxCalc() As String
        Set(ByVal Value As String)
            _mstrMaxCalc = Value
        End Set
    End Property

    Public WriteOnly Property AveCalc() As String
        Set(ByVal Value As String)
            _mstrAveCalc = Value
        End Set
    End Property

    Public WriteOnly Property MinCalc() As String
        Set(ByVal Value As String)
            _mstrMinCalc = Value
        End Set
    End Property

    '-------------------------------------------------------
    '各セクションイベント
    '-------------------------------------------------------
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        'ページNo部
        Dim mrepSubYakuin As New rptYakuinSubKani

        ' Each footer format builds a new sub-report instance. An empty table hides the subRep
        ' control instead of binding it. SubDataYakuin has to be assigned beforehand because its
        ' Rows are read here.
        If _SubDataTableYakuin.Rows.Count > 0 Then
            mrepSubYakuin.DataSource = _SubDataTableYakuin
            subRep.Report = mrepSubYakuin
        Else
            subRep.Visible = False
        End If

        ' The page text comes from the caller-supplied counts, not from the engine's own page
        ' numbering. So PageCnt 2 and PageTotal 5 print "2/5" on every page this instance formats.
        txtPage.Text = _mintPageCnt.ToString & "/" & _mintPageTotal.ToString

    End Sub

    ''' <summary>
    ''' The creation date is taken from the clock each time the header formats, in yyyy年MM月dd日 form,
    ''' so it is not fixed when the report starts.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        'ディスクレーマー
        txtDisclaimer.Text = _mstrDisclaimer
        '作成日
        lblSakuseibi.Text = Date.Now.ToString("yyyy年MM月dd日")

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        lblMaxCalc.Text = _mstrMaxCalc
        lblAveCalc.Text = _mstrAveCalc
        lblMinCalc.Text = _mstrMinCalc

    End Sub


End Class
