Partial Class frmKomInfo
    Inherits RiskAnalysis.frmBaseForm

    Friend WithEvents pnlSeturitu As System.Windows.Forms.Panel
    Friend WithEvents datSeturituYmd As GrapeCity.Win.Editors.GcDate
    Friend WithEvents tlblSub504 As System.Windows.Forms.Label
    Friend WithEvents pnlJikiKessan As System.Windows.Forms.Panel
    Friend WithEvents tlblSub503 As System.Windows.Forms.Label
    Friend WithEvents pnlKiSuu As System.Windows.Forms.Panel
    Friend WithEvents lblKi As System.Windows.Forms.Label
    Friend WithEvents tlblSub502 As System.Windows.Forms.Label
    Friend WithEvents pnlKessan As System.Windows.Forms.Panel
    Friend WithEvents tlblSub501 As System.Windows.Forms.Label
    Friend WithEvents pnlSub703 As System.Windows.Forms.Panel
    Friend WithEvents datCalcKijyunYmd As GrapeCity.Win.Editors.GcDate
    Friend WithEvents tlblSub703 As System.Windows.Forms.Label
    Friend WithEvents pnlSub702 As System.Windows.Forms.Panel
    Friend WithEvents tlblSub702 As System.Windows.Forms.Label
    Friend WithEvents pnlSub701 As System.Windows.Forms.Panel
    Friend WithEvents numJikkouZeiRitu As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents tlblSub701 As System.Windows.Forms.Label
    Friend WithEvents btnRowDel As System.Windows.Forms.Button
    Friend WithEvents btnRowIns As System.Windows.Forms.Button
    Friend WithEvents numZaimuKg As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents optNenrei As System.Windows.Forms.RadioButton
    Friend WithEvents optBirth As System.Windows.Forms.RadioButton
    Friend WithEvents numDHNenrei As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents lblKessanShuryou As System.Windows.Forms.Label
    Friend WithEvents lblKessanKaishi As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents optKichuSinai As System.Windows.Forms.RadioButton
    Friend WithEvents optKichuSuru As System.Windows.Forms.RadioButton
    Friend WithEvents btnBackToYosokuInit As System.Windows.Forms.Button
    Friend WithEvents lblKiSuu As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabZaimu As GrapeCity.Win.Containers.GcTabControl
    Friend WithEvents GcTabPage1 As GrapeCity.Win.Containers.GcTabPage
    Friend WithEvents grdPL As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents GcTabPage2 As GrapeCity.Win.Containers.GcTabPage
    Friend WithEvents grdBS As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents lblSabunComment As System.Windows.Forms.Label
    Friend WithEvents grdSabun As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnRowMoveDown As System.Windows.Forms.Button
End Class
