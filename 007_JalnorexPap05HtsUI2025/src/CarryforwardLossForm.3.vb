' Moves data for a carryforward-loss screen between the ShinkokushoInputData tables and the form:
' the detail sheet and option buttons are filled from stored rows, GetData writes control values
' back, and the other methods set enabled, read-only and number-format state from flags in the
' basic-info, B07x04 and beppyo-relation rows. The shared state is nowJigyoYoshikiKbn.editRow.
' SetCboJigyoYoshikiKbn sets it from the combo index, and SetDataC06x11Meisai and GetData read it,
' so the combo setup should run before either of them. SetIsHojinKojinRendoKbn and the two
' SetCtrlsState methods change the same amount boxes, so whichever of them runs last sets what the
' user sees.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsC06x11
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' （記載要領/Dialogデモ）画面項目への表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataC06x11Meisai()

        ' Sheet row index for the current detail record. Each record takes two sheet rows: the
        ' start date goes on rowNum, and the end date and all three amounts go on rowNum+1 and
        ' rowNum respectively.
        Dim rowNum As Integer = 0
        Dim dateUtility As New DateUtil

        '欠損金額の年度調整　明細情報（行数ループ）
        shtKessonkinYokukiChosei.Redraw = False

        ' Declared outside the loop so that it can serve as the For Each control variable.
        Dim rowLatestData As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow

        ' Keeps only the detail rows whose JigyoYoshikiKbn matches editRow as text, ordered by
        ' MeisaiID so the sheet follows ID order. For example, editRow 1 gives the filter
        ' "JigyoYoshikiKbn = '1'". If nothing matches, the loop body never runs and the sheet
        ' cells are left as they were.
        For Each rowLatestData In ShinkokushoInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Select _
            ("JigyoYoshikiKbn = '" + nowJigyoYoshikiKbn.editRow.ToString + "'", "MeisaiID")

            ' 事業年度開始（C列/H1）
            HtsCommon.SetNDateValue(shtKessonkinYokukiChosei, rowLatestData.NJigyoNendoDateFrom, rowNum, 0, 1, 3, 5)
            ' 事業年度終了（C列/H2）
            HtsCommon.SetNDateValue(shtKessonkinYokukiChosei, rowLatestData.NJigyoNendoDateTo, rowNum + 1, 0, 1, 3, 5)
            ' 調整前欠損金又は災害損失金の累積額（H列/H１）
            shtKessonkinYokukiChosei.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(7, rowNum), rowLatestData.NChoseimaeKessonYokukiKurikoshi)
            ' 欠損金額又は災害損失の額（H列/H2）
            shtKessonkinYokukiChosei.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(8, rowNum), rowLatestData.NKessonJogaiGaku)
            ' 差引翌期以後に繰り越される欠損金額又は災害損失金（H列/H3）
            shtKessonkinYokukiChosei.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(9, rowNum), rowLatestData.NSashihikKessonYokukiKurikoshi)

            ' Steps past the two-row pair. The first record uses sheet rows 0 and 1, the second
            ' uses rows 2 and 3, and the record at index n uses rows 2n and 2n+1.
            rowNum += 2
        Next
        ' Restored only after every cell is written, so the sheet repaints once instead of once
        ' per SetDBValue call.
        shtKessonkinYokukiChosei.Redraw = True

    End Sub

    ''' <summary>
    ''' HtsB07x04データの表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB07x04()

        ' Reads the first row of the B07x04 table by position, so that table must hold at least
        ' one row or the indexer throws.
        Dim shtRowLatestMinji As HtsB07x04Data.M_HtsB07x04Row = ShinkokushoInputData.HtsB07x04Data.M_HtsB07x04(0)

        ' "0" checks optMinjiSaisei and "1" checks optKaisan. Any other value leaves both option
        ' buttons as they already were.
        If shtRowLatestMinji.MinjiKaisanKbn.Equals("0") Then
            optMinjiSaisei.Checked = True
        ElseIf shtRowLatestMinji.MinjiKaisanKbn.Equals("1") Then
            optKaisan.Checked = True
        End If

        ' Clears only the local reference. The row stays in the table unchanged.
        shtRowLatestMinji = Nothing

    End Sub


    ''' <summary>
    ''' （記載要領/Dialogデモ）データの取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()

        ' Picks the C06x11 row by position using editRow, so the table needs a row for each combo
        ' index that can be selected. For example, index 1 reads the second row.
        Dim rowLatest As HtsC06x11Data.M_HtsC06x11Row = ShinkokushoInputData.HtsC06x11Data.M_HtsC06x11(nowJigyoYoshikiKbn.editRow)

        ' The option state is saved as "1" only when optKaisan is checked. Every other state,
        ' including neither button checked, is saved as "0".
        If optKaisan.Checked Then
            ShinkokushoInputData.HtsB07x04Data.M_HtsB07x04(0).NMinjiKaisanKbn = "1"
        Else
            ShinkokushoInputData.HtsB07x04Data.M_HtsB07x04(0).NMinjiKaisanKbn = "0"
        End If

        ' 繰越欠損金額（H列/1）
        rowLatest.NKurikoshiKessonGaku = txtKurikoshiKessonGaku.DBValue
        ' Only this amount also saves the control's IsOverWrite flag. The other four amounts store
        ' DBValue alone.
        rowLatest.KurikoshiKessonGakuKbn = txtKurikoshiKessonGaku.IsOverWrite
        ' 債務免除による欠損金額（H列/10）
        rowLatest.NSaimuMenjoGaku = txtSaimuMenjoGaku.DBValue
        ' 資産評価損金額（H列/14）
        rowLatest.NShizaiTeikyoGaku = txtShizaiTeikyoGaku.DBValue
        ' その他資産評価損金額（H列/16）
        rowLatest.NShizaiTeikyoOtherGaku = txtShizaiTeikyoOtherGaku.DBValue
        ' （引）利益積立金債権合計（H列/20）
        rowLatest.NShihonTotal = txtShihonTotal.DBValue

    End Sub


    ''' <summary>
    ''' 画面上コントロールの使用許可制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ControlEnable()

        ' The starting value is always replaced by the If/Else below.
        Dim isEnable As Boolean = False

        ' Only "0" disables the group. Any other value, not just "1", enables it, whereas
        ' SetDataB07x04 reacts to "0" and "1" only.
        If ShinkokushoInputData.HtsB07x04Data.M_HtsB07x04(0).MinjiKaisanKbn.Equals("0") = True Then
            isEnable = False
        Else
            isEnable = True
        End If

        ' Labels use TextState.None and the amount boxes use TextState.Result, so the same flag
        ' gives the two kinds of control their own styles.
        UIUtil.SetEnable(lblChoseimaeKessonYokukiKurikoshi1, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblChoseimaeKessonYokukiKurikoshi2, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblChoseimaeKessonYokukiKurikoshiNo, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(txtChoseimaeKessonYokukiKurikoshi, isEnable, UIUtil.TextState.Result)

        UIUtil.SetEnable(lblKessonJogaiGaku1, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblKessonJogaiGaku2, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblKessonJogaiGakuNo, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(txtKessonJogaiGaku, isEnable, UIUtil.TextState.Result)

        UIUtil.SetEnable(lblKessonkinYokukiChosei, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiJigyoNendoDate, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiChoseimaeKessonYokukiKurikoshi1, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiChoseimaeKessonYokukiKurikoshi2, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku1, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku2, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku3, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku4, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku5, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGaku6, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiSashihikKessonYokukiKurikoshi1, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiSashihikKessonYokukiKurikoshi2, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiChoseimaeKessonYokukiKurikoshiNo, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiKessonJogaiGakuNo, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(lblMeisaiSashihikKessonYokukiKurikoshiNo, isEnable, UIUtil.TextState.None)
        ' The detail sheet is switched through its own Enabled property rather than through
        ' UIUtil.SetEnable.
        shtKessonkinYokukiChosei.Enabled = isEnable
        UIUtil.SetEnable(lblMeisaiTotal, isEnable, UIUtil.TextState.None)
        UIUtil.SetEnable(txtChoseimaeKessonYokukiKurikoshiTotal, isEnable, UIUtil.TextState.Result)
        UIUtil.SetEnable(txtKessonJogaiGakuTotal, isEnable, UIUtil.TextState.Result)
        UIUtil.SetEnable(txtSashihikKessonYokukiKurikoshiTotal, isEnable, UIUtil.TextState.Result)

    End Sub

    ''' <summary>
    ''' 外形標準課税法人フラグにより表示制御を変える
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetIsGaikeiStandardKazeiHojin()

        ' Uses the first basic-info row, which must exist.
        Dim rowLatest As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)

        ' When GaikeiKazeiKbn is True, the deduction block and the 別表七（五）付表 block are enabled.
        ' Otherwise both are disabled. Each branch touches exactly the same controls, so they stay
        ' symmetric.
        If rowLatest.GaikeiKazeiKbn = True Then
            '外形標準課税の場合、控除額の制御
            UIUtil.SetEnable(lblShotokuKojogoGakuBefore1, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblShotokuKojogoGakuBefore2, True, UIUtil.TextState.None)
            ' Labels 3 and 5 get a colour directly instead of going through SetEnable. Black here
            ' pairs with gray in the Else branch.
            lblShotokuKojogoGakuBefore3.ForeColor = Color.Black
            UIUtil.SetEnable(lblShotokuKojogoGakuBefore4, True, UIUtil.TextState.None)
            lblShotokuKojogoGakuBefore5.ForeColor = Color.Black
            UIUtil.SetEnable(lblShotokuKojogoGakuBefore6, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblShotokuKojogoGakuBeforeNo, True, UIUtil.TextState.None)
            UIUtil.SetEnable(txtShotokuKojogoGakuBefore, True, UIUtil.TextState.Result)

            '（外形標準課税の場合）外形課税法人である事業年度において調整前欠損金額又は災害損失金額の生じた事業年度の控除上限額等に関する明細書（別表七（五）付表） 出力有　
            UIUtil.SetEnable(lblTokiKojoGakuGedan1, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblTokiKojoGakuGedan2, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblTokiKojoGakuGedanNo, True, UIUtil.TextState.None)
            UIUtil.SetEnable(txtTokiKojoGakuGedan, True, UIUtil.TextState.Result)

        Else
            '外形標準課税でない場合、控除額の制御
            UIUtil.SetEnable(lblShotokuKojogoGakuBefore1, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblShotokuKojogoGakuBefore2, False, UIUtil.TextState.None)
            ' Gray marks labels 3 and 5 as inactive, matching the disabled state that SetEnable
            ' gives their neighbours.
            lblShotokuKojogoGakuBefore3.ForeColor = Color.Gray
            UIUtil.SetEnable(lblShotokuKojogoGakuBefore4, False, UIUtil.TextState.None)
            lblShotokuKojogoGakuBefore5.ForeColor = Color.Gray
            UIUtil.SetEnable(lblShotokuKojogoGakuBefore6, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblShotokuKojogoGakuBeforeNo, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtShotokuKojogoGakuBefore, False, UIUtil.TextState.Result)

            '（外形標準課税でない場合）外形課税法人である事業年度において調整前欠損金額又は災害損失金額の生じた事業年度の控除上限額等に関する明細書（別表七（五）付表） 出力無　
            UIUtil.SetEnable(lblTokiKojoGakuGedan1, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblTokiKojoGakuGedan2, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblTokiKojoGakuGedanNo, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtTokiKojoGakuGedan, False, UIUtil.TextState.Result)
        End If

    End Sub

    ''' <summary>
    ''' 法人、または個人の連結子法人である
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetIsHojinKojinRendoKbn()

        ' Uses the first beppyo-relation row, which must exist.
        Dim rowLatest As HtsBeppyoRelationData.M_HtsBeppyoRelationRow = ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0)

        ' 法人、または個人の連結子法人である場合　
        If rowLatest.HojinKojinRendoKbn.Equals(True) Then

            ' 債務免除による欠損金額（H列/10）
            Me.txtSaimuMenjoGaku.TabStop = False
            ' When the flag is True, the four amount boxes are made read-only, dropped from the
            ' tab order and given a fixed tinted background. Their formats end in the digit
            ' pattern "0" and pass "0" as the sixth argument. The Else branch uses "###" and an
            ' empty sixth argument, and that is the only difference between the two branches'
            ' formats.
            Me.txtSaimuMenjoGaku.ReadOnly = True
            Me.txtSaimuMenjoGaku.BackColor = Color.FromArgb(220, 210, 255)
            Me.txtSaimuMenjoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtSaimuMenjoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")

            ' 資産評価損金額（H列/14）
            Me.txtShizaiTeikyoGaku.TabStop = False
            Me.txtShizaiTeikyoGaku.ReadOnly = True
            Me.txtShizaiTeikyoGaku.BackColor = Color.FromArgb(220, 210, 255)
            Me.txtShizaiTeikyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtShizaiTeikyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")

            ' その他資産評価損金額（H列/16）
            Me.txtShizaiTeikyoOtherGaku.TabStop = False
            Me.txtShizaiTeikyoOtherGaku.ReadOnly = True
            Me.txtShizaiTeikyoOtherGaku.BackColor = Color.FromArgb(220, 210, 255)
            Me.txtShizaiTeikyoOtherGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtShizaiTeikyoOtherGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")

            ' （引）利益積立金債権合計（H列/20）
            Me.txtShihonTotal.TabStop = False
            Me.txtShihonTotal.ReadOnly = True
            Me.txtShihonTotal.BackColor = Color.FromArgb(220, 210, 255)
            Me.txtShihonTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtShihonTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")

            ' 繰越欠損金額（H列/1）
            UIUtil.SetResultTextState(txtKurikoshiKessonGaku, UIUtil.TextState.Protect)
        Else
            ' 債務免除による欠損金額（H列/10）
            Me.txtSaimuMenjoGaku.TabStop = True
            ' Reverses the True branch for each box: the box is back in the tab order, editable,
            ' on the system window colour, and uses the "###" patterns. This means a later call
            ' with the flag False fully undoes an earlier True.
            Me.txtSaimuMenjoGaku.ReadOnly = False
            Me.txtSaimuMenjoGaku.BackColor = System.Drawing.SystemColors.Window
            Me.txtSaimuMenjoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtSaimuMenjoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")

            ' 資産評価損金額（H列/14）
            Me.txtShizaiTeikyoGaku.TabStop = True
            Me.txtShizaiTeikyoGaku.ReadOnly = False
            Me.txtShizaiTeikyoGaku.BackColor = System.Drawing.SystemColors.Window
            Me.txtShizaiTeikyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShizaiTeikyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")

            ' その他資産評価損金額（H列/16）
            Me.txtShizaiTeikyoOtherGaku.TabStop = True
            Me.txtShizaiTeikyoOtherGaku.ReadOnly = False
            Me.txtShizaiTeikyoOtherGaku.BackColor = System.Drawing.SystemColors.Window
            Me.txtShizaiTeikyoOtherGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShizaiTeikyoOtherGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")

            ' （引）利益積立金債権合計（H列/20）
            Me.txtShihonTotal.TabStop = True
            Me.txtShihonTotal.ReadOnly = False
            Me.txtShihonTotal.BackColor = System.Drawing.SystemColors.Window
            Me.txtShihonTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShihonTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")

            ' 繰越欠損金額（H列/1）
            UIUtil.SetResultTextState(txtKurikoshiKessonGaku, UIUtil.TextState.None)
        End If

    End Sub


    ''' <summary>
    ''' 事業年度区分プルダウンの初期表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCboJigyoYoshikiKbn()
        ' Starts at index 0, so the combo ends at 0 unless the electricity branch below changes
        ' it.
        Me.BusinessFormatKindCombo.SelectedIndex = 0

        Dim rowLatestBasic As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)

        ' "0" hides the label and combo and leaves index 0. For any other value, the combo stays
        ' visible at 0 unless DenkiKyokyuGyoKbn is True.
        If rowLatestBasic.JigyoYoshikiKbn.Equals("0") Then
            ' 単一の事業を行っている場合
            Me.BusinessFormatKindLabel.Visible = False
            Me.BusinessFormatKindCombo.Visible = False
        Else
            ' 複数の事業を行っている場合
            If rowLatestBasic.DenkiKyokyuGyoKbn Then
                ' 電気供給等事業を行っている場合
                Me.BusinessFormatKindLabel.Visible = False
                Me.BusinessFormatKindCombo.Visible = False
                ' With JigyoYoshikiKbn "1" and DenkiKyokyuGyoKbn True, the combo is hidden and
                ' forced to 1. editRow then becomes 1, so the detail filter becomes '1' and
                ' GetData writes to the second C06x11 row.
                Me.BusinessFormatKindCombo.SelectedIndex = 1
            End If
        End If
        rowLatestBasic = Nothing
        ' Copied after both branches so editRow always matches the combo's final index, which here
        ' is 0 or 1.
        nowJigyoYoshikiKbn.editRow = Me.BusinessFormatKindCombo.SelectedIndex

    End Sub

    ''' <summary>
    ''' 画面上コントロールの使用許可制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCtrlsStateByJigyoYoshikiKbnAndDenkiKyokyuGyoKbnEnable()

        ' Uses the first basic-info row, which must exist.
        Dim rowLatestBasic As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        ' 事業年度区分が”複数”で、電気供給等事業を行っていない場合　
        If rowLatestBasic.JigyoYoshikiKbn.Equals("1") AndAlso rowLatestBasic.DenkiKyokyuGyoKbn = False Then

            ' Acts only for "1" without the electricity flag. In every other case nothing is
            ' changed, so whatever state an earlier call left, for example
            ' SetIsHojinKojinRendoKbn, remains in place.
            UIUtil.SetEnable(txtSaimuMenjoGaku, True, UIUtil.TextState.None)
            UIUtil.SetEnable(txtShizaiTeikyoGaku, True, UIUtil.TextState.None)
            UIUtil.SetEnable(txtShizaiTeikyoOtherGaku, True, UIUtil.TextState.None)
            ' The carried-forward loss box is reset through SetResultTextState instead of
            ' SetEnable, which matches how SetIsHojinKojinRendoKbn handles it.
            UIUtil.SetResultTextState(txtKurikoshiKessonGaku, UIUtil.TextState.None)
            UIUtil.SetEnable(txtShihonTotal, True, UIUtil.TextState.None)
        End If
        rowLatestBasic = Nothing

    End Sub

    ''' <summary>
    ''' 画面上コントロールの使用許可フォーマット制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCtrlsStateByJigyoYoshikiKbnAndDenkiKyokyuGyoKbnFormat()

        ' Uses the same condition as the enable method above, and likewise changes nothing when
        ' the condition is false.
        Dim rowLatestBasic As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        ' 事業年度区分が”複数”で、電気供給等事業を行っていない場合　
        If rowLatestBasic.JigyoYoshikiKbn.Equals("1") AndAlso rowLatestBasic.DenkiKyokyuGyoKbn = False Then
            ' Applies the "###" patterns with an empty sixth argument to five boxes. This includes
            ' txtKurikoshiKessonGaku, which SetIsHojinKojinRendoKbn never formats.
            Me.txtSaimuMenjoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtSaimuMenjoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShizaiTeikyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShizaiTeikyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShizaiTeikyoOtherGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShizaiTeikyoOtherGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtKurikoshiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtKurikoshiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShihonTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShihonTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        End If
        rowLatestBasic = Nothing

    End Sub

    ''' <summary>
    ''' Holds the current business-format index in editRow. SetCboJigyoYoshikiKbn writes it, and the
    ''' detail filter and the C06x11 row lookup read it.
    ''' </summary>
    Private Structure strJigyoYoshikiKbn
        Public editRow As Integer
    End Structure

End Class
