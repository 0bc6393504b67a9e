' Shared helpers for the risk-analysis WinForms screens. The color functions supply the palette
' that SetGridColorStyle uses to register named C1FlexGrid styles on demand, and that
' SetLabelColor applies to labels. Both LoadDspMainForm variants host a child form inside a panel
' and track the shown form through a ByRef reference that the caller keeps between calls. The
' amount helpers share unit codes "1" to "6", and ChgTaniKingaku, ChgYenTaniKingaku,
' GetNumMaxValue and GetKingakuKetaSu must agree on what each code means. Text helpers read
' tooltip and message strings from XML files beside the executable, fetch unit names from the
' database and read INI entries.
Imports C1.Win.C1FlexGrid
Imports System.Windows.Forms

Imports System.Text
Imports System.Xml
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Module Common
#Region "定数宣言"
    ''' <summary>
    ''' システム名
    ''' </summary>
    ''' <remarks></remarks>
    Public Const pcstrSystemName As String = "リスク分析シミュレーション"

    ''' <summary>
    ''' 設定項目メニュー用XML(ToolTip)設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Const pcstrXMLRootNodeToolTip As String = "ToolTipText"
    ''' <summary>
    ''' File name is joined to Application.StartupPath by GetToolTipText when vstrType is "1"; the
    ''' root node name above becomes the first XPath step.
    ''' </summary>
    Public Const pcstrXMLFileNameToolTip As String = "ToolTipText.config"

    ''' <summary>
    ''' 設定項目メニュー用XML(DisClaimer)設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Const pcstrXMLRootNodeDisClaimer As String = "DisClaimerText"
    ''' <summary>
    ''' Used by GetToolTipText for every vstrType other than "1", which includes ReplaceParamText's
    ''' calls with "2".
    ''' </summary>
    Public Const pcstrXMLFileNameDisClaimer As String = "DisClaimerText.config"

    ''' <summary>
    ''' Cドライブ直下に格納されたシステム情報ファイルパス
    ''' </summary>
    ''' <remarks></remarks>
    Public Const pcstrSystemInfoPath As String = "C:\RiskAnalysisInstTemp\RiskAnalysis.ini"
    ''' <summary>
    ''' Parent folder of pcstrSystemInfoPath, so the two constants must be changed together.
    ''' </summary>
    Public Const pcstrSystemDirPath As String = "C:\RiskAnalysisInstTemp"    '退避先(フォルダ)

    ''' <summary>
    ''' 共通メッセージ：「保存しました。」
    ''' </summary>
    ''' <remarks></remarks>
    Public Const pcstrMsgSave As String = "保存しました。"

    ''' <summary>
    ''' グリッド背景切り替え用列挙体
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum penmSetGridStyle
        ''' <summary>
        ''' ConfigStyle is not a style itself: SetGridColorStyle resolves it from the cell's current
        ''' style name and keeps that category, swapping only the sign variant.
        ''' </summary>
        ConfigStyle '設定ファイルの状態によって切り替え
        Enabled
        Change
        Lock
        ''' <summary>
        ''' Enabled, Change, Lock and LockPointUp each have a plus and a minus style chosen by the
        ''' cell value's sign, while the four RowHead members below ignore the sign.
        ''' </summary>
        LockPointUp
        RowHeadNormal
        RowHeadBold
        RowHeadPointUpNormal
        RowHeadPointUpBold
    End Enum
#End Region

    ''' <summary>
    ''' Public module fields act as state shared across forms; they are not read or written anywhere
    ''' in this module.
    ''' </summary>
    Public ptypParam() As FormParams
    Public pbolSystemMainClosing As Boolean

    '各画面の処理結果を保持
    Public pblnFenraNorLoginRes As Boolean
    Public pblnFenraNorKomListRes As Boolean
    Public pblnKomTeianListRes As Boolean
    Public pblnKomSearchRes As Boolean
    Public pblnTeianNameRes As Boolean
    Public pblnInputCorpPassRes As Boolean
    Public pblnKomTeianShusei As Boolean
    ''' <summary>
    ''' Presumably built up with cstrDspOperationDelimiter between steps; nothing in this module
    ''' reads it or writes it.
    ''' </summary>
    Public pstrDspOperation As String        '実行している処理
    Public Const cstrDspOperationDelimiter As String = " ＞ "       '区切り文字

    '需要とのバージョン比較
    Public pstrVersionInfo As String '需要版バージョン

#Region "API定義"
    ''' <summary>
    ''' Used only by OutputHelp to position and size the help window; bRepaint is passed as 1 so the
    ''' window redraws after the move.
    ''' </summary>
    Private Declare Function MoveWindow Lib "user32" (ByVal hwnd As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal bRepaint As Integer) As Integer
    ''' <summary>
    ''' ANSI entry point, so lpString is marshalled as LPStr to match.
    ''' </summary>
    Public Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpString As String, ByVal lpFileName As String) As Integer
#End Region

