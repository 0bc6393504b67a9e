' On each detail-section format, rewrites two text boxes in place: a decimal parsed from the first
' is shown with two decimals plus "倍", one from the second is rounded to a whole number plus "%",
' and unparsable text is blanked.
Partial Public Class rptTaishokuKousekiSub

  Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

    Dim d As Decimal

    '功績倍率
    d = 0
    If Decimal.TryParse(Me.txtKousekiRate.Text, d) = True Then
      Me.txtKousekiRate.Text = d.ToString("N2") & "倍"
    Else
      Me.txtKousekiRate.Text = String.Empty
    End If

    '功労加算率
    d = 0
    If Decimal.TryParse(Me.txtKoroKasanRate.Text, d) = True Then
      Me.txtKoroKasanRate.Text = d.ToString("N0") & "%"
    Else
      Me.txtKoroKasanRate.Text = String.Empty
    End If

  End Sub

End Class
