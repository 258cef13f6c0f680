' Edits the detail records in ShinkokushoInputData.HtsB14x06MeisaiData on the sheet
' shtSonEkiChosei, three details at a time. A one-column totals sheet, shtSonEkiChoseiGokei, sits
' beside it, and the scrollbar hsbSonEkiChosei chooses which details are shown. Each detail takes
' two sheet columns and 27 rows, and the scrollbar value is copied into dataIndex. SetDataMeisai
' writes details dataIndex to dataIndex + 2 into columns 0, 2 and 4, and GetDataMeisai reads their
' input rows back into the data. A change to an input row runs CalcBeppyo, which stores the sheet,
' calls the HtsB14x06CalcLogicGW calculation and refills both sheets; while IsSettingData is True
' the event handlers ignore the refill. Function keys add, insert, delete and scroll details,
' toggle overwrite on result cells and page the guides for rows 2 and 18, and a snapshot taken on
' save lets a cancelled close restore the earlier details.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle

''' <summary>
''' The class overrides the page hooks of frmHtsTreePageBase (PageBeforeSelect, PageAfterSelect,
''' PageCheck, PageSave, PageCloseAfter) and handles the function-key events that base raises.
''' </summary>
<ClassVersion("11.4.1")> _
Public Class frmHtsB14x06
    Inherits frmHtsTreePageBase

#Region " 列挙体定義 "

    ''' <summary>
    ''' Each value equals the MeisaiSheetRow value of the same item. The totals therefore stay level
    ''' with the detail rows while the two sheets share one vertical scroll position.
    ''' </summary>
    Private Enum GokeiSheetRow
        TokiSonkinSannyuGaku = 9
        TokiEkikinSannyuGaku = 11
        RiekiChoseiKishuEkikinFusannyuGaku = 12
        RiekiChoseiTokiEkikinSannyuGaku = 13
        RiekiChoseiYokukiEkikinSannyuGaku = 14
        SonshitsuChoseiKishuSonkinFusannyuGaku = 15
        SonshitsuChoseiTokiSonkinSannyuGaku = 16
        SonshitsuChoseiYokukiSonkinSannyuGaku = 17
    End Enum

    ''' <summary>
    ''' 列の開始index
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum MeisaiColumnStartIndex

        ''' <summary>１つ目</summary>
        Meisai1 = 0
        ''' <summary>２つ目</summary>
        Meisai2 = 2
        ''' <summary>３つ目</summary>
        Meisai3 = 4
    End Enum

    ''' <summary>
    ''' 行のindex
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum MeisaiSheetRow
        ''' <summary>明細ID</summary>
        MeisaiID = 0
        ''' <summary>譲受法人名</summary>
        YuzuriukeHojinName = 1
        ''' <summary>譲渡資産の種類</summary>
        JotoShisanShurui = 2
        ''' <summary>譲渡年月日</summary>
        JotoDate = 3
        ''' <summary>譲渡対価の額</summary>
        JotoTaikaGaku = 4
        ''' <summary>譲渡原価の額</summary>
        JotoGenkaGaku = 5
        ''' <summary>調整前譲渡利益額</summary>
        ChoseimaeJotoRiekiGaku = 6
        ''' <summary>圧縮記帳等による損金算入額</summary>
        AsshukukichoSonkinSannyuGaku = 7
        ''' <summary>譲渡利益額</summary>
        JotoRiekiGaku = 8
        ''' <summary>当期損金算入額</summary>
        TokiSonkinSannyuGaku = 9
        ''' <summary>譲渡損失額</summary>
        JotoSonshitsuGaku = 10
        ''' <summary>当期益金算入額</summary>
        TokiEkikinSannyuGaku = 11
        ''' <summary>利益調整 期首益金不算入額</summary>
        RiekiChoseiKishuEkikinFusannyuGaku = 12
        ''' <summary>利益調整 当期益金算入額</summary>
        RiekiChoseiTokiEkikinSannyuGaku = 13
        ''' <summary>利益調整 翌期益金算入額</summary>
        RiekiChoseiYokukiEkikinSannyuGaku = 14
        ''' <summary>損失調整 期首損金不算入額</summary>
        SonshitsuChoseiKishuSonkinFusannyuGaku = 15
        ''' <summary>損失調整 当期損金算入額</summary>
        SonshitsuChoseiTokiSonkinSannyuGaku = 16
        ''' <summary>損失調整 翌期損金算入額</summary>
        SonshitsuChoseiYokukiSonkinSannyuGaku = 17

        ''' <summary>調整事由</summary>
        TokiChoseiJiyu = 18
        ''' <summary>簡便法(減価償却資産) 償却期間</summary>
        KambenGenkaShokyakuKikan = 19
        ''' <summary>簡便法(減価償却資産) 当期の月数</summary>
        KambenGenkaTokiTsukisu = 20
        ''' <summary>簡便法(減価償却資産) 当期益金算入額</summary>
        KambenGenkaTokiEkikinSannyuGaku = 21
        ''' <summary>簡便法(減価償却資産) 当期損金算入額</summary>
        KambenGenkaTokiSonkinSannyuGaku = 22
        ''' <summary>簡便法(繰延資産) 支出期間</summary>
        KambenKurinobeShishutsuKikan = 23
        ''' <summary>簡便法(繰延資産) 当期の月数</summary>
        KambenKurinobeTokiTsukisu = 24
        ''' <summary>簡便法(繰延資産) 当期益金算入額</summary>
        KambenKurinobeTokiEkikinSannyuGaku = 25
        ''' <summary>簡便法(繰延資産) 当期損金算入額</summary>
        KambenKurinobeTokiSonkinSannyuGaku = 26
    End Enum

    ''' <summary>
    ''' Chooses which pick list CreateGuideData builds: Shurui feeds guiShurui on row 2 and Jiyu
    ''' feeds guiJiyu on row 18.
    ''' </summary>
    Private Enum GuideTypeKbn
        Shurui = 1
        Jiyu = 2
    End Enum

    ''' <summary>
    ''' CreateGuideData writes each value into the Code column of one guide row, paired with its
    ''' display name.
    ''' </summary>
    Private Enum GuideShuruiKbn
        KoteiShisan = 1
        Tochi = 2
        YukaShoken = 3
        KinsenSaiken = 4
        KurikoshiShisan = 5
    End Enum

    ''' <summary>
    ''' Same role as GuideShuruiKbn, for the row-18 guide; the numeric values become the codes
    ''' offered by guiJiyu.
    ''' </summary>
    Private Enum GuideJiyuKbn
        Joto = 1
        Shokyaku = 2
        HyokaGae = 3
        Kashidaore = 4
        Jokyo = 5
    End Enum

#End Region

#Region " 定数 "

    ''' <summary>
    ''' Number of details shown at once. It sets how far the data is padded (at least three rows),
    ''' the scroll range (detail count minus three) and the page step of the scrollbar.
    ''' </summary>
    Private Const MaxDisplayCount As Integer = 3
    ''' <summary>
    ''' A detail at data index i sits at sheet column (i - dataIndex) * 2. Its even column holds the
    ''' values, and on rows 2 and 18 the guide code; the odd column holds the chosen name on those
    ''' two rows. Example: dataIndex 1, detail index 3 is drawn at column 4.
    ''' </summary>
    Private Const MeisaiColumnCount As Integer = 2
#End Region

#Region " メンバ変数 "

    ''' <summary>
    ''' Each observer links one guide control to the sheet. It shows the guide, receives leave-cell
    ''' notifications and turns a guide close into a GuideResult that holds the focus target.
    ''' </summary>
    Private guiShuruiObserver As HtsGuideObserver
    Private guiJiyuObserver As HtsGuideObserver

    ''' <summary>
    ''' Built once in MyLoad and passed to ShowGuide each time a code cell on row 2 or row 18 is
    ''' entered.
    ''' </summary>
    Private guideShuruiData As New GuideResultData
    Private guideJiyuData As New GuideResultData

    ''' <summary>
    ''' Highest MeisaiID in use, where -1 means none, so the first row created gets ID 0.
    ''' CreateNewMeisaiRow adds one, DeleteMeisaiRow subtracts one, and the renumbering in
    ''' GetDataMeisai resets it.
    ''' </summary>
    Private m_MaxMeisaiID As Integer = -1
    ''' <summary>
    ''' Data index of the detail shown in columns 0-1. The scrollbar ValueChanged handler keeps it
    ''' equal to hsbSonEkiChosei.Value, and SetDataMeisai resets it to 0 on page select.
    ''' </summary>
    Private dataIndex As Integer = 0
    ''' <summary>
    ''' Nesting depth of SheetRedrawChange(False) calls that have not yet been matched by a True.
    ''' </summary>
    Private redrawChangeCount As Integer = 0

    ''' <summary>
    ''' True while an F6, F7 or F8 handler runs. During that time the guide-close handlers skip the
    ''' NameControl focus move, so the cursor position set by the function key is kept.
    ''' </summary>
    Private isFunctionShoriKbn As Boolean = False

#End Region

#Region " コンストラクタ "

    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
    End Sub

#End Region

#Region " プロパティ "

    ''' <summary>
    ''' DirectCast throws if HtsData holds another type. The cast is repeated on every access rather
    ''' than cached.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' Read through on each access, so once GetDataMeisai or PageCloseAfter assigns a new
    ''' HtsB14x06MeisaiData, every later use of MeisaiData sees the new set.
    ''' </summary>
    Private ReadOnly Property MeisaiData As HtsB14x06MeisaiData
        Get
            Return ShinkokushoInputData.HtsB14x06MeisaiData
        End Get
    End Property

    Private Property MaxMeisaiID() As Integer
        Get
            Return m_MaxMeisaiID
        End Get
        Set(ByVal value As Integer)
            m_MaxMeisaiID = value
        End Set
    End Property

#End Region

#Region " ページ共通処理 "

    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Returns True when PageCheck reports a failed validation, and nothing else happens in
        ' that case. Otherwise it saves the sheet into the data, recalculates, disables F9 and
        ' returns the default value False; an exception is shown and also ends with False.
        Try
            If PageCheck() Then
                Return True
            End If
            PageSave()
            SetF9KeyDisable()
        Catch ex As Exception
            ' Exceptions are caught here and reported through UIUtil instead of being propagated.
            ' The event handlers below follow the same pattern.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ遷移後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' Runs each time the page is shown. It recalculates, refills both sheets from the first
        ' detail and enables F9, which PageBeforeSelect disables again when the page is left.
        Try
            If ShinkokushoInputData IsNot Nothing Then
                '初期表示して金額欄未入力でF３でページ遷移し戻ってきたときにチェック操作を行うようにする
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

                ' SetData(True) rewinds to the first detail, recomputes the scroll range, pads the
                ' data to three details and fills both sheets with IsSettingData raised.
                SetData(True)
            End If

            ' The view is reset to the top-left, and the cursor is placed on row 1 of the first
            ' detail, the first row Tab walks through.
            shtSonEkiChosei.TopLeft = New Position(0, 0)
            shtSonEkiChosei.ActivePosition = New Position(0, 1)
            'F9キー有効
            SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' チェック処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        ' The True/False sense is reversed here: True means the page failed its check. Validate
        ' returning False means a control refused validation. An exception leaves the default
        ' value False.
        Try
            If Not [Validate]() Then
                Return True
            End If
            Return False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' 保存処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' GetData(True) stores the visible details, snapshots the data for PageCloseAfter and
        ' strips blank details. CalcControl then runs on the data stored this way. The function
        ' returns the default value False.
        GetData(True)
        CalcControl()
    End Function

    ''' <summary>
    ''' フォーカス移動処理のカスタマイズ
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Wraps focus between btnAffirmation and the sheet. Tab goes to row 1 of the first detail
        ' and scrolls to the first details. Shift+Tab or Shift+Enter goes to row 23 of the third
        ' shown detail and scrolls to the last details. Returning True marks the key as handled;
        ' other keys and other controls go to the base class.
        If Me.ActiveControl Is btnAffirmation Then
            If keyData = Keys.Tab Then
                ' Only the row offset is reset; the column offset is kept.
                shtSonEkiChosei.TopLeft = New Position(shtSonEkiChosei.TopLeft.Column, 0)
                shtSonEkiChosei.ActivePosition = New Position(0, 1)
                shtSonEkiChosei.Focus()

                'フレームシートの先頭へ移動
                MoveScrollEvent(System.Windows.Forms.ScrollEventType.ThumbPosition, hsbSonEkiChosei.Minimum)

            ElseIf keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                'シート選択範囲にすべてのセルを設定しなおす
                shtSonEkiChosei.PlaceCell(New Position(4, 26), CellLocation.BottomRight)
                ' PlaceCell first brings row 26 of column 4 to the bottom of the view, so the
                ' lower part of that detail is visible when the cursor lands on row 23.
                shtSonEkiChosei.ActivePosition = New Position(4, 23)
                shtSonEkiChosei.Focus()

                'フレームシートの最末尾へ移動
                MoveScrollEvent(System.Windows.Forms.ScrollEventType.ThumbPosition, hsbSonEkiChosei.Maximum)

            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
        Return True
    End Function

    ''' <summary>
    ''' GetDataMeisai(True) fills this snapshot with a copy of the detail data and the MaxMeisaiID
    ''' value. PageCloseAfter then restores it or discards it.
    ''' </summary>
    Private tempMeisaiData As HtsB14x06MeisaiData
    Private tempMaxMeisaiID As Integer

    ''' <summary>
    ''' ページを閉じた後処理
    ''' </summary>
    ''' <param name="isCancel"></param>
    ''' <remarks></remarks>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' On cancel, the copy taken at the last save replaces the live detail data and
        ' MaxMeisaiID, and the base close logic runs. On a normal close the snapshot is dropped,
        ' and the base method is not called from here.
        If isCancel Then
            ShinkokushoInputData.HtsB14x06MeisaiData = tempMeisaiData
            m_MaxMeisaiID = tempMaxMeisaiID
            MyBase.PageCloseAfter(isCancel)
        Else
            tempMeisaiData = Nothing
            tempMaxMeisaiID = -1
        End If
    End Sub

#End Region

#Region " イベント処理定義 "

    ''' <summary>
    ''' ロード時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Enter does not move focus out of the sheet, and Tab moves from cell to cell instead of
        ' leaving the control. Leaving the sheet by Tab is done explicitly in the KeyDown handler
        ' through SelectNextControl.
        Try
            Dim columnIndex As Integer = 0
            shtSonEkiChosei.Controller.IsFocusMoveOnEnter = False
            shtSonEkiChosei.Controller.IsCellMoveOnTab = True
            shtSonEkiChosei.Controller.IsMoveOnTab = False

            '入力制御
            shtSonEkiChosei.Controller.InitCell()


            ' The observers must exist before any cell is entered, because the Enter, EnteredCell
            ' and LeaveCell handlers call them without a null check.
            guiShuruiObserver = New HtsGuideObserver(Me, guiShurui)
            guiJiyuObserver = New HtsGuideObserver(Me, guiJiyu)

            'タイトル設定
            guiShurui.GuideTitle = "資産の種類"
            guiJiyu.GuideTitle = "調整事由"

            '案内データ作成
            guideShuruiData.GuideView = CreateGuideData(GuideTypeKbn.Shurui)
            guideJiyuData.GuideView = CreateGuideData(GuideTypeKbn.Jiyu)

            'シートの関連付け
            guiShurui.TargetWorkSheet = shtSonEkiChosei
            guiJiyu.TargetWorkSheet = shtSonEkiChosei

            ' The loop runs three times (0 To 2) while columnIndex steps through 0, 2 and 4, so
            ' rows 13 and 16 of every shown detail become result cells. IsResultCell later uses
            ' these cells to decide where F5 is offered. On the third pass no Select case matches
            ' and columnIndex stays at 4.
            For ii As Integer = 0 To MeisaiColumnCount
                shtSonEkiChosei.Controller.SetResultCell(New Position(columnIndex, MeisaiSheetRow.RiekiChoseiTokiEkikinSannyuGaku), True)
                shtSonEkiChosei.Controller.SetResultCell(New Position(columnIndex, MeisaiSheetRow.SonshitsuChoseiTokiSonkinSannyuGaku), True)

                Select Case columnIndex
                    Case MeisaiColumnStartIndex.Meisai1
                        columnIndex = MeisaiColumnStartIndex.Meisai2
                    Case MeisaiColumnStartIndex.Meisai2
                        columnIndex = MeisaiColumnStartIndex.Meisai3
                End Select
            Next

            btnAffirmation.MoveShiftEnter = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The totals sheet follows the detail sheet's top row and always stays at column 0.
    ''' shtSonEkiChoseiGokei_Scroll copies the row offset the other way, so both sheets show the
    ''' same rows whichever one is scrolled.
    ''' </summary>
    Private Sub shtSonEkiChosei_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtSonEkiChosei.Scroll
        Try
            'シートスクロールに応じて合計シートの表示行を制御

            'シートスクロールはシート機能にて、行列のスクロールバーをシートのマージンに表示せず完全に非表示としている。
            'バーを非表示とすることにより、最左列、最上段へのスクロールを行っていないため、非表示範囲の行列がシートに隠れて表示されてしまう。
            'この為、合計シートはシートの最左列・最上段のみ見せなければよいが、それでは表示桁が足らない。
            '要件としても最上段・最左列は現行最険クライアントにて表示されているため、上下方向については現行フレームシートのイベントから移植し、
            '左右方向は常に0列目を表示先頭としてシート機能で処理を行わせることとする。

            '処理としてはシート自体のスクロールへ任せた後に、合計シートの行位置のみ合わせる
            shtSonEkiChoseiGokei.TopLeft = New Position(0, shtSonEkiChosei.TopLeft.Row)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6-F8, SF6 and SF7 are always enabled. On the even (code) column of row 2 or row 18, the
    ''' guide keys are enabled as well, the matching guide is aimed at the cell and shown, and the
    ''' handler ends there. On rows 13 and 16, F5 is enabled only when the cell is a result cell.
    ''' </summary>
    Private Sub shtSonEkiChosei_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSonEkiChosei.Enter
        Try
            EnabledFunction()
            Select Case shtSonEkiChosei.ActivePosition.Column Mod MeisaiColumnCount
                Case 0
                    If shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.JotoShisanShurui Then
                        EnabledFunctionGuide()
                        '資産の種類---------------------------------------------------------------------------------
                        guiShurui.TargetWorkSheetPosition = shtSonEkiChosei.ActivePosition
                        guiShuruiObserver.ShowGuide(guideShuruiData)
                        '案内を表示する
                        Return
                        '-------------------------------------------------------------------------------------------
                    End If
            End Select
            Select Case shtSonEkiChosei.ActivePosition.Column Mod MeisaiColumnCount
                Case 0
                    If shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.TokiChoseiJiyu Then
                        EnabledFunctionGuide()
                        '調整事由---------------------------------------------------------------------------------
                        guiJiyu.TargetWorkSheetPosition = shtSonEkiChosei.ActivePosition
                        guiJiyuObserver.ShowGuide(guideJiyuData)
                        '案内を表示する
                        Return
                        '-------------------------------------------------------------------------------------------
                    End If
            End Select

            If shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.RiekiChoseiTokiEkikinSannyuGaku _
                OrElse shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.SonshitsuChoseiTokiSonkinSannyuGaku Then
                If shtSonEkiChosei.Controller.IsResultCell(shtSonEkiChosei.ActivePosition) Then
                    '入力切替
                    EnabledFunctionResult()
                End If
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Reverses what shtSonEkiChosei_Enter turned on. On a code cell of row 2 or row 18 it stops
    ''' after disabling the guide keys, so F5 is disabled only on result cells.
    ''' </summary>
    Private Sub shtSonEkiChosei_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSonEkiChosei.Leave
        Try
            DisabledFunction()
            Select Case shtSonEkiChosei.ActivePosition.Column Mod MeisaiColumnCount
                Case 0
                    If shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.JotoShisanShurui _
                        OrElse shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.TokiChoseiJiyu Then
                        DisabledFunctionGuide()
                        Return
                    End If
            End Select
            If shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.RiekiChoseiTokiEkikinSannyuGaku _
                OrElse shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.SonshitsuChoseiTokiSonkinSannyuGaku Then
                If shtSonEkiChosei.Controller.IsResultCell(shtSonEkiChosei.ActivePosition) Then
                    '入力切替
                    DisabledFunctionResult()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on each cell move inside the sheet with the same steps as shtSonEkiChosei_Enter, so the
    ''' key bar and the guides follow the cursor.
    ''' </summary>
    Private Sub shtSonEkiChosei_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSonEkiChosei.EnteredCell
        Try
            EnabledFunction()
            Select Case shtSonEkiChosei.ActivePosition.Column Mod MeisaiColumnCount
                Case 0
                    If shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.JotoShisanShurui Then
                        EnabledFunctionGuide()
                        '資産の種類---------------------------------------------------------------------------------
                        guiShurui.TargetWorkSheetPosition = shtSonEkiChosei.ActivePosition
                        guiShuruiObserver.ShowGuide(guideShuruiData)
                        '案内を表示する
                        Return
                        '-------------------------------------------------------------------------------------------
                    End If
            End Select
            Select Case shtSonEkiChosei.ActivePosition.Column Mod MeisaiColumnCount
                Case 0
                    If shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.TokiChoseiJiyu Then
                        EnabledFunctionGuide()
                        '調整事由---------------------------------------------------------------------------------
                        guiJiyu.TargetWorkSheetPosition = shtSonEkiChosei.ActivePosition
                        guiJiyuObserver.ShowGuide(guideJiyuData)
                        '案内を表示する
                        Return
                        '-------------------------------------------------------------------------------------------
                    End If
            End Select

            If shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.RiekiChoseiTokiEkikinSannyuGaku _
                OrElse shtSonEkiChosei.ActivePosition.Row = MeisaiSheetRow.SonshitsuChoseiTokiSonkinSannyuGaku Then
                If shtSonEkiChosei.Controller.IsResultCell(shtSonEkiChosei.ActivePosition) Then
                    '入力切替
                    EnabledFunctionResult()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The position is read once and used for every check below; the code treats it as the cell
    ''' being left.
    ''' </summary>
    Private Sub shtSonEkiChosei_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtSonEkiChosei.LeaveCell
        Try
            Dim ActivePosition As Position = shtSonEkiChosei.ActivePosition
            DisabledFunction()
            If ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso ActivePosition.Row = MeisaiSheetRow.JotoShisanShurui Then
                DisabledFunctionGuide()
                ' The observer is told how the code cell was left (mouse click, backward move or
                ' Tab) only while the sheet itself has focus. Other kinds of move send no
                ' notification.
                If e.MoveStatus = MoveStatus.Click AndAlso shtSonEkiChosei.Focused Then
                    'マウスクリックによるセル移動 時の対象答案検索処理
                    guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                ElseIf e.MoveStatus = MoveStatus.Prev AndAlso shtSonEkiChosei.Focused Then
                    guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                ElseIf e.MoveStatus = MoveStatus.Tab AndAlso shtSonEkiChosei.Focused Then
                    guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If

            ElseIf ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso ActivePosition.Row = MeisaiSheetRow.TokiChoseiJiyu Then
                DisabledFunctionGuide()
                If e.MoveStatus = MoveStatus.Click AndAlso shtSonEkiChosei.Focused Then
                    'マウスクリックによるセル移動 時の対象答案検索処理
                    guiJiyuObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                ElseIf e.MoveStatus = MoveStatus.Prev AndAlso shtSonEkiChosei.Focused Then
                    guiJiyuObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                ElseIf e.MoveStatus = MoveStatus.Tab AndAlso shtSonEkiChosei.Focused Then
                    guiJiyuObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If
            ElseIf ActivePosition.Row = MeisaiSheetRow.RiekiChoseiTokiEkikinSannyuGaku _
                OrElse ActivePosition.Row = MeisaiSheetRow.SonshitsuChoseiTokiSonkinSannyuGaku Then
                If shtSonEkiChosei.Controller.IsResultCell(ActivePosition) Then
                    '入力切替
                    DisabledFunctionResult()
                End If
            End If

            ' A change is committed on leaving the cell. Rows listed in IsCalcCallNeed run a full
            ' recalculation, and other rows are only stored. Modified is then cleared, so
            ' shtSonEkiChosei_Validating does not process the same change again.
            If shtSonEkiChosei.Modified Then
                If IsCalcCallNeed(ActivePosition.Column, ActivePosition.Row) Then
                    '計算が必要な項目が変更されている場合
                    CalcBeppyo()
                Else
                    '計算が必要ない場合、データ構造へ保持だけ行う
                    GetData(False)
                End If
                shtSonEkiChosei.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' Replaces the sheet's Tab/Enter navigation with a fixed path through each detail's input rows
    ''' and across details, and adjusts Up, Down, Left, Right and Delete. With Ctrl held, Tab and
    ''' Enter are not touched. A branch that returns before Handled is set leaves the key to the
    ''' sheet's own handling.
    ''' </summary>
    Private Sub shtGenkaShokyaku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtSonEkiChosei.KeyDown
        Try

            Dim ViewTopLeft As Position = shtSonEkiChosei.TopLeft
            Dim ActivePosition As Position = shtSonEkiChosei.ActivePosition

            '入力画面での入力後のキー操作を操作フィルタにより動作を修正する
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Return Then
                If e.Control Then
                    'Ctrlキーが押されていた場合
                    Return
                Else
                    If Not e.Shift Then
                        '通常のタブキー
                        Select Case ActivePosition.Row
                            ' From row 1 the cursor goes to the even column of row 2, the code
                            ' cell, and EnteredCell then opens the guide there.
                            Case MeisaiSheetRow.YuzuriukeHojinName
                                '資産の種類へ移動
                                shtSonEkiChosei.ActivePosition = New Position(ActivePosition.Column, 2)
                            ' On the code cell the key is left unhandled by this handler. On the
                            ' name cell, NextCellNoSelect moves the cursor on.
                            Case MeisaiSheetRow.JotoShisanShurui
                                '資産の種類のためガイド全体の入力が終わるまではタブで行を移動する必要がある
                                '行位置は2段目を維持する
                                If ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                                    'ガイドのコードセルなので、行移動は行わず終了
                                    Return
                                ElseIf ActivePosition.Column Mod MeisaiColumnCount = 1 Then
                                    '次のcellへ(カーソルが右へ)
                                    shtSonEkiChosei.KeyAction(KeyAction.NextCellNoSelect)
                                End If
                            ' Tab from row 16 jumps to the code cell of row 18, so row 17 is not
                            ' visited.
                            Case MeisaiSheetRow.SonshitsuChoseiTokiSonkinSannyuGaku
                                '調整事由へ移動
                                shtSonEkiChosei.ActivePosition = New Position(ActivePosition.Column, 18)

                            Case MeisaiSheetRow.TokiChoseiJiyu
                                '調整事由のためガイド全体の入力が終わるまではタブで行を移動する必要がある
                                If ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                                    'ガイドのコードセルなので、行移動は行わず終了
                                    Return
                                ElseIf ActivePosition.Column Mod MeisaiColumnCount = 1 Then
                                    '次のcellへ(カーソルが右へ)
                                    shtSonEkiChosei.KeyAction(KeyAction.NextCellNoSelect)
                                End If

                            ' From row 19 the view is first scrolled so row 26 of this column is
                            ' at the bottom, and then the cursor advances.
                            Case MeisaiSheetRow.KambenGenkaShokyakuKikan
                                shtSonEkiChosei.PlaceCell(New Position(ActivePosition.Column, 26), CellLocation.BottomRight)
                                shtSonEkiChosei.KeyAction(KeyAction.NextCellNoSelect)
                            ' Row 23 ends a detail's Tab path. Columns 0 and 2 jump to row 1 of
                            ' the next shown detail, with the view back at the top. In column 4
                            ' the view scrolls one detail right when more exist, and the cursor
                            ' stays at row 1 of column 4, which now shows the next detail. At the
                            ' last detail, focus leaves for the next control. Example: five
                            ' details, dataIndex 1, Tab on (4, 23) scrolls to 2 and lands on the
                            ' fifth detail.
                            Case MeisaiSheetRow.KambenKurinobeShishutsuKikan
                                Select Case ActivePosition.Column
                                    Case 0
                                        '次の明細へ
                                        'データ構造での幅に対して右端に列がある場合は幅を左端に移し(この処理ではY座標は0のまま)
                                        '同時にフォーカスを移し、Xだけスクロールした状態とする。
                                        shtSonEkiChosei.TopLeft = New Position(shtSonEkiChosei.TopLeft.Column, 0)
                                        shtSonEkiChosei.ActivePosition = New Position(2, 1)
                                    Case 2
                                        '次の明細へ
                                        'データ構造での幅に対して右端に列がある場合は幅を左端に移し(この処理ではY座標は0のまま)
                                        '同時にフォーカスを移し、Xだけスクロールした状態とする。
                                        shtSonEkiChosei.TopLeft = New Position(shtSonEkiChosei.TopLeft.Column, 0)
                                        shtSonEkiChosei.ActivePosition = New Position(4, 1)
                                    Case 4
                                        If hsbSonEkiChosei.Value < hsbSonEkiChosei.Maximum Then
                                            shtSonEkiChosei.TopLeft = New Position(shtSonEkiChosei.TopLeft.Column, 0)
                                            shtSonEkiChosei.ActivePosition = New Position(4, 1)

                                            '次の明細へ
                                            'データ構造での幅に対して右端に列がある場合は幅を左端に移し(この処理ではY座標は0のまま)
                                            '同時にフォーカスを移し、Xだけスクロールした状態とする。
                                            MoveScrollEvent(Windows.Forms.ScrollEventType.ThumbPosition, hsbSonEkiChosei.Value + 1)
                                        Else
                                            SelectNextControl(shtSonEkiChosei, True, True, True, True)
                                        End If
                                    Case Else

                                        Exit Select
                                End Select
                            Case Else
                                shtSonEkiChosei.KeyAction(KeyAction.NextCellNoSelect)
                        End Select
                    Else
                        'Shift+Tab時の対応
                        Select Case ActivePosition.Row
                            ' Shift+Tab on row 1 goes back to row 23 of the previous detail. From
                            ' column 2 or 4 that detail is already on screen. From column 0 the
                            ' view scrolls one detail left, so the detail now in column 0 is the
                            ' previous one. With nothing to the left, focus goes to the previous
                            ' control. PlaceCell first brings row 26 to the bottom.
                            Case MeisaiSheetRow.YuzuriukeHojinName
                                Select Case ActivePosition.Column
                                    Case 0
                                        If hsbSonEkiChosei.Minimum < hsbSonEkiChosei.Value Then
                                            'シート選択範囲にすべてのセルを設定しなおす
                                            shtSonEkiChosei.PlaceCell(New Position(ActivePosition.Column, 26), CellLocation.BottomRight)

                                            '前の明細へ
                                            shtSonEkiChosei.ActivePosition = New Position(0, 23)

                                            '前の明細へ
                                            'データ構造での幅に対して左端に列がある場合は幅を左端に移し(この処理ではY座標は0のまま)
                                            '同時にフォーカスを移し、Xだけスクロールした状態とする。
                                            MoveScrollEvent(Windows.Forms.ScrollEventType.ThumbPosition, hsbSonEkiChosei.Value - 1)
                                        Else
                                            SelectNextControl(shtSonEkiChosei, False, True, True, True)
                                        End If
                                    Case 2
                                        'シート選択範囲にすべてのセルを設定しなおす
                                        shtSonEkiChosei.PlaceCell(New Position(ActivePosition.Column, 26), CellLocation.BottomRight)
                                        shtSonEkiChosei.ActivePosition = New Position(0, 23)
                                    Case 4
                                        'シート選択範囲にすべてのセルを設定しなおす
                                        shtSonEkiChosei.PlaceCell(New Position(ActivePosition.Column, 26), CellLocation.BottomRight)
                                        shtSonEkiChosei.ActivePosition = New Position(2, 23)
                                End Select
                            ' The view is returned to the top first. The code cell then leaves the
                            ' key unhandled, and the name cell steps back one cell.
                            Case MeisaiSheetRow.JotoShisanShurui
                                'データ構造での幅に対して左端に列がある場合は幅を左端に移し(この処理ではY座標は0のまま)
                                '同時にフォーカスを移し、Xだけスクロールした状態とする。
                                shtSonEkiChosei.TopLeft = New Position(shtSonEkiChosei.TopLeft.Column, 0)
                                If ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                                    'ガイドのコードセルなので、行移動は行わず終了
                                    Return
                                ElseIf ActivePosition.Column Mod MeisaiColumnCount = 1 Then
                                    '前のcellへ(カーソルが左へ)
                                    shtSonEkiChosei.KeyAction(KeyAction.PrevCell)
                                End If

                            ' Backing out of row 3 lands on the name cell of row 2, not on the
                            ' code cell, so the guide is not reopened.
                            Case MeisaiSheetRow.JotoDate
                                '資産の種類へ
                                shtSonEkiChosei.ActivePosition = New Position(ActivePosition.Column + 1, MeisaiSheetRow.JotoShisanShurui)
                            Case MeisaiSheetRow.TokiChoseiJiyu
                                If ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                                    'ガイドのコードセルなので、行移動は行わず終了
                                    Return
                                ElseIf ActivePosition.Column Mod MeisaiColumnCount = 1 Then
                                    '前のcellへ(カーソルが左へ)
                                    shtSonEkiChosei.KeyAction(KeyAction.PrevCell)
                                End If
                            ' Backing out of row 19 lands on the name cell of row 18, mirroring
                            ' the row-3 case.
                            Case MeisaiSheetRow.KambenGenkaShokyakuKikan
                                '調整事由へ
                                shtSonEkiChosei.ActivePosition = New Position(ActivePosition.Column + 1, MeisaiSheetRow.TokiChoseiJiyu)
                            Case Else
                                shtSonEkiChosei.KeyAction(KeyAction.PrevCellNoSelect)
                        End Select
                    End If
                    ' Any Tab/Enter branch that does not return early ends here and consumes the
                    ' key. This includes Case Else branches that do nothing, so the sheet's own
                    ' move never runs as well.
                    e.Handled = True
                    Return
                End If
            End If

            '特殊なキー処理
            If e.KeyCode = Keys.Up Then
                ' Up on rows 1 and 2 scrolls row 0, which holds the detail number, into view; the
                ' key itself still goes to the sheet.
                Select Case ActivePosition.Row
                    Case MeisaiSheetRow.YuzuriukeHojinName, _
                        MeisaiSheetRow.JotoShisanShurui
                            shtSonEkiChosei.TopLeft = New Position(shtSonEkiChosei.TopLeft.Column, 0)
                    Case Else
                        Return
                End Select
            ElseIf e.KeyCode = Keys.Down Then
                Select Case ActivePosition.Row
                    ' Down from row 19 scrolls so row 26 is at the bottom, and then the sheet
                    ' moves the cursor.
                    Case MeisaiSheetRow.KambenGenkaShokyakuKikan
                        ' シート選択範囲にすべてのセルを設定しなおす
                        shtSonEkiChosei.PlaceCell(New Position(ActivePosition.Column, 26), CellLocation.BottomRight)
                    Case Else
                        Return
                End Select

            ElseIf e.KeyCode = Keys.Left Then
                ' Left on the name cell (odd column) of row 2 or row 18 is left to the sheet,
                ' which moves to the code cell of the same detail.
                Select Case ActivePosition.Row
                    Case MeisaiSheetRow.JotoShisanShurui, MeisaiSheetRow.TokiChoseiJiyu
                        'コードセルにいる場合、そのまま左移動
                        If ActivePosition.Column Mod MeisaiColumnCount = 1 Then
                            Return
                        End If
                    Case Else

                        Exit Select
                End Select
                Dim tempIndex As Integer
                ' tempIndex is the data index of the detail to the left of the cursor, and the
                ' loop body runs at most once. If that detail is on screen, the sheet handles the
                ' key; otherwise the view scrolls so it becomes the first shown detail. Example:
                ' dataIndex 3, column 0 gives tempIndex 2, which is outside 3..5, so the view
                ' scrolls to 2 and the cursor goes to column 0 (column 1 on rows 2 and 18). With
                ' dataIndex 0 and column 0, tempIndex is -1 and the loop does not run.
                tempIndex = dataIndex + ActivePosition.Column \ MeisaiColumnCount - 1
                For index As Integer = tempIndex To 0 Step -1
                    If dataIndex <= index AndAlso index <= dataIndex + MaxDisplayCount - 1 Then
                        '左に同じ明細が存在した場合は、何もしない
                        Exit For
                    End If
                    SheetRedrawChange(False)
                    '左に明細がある場合はその明細が列の両端にくる様に幅をスクロールする
                    MoveScrollEvent(Windows.Forms.ScrollEventType.ThumbPosition, index)

                    Select Case ActivePosition.Row
                        Case MeisaiSheetRow.JotoShisanShurui, MeisaiSheetRow.TokiChoseiJiyu
                            'total列の1で開始するように
                            shtSonEkiChosei.ActivePosition = New Position(1, ActivePosition.Row)
                        Case Else
                            shtSonEkiChosei.ActivePosition = New Position(0, ActivePosition.Row)
                    End Select
                    SheetRedrawChange(True)
                    e.Handled = True
                    Return
                Next
                Return
            ElseIf e.KeyCode = Keys.Right Then
                Select Case ActivePosition.Row
                    ' Right on the code cell of row 2 or row 18 is left to the sheet, which moves
                    ' to the name cell of the same detail.
                    Case MeisaiSheetRow.JotoShisanShurui, MeisaiSheetRow.TokiChoseiJiyu
                        'コードセルにいる場合、そのまま右移動
                        If ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                            Return
                        End If
                    Case Else

                        Exit Select
                End Select


                '右に明細がある場合はその明細が列の両端にくる様に幅をスクロールする
                Dim tempIndex As Integer
                ' Mirror of the Left case: an off-screen detail to the right is scrolled in as the
                ' third shown detail, with the cursor in column 4. Example: dataIndex 0 and column
                ' 4 give tempIndex 3, so the view scrolls to 1 and the fourth detail appears in
                ' columns 4-5. At the last detail the loop does not run and the key goes to the
                ' sheet.
                tempIndex = dataIndex + ActivePosition.Column \ MeisaiColumnCount + 1
                For index As Integer = tempIndex To MeisaiData.M_HtsB14x06Meisai.Count - 1
                    If dataIndex <= index AndAlso index <= dataIndex + MaxDisplayCount - 1 Then
                        '右に同じ明細が存在した場合は、何もしない
                        Exit For
                    End If
                    SheetRedrawChange(False)
                    '右に明細がある場合はその明細が列の両端にくる様に幅をスクロールする
                    MoveScrollEvent(Windows.Forms.ScrollEventType.ThumbPosition, index - (MaxDisplayCount - 1))
                    shtSonEkiChosei.ActivePosition = New Position(4, ActivePosition.Row)
                    SheetRedrawChange(True)
                    e.Handled = True
                    Return
                Next
                Return
            ElseIf e.KeyCode = Keys.Delete Then
                ' Delete is consumed on read-only number cells so it cannot clear them. Every
                ' other cell gets the sheet's normal Delete.
                If TypeOf shtSonEkiChosei.ActiveCell.Editor Is GrapeCity.Win.ElTabelle.Editors.NumberEditor Then
                    Dim neditor As GrapeCity.Win.ElTabelle.Editors.NumberEditor = DirectCast(shtSonEkiChosei.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.NumberEditor)
                    If neditor.ReadOnly Then
                        e.Handled = True
                        Return
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Ignored while the sheets are being refilled. If the cell is no longer write-only, the values
    ''' are recalculated at once. If it has become write-only, Modified is set, so the commit step
    ''' in LeaveCell or Validating stores the value when the cell is left.
    ''' </summary>
    Private Sub shtSonEkiChosei_OverWriteCheckedChanged(ByVal CellPosition As GrapeCity.Win.ElTabelle.Position) Handles shtSonEkiChosei.OverWriteCheckedChanged
        Try
            If IsSettingData Then Return
            If Not shtSonEkiChosei.Controller.IsCellWriteOnly(CellPosition) Then
                CalcBeppyo()
                Return
            End If

            shtSonEkiChosei.Modified = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same commit step as in shtSonEkiChosei_LeaveCell, applied when the sheet itself is
    ''' validated. The Modified check keeps an already committed change from being processed twice.
    ''' </summary>
    Private Sub shtSonEkiChosei_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles shtSonEkiChosei.Validating
        Try
            If shtSonEkiChosei.Modified Then
                If IsCalcCallNeed(shtSonEkiChosei.ActivePosition.Column, shtSonEkiChosei.ActivePosition.Row) Then
                    '計算が必要な項目が変更されている場合
                    CalcBeppyo()
                Else
                    '計算が必要ない場合、データ構造へ保持だけ行う
                    GetData(False)
                End If
                shtSonEkiChosei.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The detail sheet takes the totals sheet's top row and keeps its own column offset.
    ''' </summary>
    Private Sub shtSonEkiChoseiGokei_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtSonEkiChoseiGokei.Scroll
        Try
            '合計シートのスクロールに応じて明細シートの表示行を合わせる
            shtSonEkiChosei.TopLeft = New Position(shtSonEkiChosei.TopLeft.Column, shtSonEkiChoseiGokei.TopLeft.Row)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The only place where the shown details change. The pending edit is committed and validated
    ''' while dataIndex still points at the old details, so it is stored into the right rows. Then
    ''' dataIndex takes the new value and the sheet is refilled. The handler is skipped while
    ''' IsSettingData is True, so changes to Value during a refill do not reload again.
    ''' </summary>
    Private Sub hsbSonEkiChosei_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbSonEkiChosei.ValueChanged
        Try
            If IsSettingData Then Return
            SheetRedrawChange(False)
            shtSonEkiChosei.KeyAction(KeyAction.LeaveCell)
            [Validate]()
            dataIndex = hsbSonEkiChosei.Value
            SetData(False)
            SheetRedrawChange(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Clamps scroll requests to the Minimum..Maximum range. Page clicks move by MaxDisplayCount,
    ''' so with Value 1 and Maximum 3, LargeIncrement gives 3 rather than 4. ThumbPosition, the only
    ''' type MoveScrollEvent sends, is clamped and assigned here, which raises ValueChanged; for the
    ''' other types only e.NewValue is adjusted. A disabled bar ignores every request, so
    ''' MoveScrollEvent does nothing when there are three details or fewer.
    ''' </summary>
    Private Sub hsbSonEkiChosei_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbSonEkiChosei.Scroll
        Try
            If hsbSonEkiChosei.Enabled AndAlso e.Type <> ScrollEventType.EndScroll Then
                Select Case e.Type
                    Case ScrollEventType.LargeDecrement
                        If hsbSonEkiChosei.Value - MaxDisplayCount < hsbSonEkiChosei.Minimum Then
                            e.NewValue = hsbSonEkiChosei.Minimum
                        Else
                            e.NewValue = hsbSonEkiChosei.Value - MaxDisplayCount
                        End If
                    Case ScrollEventType.LargeIncrement
                        If hsbSonEkiChosei.Maximum < hsbSonEkiChosei.Value + MaxDisplayCount Then
                            e.NewValue = hsbSonEkiChosei.Maximum
                        Else
                            e.NewValue = hsbSonEkiChosei.Value + MaxDisplayCount
                        End If

                    Case ScrollEventType.ThumbPosition
                        If e.NewValue < hsbSonEkiChosei.Value Then
                            If e.NewValue < hsbSonEkiChosei.Minimum Then
                                e.NewValue = hsbSonEkiChosei.Minimum
                            End If
                        ElseIf hsbSonEkiChosei.Value < e.NewValue Then
                            If hsbSonEkiChosei.Maximum < e.NewValue Then
                                e.NewValue = hsbSonEkiChosei.Maximum
                            End If
                        End If
                        hsbSonEkiChosei.Value = e.NewValue

                    Case Else

                        Exit Select
                End Select

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' The pending edit is committed first, and the position of the code cell is kept in sheetPos.
    ''' The observer's GuideResult then says whether a name was chosen and where focus goes. Unless
    ''' an exception is thrown, the code cell is cleared at the end, so the code itself never
    ''' reaches the data.
    ''' </summary>
    Private Sub guiShurui_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiShurui.GuideClose
        Try
            shtSonEkiChosei.KeyAction(KeyAction.LeaveCell)

            Dim sheetPos As Position = shtSonEkiChosei.ActivePosition
            Dim result As HtsGuideObserver.GuideResult = guiShuruiObserver.GetGuideCloseInfo(SelectData, IsOKClose)
            If result.NameSelected Then
                ' The name goes into the odd column of row 2, which is the cell GetDataMeisai
                ' reads. Modified is set so the commit step in the sheet's Validating handler
                ' picks the change up.
                shtSonEkiChosei.SetDBValue(New Position(sheetPos.Column + 1, 2), SelectData.Name, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.Modified = True
                [Validate]()
            End If

            ' PrevControl returns to row 1 of the same detail. NameControl goes to the name cell,
            ' except during F6-F8 processing. NextControl goes to row 3 when a name was chosen and
            ' otherwise back to the name cell. A mouse click keeps the clicked cell.
            Select Case result.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    '以前の場所にフォーカス
                    shtSonEkiChosei.ActivePosition = New Position(sheetPos.Column, 1)

                Case HtsGuideObserver.FocusMethod.NameControl
                    '資産の種類にフォーカス
                    If Not isFunctionShoriKbn Then
                        shtSonEkiChosei.ActivePosition = New Position(sheetPos.Column + 1, 2)
                    End If

                Case HtsGuideObserver.FocusMethod.NextControl
                    If Not SelectData.Name.Equals(String.Empty) Then
                        '資産の種類を決定して閉じられた場合
                        shtSonEkiChosei.ActivePosition = New Position(sheetPos.Column, 3)
                    Else
                        '資産の種類が選択されなかった場合
                        shtSonEkiChosei.ActivePosition = New Position(sheetPos.Column + 1, 2)
                    End If

                Case HtsGuideObserver.FocusMethod.MouseClick
                    'マウスクリック時はフォーカス移動を行わない
            End Select


            'コードセルへの入力は、案内でチェック後行う
            shtSonEkiChosei.SetDBValue(New Position(sheetPos.Column, 2), DBNull.Value, False, False, "オーバーフローが発生しました。")

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as guiShurui_GuideClose for guiJiyu on row 18. PrevControl goes to row 16,
    ''' matching the Tab path that skips row 17, NextControl goes to row 19 after a choice, and the
    ''' code cell of row 18 is cleared at the end.
    ''' </summary>
    Private Sub guiJiyu_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiJiyu.GuideClose
        Try
            shtSonEkiChosei.KeyAction(KeyAction.LeaveCell)

            Dim sheetPos As Position = shtSonEkiChosei.ActivePosition
            Dim befRiekiGaku As Decimal = Nothing
            Dim tempRiekiGaku As Decimal = Nothing
            Dim result As HtsGuideObserver.GuideResult = guiJiyuObserver.GetGuideCloseInfo(SelectData, IsOKClose)
            If result.NameSelected Then
                shtSonEkiChosei.SetDBValue(New Position(sheetPos.Column + 1, 18), SelectData.Name, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.Modified = True
                [Validate]()
            End If

            Select Case result.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    '以前の場所にフォーカス
                    shtSonEkiChosei.ActivePosition = New Position(sheetPos.Column, 16)

                Case HtsGuideObserver.FocusMethod.NameControl
                    '調整事由にフォーカス
                    If Not isFunctionShoriKbn Then
                        shtSonEkiChosei.ActivePosition = New Position(sheetPos.Column + 1, 18)
                    End If

                Case HtsGuideObserver.FocusMethod.NextControl
                    If Not SelectData.Name.Equals(String.Empty) Then
                        '調整事由を決定して閉じられた場合
                        shtSonEkiChosei.ActivePosition = New Position(sheetPos.Column, 19)
                    Else
                        '調整事由が選択されなかった場合
                        shtSonEkiChosei.ActivePosition = New Position(sheetPos.Column + 1, 18)
                    End If

                Case HtsGuideObserver.FocusMethod.MouseClick
                    'マウスクリック時はフォーカス移動を行わない
            End Select


            'コードセルへの入力は、案内でチェック後行う　
            '消去は常にフォーカスした中から他にフォーカスが移動するときに行う
            shtSonEkiChosei.SetDBValue(New Position(sheetPos.Column, 18), DBNull.Value, False, False, "オーバーフローが発生しました。")

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5キー 画面のF5(上書き・入替)に対応する処理 キーが押下された場合に処理される
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF5KeyDown() Handles MyBase.F5KeyDown
        ' Flips the write-only (overwrite) state of the active cell. EnabledFunctionResult enables
        ' F5 only on the result cells of rows 13 and 16. GetDataMeisai saves the new state into
        ' the row's Kbn value the next time it runs.
        Try
            If Not FunctionControler.F5Enabled Then Return
            '上書・入替制御
            Dim ap As Position = shtSonEkiChosei.ActivePosition
            Dim bWriteOnly As Boolean = _
                shtSonEkiChosei.Controller.IsCellWriteOnly(New Position(ap.Column, ap.Row))
            shtSonEkiChosei.Controller.SetCellWriteOnly(New Position(ap.Column, ap.Row), Not bWriteOnly)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a detail column. After edits are committed, the first blank detail in the data is
    ''' reused; only when none exists is a new one appended with ID MaxMeisaiID + 1 and the scroll
    ''' range widened. The view then scrolls if needed, and the cursor goes to row 1 of that detail.
    ''' Example: four details with none blank and dataIndex 0. A fifth is appended at index 4 and
    ''' Maximum becomes 2. The scroll request to 4 is clamped to 2, so the cursor lands in column (4
    ''' - 2) * 2 = 4.
    ''' </summary>
    Private Sub MyF6KeyDown() Handles MyBase.F6KeyDown
        Try
            If Not FunctionControler.F6Enabled Then Return
            isFunctionShoriKbn = True

            Dim CreateNewMeisai As Boolean = False
            Dim NewMeisaiIndex As Integer = 0

            shtSonEkiChosei.KeyAction(KeyAction.LeaveCell)
            [Validate]()
            '空の明細があればその位置を使用する
            For i As Integer = 0 To MeisaiData.M_HtsB14x06Meisai.Count - 1
                If IsBlankMeisai(MeisaiData.M_HtsB14x06Meisai(i)) Then
                    CreateNewMeisai = True
                    NewMeisaiIndex = i
                    Exit For
                End If
            Next

            'シート再描画制御
            SheetRedrawChange(False)


            '空行がない場合
            If Not CreateNewMeisai Then
                ' With newIndex equal to Count, CreateNewMeisaiRow shifts no IDs and InsertAt
                ' places the row last.
                CreateNewMeisaiRow(MeisaiData.M_HtsB14x06Meisai.Count, MaxMeisaiID + 1)
                NewMeisaiIndex = MeisaiData.M_HtsB14x06Meisai.Count - 1

                SetScrollBarMaximum()
            End If

            '新しい行の位置が表示領域外ならその位置まで移動
            If NewMeisaiIndex < dataIndex OrElse dataIndex + MaxDisplayCount - 1 < NewMeisaiIndex Then
                MoveScrollEvent(Windows.Forms.ScrollEventType.ThumbPosition, NewMeisaiIndex)
            End If

            ' The row offset is reset so row 1 is visible, and the column is computed from
            ' dataIndex after any scroll.
            shtSonEkiChosei.TopLeft = New Position(shtSonEkiChosei.TopLeft.Column, 0)
            shtSonEkiChosei.ActivePosition = New Position((NewMeisaiIndex - dataIndex) * MeisaiColumnCount, 1)

            SheetRedrawChange(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' The flag is cleared on every exit path, including exceptions.
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a blank detail before the one under the cursor, at data index dataIndex + column \
    ''' 2. When the insert point is not the last detail and the last detail is blank, that blank
    ''' detail is deleted first, so the total count stays the same. The sheet is refilled with the
    ''' cursor on row 1 of the same column, which now shows the new detail.
    ''' </summary>
    Private Sub MyF7KeyDown() Handles MyBase.F7KeyDown
        Try
            If Not FunctionControler.F7Enabled Then Return
            isFunctionShoriKbn = True

            Dim ap As Position
            Dim MeisaiIndex As Integer
            Dim maxMeisaiIndex As Integer

            ap = shtSonEkiChosei.ActivePosition
            maxMeisaiIndex = MeisaiData.M_HtsB14x06Meisai.Count - 1

            shtSonEkiChosei.KeyAction(KeyAction.LeaveCell)
            [Validate]()
            MeisaiIndex = dataIndex + ap.Column \ MeisaiColumnCount
            '最終行以外の位置に挿入する場合、最終行が空行なら削除
            If Not MeisaiIndex = maxMeisaiIndex Then
                If IsBlankMeisai(MeisaiData.M_HtsB14x06Meisai(maxMeisaiIndex)) Then
                    DeleteMeisaiRow(maxMeisaiIndex)
                End If
            End If
            ' The new row takes the ID of the detail it displaces, and that detail and all later
            ' ones move up by one. Example: IDs 0, 1, 2, 3 with the cursor on index 1 give the new
            ' row ID 1 and turn the others into 2, 3, 4.
            CreateNewMeisaiRow(MeisaiIndex, MeisaiData.M_HtsB14x06Meisai(MeisaiIndex).MeisaiID)
            SheetRedrawChange(False)
            '再セット
            SetData(False)
            shtSonEkiChosei.TopLeft = New Position(shtSonEkiChosei.TopLeft.Column, 0)
            shtSonEkiChosei.ActivePosition = New Position(ap.Column, 1)
            SetScrollBarMaximum()
            SheetRedrawChange(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the detail under the cursor after an OK/Cancel confirmation. Afterwards blank
    ''' details are added until three exist, the whole input is recalculated, dataIndex is pulled
    ''' back if the view would run past the end, and both sheets are refilled with IsSettingData
    ''' raised.
    ''' </summary>
    Private Sub MyF8KeyDown() Handles MyBase.F8KeyDown
        Try
            If Not FunctionControler.F8Enabled Then Return
            isFunctionShoriKbn = True

            If UIUtil.ShowInfomationMessage("列を削除します。", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, False) = Windows.Forms.DialogResult.Cancel Then
                Return
            End If
            Dim ap As Position
            ap = shtSonEkiChosei.ActivePosition

            Dim bizLogic2 As New HtsB14x06CalcLogicGW

            Dim MeisaiIndex As Integer
            MeisaiIndex = dataIndex + ap.Column \ MeisaiColumnCount

            DeleteMeisaiRow(MeisaiIndex)
            ' Keeps at least MaxDisplayCount details, because GetDataMeisai reads rows dataIndex
            ' to dataIndex + 2 without a bounds check.
            If MeisaiData.M_HtsB14x06Meisai.Count < MaxDisplayCount Then
                For i As Integer = MeisaiData.M_HtsB14x06Meisai.Count To MaxDisplayCount - 1
                    CreateNewMeisaiRow(i, MaxMeisaiID + 1)
                Next
            End If
            ' The gateway is called directly. CalcBeppyo would start with GetData, which copies
            ' the sheet, still showing the deleted detail, into the shifted rows.
            Dim ds As DataSet = bizLogic2.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
            HtsCommon.SetCalcData(ds, ShinkokushoInputData)
            SheetRedrawChange(False)
            If MeisaiData.M_HtsB14x06Meisai.Count - 1 < MeisaiIndex Then
                MeisaiIndex = MeisaiIndex - 1
            End If
            '表示している行列数よりデータ構造の行数の方が短くなった場合
            'dataIndexを前につめる
            IsSettingData = True
            ' IsSettingData was raised just before, so any ValueChanged caused by
            ' SetScrollBarMaximum is ignored until the refill is done. Example: five details at
            ' dataIndex 2, one deleted, leave four. Because 3 < 2 + 3, dataIndex becomes 4 - 3 = 1
            ' and indexes 1-3 are shown.
            If MeisaiData.M_HtsB14x06Meisai.Count - 1 < dataIndex + MaxDisplayCount Then
                dataIndex = MeisaiData.M_HtsB14x06Meisai.Count - MaxDisplayCount
            End If

            '再セット
            SetDataBeppyo()
            SetDataMeisai(False)
            shtSonEkiChosei.TopLeft = New Position(shtSonEkiChosei.TopLeft.Column, 0)
            shtSonEkiChosei.ActivePosition = New Position(ap.Column, 1)


            SetScrollBarMaximum()

            '再セットした後
            IsSettingData = False
            SheetRedrawChange(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' Pages the guide of the current row forward. EnabledFunctionGuide enables the key only on the
    ''' code cells of row 2 and row 18.
    ''' </summary>
    Private Sub MySF2KeyDown() Handles MyBase.SF2KeyDown
        Try
            If Not FunctionControler.SF2Enabled Then Return
            If shtSonEkiChosei.ActivePosition.Row = 2 Then
                '資産の種類---------------------------------------------------------------------------------
                guiShurui.PageScroll(True)
                '案内の資産の種類前進ページ
                '-------------------------------------------------------------------------------------------
            ElseIf shtSonEkiChosei.ActivePosition.Row = 18 Then
                '調整事由---------------------------------------------------------------------------------
                guiJiyu.PageScroll(True)
                '案内の調整事由前進ページ
                '-------------------------------------------------------------------------------------------
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Pages the same guides backward, under the same enabling rule as SF2.
    ''' </summary>
    Private Sub MySF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            If Not FunctionControler.SF3Enabled Then Return
            If shtSonEkiChosei.ActivePosition.Row = 2 Then
                '資産の種類---------------------------------------------------------------------------------
                guiShurui.PageScroll(False)
                '案内の資産の種類後退ページ
                '-------------------------------------------------------------------------------------------
            ElseIf shtSonEkiChosei.ActivePosition.Row = 18 Then
                '調整事由---------------------------------------------------------------------------------
                guiJiyu.PageScroll(False)
                '案内の調整事由後退ページ
                '-------------------------------------------------------------------------------------------
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6キー 画面のSF6(明細前進)に対応する処理 キーが押下された場合に処理される
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF6KeyDown() Handles MyBase.SF6KeyDown
        ' Scrolls two details right through the same clamped path as the scrollbar. If the clamp
        ' leaves Value unchanged, because the view is already at the end or the bar is disabled,
        ' no refill happens. The pending edit is then committed and validated here, and the cell
        ' returns to edit mode. Example: Value 2 with Maximum 3 requests 4, which is clamped to 3,
        ' so the view moves one detail.
        Try
            If Not FunctionControler.SF6Enabled Then Return
            Dim oldScrollBarValue As Integer = hsbSonEkiChosei.Value
            MoveScrollEvent(Windows.Forms.ScrollEventType.ThumbPosition, hsbSonEkiChosei.Value + 2)
            If oldScrollBarValue = hsbSonEkiChosei.Value Then
                shtSonEkiChosei.KeyAction(KeyAction.LeaveCell)
                [Validate]()
                shtSonEkiChosei.EditState = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7キー 画面のSF7(明細後退)に対応する処理 キーが押下された場合に処理される
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF7KeyDown() Handles MyBase.SF7KeyDown
        ' Same as SF6 in the other direction, two details left, clamped at Minimum.
        Try
            If Not FunctionControler.SF7Enabled Then Return
            Dim oldScrollBarValue As Integer = hsbSonEkiChosei.Value
            MoveScrollEvent(Windows.Forms.ScrollEventType.ThumbPosition, hsbSonEkiChosei.Value - 2)
            If oldScrollBarValue = hsbSonEkiChosei.Value Then
                shtSonEkiChosei.KeyAction(KeyAction.LeaveCell)
                [Validate]()
                shtSonEkiChosei.EditState = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " データ設定処理 "

    ''' <summary>
    ''' Builds a DataSet with one table holding the columns NarrowCode, NarrowName, Code and Name,
    ''' with one row per value of the chosen enum. NarrowCode and NarrowName are left empty.
    ''' Enum.GetValues returns these positive values in ascending order, so the codes run from 1 to
    ''' 5.
    ''' </summary>
    Private Function CreateGuideData(ByVal guideType As GuideTypeKbn) As DataSet

        Dim Result As New DataSet
        Result.Tables.Add(New DataTable)
        Result.Tables(0).Columns.Add("NarrowCode")
        Result.Tables(0).Columns.Add("NarrowName")
        Result.Tables(0).Columns.Add("Code")
        Result.Tables(0).Columns.Add("Name")

        Dim iRow As DataRow
        Dim GuideKbnGuideShuruiKbn As Integer
        Dim GuideKbnGuideJiyuKbn As Integer
        Select Case guideType
            Case GuideTypeKbn.Shurui
                ' The loop variable is an Integer, so each enum value is converted and stored in
                ' Code as its number.
                For Each GuideKbnGuideShuruiKbn In [Enum].GetValues(GetType(GuideShuruiKbn))
                    iRow = Result.Tables(0).NewRow
                    iRow.Item("NarrowCode") = String.Empty
                    iRow.Item("NarrowName") = String.Empty

                    iRow.Item("Code") = GuideKbnGuideShuruiKbn
                    Select Case GuideKbnGuideShuruiKbn
                        Case GuideShuruiKbn.KoteiShisan
                            iRow.Item("Name") = "固定資産"
                        Case GuideShuruiKbn.Tochi
                            iRow.Item("Name") = "土地等"
                        Case GuideShuruiKbn.YukaShoken
                            iRow.Item("Name") = "有価証券"
                        Case GuideShuruiKbn.KinsenSaiken
                            iRow.Item("Name") = "金銭債権"
                        Case GuideShuruiKbn.KurikoshiShisan
                            iRow.Item("Name") = "繰延資産"
                    End Select
                    Result.Tables(0).Rows.Add(iRow)
                Next

            Case GuideTypeKbn.Jiyu
                For Each GuideKbnGuideJiyuKbn In [Enum].GetValues(GetType(GuideJiyuKbn))
                    iRow = Result.Tables(0).NewRow
                    iRow.Item("NarrowCode") = String.Empty
                    iRow.Item("NarrowName") = String.Empty

                    iRow.Item("Code") = GuideKbnGuideJiyuKbn
                    Select Case GuideKbnGuideJiyuKbn
                        Case GuideJiyuKbn.Joto
                            iRow.Item("Name") = "譲渡"
                        Case GuideJiyuKbn.Shokyaku
                            iRow.Item("Name") = "償却"
                        Case GuideJiyuKbn.HyokaGae
                            iRow.Item("Name") = "評価換え"
                        Case GuideJiyuKbn.Kashidaore
                            iRow.Item("Name") = "貸倒れ"
                        Case GuideJiyuKbn.Jokyo
                            iRow.Item("Name") = "除却"
                    End Select
                    Result.Tables(0).Rows.Add(iRow)
                Next

        End Select

        Return Result

    End Function

    ''' <summary>
    ''' データ設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        ' GetData, the scrollbar ValueChanged handler and OverWriteCheckedChanged all return at
        ' once while IsSettingData is True. The writes below therefore neither flow back into the
        ' data nor start a recalculation.
        IsSettingData = True
        SetDataBeppyo()
        SetDataMeisai(isPageSelect)
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' The totals come from the first row of HtsB14x06Data and go into column 0 of the totals
    ''' sheet, on the rows named by GokeiSheetRow.
    ''' </summary>
    Private Sub SetDataBeppyo()
        Dim rowTotal As HtsB14x06Data.M_HtsB14x06Row = ShinkokushoInputData.HtsB14x06Data.M_HtsB14x06(0)
        shtSonEkiChoseiGokei.SetDBValue(New Position(0, GokeiSheetRow.TokiSonkinSannyuGaku), rowTotal.NTokiSonkinSannyuGaku, False, False, "オーバーフローが発生しました。")
        shtSonEkiChoseiGokei.SetDBValue(New Position(0, GokeiSheetRow.TokiEkikinSannyuGaku), rowTotal.NTokiEkikinSannyuGaku, False, False, "オーバーフローが発生しました。")
        shtSonEkiChoseiGokei.SetDBValue(New Position(0, GokeiSheetRow.RiekiChoseiKishuEkikinFusannyuGaku), rowTotal.NRiekiChoseiKishuEkikinFusannyuGaku, False, False, "オーバーフローが発生しました。")
        shtSonEkiChoseiGokei.SetDBValue(New Position(0, GokeiSheetRow.RiekiChoseiTokiEkikinSannyuGaku), rowTotal.NRiekiChoseiTokiEkikinSannyuGaku, False, False, "オーバーフローが発生しました。")
        shtSonEkiChoseiGokei.SetDBValue(New Position(0, GokeiSheetRow.RiekiChoseiYokukiEkikinSannyuGaku), rowTotal.NRiekiChoseiYokukiEkikinSannyuGaku, False, False, "オーバーフローが発生しました。")
        shtSonEkiChoseiGokei.SetDBValue(New Position(0, GokeiSheetRow.SonshitsuChoseiKishuSonkinFusannyuGaku), rowTotal.NSonshitsuChoseiKishuSonkinFusannyuGaku, False, False, "オーバーフローが発生しました。")
        shtSonEkiChoseiGokei.SetDBValue(New Position(0, GokeiSheetRow.SonshitsuChoseiTokiSonkinSannyuGaku), rowTotal.NSonshitsuChoseiTokiSonkinSannyuGaku, False, False, "オーバーフローが発生しました。")
        shtSonEkiChoseiGokei.SetDBValue(New Position(0, GokeiSheetRow.SonshitsuChoseiYokukiSonkinSannyuGaku), rowTotal.NSonshitsuChoseiYokukiSonkinSannyuGaku, False, False, "オーバーフローが発生しました。")
    End Sub


    ''' <summary>
    ''' Writes the three shown details into the sheet. With isPageSelect it first rewinds to the
    ''' first detail, recomputes the scroll range, sets the page step to 1, takes MaxMeisaiID from
    ''' the data and pads the data up to three details.
    ''' </summary>
    Private Sub SetDataMeisai(ByVal isPageSelect As Boolean)
        Dim rowMeisai As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow

        SheetRedrawChange(False)
        shtSonEkiChosei.KeyAction(KeyAction.LeaveCell)
        shtSonEkiChosei.ViewMode = ViewMode.Clear
        If isPageSelect Then
            dataIndex = 0
            SetScrollBarMaximum()
            hsbSonEkiChosei.LargeChange = 1
            hsbSonEkiChosei.Value = hsbSonEkiChosei.Minimum

            If 0 < MeisaiData.M_HtsB14x06Meisai.Count Then
                ' Taking the last row's ID as the maximum relies on IDs rising by one in list
                ' order. CreateNewMeisaiRow, DeleteMeisaiRow and the renumbering in GetDataMeisai
                ' keep that order.
                MaxMeisaiID = MeisaiData.M_HtsB14x06Meisai(MeisaiData.M_HtsB14x06Meisai.Count - 1).MeisaiID
            End If
            For i As Integer = MeisaiData.M_HtsB14x06Meisai.Count To MaxDisplayCount - 1
                'データが存在しない場合行を作成する
                CreateNewMeisaiRow(i, MaxMeisaiID + 1)
            Next i
        End If

        ' All values are cleared before the refill, so a column past the end of the data shows
        ' only its detail number.
        Dim ClearRange As New Range(0, 0, shtSonEkiChosei.MaxColumns - 1, shtSonEkiChosei.MaxRows - 1)
        shtSonEkiChosei.Clear(ClearRange, DataTransferMode.Value)

        Dim columnIndex As Integer = 0

        ' Row 0 of each column gets rowIndex + 1, the 1-based position in the list rather than the
        ' MeisaiID. The rowIndex < Count check guards columns past the end of the data.
        For rowIndex As Integer = dataIndex To dataIndex + MaxDisplayCount - 1
            '列番号（明細番号）
            shtSonEkiChosei.SetDBValue(New Position(columnIndex, 0), rowIndex + 1, False, False, "オーバーフローが発生しました。")
            If rowIndex < MeisaiData.M_HtsB14x06Meisai.Count Then
                rowMeisai = MeisaiData.M_HtsB14x06Meisai(rowIndex)
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 1), rowMeisai.NYuzuriukeHojinName, False, False, "オーバーフローが発生しました。")
                ' The names for rows 2 and 18 go into the odd column; the even column is kept for
                ' the guide code.
                shtSonEkiChosei.SetDBValue(New Position(columnIndex + 1, 2), rowMeisai.NJotoShisanShurui, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 3), rowMeisai.NJotoDate, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 4), rowMeisai.NJotoTaikaGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 5), rowMeisai.NJotoGenkaGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 6), rowMeisai.NChoseimaeJotoRiekiGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 7), rowMeisai.NAsshukukichoSonkinSannyuGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 8), rowMeisai.NJotoRiekiGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 9), rowMeisai.NTokiSonkinSannyuGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 10), rowMeisai.NJotoSonshitsuGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 11), rowMeisai.NTokiEkikinSannyuGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 12), rowMeisai.NRiekiChoseiKishuEkikinFusannyuGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 13), rowMeisai.NRiekiChoseiTokiEkikinSannyuGaku, False, False, "オーバーフローが発生しました。")
                ' The row's Kbn value restores the write-only state of the result cells on rows 13
                ' and 16, so an overwrite setting survives scrolling and reloading.
                shtSonEkiChosei.Controller.SetCellWriteOnly(New Position(columnIndex, 13), rowMeisai.RiekiChoseiTokiEkikinSannyuGakuKbn)
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 14), rowMeisai.NRiekiChoseiYokukiEkikinSannyuGaku, False, False, "オーバーフローが発生しました。")

                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 15), rowMeisai.NSonshitsuChoseiKishuSonkinFusannyuGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 16), rowMeisai.NSonshitsuChoseiTokiSonkinSannyuGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.Controller.SetCellWriteOnly(New Position(columnIndex, 16), rowMeisai.SonshitsuChoseiTokiSonkinSannyuGakuKbn)
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 17), rowMeisai.NSonshitsuChoseiYokukiSonkinSannyuGaku, False, False, "オーバーフローが発生しました。")

                shtSonEkiChosei.SetDBValue(New Position(columnIndex + 1, 18), rowMeisai.NTokiChoseiJiyu, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 19), rowMeisai.NKambenGenkaShokyakuKikan, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 20), rowMeisai.NKambenGenkaTokiTsukisu, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 21), rowMeisai.NKambenGenkaTokiEkikinSannyuGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 22), rowMeisai.NKambenGenkaTokiSonkinSannyuGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 23), rowMeisai.NKambenKurinobeShishutsuKikan, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 24), rowMeisai.NKambenKurinobeTokiTsukisu, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 25), rowMeisai.NKambenKurinobeTokiEkikinSannyuGaku, False, False, "オーバーフローが発生しました。")
                shtSonEkiChosei.SetDBValue(New Position(columnIndex, 26), rowMeisai.NKambenKurinobeTokiSonkinSannyuGaku, False, False, "オーバーフローが発生しました。")
            End If

            Select Case columnIndex
                Case MeisaiColumnStartIndex.Meisai1
                    columnIndex = MeisaiColumnStartIndex.Meisai2
                Case MeisaiColumnStartIndex.Meisai2
                    columnIndex = MeisaiColumnStartIndex.Meisai3
            End Select
        Next


        shtSonEkiChosei.ViewMode = ViewMode.Normal
        SheetRedrawChange(True)
        shtSonEkiChosei.KeyAction(KeyAction.LeaveCell)
    End Sub

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal isPageSelect As Boolean)
        ' Does nothing while IsSettingData is True, so sheet values are never copied back into the
        ' data during a refill.
        If IsSettingData Then Return
        GetDataMeisai(isPageSelect)
    End Sub

    ''' <summary>
    ''' Copies the input rows of the three shown columns into data rows dataIndex to dataIndex + 2.
    ''' Rows 6, 8-11, 14, 17, 20-22 and 24-26 are not read and keep whatever the data holds. With
    ''' isPageSelect it then snapshots the data, removes blank details, and renumbers the IDs when a
    ''' removed blank had rows after it.
    ''' </summary>
    Private Sub GetDataMeisai(ByVal isPageSelect As Boolean)
        shtSonEkiChosei.KeyAction(KeyAction.LeaveCell)

        Dim rowMeisai As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow

        Dim columnIndex As Integer = 0
        Dim isExistsBlankMeisai As Boolean = False
        Dim newMeisaiData As New HtsB14x06MeisaiData
        '条件により変わる左端カラムの設定
        For rowIndex As Integer = dataIndex To dataIndex + MaxDisplayCount - 1

            ' Indexing assumes at least dataIndex + 3 rows, which the padding in SetDataMeisai and
            ' in the F8 handler provides.
            rowMeisai = MeisaiData.M_HtsB14x06Meisai(rowIndex)
            rowMeisai.NYuzuriukeHojinName = shtSonEkiChosei.GetDBValue(New Position(columnIndex, 1))
            rowMeisai.NJotoShisanShurui = shtSonEkiChosei.GetDBValue(New Position(columnIndex + 1, 2))
            rowMeisai.NJotoDate = shtSonEkiChosei.GetDBValue(New Position(columnIndex, 3))
            rowMeisai.NJotoTaikaGaku = shtSonEkiChosei.GetDBValue(New Position(columnIndex, 4))
            rowMeisai.NJotoGenkaGaku = shtSonEkiChosei.GetDBValue(New Position(columnIndex, 5))
            rowMeisai.NAsshukukichoSonkinSannyuGaku = shtSonEkiChosei.GetDBValue(New Position(columnIndex, 7))
            rowMeisai.NRiekiChoseiKishuEkikinFusannyuGaku = shtSonEkiChosei.GetDBValue(New Position(columnIndex, 12))
            ' The line after the comment below records whether the result cell is write-only;
            ' SetDataMeisai restores that state from the row. Row 16 is handled the same way
            ' further down.
            rowMeisai.NRiekiChoseiTokiEkikinSannyuGaku = shtSonEkiChosei.GetDBValue(New Position(columnIndex, 13))
            '上書き可能かどうの設定が手編集ならtrueを設定
            rowMeisai.NRiekiChoseiTokiEkikinSannyuGakuKbn = shtSonEkiChosei.Controller.IsCellWriteOnly(New Position(columnIndex, 13))

            rowMeisai.NSonshitsuChoseiKishuSonkinFusannyuGaku = shtSonEkiChosei.GetDBValue(New Position(columnIndex, 15))
            rowMeisai.NSonshitsuChoseiTokiSonkinSannyuGaku = shtSonEkiChosei.GetDBValue(New Position(columnIndex, 16))
            '上書き可能かどうの設定が手編集ならtrueを設定
            rowMeisai.NSonshitsuChoseiTokiSonkinSannyuGakuKbn = shtSonEkiChosei.Controller.IsCellWriteOnly(New Position(columnIndex, 16))

            rowMeisai.NTokiChoseiJiyu = shtSonEkiChosei.GetDBValue(New Position(columnIndex + 1, 18))
            rowMeisai.NKambenGenkaShokyakuKikan = shtSonEkiChosei.GetDBValue(New Position(columnIndex, 19))
            rowMeisai.NKambenKurinobeShishutsuKikan = shtSonEkiChosei.GetDBValue(New Position(columnIndex, 23))
            Select Case columnIndex
                Case MeisaiColumnStartIndex.Meisai1
                    columnIndex = MeisaiColumnStartIndex.Meisai2
                Case MeisaiColumnStartIndex.Meisai2
                    columnIndex = MeisaiColumnStartIndex.Meisai3

            End Select
        Next
        If isPageSelect Then
            ' The snapshot is taken after the visible edits were copied in but before blank
            ' details are removed.
            tempMeisaiData = CType(ShinkokushoInputData.HtsB14x06MeisaiData.Copy, HtsB14x06MeisaiData)
            tempMaxMeisaiID = MaxMeisaiID

            ' Walking from the end keeps the remaining indexes valid while rows are removed. After
            ' a removal Count has dropped by one, so i = Count means the removed row was the last
            ' one, and only a blank with rows after it sets isExistsBlankMeisai. Example: filled,
            ' blank, filled, blank. Index 3 is removed as trailing, and index 1 is removed with a
            ' row after it, so renumbering follows.
            For i As Integer = MeisaiData.M_HtsB14x06Meisai.Count - 1 To 0 Step -1
                rowMeisai = MeisaiData.M_HtsB14x06Meisai(i)
                If IsBlankMeisai(rowMeisai) Then
                    MeisaiData.M_HtsB14x06Meisai.RemoveM_HtsB14x06MeisaiRow(rowMeisai)
                    If Not isExistsBlankMeisai Then
                        If i <> MeisaiData.M_HtsB14x06Meisai.Count Then
                            isExistsBlankMeisai = True
                        End If
                    End If
                End If
            Next

            ' Each remaining row is copied into a fresh HtsB14x06MeisaiData with IDs 0, 1, 2 and
            ' so on, MaxMeisaiID ends at the last ID, and the new set is swapped in. When only
            ' trailing blanks were removed, the IDs are left as they were.
            If isExistsBlankMeisai Then
                '空行がひとつあったら 空行の下にある行の明細番号を振り直す
                MaxMeisaiID = -1
                Dim mRow As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow
                For Each rowNewMeisai As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow In MeisaiData.M_HtsB14x06Meisai
                    mRow = newMeisaiData.M_HtsB14x06Meisai.NewM_HtsB14x06MeisaiRow
                    mRow.ItemArray = rowNewMeisai.ItemArray
                    mRow.MeisaiID = MaxMeisaiID + 1
                    newMeisaiData.M_HtsB14x06Meisai.AddM_HtsB14x06MeisaiRow(mRow)
                    MaxMeisaiID = mRow.MeisaiID
                Next
                ShinkokushoInputData.HtsB14x06MeisaiData = newMeisaiData
            End If
        End If
    End Sub

    ''' <summary>
    ''' 空行かどうか判定する
    ''' </summary>
    ''' <param name="rowMeisai">行データ</param>
    ''' <returns>空行である場合 True</returns>
    ''' <remarks></remarks>
    Private Function IsBlankMeisai(ByVal rowMeisai As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow) As Boolean

        ' A detail counts as blank when every field that GetDataMeisai stores is empty: text equal
        ' to an empty string, the date DBNull, and amounts and periods zero. Calculated fields are
        ' not checked, and the first filled field returns False.
        If Not rowMeisai.YuzuriukeHojinName.Equals(String.Empty) Then
            Return False
        End If
        If Not rowMeisai.JotoShisanShurui.Equals(String.Empty) Then
            Return False
        End If
        If rowMeisai.NJotoDate IsNot DBNull.Value Then
            Return False
        End If
        If rowMeisai.JotoTaikaGaku <> 0 Then
            Return False
        End If
        If rowMeisai.JotoGenkaGaku <> 0 Then
            Return False
        End If
        If rowMeisai.AsshukukichoSonkinSannyuGaku <> 0 Then
            Return False
        End If
        If rowMeisai.RiekiChoseiKishuEkikinFusannyuGaku <> 0 Then
            Return False
        End If
        If rowMeisai.RiekiChoseiTokiEkikinSannyuGaku <> 0 Then
            Return False
        End If
        If rowMeisai.SonshitsuChoseiKishuSonkinFusannyuGaku <> 0 Then
            Return False
        End If
        If rowMeisai.SonshitsuChoseiTokiSonkinSannyuGaku <> 0 Then
            Return False
        End If
        If Not rowMeisai.TokiChoseiJiyu.Equals(String.Empty) Then
            Return False
        End If
        If rowMeisai.KambenGenkaShokyakuKikan <> 0 Then
            Return False
        End If
        If rowMeisai.KambenKurinobeShishutsuKikan <> 0 Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' データ構造上 新しいレコードを作成する
    ''' </summary>
    ''' <param name="newIndex">挿入位置のindex</param>
    ''' <param name="meisaiID">挿入するレコードに設定するID</param>
    ''' <remarks></remarks>
    Private Sub CreateNewMeisaiRow(ByVal newIndex As Integer, ByVal meisaiID As Integer)
        ' The new row gets JimushoID from UserContext, NaibuID from UserContext.Komonsaki and the
        ' given ID. A newIndex beyond Count appends the row. Otherwise the rows from newIndex
        ' onward have their MeisaiID raised by one and the row is inserted at newIndex.
        ' MaxMeisaiID rises by one in both cases.
        Dim newRow As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow = MeisaiData.M_HtsB14x06Meisai.NewM_HtsB14x06MeisaiRow

        newRow.JimushoID = UserContext.JimushoID
        newRow.NaibuID = UserContext.Komonsaki.NaibuID
        newRow.MeisaiID = meisaiID
        If MeisaiData.M_HtsB14x06Meisai.Count < newIndex Then
            MeisaiData.M_HtsB14x06Meisai.AddM_HtsB14x06MeisaiRow(newRow)

        Else
            ' Example: IDs 0, 1, 2 and newIndex 1 with meisaiID 1. The row at index 2 becomes 3,
            ' the row at index 1 becomes 2, and the new row takes 1. When newIndex equals Count
            ' the loop is empty.
            For i As Integer = MeisaiData.M_HtsB14x06Meisai.Count - 1 To newIndex Step -1
                Dim befRow As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow = MeisaiData.M_HtsB14x06Meisai(i)
                befRow.MeisaiID = befRow.MeisaiID + 1
            Next
            MeisaiData.M_HtsB14x06Meisai.Rows.InsertAt(newRow, newIndex)
        End If
        MaxMeisaiID = MaxMeisaiID + 1
    End Sub

    ''' <summary>
    ''' データ構造上 指定された行のレコードを削除する
    ''' </summary>
    ''' <param name="deleteIndex">削除するレコードのindex</param>
    ''' <remarks></remarks>
    Private Sub DeleteMeisaiRow(ByVal deleteIndex As Integer)

        ' The row is removed, and every following row has its ID lowered by one, closing the gap.
        ' For example, IDs 0-4 with index 1 deleted become 0-3. MaxMeisaiID drops by one.
        Dim removeRow As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow = MeisaiData.M_HtsB14x06Meisai(deleteIndex)
        MeisaiData.M_HtsB14x06Meisai.RemoveM_HtsB14x06MeisaiRow(removeRow)
        For i As Integer = deleteIndex To MeisaiData.M_HtsB14x06Meisai.Count - 1
            Dim aftRow As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow = MeisaiData.M_HtsB14x06Meisai(i)
            aftRow.MeisaiID = aftRow.MeisaiID - 1

        Next
        MaxMeisaiID = MaxMeisaiID - 1
    End Sub

    ''' <summary>
    ''' 計算を行う必要があるかどうかを判定する
    ''' </summary>
    ''' <param name="colIndex">列番号</param>
    ''' <param name="rowIndex">行番号</param>
    ''' <returns>計算を行う場合はtrue</returns>
    ''' <remarks></remarks>
    Private Function IsCalcCallNeed(ByVal colIndex As Integer, ByVal rowIndex As Integer) As Boolean
        ' colIndex is not used; only the row decides. The listed rows are every row GetDataMeisai
        ' reads except row 1, so a change to row 1 is stored without a recalculation.
        Select Case rowIndex
            Case MeisaiSheetRow.JotoShisanShurui, MeisaiSheetRow.JotoDate, MeisaiSheetRow.JotoTaikaGaku, MeisaiSheetRow.JotoGenkaGaku, MeisaiSheetRow.AsshukukichoSonkinSannyuGaku, MeisaiSheetRow.RiekiChoseiKishuEkikinFusannyuGaku, MeisaiSheetRow.RiekiChoseiTokiEkikinSannyuGaku, MeisaiSheetRow.SonshitsuChoseiKishuSonkinFusannyuGaku, MeisaiSheetRow.SonshitsuChoseiTokiSonkinSannyuGaku, MeisaiSheetRow.TokiChoseiJiyu, MeisaiSheetRow.KambenGenkaShokyakuKikan, MeisaiSheetRow.KambenKurinobeShishutsuKikan
                Return True
            Case Else
                Return False
        End Select
    End Function

#End Region

#Region " 計算呼び出し処理 "

    ''' <summary>
    ''' 制御項目計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControl()
        ' Runs the gateway's CalcControl on the whole input converted to a DataSet and merges the
        ' result back with SetCalcData. Unlike CalcBeppyo, it neither reads nor refills the sheet;
        ' PageSave stores the sheet just before calling it.
        Dim bizLogic As HtsB14x06CalcLogicGW = New HtsB14x06CalcLogicGW
        Dim ds As DataSet = New DataSet
        ds = bizLogic.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        ds.Dispose()
        ds = Nothing
        bizLogic = Nothing
    End Sub

    ''' <summary>
    ''' 別表計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()
        ' The order matters. GetData first copies the sheet into the data so the calculation sees
        ' the latest edits, and SetData afterwards displays the results. SetData raises
        ' IsSettingData, so the refill does not trigger another calculation.
        Dim bizLogic As HtsB14x06CalcLogicGW = New HtsB14x06CalcLogicGW
        Dim ds As DataSet = New DataSet
        GetData(False)
        ds = bizLogic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        SetData(False)
        ds.Dispose()
        ds = Nothing
        bizLogic = Nothing
    End Sub

#End Region

#Region " ヘルパ処理 "


    ''' <summary>
    ''' 再描画の処理
    ''' </summary>
    ''' <param name="redrawKbn">再描画するかどうかを示すフラグ</param>
    ''' <remarks></remarks>
    Private Sub SheetRedrawChange(ByVal redrawKbn As Boolean)
        ' Calls nest: only the outermost False turns redraw off, and only the True that brings the
        ' depth from 1 to 0 turns it back on. Example: F6 goes to depth 1, the scroll it causes
        ' reaches 2 in ValueChanged and 3 in SetDataMeisai, and the sheets repaint only when F6's
        ' own True ends depth 1. Every False needs a matching True, or redraw stays off.
        If redrawKbn = False Then
            If Me.redrawChangeCount = 0 Then
                shtSonEkiChosei.Redraw = False
                dgdSonEkiChoseiGokei.Redraw = False
            End If
            redrawChangeCount = redrawChangeCount + 1
        Else
            If Me.redrawChangeCount = 1 Then
                shtSonEkiChosei.Redraw = True
                dgdSonEkiChoseiGokei.Redraw = True
            End If
            redrawChangeCount = redrawChangeCount - 1
        End If
    End Sub

    ''' <summary>
    ''' IsNothing guards against a page without a function bar. DisabledFunction clears the same
    ''' five keys again.
    ''' </summary>
    Private Sub EnabledFunction()
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F6KeyText = "列追加"
            UclBaseFunction.F6Enabled = True

            UclBaseFunction.F7KeyText = "列挿入"
            UclBaseFunction.F7Enabled = True

            UclBaseFunction.F8KeyText = "列削除"
            UclBaseFunction.F8Enabled = True

            UclBaseFunction.SF6KeyText = "明細前進"
            UclBaseFunction.SF6Enabled = True

            UclBaseFunction.SF7KeyText = "明細後退"
            UclBaseFunction.SF7Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Enabled only from the Enter and EnteredCell handlers on the code cells of rows 2 and 18.
    ''' DisabledFunctionGuide clears these two keys again.
    ''' </summary>
    Private Sub EnabledFunctionGuide()
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.SF2KeyText = "案内前進"
            UclBaseFunction.SF2Enabled = True

            UclBaseFunction.SF3KeyText = "案内後退"
            UclBaseFunction.SF3Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled only on result cells of rows 13 and 16. DisabledFunctionResult clears it again.
    ''' </summary>
    Private Sub EnabledFunctionResult()
        If Not IsNothing(UclBaseFunction) Then


            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        End If
    End Sub

    Private Sub DisabledFunction()
        If Not IsNothing(UclBaseFunction) Then


            UclBaseFunction.F6KeyText = ""
            UclBaseFunction.F6Enabled = False

            UclBaseFunction.F7KeyText = ""
            UclBaseFunction.F7Enabled = False

            UclBaseFunction.F8KeyText = ""
            UclBaseFunction.F8Enabled = False

            UclBaseFunction.SF6KeyText = ""
            UclBaseFunction.SF6Enabled = False

            UclBaseFunction.SF7KeyText = ""
            UclBaseFunction.SF7Enabled = False

        End If
    End Sub

    Private Sub DisabledFunctionGuide()
        If Not IsNothing(UclBaseFunction) Then

            UclBaseFunction.SF2KeyText = ""
            UclBaseFunction.SF2Enabled = False

            UclBaseFunction.SF3KeyText = ""
            UclBaseFunction.SF3Enabled = False

        End If
    End Sub

    Private Sub DisabledFunctionResult()
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' スクロールバーMaximum設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetScrollBarMaximum()
        ' Maximum is the highest valid dataIndex, which is Count minus three. With five details
        ' the bar runs from 0 to 2 and the last view shows indexes 2-4. Three or fewer details
        ' give Maximum 0 and a disabled bar, which the Scroll handler ignores.
        Dim vValue As Integer = MeisaiData.M_HtsB14x06Meisai.Count - MaxDisplayCount
        If 0 < vValue Then
            hsbSonEkiChosei.Maximum = vValue
            hsbSonEkiChosei.Enabled = True
        Else
            hsbSonEkiChosei.Maximum = 0
            hsbSonEkiChosei.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' スクロールイベント実行用メソッド
    ''' </summary>
    ''' <param name="type">スクロールイベントの種類</param>
    ''' <param name="newValue">新しいスクロールバーの値</param>
    ''' <remarks></remarks>
    Private Sub MoveScrollEvent(ByVal type As System.Windows.Forms.ScrollEventType, ByVal newValue As Integer)
        ' Scrolls from code by calling the Scroll handler directly with a made-up ThumbPosition
        ' event. Requested values are therefore clamped exactly as user scrolls are before Value
        ' is set and ValueChanged refills the sheet.
        Dim eventArgs As New System.Windows.Forms.ScrollEventArgs(type, newValue)
        hsbSonEkiChosei_Scroll(hsbSonEkiChosei, eventArgs)
    End Sub

#End Region

End Class