#Region "メソッド"
    ''' <summary>
    ''' エンター押下時にフォーカス移動
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub nextFocusByEnter(ByVal objForm As Form, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' Enter is left to the grid when the active control is a C1FlexGrid or a control parented
        ' by one, such as an in-cell editor, so grid editing keeps its own Enter behavior.
        If Not objForm.ActiveControl.GetType.Name.Equals("C1FlexGrid") _
                 And Not objForm.ActiveControl.Parent.GetType.Name.Equals("C1FlexGrid") Then
            Select Case e.KeyCode
                Case Keys.Enter
                    ' Shift+Enter passes False, so focus moves backward through the tab order;
                    ' plain Enter moves forward.
                    Dim bDirection As Boolean = If(e.Modifiers = Keys.Shift, False, True)
                    ' Arguments select only tab-stop controls, include nested containers and wrap
                    ' from the last control back to the first.
                    objForm.SelectNextControl(objForm.ActiveControl, bDirection, True, True, True)
                    ' Marking the key handled keeps the focused control from also acting on Enter,
                    ' for example a default button.
                    e.Handled = True
            End Select
        End If

    End Sub

    ''' <summary>
    ''' ラベル背景色
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetLabelBackColor() As System.Drawing.Color
        ' RGB builds an OLE color value that FromOle turns back into a Color; the pattern repeats
        ' in the other palette functions.
        SetLabelBackColor = System.Drawing.ColorTranslator.FromOle(RGB(252, 228, 214))

        Return SetLabelBackColor
    End Function

    ''' <summary>
    ''' ラベル背景色ブラシ
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetLabelBackColorBrush() As SolidBrush
        ' A new brush is created on every call and is not cached, so the caller owns it and should
        ' dispose it. Its color is not the same as SetLabelBackColor.
        SetLabelBackColorBrush = New SolidBrush(Color.FromArgb(255, 153, 204, 255))

        Return SetLabelBackColorBrush
    End Function

    ''' <summary>
    ''' ラベル文字色
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetLabelForeColor() As Color
        SetLabelForeColor = System.Drawing.ColorTranslator.FromOle(RGB(68, 84, 106))
        Return SetLabelForeColor
    End Function

    ''' <summary>
    ''' 変更された背景色
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetChangedBackColor() As System.Drawing.Color
        ' Assigning to the function name sets the return value; no explicit Return is needed.
        SetChangedBackColor = Color.LightCyan
    End Function

    ''' <summary>
    ''' 表示項目背景色
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetDispItemBackColor() As Color
        ' Same RGB as SetInpAreaBackColor; they are separate functions, so changing one leaves the
        ' other as it is.
        Return System.Drawing.ColorTranslator.FromOle(RGB(221, 235, 247))
    End Function

    ''' <summary>
    ''' 入力領域背景色
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetInpAreaBackColor() As Color
        Return System.Drawing.ColorTranslator.FromOle(RGB(221, 235, 247))
    End Function

    ''' <summary>
    ''' リンク色
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetLinkColor() As System.Drawing.Color
        SetLinkColor = System.Drawing.ColorTranslator.FromOle(RGB(68, 114, 196))

        Return SetLinkColor
    End Function

    ' Grid Color Start 2016/08/17
    ''' <summary>
    ''' セクション部 色１(グリッドのタイトル背景色)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetSectionColor01() As Color
        Return System.Drawing.ColorTranslator.FromOle(RGB(32, 55, 100))
    End Function

    ''' <summary>
    ''' セクション部 色２(グリッドのタイトル背景色)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetSectionColor02() As Color
        Return System.Drawing.ColorTranslator.FromOle(RGB(237, 125, 49))
    End Function

    ''' <summary>
    ''' 値上がりした場合のグリッド背景色
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetGridColorPointUp() As Color
        ' Also the background of the LockPointUp and RowHeadPointUp grid styles.
        Return System.Drawing.ColorTranslator.FromOle(RGB(244, 176, 132))
    End Function

    ''' <summary>
    ''' グリッドのラベル背景色
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetTabBackColor() As Color
        ' Not referenced by SetGridColorStyle.
        Return System.Drawing.ColorTranslator.FromOle(RGB(217, 217, 217))
    End Function

    ''' <summary>
    ''' グリッドの背景色変更(任意セル指定)
    ''' </summary>
    ''' <param name="rctlGrid">Gridコントロール</param>
    ''' <param name="vintRow">変更対象の行インデックス</param>
    ''' <param name="vintCol">変更対象の列インデックス</param>
    ''' <remarks></remarks>
    Public Sub SetGridColorStyle(ByRef rctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, _
                                 ByVal vintRow As Integer, _
                                 ByVal vintCol As Integer, _
                                 Optional ByVal venmMode As penmSetGridStyle = penmSetGridStyle.ConfigStyle)
        ' If venmParam matches none of the Select cases the name stays empty, and Styles("") is
        ' then passed to SetCellStyle.
        Dim strStyleName As String = String.Empty
        Dim blnPlus As Boolean = True

        '指定セルが正(0含む)か負か判定
        blnPlus = True
        ' Each Common* style is added to a grid only the first time, so repeated calls reuse it;
        ' changing a palette function does not affect grids that already have the style.
        If rctlGrid.Styles("CommonEnabledMinusColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonEnabledMinusColor")
            rctlGrid.Styles("CommonEnabledMinusColor").ForeColor = Color.Red
            rctlGrid.Styles("CommonEnabledMinusColor").BackColor = Color.White
        End If
        If rctlGrid.Styles("CommonEnabledPlusColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonEnabledPlusColor")
            rctlGrid.Styles("CommonEnabledPlusColor").ForeColor = Color.Black
            rctlGrid.Styles("CommonEnabledPlusColor").BackColor = Color.White
        End If
        If rctlGrid.Styles("CommonChangeMinusColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonChangeMinusColor")
            rctlGrid.Styles("CommonChangeMinusColor").ForeColor = Color.Red
            rctlGrid.Styles("CommonChangeMinusColor").BackColor = SetChangedBackColor()
        End If
        If rctlGrid.Styles("CommonChangePlusColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonChangePlusColor")
            rctlGrid.Styles("CommonChangePlusColor").ForeColor = Color.Black
            rctlGrid.Styles("CommonChangePlusColor").BackColor = SetChangedBackColor()
        End If
        If rctlGrid.Styles("CommonLockMinusColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonLockMinusColor")
            rctlGrid.Styles("CommonLockMinusColor").ForeColor = Color.Red
            rctlGrid.Styles("CommonLockMinusColor").BackColor = SetDispItemBackColor()
        End If
        If rctlGrid.Styles("CommonLockPlusColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonLockPlusColor")
            rctlGrid.Styles("CommonLockPlusColor").ForeColor = Color.Black
            rctlGrid.Styles("CommonLockPlusColor").BackColor = SetDispItemBackColor()
        End If
        If rctlGrid.Styles("CommonLockPointUpMinusColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonLockPointUpMinusColor")
            rctlGrid.Styles("CommonLockPointUpMinusColor").ForeColor = Color.Red
            rctlGrid.Styles("CommonLockPointUpMinusColor").BackColor = SetGridColorPointUp()
        End If
        If rctlGrid.Styles("CommonLockPointUpPlusColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonLockPointUpPlusColor")
            rctlGrid.Styles("CommonLockPointUpPlusColor").ForeColor = Color.Black
            rctlGrid.Styles("CommonLockPointUpPlusColor").BackColor = SetGridColorPointUp()
        End If
        ' Grid Color Start 2016/08/17
        If rctlGrid.Styles("CommonRowHeadNormalColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonRowHeadNormalColor")
            rctlGrid.Styles("CommonRowHeadNormalColor").ForeColor = Color.Black
            rctlGrid.Styles("CommonRowHeadNormalColor").BackColor = SetDispItemBackColor()
            ' The RowHead styles also set a light border color; the sign-based styles keep the
            ' grid's default border.
            rctlGrid.Styles("CommonRowHeadNormalColor").Border.Color = System.Drawing.ColorTranslator.FromOle(RGB(240, 240, 240))
        End If
        If rctlGrid.Styles("CommonRowHeadBoldColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonRowHeadBoldColor")
            ' The bold font is built from the grid's font at the time the style is created and is
            ' not refreshed if the grid font changes later.
            rctlGrid.Styles("CommonRowHeadBoldColor").Font = New Font(rctlGrid.Font, FontStyle.Bold)
            rctlGrid.Styles("CommonRowHeadBoldColor").ForeColor = Color.Black
            rctlGrid.Styles("CommonRowHeadBoldColor").BackColor = SetDispItemBackColor()
            rctlGrid.Styles("CommonRowHeadBoldColor").Border.Color = System.Drawing.ColorTranslator.FromOle(RGB(240, 240, 240))
        End If
        If rctlGrid.Styles("CommonRowHeadPointUpNormalColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonRowHeadPointUpNormalColor")
            rctlGrid.Styles("CommonRowHeadPointUpNormalColor").ForeColor = Color.Black
            rctlGrid.Styles("CommonRowHeadPointUpNormalColor").BackColor = SetGridColorPointUp()
            rctlGrid.Styles("CommonRowHeadPointUpNormalColor").Border.Color = System.Drawing.ColorTranslator.FromOle(RGB(240, 240, 240))
        End If
        If rctlGrid.Styles("CommonRowHeadPointUpBoldColor") Is Nothing Then
            rctlGrid.Styles.Add("CommonRowHeadPointUpBoldColor")
            rctlGrid.Styles("CommonRowHeadPointUpBoldColor").Font = New Font(rctlGrid.Font, FontStyle.Bold)
            rctlGrid.Styles("CommonRowHeadPointUpBoldColor").ForeColor = Color.Black
            rctlGrid.Styles("CommonRowHeadPointUpBoldColor").BackColor = SetGridColorPointUp()
            rctlGrid.Styles("CommonRowHeadPointUpBoldColor").Border.Color = System.Drawing.ColorTranslator.FromOle(RGB(240, 240, 240))
        End If
        ' Grid Color End 2016/08/17
        blnPlus = True
        ' Only values that parse as Double below zero pick a Minus style. Nothing, DBNull, text
        ' and zero all count as plus. For example, "-0.5" gives minus and "abc" gives plus.
        If rctlGrid.Item(vintRow, vintCol) IsNot Nothing And rctlGrid.Item(vintRow, vintCol) IsNot DBNull.Value Then
            Dim dblVal As Double = 0.0
            If Double.TryParse(rctlGrid.Item(vintRow, vintCol).ToString(), dblVal) Then
                If dblVal < 0 Then
                    blnPlus = False
                End If
            End If
        End If
        Dim venmParam As penmSetGridStyle
        ' In ConfigStyle mode the category comes from the cell's existing Common* style. Example:
        ' a cell styled CommonChangePlusColor whose value becomes -3 resolves to Change and is
        ' restyled CommonChangeMinusColor.
        If venmMode = penmSetGridStyle.ConfigStyle Then
            venmParam = penmSetGridStyle.Enabled
            ' A cell with no style, or with a RowHead or foreign style, falls back to Enabled,
            ' because venmParam was preset above.
            Dim rcsStyle As CellStyle = rctlGrid.GetCellStyle(vintRow, vintCol)
            If rcsStyle IsNot Nothing Then
                If rcsStyle.Name.Equals("CommonEnabledMinusColor") Or rcsStyle.Name.Equals("CommonEnabledPlusColor") Then
                    venmParam = penmSetGridStyle.Enabled
                ElseIf rcsStyle.Name.Equals("CommonChangeMinusColor") Or rcsStyle.Name.Equals("CommonChangePlusColor") Then
                    venmParam = penmSetGridStyle.Change
                ElseIf rcsStyle.Name.Equals("CommonLockMinusColor") Or rcsStyle.Name.Equals("CommonLockPlusColor") Then
                    venmParam = penmSetGridStyle.Lock
                ElseIf rcsStyle.Name.Equals("CommonLockPointUpMinusColor") Or rcsStyle.Name.Equals("CommonLockPointUpPlusColor") Then
                    venmParam = penmSetGridStyle.LockPointUp
                End If
            End If
        Else
            venmParam = venmMode
        End If

        Select Case venmParam
            Case penmSetGridStyle.Enabled
                If blnPlus Then
                    strStyleName = "CommonEnabledPlusColor"
                Else
                    strStyleName = "CommonEnabledMinusColor"
                End If
            Case penmSetGridStyle.Change
                If blnPlus Then
                    strStyleName = "CommonChangePlusColor"
                Else
                    strStyleName = "CommonChangeMinusColor"
                End If
            Case penmSetGridStyle.Lock
                If blnPlus Then
                    strStyleName = "CommonLockPlusColor"
                Else
                    strStyleName = "CommonLockMinusColor"
                End If
            Case penmSetGridStyle.LockPointUp
                If blnPlus Then
                    strStyleName = "CommonLockPointUpPlusColor"
                Else
                    strStyleName = "CommonLockPointUpMinusColor"
                End If
            Case penmSetGridStyle.RowHeadNormal
                strStyleName = "CommonRowHeadNormalColor"
            Case penmSetGridStyle.RowHeadBold
                strStyleName = "CommonRowHeadBoldColor"
            Case penmSetGridStyle.RowHeadPointUpNormal
                strStyleName = "CommonRowHeadPointUpNormalColor"
            Case penmSetGridStyle.RowHeadPointUpBold
                strStyleName = "CommonRowHeadPointUpBoldColor"
        End Select

        ' Assigns the shared named style object, so every cell using that name changes if the
        ' style is edited later.
        rctlGrid.SetCellStyle(vintRow, vintCol, rctlGrid.Styles(strStyleName))

    End Sub

    ''' <summary>
    ''' Controlの子コントロールのラベルを見て,背景色を指定する.
    ''' </summary>
    ''' <param name="top"></param>
    ''' <remarks></remarks>
    Public Sub SetLabelColor(ByVal top As Control)
        Dim child As Control

        For Each child In top.Controls
            ' Containers are walked recursively and never recolored themselves; only leaf controls
            ' named with the "tlbl" prefix get the label colors.
            If child.HasChildren Then   '子が存在すれば再帰的に、無ければ名前でチェック
                SetLabelColor(child)
            ElseIf child.Name.StartsWith("tlbl") Then
                child.BackColor = SetLabelBackColor()
                child.ForeColor = SetLabelForeColor()
            End If
        Next child
    End Sub

    ''' <summary>
    ''' Replaces the form hosted in a panel and records it in robjDspMainForm, which the caller must
    ''' keep and pass back on every call.
    ''' </summary>
    Public Sub LoadDspMainForm(ByVal vobjSetMainPanel As Panel, _
                               ByRef robjDspMainForm As System.Windows.Forms.Form, _
                               ByVal vobjSetMainForm As Form)
        '引数で渡された画面を既に表示している場合は何もしない  20140717 追加
        If robjDspMainForm IsNot Nothing Then
            ' Forms are compared by Name, so asking for a different instance of the same form
            ' class keeps the one already shown.
            If robjDspMainForm.Name.Equals(vobjSetMainForm.Name) Then
                Exit Sub
            Else
                '表示している画面をクリア
                robjDspMainForm.Close()
                ' If the close was cancelled, for example by a FormClosing handler, the form is
                ' not disposed and the swap is abandoned, leaving the current screen in place.
                If Not robjDspMainForm.IsDisposed Then
                    Exit Sub
                End If
            End If
        End If

        Dim objPanel As Panel = vobjSetMainPanel
        objPanel.Controls.Clear()       '既存の画面をクリア
        ' A form must stop being top-level before it can be added to a panel's Controls
        ' collection.
        vobjSetMainForm.TopLevel = False

        ' AutoScroll is decided by comparing the sizes before the panel is resized to the form's
        ' size on the next lines.
        If objPanel.Width >= vobjSetMainForm.Width And objPanel.Height >= vobjSetMainForm.Height Then
            objPanel.AutoScroll = False     '表示するForm側の方が大きければスクロードバー表示
        Else
            objPanel.AutoScroll = True
        End If
        objPanel.Width = vobjSetMainForm.Width
        objPanel.Height = vobjSetMainForm.Height

        objPanel.Controls.Add(vobjSetMainForm)
        objPanel.Focus()

        With vobjSetMainForm
            .BringToFront()
            .Show()
            ' Dock Fill is set after Show, so the form then stretches to the panel, whose size now
            ' equals the form's original size.
            .Dock = System.Windows.Forms.DockStyle.Fill
        End With

        ' Saving the reference lets the next call detect the current form and close it.
        robjDspMainForm = vobjSetMainForm

    End Sub

    ''' <summary>
    ''' Same flow as LoadDspMainForm, but frmKomInfo screens also count as the same only when
    ''' ScreenSel matches too, so one form type can switch between screen variants.
    ''' </summary>
    Public Sub LoadDspMainForm_KomonInfo(ByVal vobjSetMainPanel As Panel, _
                               ByRef robjDspMainForm As System.Windows.Forms.Form, _
                               ByVal vobjSetMainForm As frmKomInfo, _
                               ByVal vstrScreenSel As String)
        '引数で渡された画面を既に表示している場合は何もしない  20140717 追加
        If robjDspMainForm IsNot Nothing Then
            ' CType assumes the current form is a frmKomInfo whenever the names match.
            If robjDspMainForm.Name.Equals(vobjSetMainForm.Name) AndAlso _
               CType(robjDspMainForm, frmKomInfo).ScreenSel.Equals(vstrScreenSel) Then
                Exit Sub
            Else
                '表示している画面をクリア
                robjDspMainForm.Close()
                If Not robjDspMainForm.IsDisposed Then
                    Exit Sub
                End If
            End If
        End If

        Dim objPanel As Panel = vobjSetMainPanel
        objPanel.Controls.Clear()       '既存の画面をクリア
        vobjSetMainForm.TopLevel = False

        If objPanel.Width >= vobjSetMainForm.Width And objPanel.Height >= vobjSetMainForm.Height Then
            objPanel.AutoScroll = False     '表示するForm側の方が大きければスクロードバー表示
        Else
            objPanel.AutoScroll = True
        End If
        objPanel.Width = vobjSetMainForm.Width
        objPanel.Height = vobjSetMainForm.Height

        objPanel.Controls.Add(vobjSetMainForm)
        objPanel.Focus()

        With vobjSetMainForm
            ' ScreenSel is set before Show, so the form's load logic can already see the selected
            ' variant.
            .ScreenSel = vstrScreenSel
            .BringToFront()
            .Show()
            .Dock = System.Windows.Forms.DockStyle.Fill
        End With

        robjDspMainForm = vobjSetMainForm

    End Sub

    ''' <summary>
    ''' 年齢計算(基準日と生年月日から年齢を返す)
    ''' </summary>
    ''' <param name="vdatKijun">基準日</param>
    ''' <param name="vdatBirthday">生年月日</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CalcNenrei(ByVal vdatKijun As Date, ByVal vdatBirthday As Date) As Integer
        ' Each date becomes an integer in yyyyMMdd form, so subtracting and dividing by 10000
        ' counts whole years and the MMdd part decides whether the birthday has passed.
        Dim intKijun As Integer = vdatKijun.ToString("yyyyMMdd")
        Dim intBirthday As Integer = vdatBirthday.ToString("yyyyMMdd")

        ' Example: 34 years apart, with base MMdd 0331 and birth MMdd 0401, gives 340000 - 70 =
        ' 339930; divided by 10000 that is 33.993, floored to 33 because the birthday has not come
        ' yet.
        Dim intRet As Integer = Math.Floor((intKijun - intBirthday) / 10000)        '(基準日-生年月日)/10000
        ' The result is clamped to 0..999, so a birthday after the base date gives 0 instead of a
        ' negative age.
        If intRet > 999 Then
            intRet = 999
        ElseIf intRet < 0 Then
            intRet = 0
        End If

        Return intRet
    End Function

    ''' <summary>
    ''' 期表示用
    ''' </summary>
    ''' <param name="vintKi">期数</param>
    ''' <param name="vintTukisu">月数　※省略可</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FormatDispKi(ByVal vintKi As Integer, Optional ByVal vintTukisu As Integer = 12) As String

        Dim strDispKi As String = String.Empty

        ' Zero or negative period numbers are shown as a dash.
        If vintKi < 1 Then
            strDispKi = "－"
        Else
            strDispKi = "第" & vintKi.ToString & "期"
            ' The month count is appended only for non-12-month periods. Example: (3, 6) gives
            ' "第3期 (6)" and (3) gives "第3期".
            If vintTukisu <> 12 Then
                strDispKi += " (" & vintTukisu.ToString & ")"
            End If

        End If

        Return strDispKi
    End Function

    ''' <summary>
    ''' Exception例外処理
    ''' </summary>
    ''' <param name="ex"></param>
    ''' <remarks></remarks>
    Public Sub ShowExErrorMsg(ByVal ex As Exception)
        ' Shows only ex.Message, with the system name as the caption; the stack trace and inner
        ' exceptions are not displayed.
        MessageBox.Show(ex.Message, pcstrSystemName, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' DLLバージョン確認用(一時)
    ''' </summary>
    ''' <param name="strMessage">出力メッセージ</param>
    ''' <remarks></remarks>
    Private Sub OutLog(ByVal strMessage As String)
        Dim strPath As String '出力されるログファイルパス
        Dim enc As Encoding
        ' Appends to a fixed file on the current user's desktop, creating it if needed; each call
        ' adds one CRLF-terminated line in UTF-8.
        strPath = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) + "\RiskAnalysisLog.txt"
        enc = Encoding.GetEncoding("utf-8")
        IO.File.AppendAllText(strPath, strMessage + vbCrLf, enc)
    End Sub

    ''' <summary>
    ''' Truncates toward zero at a given decimal position: a positive vintKeta keeps that many
    ''' decimals, and a negative one zeroes that many integer digits.
    ''' </summary>
    Public Function MathFloor(ByVal vdecVal As Decimal, ByVal vintKeta As Integer) As Decimal
        Dim decRet As Decimal

        If vintKeta = 0 Then
            decRet = Math.Truncate(vdecVal)
        Else
            If vintKeta < 0 Then
                ' Example for -2: 1234.567 / 100 = 12.34567, truncated to 12, times 100 gives
                ' 1200.
                Dim per As Double = Math.Pow(10, Math.Abs(vintKeta))
                Dim tmpVal As Decimal
                tmpVal = CDec(CDbl(vdecVal) / per)         ' 変換
                decRet = Math.Truncate(tmpVal)             ' 整数化
                decRet = CDec(CDbl(decRet) * per)          ' 逆変換
            Else
                ' Example for 2: 1234.567 * 100 = 123456.7, truncated to 123456, divided by 100
                ' gives 1234.56. Because of Math.Truncate, -1.239 gives -1.23, not -1.24.
                Dim per As Double = Math.Pow(10, vintKeta)
                Dim tmpVal As Decimal
                ' The scaling is done in Double, so results carry Double precision rather than the
                ' full Decimal precision of the input.
                tmpVal = CDec(CDbl(vdecVal) * per)         ' 変換
                decRet = Math.Truncate(tmpVal)             ' 整数化
                decRet = CDec(CDbl(decRet) / per)          ' 逆変換
            End If
        End If

        Return decRet
    End Function

    ''' <summary>
    ''' 整数、小数点の範囲を超える場合の最大値／最小値を返す
    ''' </summary>
    ''' <param name="vdecVal">数値</param>
    ''' <param name="vintSeisuKeta">整数部桁数</param>
    ''' <param name="vintShosuKeta">小数部桁数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AdjustToMaxMin(ByVal vdecVal As Decimal, ByVal vintSeisuKeta As Integer, Optional ByVal vintShosuKeta As Integer = 0) As Decimal
        Dim strMax As String = "0"
        Dim decMax As Decimal = 0
        Dim decMin As Decimal = 0
        Dim decRet As Decimal = 0

        If vintSeisuKeta > 0 Then
            ' The limit is built as text from nines. Example: (3, 2) gives "999.99", so values are
            ' clamped to ±999.99.
            strMax = New String("9"c, vintSeisuKeta)
        End If

        If vintShosuKeta > 0 Then
            strMax = strMax & "." & New String("9"c, vintShosuKeta)
        End If

        ' With both digit counts at zero the limit is "0", so every nonzero value clamps to 0.
        ' With 0 integer digits and 2 decimals the limit is 0.99.
        decMax = CDec(strMax)
        decMin = decMax * -1

        If vdecVal < decMin Then
            decRet = decMin
        ElseIf vdecVal > decMax Then
            decRet = decMax
        Else
            ' Values in range are truncated, not rounded, to vintShosuKeta decimals through
            ' MathFloor. Example: 12.345 with (3, 2) gives 12.34.
            decRet = MathFloor(vdecVal, vintShosuKeta)
        End If

        Return decRet

    End Function

    ''' <summary>
    ''' ヘルプ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub OutputHelp()
        Try
            ' The help file path is taken from the first appSettings entry by position, not by
            ' key, so the order of entries in the config file matters.
            Dim strSec As Specialized.NameValueCollection = System.Configuration.ConfigurationManager.AppSettings
            Dim strHelpFileName As String = String.Empty

            Dim psiStartInfo As New ProcessStartInfo()
            Using objProcess As New System.Diagnostics.Process()

            'ヘルプファイルに切り替え 新エクセル対応 20150106
            strHelpFileName = strSec.Item(0)

            With psiStartInfo
                .FileName = strHelpFileName
                ' With the window style Normal, CreateNoWindow has no visible effect on a document
                ' opened through its associated application.
                .CreateNoWindow = True
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            objProcess.StartInfo = psiStartInfo

            ' Start returns False when an existing process was reused; the window is then not
            ' moved.
            If objProcess.Start Then
                ' WaitForInputIdle waits until the started application can take input so that
                ' MainWindowHandle exists; the window is then put at the top-left corner at
                ' 1024x716.
                Call objProcess.WaitForInputIdle()
                Call MoveWindow(objProcess.MainWindowHandle, 0, 0, 1024, 716, 1)
            End If
            End Using
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' 指定された単位に応じた変換
    ''' </summary>
    ''' <param name="vdecKingaku">金額</param>
    ''' <param name="vstrTani">単位</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ChgTaniKingaku(ByVal vdecKingaku As Decimal, ByVal vstrTani As String) As Decimal
        Dim decRet As Decimal
        Dim decTmp As Decimal = 0
        Dim decAns As Decimal = 0

        ' Codes "2" to "6" divide by thousand, ten-thousand, million, ten-million and
        ' hundred-million. Code "1" and unknown codes leave decTmp at 0 and return the amount
        ' unchanged.
        Select Case vstrTani
            Case "1"
                decTmp = 0              ' 1
            Case "2"
                decTmp = 1000           ' 1,000
            Case "3"
                decTmp = 10000          ' 10,000
            Case "4"
                decTmp = 1000000        ' 1,000,000
            Case "5"
                decTmp = 10000000       ' 10,000,000
            Case "6"
                decTmp = 100000000      ' 100,000,000
        End Select

        If decTmp = 0 Then
            Return vdecKingaku
        End If

        ' Example: 12,345,678 with code "3" gives 1234.5678, truncated toward zero to 1234.
        decAns = vdecKingaku / decTmp
        decRet = MathFloor(decAns, 0)

        Return decRet

    End Function


    ''' <summary>
    ''' 指定された単位に応じた変換
    ''' </summary>
    ''' <param name="vdecKingaku">金額</param>
    ''' <param name="vstrTani">単位</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ChgYenTaniKingaku(ByVal vdecKingaku As Decimal, ByVal vstrTani As String) As Decimal
        Dim decRet As Decimal
        Dim decTmp As Decimal = 0

        ' Inverse of ChgTaniKingaku for the same codes. Example: 1234 with code "3" gives
        ' 12,340,000; the fraction dropped by ChgTaniKingaku is not restored.
        Select Case vstrTani
            Case "1"
                decTmp = 0              ' 1
            Case "2"
                decTmp = 1000           ' 1,000
            Case "3"
                decTmp = 10000          ' 10,000
            Case "4"
                decTmp = 1000000        ' 1,000,000
            Case "5"
                decTmp = 10000000       ' 10,000,000
            Case "6"
                decTmp = 100000000      ' 100,000,000
        End Select

        If decTmp = 0 Then
            Return vdecKingaku
        End If

        decRet = vdecKingaku * decTmp
        Return decRet

    End Function

    ''' <summary>
    ''' 桁数の最大値を取得
    ''' </summary>
    ''' <param name="vstrTani">単位</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetNumMaxValue(ByVal vstrTani As String) As Decimal
        Dim decRet As Decimal = 999999999999D

        ' Each limit has as many nines as GetKingakuKetaSu gives digits for the same code (12, 9,
        ' 8, 6, 5, 4), so the two tables must change together. Unknown codes use the 12-digit
        ' limit.
        Select Case vstrTani
            Case "1"
                decRet = 999999999999D              '999,999,999,999
            Case "2"
                decRet = 999999999D                 '999,999,999
            Case "3"
                decRet = 99999999D                  '99,999,999 
            Case "4"
                decRet = 999999D                    '999,999
            Case "5"
                decRet = 99999D                     '99,999 
            Case "6"
                decRet = 9999D                      '9,999
        End Select

        Return decRet

    End Function

    ''' <summary>
    ''' 桁数の最小値を取得
    ''' </summary>
    ''' <param name="vstrTani">単位</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetNumMinValue(ByVal vstrTani As String) As Decimal
        Dim decRet As Decimal

        decRet = GetNumMaxValue(vstrTani)

        ' The minimum is the negated maximum, so the allowed range is symmetric around zero.
        Return decRet * -1

    End Function

    ''' <summary>
    ''' 単位に応じた桁数
    ''' </summary>
    ''' <param name="vstrTani">単位</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKingakuKetaSu(ByVal vstrTani As String) As Integer
        Dim intRet As Integer = 12

        ' Unknown codes fall back to 12 digits, the same as code "1".
        Select Case vstrTani
            Case "1"
                intRet = 12       '一
            Case "2"
                intRet = 9        '千
            Case "3"
                intRet = 8        '万
            Case "4"
                intRet = 6        '百万
            Case "5"
                intRet = 5        '千万
            Case "6"
                intRet = 4        '億
        End Select

        Return intRet

    End Function

    ''' <summary>
    ''' 制御文字を含まない(改行等を削除する)値を取得
    ''' </summary>
    ''' <param name="vstrOrgVal">変換元文字列</param>
    ''' <returns>制御文字削除後の文字列</returns>
    ''' <remarks></remarks>
    Public Function ReplaceCtlChar(ByVal vstrOrgVal As Object _
                                  ) As String
        ' The Object argument is converted with CType to String, so the value must convert to a
        ' String.
        Dim strRet As String = CType(vstrOrgVal, String)
        ' CRLF pairs are removed before single CR and LF, which also strips any leftover lone
        ' ones; tabs are removed too, but other control characters stay.
        strRet = strRet.Replace(vbCrLf, String.Empty)
        strRet = strRet.Replace(vbTab, String.Empty)
        strRet = strRet.Replace(vbCr, String.Empty)
        strRet = strRet.Replace(vbLf, String.Empty)

        Return strRet
    End Function

    ''' <summary>
    ''' 金額単位取得
    ''' </summary>
    ''' <param name="vstrTani">単位</param>
    ''' <returns>金額単位</returns>
    ''' <remarks></remarks>
    Public Function GetKinGakuTaniLbl(ByVal vstrTani As String) As String
        ' The connection is opened for this lookup and released in Finally, whether or not the
        ' query succeeds.
        Dim objDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSql As New StringBuilder
        Dim dtbTani As New DataTable
        Dim strRet As String = String.Empty

        strSql.Append(" SELECT ")
        strSql.Append("  ObjNml ")
        strSql.Append(" FROM tm_KinGakuTaniKbn ")
        strSql.Append(" WHERE ")
        ' The code value goes through DBConvert.SetSQLStr before it is appended to the SQL text.
        strSql.Append("  ObjCd = ").Append(DBConvert.SetSQLStr(vstrTani))

        Try
            Call objDB.DbConnect()
            dtbTani = objDB.DbSelect(strSql.ToString, dtbTani)
            If dtbTani.Rows.Count > 0 Then
                ' Only the first row is used, wrapped as a label. No row, or a failure reported by
                ' message box, returns an empty string.
                strRet = "（単位：" & dtbTani.Rows(0).Item(0).ToString & "）"
            End If
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        Finally
            Call objDB.DbDispose()
        End Try

        Return strRet

    End Function

    ''' <summary>
    ''' 金額単位取得
    ''' </summary>
    ''' <param name="vstrTani">単位</param>
    ''' <returns>金額単位</returns>
    ''' <remarks></remarks>
    Public Function GetKinGakuTani(ByVal vstrTani As String) As String
        ' Same query and error handling as GetKinGakuTaniLbl, but returns the bare unit name
        ' without the label wrapper.
        Dim objDB As New DBAccess(DBAccess.SQLTimeOutParameter.ShortTime)
        Dim strSql As New StringBuilder
        Dim dtbTani As New DataTable
        Dim strRet As String = String.Empty

        strSql.Append(" SELECT ")
        strSql.Append("  ObjNml ")
        strSql.Append(" FROM tm_KinGakuTaniKbn ")
        strSql.Append(" WHERE ")
        strSql.Append("  ObjCd = ").Append(DBConvert.SetSQLStr(vstrTani))

        Try
            Call objDB.DbConnect()
            dtbTani = objDB.DbSelect(strSql.ToString, dtbTani)
            If dtbTani.Rows.Count > 0 Then
                strRet = dtbTani.Rows(0).Item(0).ToString
            End If
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        Finally
            Call objDB.DbDispose()
        End Try

        Return strRet

    End Function

    ''' <summary>
    ''' グリッドのセル表示をエリアの幅よりも広い場合ツールチップで補足するメソッド
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数オブジェクト</param>
    ''' <param name="rctlGrid">対象のグリッドオブジェクトの参照渡し(C1FlexGrid)</param>
    ''' <param name="rintLastRow">マウスカーソルがあった行数の参照渡し(タブごとに指定が必要)</param>
    ''' <param name="rintLastCol">マウスカーソルがあった列数の参照渡し(タブごとに指定が必要)</param>
    ''' <param name="rttip">ツールチップオブジェクトの参照渡し</param>
    ''' <remarks></remarks>
    Public Sub ShowGridTooltip_MouseMoveEvent(ByVal sender As Object, ByVal e As MouseEventArgs, ByRef rctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, ByRef rintLastRow As Integer, ByRef rintLastCol As Integer, ByRef rttip As ToolTip)
        ' Stays Nothing unless the mouse is over a cell whose text is wider than the cell, and
        ' Nothing clears the tooltip at the end.
        Dim strCellText As String = Nothing

        ' While a mouse button is pressed no text is computed, so any tooltip shown is cleared
        ' below.
        If e.Button = Windows.Forms.MouseButtons.None Then
            Dim intMouseRow As Integer = rctlGrid.MouseRow
            Dim intMouseCol As Integer = rctlGrid.MouseCol

            'マウスイベントによって何度も実行させないため、カーソルが違う場所に移動しない場合はイベントから抜ける
            If intMouseRow = rintLastRow And intMouseCol = rintLastCol Then
                Exit Sub
            Else
                rintLastRow = intMouseRow
                rintLastCol = intMouseCol
            End If
            ' セルの値を取得
            If intMouseRow > -1 And intMouseCol > -1 Then
                strCellText = rctlGrid.GetDataDisplay(intMouseRow, intMouseCol)
                ' セル表示エリアのサイズを取得
                Dim rctCell As System.Drawing.Rectangle = rctlGrid.GetCellRect(intMouseRow, intMouseCol, False)
                ' セル領域はセル結合の場合もあるので、描画領域内に制限する
                rctCell.Intersect(rctlGrid.ClientRectangle)
                ' セル文字列の描画領域を算出
                Dim g As System.Drawing.Graphics = rctlGrid.CreateGraphics()
                ' Try/Finally makes sure the Graphics object from CreateGraphics is disposed even
                ' if measuring fails.
                Try
                    ' 文字列が表示されている部分のセルスタイルを取得
                    Dim rcsStyle As CellStyle = rctlGrid.GetCellStyleDisplay(intMouseRow, intMouseCol)
                    ' 文字列のサイズを測定
                    Dim intStrWidth As Single = g.MeasureString(strCellText, rcsStyle.Font).Width
                    ' Margins and border width are added so the text is compared with the width it
                    ' really needs inside the cell.
                    intStrWidth += rcsStyle.Margins.Left + rcsStyle.Margins.Right + rcsStyle.Border.Width
                    ' 文字列の幅がセル幅以下の場合、ToolTipテキストはNothing
                    If intStrWidth <= rctCell.Width Then
                        strCellText = Nothing
                    End If
                Finally
                    g.Dispose()
                End Try
            End If
        End If
        ' ToolTipテキストがNothingでない場合、設定する
        If Not strCellText Is Nothing And rttip Is Nothing Then
            ' The ToolTip is created on first need and handed back through ByRef, so the caller
            ' keeps one instance per grid.
            rttip = New ToolTip()
        End If
        If Not rttip Is Nothing And Not strCellText Is Nothing Then
            ' SetToolTip is called only when the text changes, which avoids resetting the
            ' tooltip's display timer.
            If rttip.GetToolTip(rctlGrid) <> strCellText Then
                rttip.SetToolTip(rctlGrid, strCellText)
            End If
            ' ToolTipテキストがNothingの場合、ToolTipを表示しない
        ElseIf Not rttip Is Nothing And strCellText Is Nothing Then
            ' Passing Nothing removes the grid's tooltip text.
            rttip.SetToolTip(rctlGrid, strCellText)
        End If
    End Sub

    ''' <summary>
    ''' ToolTipテキストを取得する。
    ''' </summary>
    ''' <param name="vstrKey">キー文字列</param>
    ''' <param name="vstrType">キー文字列の状態 1:長い文言,2:短い文言</param>
    ''' <returns>ToolTipテキスト(String)</returns>
    ''' <remarks></remarks>
    Public Function GetToolTipText(ByVal vstrKey As String, ByVal vstrType As String) As String
        Dim strXmlFilePath As String = ""
        Dim strValue As String = ""
        Dim strRootNode As String = ""
        Dim strXmlName As String = ""

        Try
            ' Type "1" reads ToolTipText.config; any other value reads DisClaimerText.config, both
            ' from the startup folder.
            If vstrType.Equals("1") Then
                strRootNode = pcstrXMLRootNodeToolTip
                strXmlName = Application.StartupPath & "\" & pcstrXMLFileNameToolTip
            Else
                strRootNode = pcstrXMLRootNodeDisClaimer
                strXmlName = Application.StartupPath & "\" & pcstrXMLFileNameDisClaimer
            End If

            strXmlFilePath = strRootNode & "." & vstrKey
            ' Dots in the key become XPath steps. Example: key "frmA.Sec1" with type "1" becomes
            ' "/ToolTipText/frmA/Sec1".
            strXmlFilePath = "/" & strXmlFilePath.Replace(".", "/")
            strValue = GetXmlValue(strXmlName, strXmlFilePath)
        Catch ex As IO.FileNotFoundException
            ' ファイルが見つからなかった場合はトップのToolTipだけの文字列にする
            If InStr(Trim(vstrKey), ".Sec") > 0 Then
                strValue = "0"
            Else
                strValue = ""
            End If
        Catch ex As XmlException
            ' マッチする要素が見つからなかった場合はサマリーのToolTipだけの文字列にする
            If InStr(Trim(vstrKey), ".Sec") > 0 Then
                strValue = "0"
            Else
                strValue = ""
            End If
        Catch ex As Exception
            ' その他発生した例外
            Throw ex
        End Try

        Return strValue

    End Function

    ''' <summary>
    ''' Loads the XML file on every call and returns the InnerText of the first node that matches
    ''' the XPath, or an empty string when none matches.
    ''' </summary>
    Private Function GetXmlValue(ByVal xmlFilePath As String, ByVal xmlPath As String) As String

        Dim doc As New XmlDocument
        Dim nodeX As XmlNode = Nothing
        Dim nodesX As XmlNodeList = Nothing

        Dim value As String = ""

        Try

            ' With no resolver, external references in the file are not fetched while loading.
            doc.XmlResolver = Nothing
            doc.Load(xmlFilePath)

            nodesX = doc.SelectNodes(xmlPath)

            ' Only the first match is used; the loop exits at once.
            For Each nodeX In nodesX
                value = nodeX.InnerText
                Exit For
            Next

        Catch ex As Exception
            Throw ex
        Finally
            If nodeX IsNot Nothing Then
                nodeX = Nothing
            End If
            If nodesX IsNot Nothing Then
                nodesX = Nothing
            End If
            If doc IsNot Nothing Then
                doc = Nothing
            End If
        End Try

        Return value

    End Function

    ''' <summary>
    ''' ToolTipテキストを取得して、パラメータに応じて桁数を入力する。
    ''' </summary>
    ''' <param name="vstrFunctionID">機能ID</param>
    ''' <param name="vstrMessageNo">メッセージNo</param>
    ''' <param name="vstrParam1">{0}</param>
    ''' <param name="vstrParam2">{1}</param>
    ''' <param name="vstrParam3">{2}</param>
    ''' <param name="vstrParam4">{3}</param>
    ''' <param name="vstrParam5">{4}</param>
    ''' <param name="vstrParam6">{5}</param>
    ''' <returns>生成したメッセージ（String)</returns>
    ''' <remarks></remarks>
    Public Function ReplaceParamText(ByVal vstrFunctionID As String, _
                                     ByVal vstrMessageNo As String, _
                                     Optional ByVal vstrParam1 As String = "", _
                                     Optional ByVal vstrParam2 As String = "", _
                                     Optional ByVal vstrParam3 As String = "", _
                                     Optional ByVal vstrParam4 As String = "", _
                                     Optional ByVal vstrParam5 As String = "", _
                                     Optional ByVal vstrParam6 As String = "" _
                                     ) As String
        Dim strRet As String = ""

        ' Placeholders are plain text tokens replaced with String.Replace, not String.Format, so
        ' other braces in the message need no escaping.
        Dim strA As String = "{0}"
        Dim strB As String = "{1}"
        Dim strC As String = "{2}"
        Dim strD As String = "{3}"
        Dim strE As String = "{4}"
        Dim strF As String = "{5}"


        Try
            ' Messages always come from the DisClaimerText file (type "2"). The two IDs are joined
            ' with no separator, so any path dot must be inside one of the arguments.
            strRet = GetToolTipText(vstrFunctionID & vstrMessageNo, "2").Trim

            If Not String.IsNullOrEmpty(strRet) Then
                ' Parameters left out default to empty, so their placeholders are removed.
                ' Example: "{0}は{1}桁以内" with ("金額", "12") gives "金額は12桁以内".
                strRet = strRet.Replace(strA, vstrParam1)
                strRet = strRet.Replace(strB, vstrParam2)
                strRet = strRet.Replace(strC, vstrParam3)
                strRet = strRet.Replace(strD, vstrParam4)
                strRet = strRet.Replace(strE, vstrParam5)
                strRet = strRet.Replace(strF, vstrParam6)
            End If

        Catch ex As Exception
            ' 取得できない場合は空文字を返す
            Return String.Empty
        End Try

        Return strRet

    End Function

    ''' <summary>
    ''' インストールされている現行ファイルのバージョン取得
    ''' </summary>
    ''' <param name="strSection"></param>
    ''' <param name="strEntry"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetProfileString(ByVal strSection As String, ByVal strEntry As String, ByVal strFilePath As String) As Object

        ' Late-bound Object variables; the string and array operations below work through VB
        ' runtime conversion.
        Dim res As Object
        Dim strStr As Object

        Dim aryRead As Object
        Dim strWorks As Object

        Dim i As Object
        Dim blnEgFlg As Object

        Try
            '需要設定ファイル読み込み
            Dim CLSID_FileSystemObject As New System.Guid("0D43FE01-F093-11CF-8940-00A0C9054228")
            ' The INI file is read whole through the Scripting.FileSystemObject COM library in
            ' ANSI mode (TristateFalse); the create flag False means a missing file raises an
            ' error.
            Dim api As Scripting.FileSystemObject = CType(CreateObject("Scripting.FileSystemObject"), Scripting.FileSystemObject)
            Dim objReadFile As Object = api.OpenTextFile(strFilePath, Scripting.IOMode.ForReading, False, Scripting.Tristate.TristateFalse)

            Try
                ' Lines are split on CRLF only, so a file with bare LF line endings is read as a
                ' single line.
                aryRead = Split(objReadFile.ReadAll, vbCrLf)
            Finally
                ' The inner Finally closes the file even if reading fails.
                objReadFile.Close()
            End Try

            ' Returns an empty string when the section or the entry is not found.
            res = String.Empty
            blnEgFlg = False

            For i = 0 To UBound(aryRead)

                ' Entries are examined only after the section header is found; scanning stops at
                ' the next line that starts with "[".
                If blnEgFlg Then
                    '次のセクションに達した場合は終了
                    If Left(aryRead(i), 1) = "[" Then Exit For

                    strStr = LTrim(aryRead(i))
                    '指定されたentryと一致するか
                    If Left(strStr, Len(strEntry)) = strEntry Then
                        ' The limit of 2 keeps any further "=" in the value. Example: "Path = a=b"
                        ' gives "a=b".
                        strWorks = Split(strStr, "=", 2)
                        If Trim(strWorks(0)) = strEntry Then
                            If UBound(strWorks) = 1 Then
                                res = Trim(strWorks(1))
                                Exit For
                            End If
                        End If
                    End If
                End If
                ' The header must match the whole line exactly, with no spaces around it, and is
                ' tested after the entry check so the header line itself is never read as an
                ' entry.
                If aryRead(i) = "[" & strSection & "]" Then blnEgFlg = True
            Next i
        Catch ex As Exception
            ' Every failure, including a malformed file, is reported with this one message and the
            ' original exception is dropped.
            Throw New Exception("設定ファイルが存在しません。")
        End Try
        Return res
    End Function

#End Region

End Module
