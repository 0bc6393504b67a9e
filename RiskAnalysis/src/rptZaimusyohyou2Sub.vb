Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class rptZaimusyohyou2Sub

    '==============================================================================
    '  äOŹüŚīź«đ čŹĆĹ
    '==============================================================================
#Region "äOŹüŚīź«đ čŹĆĹ"

    '-----------------------------------------------------------------------
    ' ŹĹÁKĀ
    '-----------------------------------------------------------------------
    ' NBHq
    Private _dtDispKiData As dstRptZaimusyohyou.DISPKIDataTable

    ''' <summary>
    ''' Fills a sub-report's header with five period headings, then shades each detail row, draws
    ''' its separator lines and formats its five amount cells. The caller must assign DispKiData
    ''' before rendering, because the header format handler reads the first row of that table.
    ''' Detail_Format uses the code cell's text and the last-record flag cell to choose the row's
    ''' shading and separator lines. The visibility of linDtl1 and linDtl2 carries over from one
    ''' detail row to the next, so each row's lines depend on the row before it. FmtKg rewrites each
    ''' amount cell's text after the shading is set.
    ''' </summary>
    Private _BSKbn_GF As Object
#End Region

#Region " Áč Property "
    '/*************************************************************************
    '   Property Ąą   Ą   DispKiData
    '   @\éŚÚūŁHŻÚĘîĐÝĚŻţŤŕŔGŮ ChĚtBÄTĂCgéŞ
    '   @Ń@@kźđĎ  F   æ²Ú»tdstRptZaimusyohyou.DISPKIDataTable^
    '   @ß@@l  @  F  NBH
    Public WriteOnly Property DispKiData() As dstRptZaimusyohyou.DISPKIDataTable
        Set(ByVal Value As dstRptZaimusyohyou.DISPKIDataTable)
            ' The value is only stored here; the header format handler later calls Item(0), so a
            ' table with no rows throws when the header renders.
            _dtDispKiData = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds an untyped Object and does no conversion on get or set.
    ''' </summary>
    Private Property BSKbn_GF() As Object
        Get
            Return _BSKbn_GF
        End Get
        Set(ByVal Value As Object)
            _BSKbn_GF = Value
        End Set
    End Property
#End Region

    ' @\żFw_iReportHeaderZNV÷Á_iHücśěĐśtBRĀč^HüČtBČĆĆĚj
    Private Sub ReportHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader1.Format
        ' The title's text is cleared each time the header formats; below, only its back colour is
        ' used.
        txtTitle.Text = String.Empty

        '--------------------------------------------------------------------
        ' t¨«t^Ă__i[3]FęĂ
        '--------------------------------------------------------------------
        txtKi_5.Text = _dtDispKiData.Item(0).DispKi_5
        txtKi_4.Text = _dtDispKiData.Item(0).DispKi_4
        txtKi_3.Text = _dtDispKiData.Item(0).DispKi_3
        txtKi_2.Text = _dtDispKiData.Item(0).DispKi_2
        txtKi_1.Text = _dtDispKiData.Item(0).DispKi_1

        ' This overrides the designer's LimeGreen, and the period headings copy it so the whole
        ' header row has one colour.
        txtTitle.BackColor = Color.Brown
        ' These copies must stay after the title colour is assigned, or the headings would take
        ' the title's earlier colour.
        txtKi_5.BackColor = txtTitle.BackColor
        txtKi_4.BackColor = txtTitle.BackColor
        txtKi_3.BackColor = txtTitle.BackColor
        txtKi_2.BackColor = txtTitle.BackColor
        txtKi_1.BackColor = txtTitle.BackColor

    End Sub


    ' @\żFwØWĚwiDetailV÷Á_iÚŤĚwFŽĺŚÉLĂźÁÔj
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '--------------------------------------------------------------------
        ' _~[pTú^CAEgŹúFęžÜŘžlpbpt¤
        '--------------------------------------------------------------------
        If txtYouyakuKasanKmkKbnCd.Text.Equals("2") Then

            ' ­v 
            If Not String.IsNullOrEmpty(txtLastRecFlg.Text) Then
                ' A row with a non-empty LastRecFlg gets full silver shading and a solid bottom
                ' line. Other "2" rows shade only the name cell and use a dashed line.
                txtKmkNml.BackColor = Color.Silver
                txtKingaku_5.BackColor = Color.Silver
                txtKingaku_4.BackColor = Color.Silver
                txtKingaku_3.BackColor = Color.Silver
                txtKingaku_2.BackColor = Color.Silver
                txtKingaku_1.BackColor = Color.Silver

                ' ńÇ˛ĚĎŚă©óÔÇ¤č
                If (linDtl2.Visible = True) Then
                    linDtl1.Visible = False
                Else
                    linDtl1.Visible = True
                End If
                linDtl2.Visible = True
                ' The line style is set on every row because the same line control is reused;
                ' ordinary "2" rows switch it to Dash.
                linDtl2.LineStyle = LineStyle.Solid
            Else
                txtKmkNml.BackColor = Color.Silver
                ' The amount cells are reset to Transparent because Silver set by an earlier
                ' last-record row would otherwise stay on these reused controls.
                txtKingaku_5.BackColor = Color.Transparent
                txtKingaku_4.BackColor = Color.Transparent
                txtKingaku_3.BackColor = Color.Transparent
                txtKingaku_2.BackColor = Color.Transparent
                txtKingaku_1.BackColor = Color.Transparent

                ' ńÇ˛ĚĎŚă©óÔÇ¤č
                If (linDtl2.Visible = True) Then
                    linDtl1.Visible = False
                Else
                    linDtl1.Visible = True
                End If
                linDtl2.Visible = True
                linDtl2.LineStyle = LineStyle.Dash
            End If
        Else
            txtKmkNml.BackColor = Color.Transparent
            txtKingaku_5.BackColor = Color.Transparent
            txtKingaku_4.BackColor = Color.Transparent
            txtKingaku_3.BackColor = Color.Transparent
            txtKingaku_2.BackColor = Color.Transparent
            txtKingaku_1.BackColor = Color.Transparent
            ' Resetting both lines lets the next "2" row draw its top line again.
            linDtl1.Visible = False
            linDtl2.Visible = False

        End If

        ' This runs for every row, whichever branch was taken, and replaces the cell text with the
        ' formatted value.
        txtKingaku_5.Text = FmtKg(txtKingaku_5.Text)
        txtKingaku_4.Text = FmtKg(txtKingaku_4.Text)
        txtKingaku_3.Text = FmtKg(txtKingaku_3.Text)
        txtKingaku_2.Text = FmtKg(txtKingaku_2.Text)
        txtKingaku_1.Text = FmtKg(txtKingaku_1.Text)

    End Sub


    '-------------------------------------------------------------------------------
    '@\@: OtæH
    '-------------------------------------------------------------------------------
    Private Function FmtKg(ByVal vstrNum As String) As String

        Dim decNum As Decimal

        ' Text that does not parse, including empty text, is returned unchanged. Fractions are
        ' rounded to whole units, for example "-1234567.6" becomes "-1,234,568".
        If Decimal.TryParse(vstrNum, decNum) Then
            ' TryParse and "#,0" both use the current culture, so under a comma-grouping culture
            ' "1234567" gives "1,234,567" and already formatted text such as "1,234" parses back
            ' unchanged.
            Return decNum.ToString("#,0")
        Else
            Return vstrNum
        End If

    End Function

End Class
