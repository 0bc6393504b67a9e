''' <summary>
''' A user control that lays out a table of labels (a title, four row headers, five column headers,
''' twenty value cells and a comment) and exposes each label's text as a string property for the
''' caller to fill. Value cells whose name ends in 1 or 2 recolor themselves on each set through
''' Change_NumLblForeColor, red for a negative number and black otherwise. Row headers 3 and 4 get a
''' unit suffix chosen by zaimuShihyoKbn, so that kind must be set before those two setters run. The
''' constructor blanks the value cells and hooks each leaf control's Click so that a click anywhere
''' focuses the control. Enter and Leave then switch its background between a pale tint and white.
''' </summary>
Public Class ucZaiCalc
#Region "プロパティ"
    ''' <summary>
    ''' Indicator kind that picks the row-3 and row-4 header suffix. It starts as Nothing, and the
    ''' setters of lblRowHed3_Text and lblRowHed4_Text call Equals on it, so it must be assigned
    ''' before either of them is used.
    ''' </summary>
    Private _zaimuShihyoKbn As String
    ''' <summary>
    ''' Only a kind equal to this value gets the （回） suffix; any other kind gets （％）.
    ''' </summary>
    Private Const cstrSoushihonKaitenRitu As String = "8"
    ''' <summary>
    ''' Write-only, and read only at the moment a row-3 or row-4 header is set, so changing it later
    ''' does not relabel headers that are already showing.
    ''' </summary>
    Public WriteOnly Property zaimuShihyoKbn() As String
        Set(ByVal value As String)
            Me._zaimuShihyoKbn = value
        End Set
    End Property
    Public Property lblTitle_Text() As String
        Get
            Return _lblTitle.Text
        End Get
        Set(ByVal value As String)
            Me._lblTitle.Text = value
        End Set
    End Property
    Public Property lblRowHed1_Text() As String
        Get
            Return _lblRowHed1.Text
        End Get
        Set(ByVal value As String)
            Me._lblRowHed1.Text = value
        End Set
    End Property
    Public Property lblRowHed2_Text() As String
        Get
            Return _lblRowHed2.Text
        End Get
        Set(ByVal value As String)
            Me._lblRowHed2.Text = value
        End Set
    End Property
    Public Property lblRowHed3_Text() As String
        Get
            ' A trailing （回） from a kind "8" set is removed. Otherwise Replace removes every
            ' （％）, including one inside the value that was set.
            Dim strText As String = _lblRowHed3.Text
            If strText.EndsWith("（回）", StringComparison.Ordinal) Then Return strText.Substring(0, strText.Length - "（回）".Length)
            Return strText.Replace("（％）", "")
        End Get
        Set(ByVal value As String)
            ' Example: with kind "8", setting "ABC" shows "ABC（回）" and the getter returns "ABC";
            ' with kind "1" it shows "ABC（％）", and the getter again returns "ABC".
            If Me._zaimuShihyoKbn.Equals(cstrSoushihonKaitenRitu) Then
                Me._lblRowHed3.Text = value & "（回）"
            Else
                Me._lblRowHed3.Text = value & "（％）"
            End If
        End Set
    End Property
    Public Property lblRowHed4_Text() As String
        Get
            ' As with row 3, a trailing （回） is removed; otherwise every （％） is removed.
            Dim strText As String = _lblRowHed4.Text
            If strText.EndsWith("（回）", StringComparison.Ordinal) Then Return strText.Substring(0, strText.Length - "（回）".Length)
            Return strText.Replace("（％）", "")
        End Get
        Set(ByVal value As String)
            ' Same rule as row 3. The kind is read on each set, so rows 3 and 4 can carry
            ' different suffixes if the kind changed between the two calls.
            If Me._zaimuShihyoKbn.Equals(cstrSoushihonKaitenRitu) Then
                Me._lblRowHed4.Text = value & "（回）"
            Else
                Me._lblRowHed4.Text = value & "（％）"
            End If
        End Set
    End Property
    Public Property lblColHed1_Text() As String
        Get
            Return _lblColHed1.Text
        End Get
        Set(ByVal value As String)
            Me._lblColHed1.Text = value
        End Set
    End Property
    Public Property lblColHed2_Text() As String
        Get
            Return _lblColHed2.Text
        End Get
        Set(ByVal value As String)
            Me._lblColHed2.Text = value
        End Set
    End Property
    Public Property lblColHed3_Text() As String
        Get
            Return _lblColHed3.Text
        End Get
        Set(ByVal value As String)
            Me._lblColHed3.Text = value
        End Set
    End Property
    Public Property lblColHed4_Text() As String
        Get
            Return _lblColHed4.Text
        End Get
        Set(ByVal value As String)
            Me._lblColHed4.Text = value
        End Set
    End Property
    Public Property lblColHed5_Text() As String
        Get
            Return _lblColHed5.Text
        End Get
        Set(ByVal value As String)
            Me._lblColHed5.Text = value
        End Set
    End Property
    Public Property lblT51_Text() As String
        Get
            Return _lblT51.Text
        End Get
        Set(ByVal value As String)
            ' The text is stored before recoloring because Change_NumLblForeColor decides the
            ' color from the label's current text.
            Me._lblT51.Text = value
            Change_NumLblForeColor(Me._lblT51)
        End Set
    End Property
    Public Property lblT52_Text() As String
        Get
            Return _lblT52.Text
        End Get
        Set(ByVal value As String)
            Me._lblT52.Text = value
            Change_NumLblForeColor(Me._lblT52)
        End Set
    End Property
    Public Property lblT53_Text() As String
        Get
            Return _lblT53.Text
        End Get
        Set(ByVal value As String)
            ' Cells ending in 3 or 4 are not recolored and keep whatever ForeColor they already
            ' have.
            Me._lblT53.Text = value
        End Set
    End Property
    Public Property lblT54_Text() As String
        Get
            Return _lblT54.Text
        End Get
        Set(ByVal value As String)
            Me._lblT54.Text = value
        End Set
    End Property
    Public Property lblT41_Text() As String
        Get
            Return Me._lblT41.Text
        End Get
        Set(ByVal value As String)
            Me._lblT41.Text = value
            Change_NumLblForeColor(Me._lblT41)
        End Set
    End Property
    Public Property lblT42_Text() As String
        Get
            Return Me._lblT42.Text
        End Get
        Set(ByVal value As String)
            Me._lblT42.Text = value
            Change_NumLblForeColor(Me._lblT42)
        End Set
    End Property
    Public Property lblT43_Text() As String
        Get
            Return Me._lblT43.Text
        End Get
        Set(ByVal value As String)
            Me._lblT43.Text = value
        End Set
    End Property
    Public Property lblT44_Text() As String
        Get
            Return Me._lblT44.Text
        End Get
        Set(ByVal value As String)
            Me._lblT44.Text = value
        End Set
    End Property
    Public Property lblT31_Text() As String
        Get
            Return Me._lblT31.Text
        End Get
        Set(ByVal value As String)
            Me._lblT31.Text = value
            Change_NumLblForeColor(Me._lblT31)
        End Set
    End Property
    Public Property lblT32_Text() As String
        Get
            Return Me._lblT32.Text
        End Get
        Set(ByVal value As String)
            Me._lblT32.Text = value
            Change_NumLblForeColor(Me._lblT32)
        End Set
    End Property
    Public Property lblT33_Text() As String
        Get
            Return Me._lblT33.Text
        End Get
        Set(ByVal value As String)
            Me._lblT33.Text = value
        End Set
    End Property
    Public Property lblT34_Text() As String
        Get
            Return Me._lblT34.Text
        End Get
        Set(ByVal value As String)
            Me._lblT34.Text = value
        End Set
    End Property
    Public Property lblT21_Text() As String
        Get
            Return Me._lblT21.Text
        End Get
        Set(ByVal value As String)
            Me._lblT21.Text = value
            Change_NumLblForeColor(Me._lblT21)
        End Set
    End Property
    Public Property lblT22_Text() As String
        Get
            Return Me._lblT22.Text
        End Get
        Set(ByVal value As String)
            Me._lblT22.Text = value
            Change_NumLblForeColor(Me._lblT22)
        End Set
    End Property
    Public Property lblT23_Text() As String
        Get
            Return Me._lblT23.Text
        End Get
        Set(ByVal value As String)
            Me._lblT23.Text = value
        End Set
    End Property
    Public Property lblT24_Text() As String
        Get
            Return Me._lblT24.Text
        End Get
        Set(ByVal value As String)
            Me._lblT24.Text = value
        End Set
    End Property
    Public Property lblT11_Text() As String
        Get
            Return Me._lblT11.Text
        End Get
        Set(ByVal value As String)
            Me._lblT11.Text = value
            Change_NumLblForeColor(Me._lblT11)
        End Set
    End Property
    Public Property lblT12_Text() As String
        Get
            Return Me._lblT12.Text
        End Get
        Set(ByVal value As String)
            Me._lblT12.Text = value
            Change_NumLblForeColor(Me._lblT12)
        End Set
    End Property
    Public Property lblT13_Text() As String
        Get
            Return Me._lblT13.Text
        End Get
        Set(ByVal value As String)
            Me._lblT13.Text = value
        End Set
    End Property
    Public Property lblT14_Text() As String
        Get
            Return Me._lblT14.Text
        End Get
        Set(ByVal value As String)
            Me._lblT14.Text = value
        End Set
    End Property

    Public Property lblComment_Text() As String
        Get
            Return _lblComment.Text
        End Get
        Set(ByVal value As String)
            Me._lblComment.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Sets the background of the top label, all five column headers, all four row headers and the
    ''' formula, equal and space header labels; the value cells and the comment are left as they
    ''' are.
    ''' </summary>
    Public WriteOnly Property LabelBackColer() As Color
        Set(ByVal value As Color)
            Me._lblTop.BackColor = value
            Me._lblColHed5.BackColor = value
            Me._lblColHed4.BackColor = value
            Me._lblColHed3.BackColor = value
            Me._lblColHed2.BackColor = value
            Me._lblColHed1.BackColor = value
            Me._lblRowHed1.BackColor = value
            Me._lblRowHed2.BackColor = value
            Me._lblRowHed3.BackColor = value
            Me._lblRowHed4.BackColor = value
            Me._lblFormulaHed.BackColor = value
            Me._lblEqualHed.BackColor = value
            Me._lblSpaceHed.BackColor = value
        End Set
    End Property
    ''' <summary>
    ''' Unlike LabelBackColer, this covers only the column and row headers; _lblTop and the formula,
    ''' equal and space headers keep their ForeColor.
    ''' </summary>
    Public WriteOnly Property LabelForeColer() As Color
        Set(ByVal value As Color)
            Me._lblColHed5.ForeColor = value
            Me._lblColHed4.ForeColor = value
            Me._lblColHed3.ForeColor = value
            Me._lblColHed2.ForeColor = value
            Me._lblColHed1.ForeColor = value
            Me._lblRowHed1.ForeColor = value
            Me._lblRowHed2.ForeColor = value
            Me._lblRowHed3.ForeColor = value
            Me._lblRowHed4.ForeColor = value
        End Set
    End Property
#End Region

#Region "独自メソッド"
    ''' <summary>
    ''' Parses with Decimal.TryParse under the current culture. "-3.5" parses as negative and turns
    ''' red, while "0" or "12" turn black. Text that fails to parse, such as an empty string, also
    ''' gets black, so a cell never stays red after a non-numeric value replaces a negative one.
    ''' </summary>
    Private Sub Change_NumLblForeColor(ByRef rctlLbl As Label)
        Dim lngBuf As Decimal = 0
        If Decimal.TryParse(rctlLbl.Text, lngBuf) Then
            If lngBuf < 0 Then
                rctlLbl.ForeColor = System.Drawing.Color.Red
            Else
                rctlLbl.ForeColor = System.Drawing.Color.Black
            End If
        Else
            rctlLbl.ForeColor = System.Drawing.Color.Black
        End If
    End Sub
#End Region

#Region "イベント"
    Public Sub New()
        InitializeComponent()

        '*********************
        '* 初期化
        '*********************

        'ラベル初期化
        lblTitle.Text = String.Empty
        ' The value cells and comment start empty until the caller fills them; the row and column
        ' headers are not cleared here and keep the text they have after InitializeComponent.
        lblComment.Text = String.Empty
        lblT11.Text = String.Empty
        lblT12.Text = String.Empty
        lblT13.Text = String.Empty
        lblT14.Text = String.Empty
        lblT21.Text = String.Empty
        lblT22.Text = String.Empty
        lblT23.Text = String.Empty
        lblT24.Text = String.Empty
        lblT31.Text = String.Empty
        lblT32.Text = String.Empty
        lblT33.Text = String.Empty
        lblT34.Text = String.Empty
        lblT41.Text = String.Empty
        lblT42.Text = String.Empty
        lblT43.Text = String.Empty
        lblT44.Text = String.Empty
        lblT51.Text = String.Empty
        lblT52.Text = String.Empty
        lblT53.Text = String.Empty
        lblT54.Text = String.Empty

        ' The panels are given an explicit white, so when Enter tints Me.BackColor, the panel
        ' areas stay white and only the area outside them changes.
        Panel1.BackColor = Color.White
        Panel2.BackColor = Color.White
        Panel3.BackColor = Color.White
        Panel4.BackColor = Color.White
        Panel5.BackColor = Color.White
        Panel6.BackColor = Color.White
        Panel7.BackColor = Color.White
        Panel8.BackColor = Color.White

        ' Runs after InitializeComponent so that the child controls exist. It runs once here, so
        ' controls added later get no handler, and calling it again would attach a second handler
        ' to each leaf.
        Call SetClickEvents(Me)
    End Sub

    ''' <summary>
    ''' クリックイベントを子や孫に設定してあげる(クリックしたらフォーカスを取得)
    ''' </summary>
    ''' <param name="top">トップコントロール</param>
    ''' <remarks>トップから再帰的に全てのコントロールにフォーカス取得するイベントを追加します。
    ''' コントロールクリック時に配下にあるコントロールが既に選択された背景色にならない問題を
    ''' 対応するために使う関数です。</remarks>
    Public Sub SetClickEvents(ByVal top As Control)
        Dim item As Control
        For Each item In top.Controls
            ' Containers with children get no Click handler themselves; only leaf controls do.
            ' Example: for a panel holding two labels, the two labels are hooked but the panel is
            ' not, so a click on the panel's empty area does not reach AllCtrl_Click.
            If item.HasChildren Then
                '孫も
                SetClickEvents(item)
            Else
                '子供  
                AddHandler item.Click, AddressOf AllCtrl_Click
            End If
        Next
    End Sub

    ''' <summary>
    ''' どこかのコントロールがクリックされたとき、このコントロールがフォーカスを貰っちゃう。けど背景色を変える
    ''' </summary>
    ''' <param name="sender">イベントのオブジェクト情報が渡される</param>
    ''' <param name="e">イベント時の値が設定されます(EventArgサブクラス)</param>
    ''' <remarks>コントロールクリック時に配下にあるコントロールが既に選択された背景色にならない問題を
    ''' 対応します注意：一応クリックでも背景色を変えてるけど、GotFocusでも背景色を変えることでその人の子供の
    ''' ケースもを綺麗に制御すっす</remarks>
    Private Sub AllCtrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'クリックした人より、上の人が背景色を変えます
        Me.Focus()
    End Sub

    ''' <summary>
    ''' フォーカス取得時に背景色を設定する
    ''' </summary>
    ''' <param name="sender">イベントのオブジェクト情報が渡される</param>
    ''' <param name="e">イベント時の値が設定されます(EventArgサブクラス)</param>
    ''' <remarks>GotFocusではなく Enterを使うようにした。GotFocusでは子供にフォーカスを奪われて背景色が高速変わってしまうため</remarks>
    Private Sub ucZaiCalc_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        ' RGB packs the three channels into an OLE color integer, and FromOle turns it back into a
        ' Color with red 240, green 240 and blue 255. The result is a pale blue tint that stays
        ' while focus is on this control or any of its children.
        Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(240, 240, 255))
    End Sub

    ''' <summary>
    ''' フォーカス喪失時に背景色を戻す
    ''' </summary>
    ''' <param name="sender">イベントのオブジェクト情報が渡される</param>
    ''' <param name="e">イベント時の値が設定されます(EventArgサブクラス)</param>
    ''' <remarks>LostFocusではなく Leaveを使うようにした。LostFocusでは子供にフォーカスを奪われて背景色が高速変わってしまうため</remarks>
    Private Sub ucZaiCalc_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        ' Leave fires only when focus moves out of this control and all of its children, so moving
        ' between children keeps the tint.
        Me.BackColor = Color.White
    End Sub
#End Region
End Class
