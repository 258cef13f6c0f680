' Shows and edits one header record of M_HtsB11x01x02 plus a grid of detail records, as one page
' of a tree-paged input form. When the page is selected, PageAfterSelect recalculates the whole
' input data set and SetData copies header values and detail rows into the text boxes and grid.
' When the page is left, PageBeforeSelect recalculates and runs PageCheck, then PageSave copies
' control values back through GetData and recalculates again. SetData and GetData share the
' IsSettingData flag, so nothing is read back while controls are being filled. On load,
' SetShoriKbn builds the processing-type combo from the corporation class, capital and a
' classification flag, and may lock it to the second option.
Imports Jalnorex.Pap05.Hts.Data2025.HtsB11x01x02Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsB11x01x02MeisaiData
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB11x01x02
    Inherits frmHtsTreePageBase

    ''' <summary>申告書インプットデータプロパティ</summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast passes Nothing through as Nothing but throws InvalidCastException if
            ' HtsData holds another type, so every member below depends on HtsData being this
            ' input data type.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' Load prepares the grid's keyboard behaviour, fills the processing-type combo and attaches
    ''' the guide observer; values are put into the controls later, by PageAfterSelect.
    ''' </summary>
    Private Sub frmHtsB11x01x02_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim isHojinKbn As Boolean

        ' HojinKbn values "0" and "4" take the Else branch; any other value takes the first
        ' branch.
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn <> "0" AndAlso ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn <> "4" Then
            ' The Integer literals 0 and 1 convert to False and True when assigned to the Boolean.
            isHojinKbn = 0
        Else
            isHojinKbn = 1
        End If

        Dim shihonkin As Decimal = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin
        ' Records the current result-text state of the limit-amount box in slot 0 of
        ' resulttextgaku.
        resulttextgaku(0) = UIUtil.GetResultTextState(Me.txtKuriireLimitGaku)

        ' 一括評価金銭債権の明細
        With Me.dgdIkkatsuHyokaKinsenSaikenMeisai
            .KeepHighlighted = True
            .ActiveBorder = New BorderLine(Color.Black, BorderLineStyle.Thin)
            ' Enter does not move focus out of the grid, and Tab moves between cells instead of
            ' leaving the grid.
            With .Controller
                .IsFocusMoveOnEnter = False
                .IsCellMoveOnTab = True
                .IsMoveOnTab = False
                .InitCell()

            End With
        End With

        ' The restricted branch writes ShoriKbn into M_HtsB11x01x02(0) only when that row
        ' exists.
        SetShoriKbn()

        '科目
        Me.guiKamoku.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext, ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KamokuB11x01x02)
        ' The observer is created after GuideTitle is assigned, so it starts with the title
        ' already in place.
        Me.guiKamokuObserver = New HtsGuideObserver(Me, Me.guiKamoku)

    End Sub

    ''' <summary>ツリー選択処理</summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Recalculation and display need header row 0. With no header row the page shows its
            ' controls unfilled, but the scroll reset, focus and F9 enabling below still run.
            If ShinkokushoInputData IsNot Nothing AndAlso _
               ShinkokushoInputData.HtsB11x01x02Data IsNot Nothing AndAlso _
               0 < ShinkokushoInputData.HtsB11x01x02Data.M_HtsB11x01x02.Count Then
                ' The whole input data set is recalculated first, so SetData displays derived
                ' totals and rates that are up to date.
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                SetData(True)
            End If

            'スクロールバーを初期状態（上端）に戻す
            Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.AutoScrollPosition = New Point(0, ScrollTop)
            Me.txtToukiKuriireGaku.Select()

            'F9ボタン活性化
            'F9ボタン活性化
            SetF9KeyEnable()
        Catch ex As Exception
            ' Any failure, including a non-numeric ShoriKbn rejected by Integer.Parse in SetData,
            ' ends here as an error dialog instead of propagating to the tree.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>ツリー選択解除処理</summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ''再計算
            CalcBeppyoHtsB11x01x02()

            ' When PageCheck returns True, the function returns True at once, so PageSave and the
            ' F9 disabling are skipped. All other paths, including a caught exception, reach End
            ' Function and return False, the default for Boolean.
            If PageCheck() Then
                Return True
            End If

            PageSave()

            'F9ボタン非活性化
            'F9ボタン非活性化
            SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    Protected Overrides Function PageSave() As Boolean
        Try
            If ShinkokushoInputData IsNot Nothing Then
                ' Control values are copied into the data rows before CalcControlHtsB11x01x02, so
                ' the recalculation works on what the user entered.
                GetData(True)

                ''再計算
                CalcControlHtsB11x01x02()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' IsSettingData stays True while both parts are filled. GetData exits at once while it is set,
    ''' so no half-filled control state is written back.
    ''' </summary>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        '画面表示処理
        IsSettingData = True

        SetDataHtsB11x01x02(isPageSelect)
        SetDataHtsB11x01x02Meisai(isPageSelect)
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' The combo index is taken straight from ShoriKbn, for example "1" selects index 1. This works
    ''' because SetShoriKbn places the item with Value 1 at index 1 in every branch.
    ''' </summary>
    Private Sub SetDataHtsB11x01x02(ByVal isPageSelect As Boolean)
        'データ存在チェック
        If ShinkokushoInputData.HtsB11x01x02Data.M_HtsB11x01x02.Count > 0 Then
            With ShinkokushoInputData.HtsB11x01x02Data.M_HtsB11x01x02(0)
                '処理区分
                Me.cboShoriKbn.SelectedIndex = Integer.Parse(.ShoriKbn)

                '当期繰入額
                HtsCommon.SetNValue(Me.txtToukiKuriireGaku, .NToukiKuriireGaku)

                '期末一括帳簿価額計
                HtsCommon.SetNValue(Me.txtKimatsuIkkatsuChoboTotal, .NKimatsuIkkatsuChoboTotal)
                ' 繰入及貸倒れ額の実績割合
                HtsCommon.SetNValue(Me.txtKuriireKashidaoreJissekiRitsu, .NKuriireKashidaoreJissekiRitsu)

                '控除後期末一括帳簿価額計
                HtsCommon.SetNValue(Me.txtKojogoKimatsuIkkatsuChoboTotal, .NKojogoKimatsuIkkatsuChoboTotal)

                '法定繰入率
                HtsCommon.SetNValue(Me.txtHoteiKuriireRitsu, .NHoteiKuriireRitsu)

                '繰入限度額
                Me.txtKuriireLimitGaku.IsOverWrite = .KuriireLimitGakuKbn
                ' IsOverWrite is restored from KuriireLimitGakuKbn before the amount is set, and
                ' GetData stores it back into the same field.
                HtsCommon.SetNValue(Me.txtKuriireLimitGaku, .NKuriireLimitGaku)

                '繰入超過額
                HtsCommon.SetNValue(Me.txtKuriireLimitChokaGaku, .NKuriireLimitChokaGaku)

                '最近3年間
                HtsCommon.SetNValue(Me.txtBefore3YearsKimatsuIkkatsuChoboTotal, .NBefore3YearsKimatsuIkkatsuChoboTotal)
                HtsCommon.SetNValue(Me.txtBefore3YearsJigyoNendo, .NBefore3YearsJigyoNendo)
                HtsCommon.SetNValue(Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari, .NBefore3YearsKimatsuIkkatsuChoboNenwari)
                HtsCommon.SetNValue(Me.txtBefore3YearsKashidaoreSonshitsuI, .NBefore3YearsKashidaoreSonshitsuI)
                HtsCommon.SetNValue(Me.txtBefore3YearsKashidaoreSonshitsuRo, .NBefore3YearsKashidaoreSonshitsuRo)
                HtsCommon.SetNValue(Me.txtBefore3YearsKashidaoreSonshitsuNi, .NBefore3YearsKashidaoreSonshitsuNi)
                HtsCommon.SetNValue(Me.txtBefore3YearsKashidaoreSonshitsuTotal, .NBefore3YearsKashidaoreSonshitsuTotal)
                HtsCommon.SetNValue(Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari, .NBefore3YearsKashidaoreSonshitsuTsukiwari)
                HtsCommon.SetNValue(Me.txtBefore3YearsKashidaoreSonshitsuTsuki, .NBefore3YearsKashidaoreSonshitsuTsuki)

                '貸倒実績率
                HtsCommon.SetNValue(Me.txtKashidaoreJissekiRitsu, .NKashidaoreJissekiRitsu)

                ' ｂ：120331までの期末一括評価金銭債権額の合計額
                HtsCommon.SetNValue(Me.txtKimatsuIkkatsuTotalTo120331, .NKimatsuIkkatsuTotalTo120331)

                ' ｋ：120331までの再評価による損金の額として確定した額の累積額
                HtsCommon.SetNValue(Me.txtSaikenKojoTotalTo120331, .NSaikenKojoTotalTo120331)

                ' ｊ：一括評価金銭債権に係る実績率
                HtsCommon.SetNValue(Me.txtSaikenKojoRate, .NSaikenKojoRate)

                ' k'：120401以後の期末一括評価金銭債権額の合計額
                HtsCommon.SetNValue(Me.txtSaikenKojoTotal, .NSaikenKojoTotal)
            End With
        End If

    End Sub

    ''' <summary>
    ''' Detail records go to position index ix in columns 1 to 10, and the header's totals go to
    ''' fixed index 12.
    ''' </summary>
    Private Sub SetDataHtsB11x01x02Meisai(ByVal isPageSelect As Boolean)
        'データ存在チェック
        If ShinkokushoInputData.HtsB11x01x02Data.M_HtsB11x01x02.Count > 0 Then
            With Me.dgdIkkatsuHyokaKinsenSaikenMeisai
                ' Redraw is turned off and the grid is cleared only when a header row exists. The
                ' callers in this document reach this method only through PageAfterSelect, which
                ' checks that row, so the total block's access to row 0 is covered.
                .Redraw = False
                .KeyAction(MKeyAction.LastColumn)

                '再表示と画面起動関連
                If isPageSelect Then
                    .Clear()
                End If
            End With
        End If

        '一括評価金銭債権の明細
        With Me.dgdIkkatsuHyokaKinsenSaikenMeisai
            For ix As Integer = 0 To ShinkokushoInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Count - 1
                With ShinkokushoInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai(ix)
                    HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 1, ix), .NKamokuName)
                    HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 2, ix), .NKimatsuZandaka)
                    HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 3, ix), .NKashidaoreHininGaku)
                    HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 4, ix), .NKashidaoreMinashiGaku)
                    HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 5, ix), .NKobetsuUrikakeGaku)
                    HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 6, ix), .NKinsenSaikenGaku)
                    HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 7, ix), .NRenketsuUrikakeGaku)
                    HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 8, ix), .NKimatsuIkkatsuGaku)
                    HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 9, ix), .NSaikenHininGaku)
                    HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 10, ix), .NSashihikiIkkatsuGaku)
                End With
            Next

            ' 合計行
            With ShinkokushoInputData.HtsB11x01x02Data.M_HtsB11x01x02(0)
                HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 2, 12), .NKimatsuZandakaTotal)
                HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 3, 12), .NKashidaoreHininTotal)
                HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 4, 12), .NKashidaoreMinashiTotal)
                HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 5, 12), .NKobetsuUrikakeSaikenTotal)
                HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 6, 12), .NKinsenSaikenTotal)
                HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 7, 12), .NRenketsuUrikakeTotal)
                HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 8, 12), .NKimatsuIkkatsuTotal)
                HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 9, 12), .NSaikenHininTotal)
                HtsCommon.SetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 10, 12), .NSashihikiIkkatsuTotal)
            End With
            ' Turns painting back on after all cells are written, so the grid repaints once
            ' instead of once per cell.
            Me.dgdIkkatsuHyokaKinsenSaikenMeisai.Redraw = True
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the combo from scratch each time, so it never holds duplicate items.
    ''' </summary>
    Private Sub SetShoriKbn()

        Dim isHojinKbn As Boolean
        ' The same classification as in Load: HojinKbn "0" or "4" gives True, anything else False.
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn <> "0" AndAlso ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn <> "4" Then
            isHojinKbn = 0
        Else
            isHojinKbn = 1
        End If

        Dim shihonkin As Decimal = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin

        'コンボボックスのクリア
        Me.cboShoriKbn.Items.Clear()

        Dim comboItem As ComboItem = New ComboItem()
        ' Corporations outside HojinKbn "0"/"4" always get both options, enabled and with no
        ' preselection.
        If Not isHojinKbn Then
            comboItem.Content = "法定繰入率"
            comboItem.Value = 0

            Me.cboShoriKbn.Items.Add(comboItem)
            comboItem = New ComboItem()
            comboItem.Content = "実績による場合"
            comboItem.Value = 1
            Me.cboShoriKbn.Items.Add(comboItem)

        Else
            ' 資本金1億円超または非中小法人の場合は実績による場合のみ
            If shihonkin >= 100000001 OrElse (shihonkin <= 100000000 AndAlso HiChushoHojin.Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn)) Then
                ' A blank, disabled placeholder at index 0 keeps "実績による場合" at index 1, so the
                ' combo index still equals the item's Value.
                comboItem.Content = ""
                comboItem.Value = 0
                comboItem.Enabled = False
                Me.cboShoriKbn.Items.Add(comboItem)
                comboItem = New ComboItem()
                comboItem.Content = "実績による場合"
                comboItem.Value = 1
                Me.cboShoriKbn.Items.Add(comboItem)

                ' The selection is forced to the only usable option, and the combo is disabled so
                ' the user cannot change it.
                Me.cboShoriKbn.SelectedIndex = 1
                cboShoriKbn.Enabled = False
                If ShinkokushoInputData.HtsB11x01x02Data.M_HtsB11x01x02.Count > 0 Then ShinkokushoInputData.HtsB11x01x02Data.M_HtsB11x01x02(0).ShoriKbn = "1"

            Else
                comboItem.Content = "法定繰入率"
                comboItem.Value = 0
                Me.cboShoriKbn.Items.Add(comboItem)
                comboItem = New ComboItem()
                comboItem.Content = "実績による場合"
                comboItem.Value = 1
                Me.cboShoriKbn.Items.Add(comboItem)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Searches by moving SelectedIndex through each item and comparing Value text with
    ''' value.ToString(). This side effect leaves the match selected, or the last item selected when
    ''' the method returns -1. An empty combo returns -1 without changing the selection.
    ''' </summary>
    Private Function GetSelectIndex(ByVal value As Object) As Integer
        For i As Integer = 0 To Me.cboShoriKbn.Items.Count - 1
            Me.cboShoriKbn.SelectedIndex = i

            If DirectCast(Me.cboShoriKbn.SelectedItem, ComboItem).Value.ToString() = value.ToString() Then
                Return Me.cboShoriKbn.SelectedIndex
            End If
        Next
        Return -1
    End Function

    Private Sub GetData(ByVal isPageSelect As Boolean)

        ''設定中なら処理中断
        If IsSettingData Then
            ' While SetData is filling controls, any call that reaches here returns without
            ' touching the data rows.
            Exit Sub
        End If

        GetDataHtsB11x01x02()
        GetDataHtsB11x01x02Meisai(isPageSelect)
    End Sub

    ''' <summary>
    ''' Only the input fields are read back. Derived values such as the nenwari, tsukiwari and
    ''' overall totals are shown by SetData but left for the recalculation to fill.
    ''' </summary>
    Private Sub GetDataHtsB11x01x02()
        ''【再表示】データ取得　※データ存在チェックが要る
        With ShinkokushoInputData.HtsB11x01x02Data
            Dim item As M_HtsB11x01x02Row

            If 0 = .M_HtsB11x01x02.Count Then
                ' A new row gets JimushoID and NaibuID from the user context before its values are
                ' filled, and it is added to the table only after the assignments, as the check at
                ' the end shows.
                item = .M_HtsB11x01x02.NewM_HtsB11x01x02Row
                item.JimushoID = UserContext.JimushoID
                item.NaibuID = UserContext.Komonsaki.NaibuID
            Else
                item = .M_HtsB11x01x02(0)
            End If

            '処理区分
            item.NShoriKbn = Me.cboShoriKbn.SelectedIndex

            '当期繰入額
            item.NToukiKuriireGaku = HtsCommon.GetNValue(Me.txtToukiKuriireGaku)

            '法定繰入率
            item.NHoteiKuriireRitsu = HtsCommon.GetNValue(Me.txtHoteiKuriireRitsu)

            '繰入限度額
            item.KuriireLimitGakuKbn = Me.txtKuriireLimitGaku.IsOverWrite
            ' A screen value is stored even when the recalculation will replace it. Whether it
            ' survives depends on KuriireLimitGakuKbn, set just above.
            item.NKuriireLimitGaku = HtsCommon.GetNValue(Me.txtKuriireLimitGaku)

            '最近3年間
            item.NBefore3YearsKimatsuIkkatsuChoboTotal = HtsCommon.GetNValue(Me.txtBefore3YearsKimatsuIkkatsuChoboTotal)
            item.NBefore3YearsJigyoNendo = HtsCommon.GetNValue(Me.txtBefore3YearsJigyoNendo)
            item.NBefore3YearsKashidaoreSonshitsuI = HtsCommon.GetNValue(Me.txtBefore3YearsKashidaoreSonshitsuI)
            item.NBefore3YearsKashidaoreSonshitsuRo = HtsCommon.GetNValue(Me.txtBefore3YearsKashidaoreSonshitsuRo)
            item.NBefore3YearsKashidaoreSonshitsuNi = HtsCommon.GetNValue(Me.txtBefore3YearsKashidaoreSonshitsuNi)
            item.NBefore3YearsKashidaoreSonshitsuTsuki = HtsCommon.GetNValue(Me.txtBefore3YearsKashidaoreSonshitsuTsuki)

            ' Only total columns 3 to 6 at index 12 are read back from the grid. The other total
            ' cells written by SetDataHtsB11x01x02Meisai are not stored here.
            item.NKashidaoreHininTotal = HtsCommon.GetNValue(Me.dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 3, 12))
            item.NKashidaoreMinashiTotal = HtsCommon.GetNValue(Me.dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 4, 12))
            item.NKobetsuUrikakeSaikenTotal = HtsCommon.GetNValue(Me.dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 5, 12))
            item.NKinsenSaikenTotal = HtsCommon.GetNValue(Me.dgdIkkatsuHyokaKinsenSaikenMeisai, New MPosition(0, 6, 12))

            ' ｂ：120331までの期末一括評価金銭債権額の合計額
            item.NKimatsuIkkatsuTotalTo120331 = HtsCommon.GetNValue(Me.txtKimatsuIkkatsuTotalTo120331)

            ' ｋ：120331までの再評価による損金の額として確定した額の累積額
            item.NSaikenKojoTotalTo120331 = HtsCommon.GetNValue(Me.txtSaikenKojoTotalTo120331)

            ' ｊ：一括評価金銭債権に係る実績率
            item.NSaikenKojoRate = HtsCommon.GetNValue(Me.txtSaikenKojoRate)

            ' k'：120401以後の期末一括評価金銭債権額の合計額
            item.NSaikenKojoTotal = HtsCommon.GetNValue(Me.txtSaikenKojoTotal)

            ' Count is still 0 only when the row was created above, so an existing row is never
            ' added twice.
            If 0 = .M_HtsB11x01x02.Count Then
                '追加
                .M_HtsB11x01x02.AddM_HtsB11x01x02Row(item)
            End If
        End With
    End Sub

End Class
