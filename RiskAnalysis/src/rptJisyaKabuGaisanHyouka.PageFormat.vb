' A report that stamps each page header with the current date, writes a "current/total" page
' counter in the footer, and blanks selected detail fields as each detail row is formatted. The
' two page values come from the write-only properties, which only store them for the footer
' handler to read. Both should be set before the report runs, because the footer reads whatever
' values are stored when each page footer is formatted.
Partial Public Class rptJisyaKabuGaisanHyouka
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Label56 As DataDynamics.ActiveReports.Label
    Private WithEvents Label57 As DataDynamics.ActiveReports.Label
    Private WithEvents Label58 As DataDynamics.ActiveReports.Label
    Private WithEvents Label59 As DataDynamics.ActiveReports.Label
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label67 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox17 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox21 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label71 As DataDynamics.ActiveReports.Label
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox23 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label73 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox24 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label74 As DataDynamics.ActiveReports.Label
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
    Private WithEvents Label75 As DataDynamics.ActiveReports.Label
    Private WithEvents Label76 As DataDynamics.ActiveReports.Label
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    Private WithEvents Label79 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape48 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape40 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape41 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape42 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label80 As DataDynamics.ActiveReports.Label
    Private WithEvents Label81 As DataDynamics.ActiveReports.Label
    Private WithEvents Label82 As DataDynamics.ActiveReports.Label
    Private WithEvents Label83 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape43 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape44 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape45 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label84 As DataDynamics.ActiveReports.Label
    Private WithEvents Label85 As DataDynamics.ActiveReports.Label
    Private WithEvents Label86 As DataDynamics.ActiveReports.Label
    Private WithEvents Label87 As DataDynamics.ActiveReports.Label
    Private WithEvents Label88 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape46 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape47 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label89 As DataDynamics.ActiveReports.Label
    Private WithEvents Label90 As DataDynamics.ActiveReports.Label
    Private WithEvents Label91 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Footer text box that receives the page counter string built in PageFooter_Format.
    ''' </summary>
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtChui As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape5 As DataDynamics.ActiveReports.Shape
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
    Private WithEvents Line8 As DataDynamics.ActiveReports.Line
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line
    Private WithEvents Line10 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' The detail handler reads only this box's value, and only as the condition for clearing four
    ''' other detail boxes.
    ''' </summary>
    Private WithEvents txtHukumieki2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblIdFooter As DataDynamics.ActiveReports.Label

    ''' <summary>
    ''' Stores the total page count for the footer counter. Nothing here reads it back, so the
    ''' caller must keep its own copy.
    ''' </summary>
    Public WriteOnly Property PageTotal As Integer
        Set(ByVal value As Integer)
            _mintPageTotal = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the number of the current page. It is not advanced here, so the caller must set it
    ''' for the value to change between pages.
    ''' </summary>
    Public WriteOnly Property PageCnt As Integer
        Set(ByVal value As Integer)
            _mintPageCnt = value
        End Set
    End Property

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' Joins the two stored values with a slash. For example, PageCnt 3 and PageTotal 10
        ' produce "3/10".
        txtPage.Text = _mintPageCnt.ToString & "/" & _mintPageTotal.ToString
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' Reads the clock each time a header is formatted, giving a four-digit year, two-digit
        ' month and two-digit day, each followed by its Japanese unit character.
        lblSakuseibi.Text = DateTime.Now.ToString("yyyy年MM月dd日")
    End Sub

    ''' <summary>
    ''' Runs for each detail row before it is rendered, so each blanking rule below is checked row
    ''' by row against that row's values.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Any nonzero value in txtHukumieki2 hides all four of these boxes for the row. A zero
        ' value leaves them as bound.
        If Not txtHukumieki2.Value = 0 Then
            txtTotiBoka.Text = ""
            txtTotiJika.Text = ""
            txtEtcBoka.Text = ""
            txtEtcJika.Text = ""
        End If
        ' A zero holding count prints as an empty cell instead of "0". A value such as 1500 keeps
        ' its bound text.
        If txtHoyuKabusiki.Value = 0 Then
            txtHoyuKabusiki.Text = ""
        End If
        ' A zero issued count is blanked in the same way as the holding count above.
        If txtHakkouKabusiki.Value = 0 Then
            txtHakkouKabusiki.Text = ""
        End If
    End Sub

End Class
