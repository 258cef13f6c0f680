' Handles the F5 overwrite toggle and moves data between this form and the B07x01 data: the first
' row of the header table and every row of the detail table. SetData raises IsSettingData, fills
' the header controls, then fills the loss-offset sheet. GetData returns at once while that flag
' is set, so control changes made during loading are not written back. The header must be loaded
' before the sheet, because the sheet's column 8 behaviour depends on the option button that the
' header load checks. Each detail record takes two sheet rows.
Option Explicit On

Imports Gsk.UI.ServiceGateway
Imports Gsk.Data
Imports Microsoft.Office.Interop.Excel
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025.UserContext
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB07x01
    Inherits frmHtsTreePageBase

#Region "スーパーV生産農業所得の設定画面"

#Region "メソッド"
#Region "表示処理"

#Region "画面操作"
    '************************************************************************************
    '* 機能:F5キー押下
    '* 引数:
    '*     
    '* 戻値:
    '*   
    '* 機能説明:F5キー押下時に上書き入力を切り替える
    '*　 
    '************************************************************************************
    Private Sub frmHtsB07x01_F5KeyDown() Handles Me.F5KeyDown

        ' Only the control that has focus changes. Text boxes flip IsOverWrite. The sheet flips
        ' the write-only state of its active cell. The combo flips its spin and overwrite state
        ' together and closes its drop-down. Any other focused control is left alone.
        Try

            '処理の有効化チェックは最初にする

            If Not (UclBaseFunction.F5Enabled) Then
                ' When the base function bar has F5 disabled, the key press is ignored before any
                ' control is examined.
                Exit Sub
            End If

            'アクティブコントロールによって処理を分ける
            If Me.ActiveControl Is Me.txtKojoMaeShotokuKingaku Then
                '上書き入力切り替え
                Me.txtKojoMaeShotokuKingaku.IsOverWrite = Not Me.txtKojoMaeShotokuKingaku.IsOverWrite

            ElseIf Me.ActiveControl Is Me.shtSonkinSannyu Then
                '上書き入力切り替え
                Me.shtSonkinSannyu.Controller.SetCellWriteOnly(New Position(Me.shtSonkinSannyu.ActivePosition.Column, Me.shtSonkinSannyu.ActivePosition.Row), Not Me.shtSonkinSannyu.Controller.IsCellWriteOnly(New Position(Me.shtSonkinSannyu.ActivePosition.Column, Me.shtSonkinSannyu.ActivePosition.Row)))

            ElseIf Me.ActiveControl Is Me.txtKaifukuKoteiGaku Then
                '上書き入力切り替え
                Me.txtKaifukuKoteiGaku.IsOverWrite = Not Me.txtKaifukuKoteiGaku.IsOverWrite

            ElseIf Me.ActiveControl Is Me.txtKaifukuTanaoroshiGaku Then
                '上書き入力切り替え
                Me.txtKaifukuTanaoroshiGaku.IsOverWrite = Not Me.txtKaifukuTanaoroshiGaku.IsOverWrite

            ElseIf Me.ActiveControl Is Me.txtHasseiKakudaiBoshiTanaoroshiGaku Then
                '上書き入力切り替え
                Me.txtHasseiKakudaiBoshiTanaoroshiGaku.IsOverWrite = Not Me.txtHasseiKakudaiBoshiTanaoroshiGaku.IsOverWrite

            ElseIf Me.ActiveControl Is Me.txtHasseiKakudaiBoshiKoteiGaku Then
                '上書き入力切り替え
                Me.txtHasseiKakudaiBoshiKoteiGaku.IsOverWrite = Not Me.txtHasseiKakudaiBoshiKoteiGaku.IsOverWrite

            ElseIf Me.ActiveControl Is Me.txtMesshitsuKoteiGaku Then
                ' This is the same overwrite state that SetDataB07x01 restores from
                ' MesshitsuKoteiGakuKbn when the page is loaded.
                Me.txtMesshitsuKoteiGaku.IsOverWrite = Not Me.txtMesshitsuKoteiGaku.IsOverWrite

            ElseIf Me.ActiveControl Is Me.txtMesshitsuTanaoroshiGaku Then
                ' This pairs with MesshitsuTanaoroshiGakuKbn, which SetDataB07x01 uses to restore
                ' this box's overwrite state.
                Me.txtMesshitsuTanaoroshiGaku.IsOverWrite = Not Me.txtMesshitsuTanaoroshiGaku.IsOverWrite

            ElseIf Me.ActiveControl Is Me.txtTokiSaigaiKojoMisumiKessonGaku Then
                '上書き入力切り替え
                Me.txtTokiSaigaiKojoMisumiKessonGaku.IsOverWrite = Not Me.txtTokiSaigaiKojoMisumiKessonGaku.IsOverWrite

            ElseIf Me.ActiveControl Is Me.txtTokiSaigaiKurimodoshiGaku Then
                '上書き入力切り替え
                Me.txtTokiSaigaiKurimodoshiGaku.IsOverWrite = Not Me.txtTokiSaigaiKurimodoshiGaku.IsOverWrite

            ElseIf Me.ActiveControl Is Me.txtTokiAoiroKojoMisumiKessonGaku Then
                '上書き入力切り替え
                Me.txtTokiAoiroKojoMisumiKessonGaku.IsOverWrite = Not Me.txtTokiAoiroKojoMisumiKessonGaku.IsOverWrite

            ElseIf Me.ActiveControl Is Me.txtTokiAoiroKurimodoshiGaku Then
                '上書き入力切り替え
                Me.txtTokiAoiroKurimodoshiGaku.IsOverWrite = Not Me.txtTokiAoiroKurimodoshiGaku.IsOverWrite

            ElseIf Me.ActiveControl Is Me.cboShotokuKojoGendoGaku Then
                'スピンの有効切り替え
                Me.cboShotokuKojoGendoGaku.Spin.Enabled = Not Me.cboShotokuKojoGendoGaku.Spin.Enabled

                'ドロップダウンの状態
                Me.cboShotokuKojoGendoGaku.DroppedDown = False

                '上書き入力切り替え
                Me.cboShotokuKojoGendoGaku.IsOverWrite = Not Me.cboShotokuKojoGendoGaku.IsOverWrite

            End If

        Catch exp As Exception
            ' Any exception raised while toggling is shown to the user in an error dialog and then
            ' swallowed, so the key handler never throws.
            ShowErrorMessage(HtsCommon.GetErrorMessage(exp.Message, exp), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region


#Region "データセット処理"

#Region "データセット"
    '************************************************************************************
    '* 機能:B07画面にデータを表示する
    '* 引数:
    '*     
    '* 戻値:
    '*   
    '* 機能説明:データをセットする 
    '*　 
    '************************************************************************************
    Private Sub SetData(ByVal isPageSelect As Boolean)

        'データをリセット中であることを記憶
        Me.IsSettingData = True

        'Ｂ０７ｘ０１のデータを表示します
        Call SetDataB07x01()

        'Ｂ０７ｘ０１ｘ明細　を表示する入力データをセットする
        Call SetDataB07x01xMeisai(isPageSelect)

        'データリセット終了
        Me.IsSettingData = False

    End Sub

#End Region

#Region "B07x01データセット"

    ''' <summary>
    ''' Ｂ０７ｘ０１のデータをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB07x01()

        ' With no header row, nothing is assigned, and the controls keep whatever they already
        ' showed.
        If (ShinkokushoInputData.HtsB07x01Data.M_HtsB07x01.Count = 0) Then Exit Sub

        '1行目
        Dim HtsB07x01MRow As HtsB07x01Data.M_HtsB07x01Row

        ' Only the first row is read; any further rows in the table are ignored by this form.
        HtsB07x01MRow = ShinkokushoInputData.HtsB07x01Data.M_HtsB07x01(0)

        '□個別通算法を適用する場合
        If HtsB07x01MRow.KessonkinSonkinSannyuKbn.Equals("0") Then
            ' Code "0" selects the first option.
            optKessonkinSonkinSannyuKbn1.Checked = True
            '□所得税の損益通算特例による控除額の適用を受ける場合
        ElseIf HtsB07x01MRow.KessonkinSonkinSannyuKbn.Equals("1") Then
            ' Code "1" checks the second option. SetDataB07x01xMeisai later tests this same button
            ' when it decides how sheet column 8 behaves.
            optKessonkinSonkinSannyuKbn2.Checked = True
            '□事前確認における控除額を適用する場合
        ElseIf HtsB07x01MRow.KessonkinSonkinSannyuKbn.Equals("2") Then
            ' Code "2" checks the third option. Any other code leaves all three options exactly as
            ' they were.
            optKessonkinSonkinSannyuKbn3.Checked = True
        End If


        '控除前所得金額
        HtsCommon.SetNValue(Me.txtKojoMaeShotokuKingaku, HtsB07x01MRow.NKojoMaeShotokuKingaku)
        ' The row's flag restores whether this amount was in overwrite mode, the same state that
        ' F5 toggles.
        Me.txtKojoMaeShotokuKingaku.IsOverWrite = HtsB07x01MRow.KojoMaeShotokuKingakuKbn

        '所得控除の制限対象額の割合条件
        Me.cboShotokuKojoGendoGaku.SelectedIndex = Me.cboShotokuKojoGendoGaku.FindStringExact(HtsB07x01MRow.ShotokuKojoGendoWariaiKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))
        ' Overwrite mode and the spin are both driven by one flag, so they start out in step, and
        ' the F5 handler flips them together.
        Me.cboShotokuKojoGendoGaku.IsOverWrite = HtsB07x01MRow.ShotokuKojoGendoWariaiKbnUwagakiKbn
        Me.cboShotokuKojoGendoGaku.Spin.Enabled = HtsB07x01MRow.ShotokuKojoGendoWariaiKbnUwagakiKbn

        '所得控除の制限対象額
        HtsCommon.SetNValue(Me.txtShotokuKojoGendoGaku, HtsB07x01MRow.NShotokuKojoGendoGaku)

        '保険
        HtsCommon.SetNValue(Me.txtHokenKoteiGaku, HtsB07x01MRow.NHokenKoteiGaku)
        HtsCommon.SetNValue(Me.txtHokenTanaoroshiGaku, HtsB07x01MRow.NHokenTanaoroshiGaku)
        ' Totals are displayed exactly as stored in the row. This method computes no sums, so a
        ' total only matches its parts if the stored data already does.
        HtsCommon.SetNValue(Me.txtHokenTotal, HtsB07x01MRow.NHokenTotal)

        '回復関連事業
        HtsCommon.SetNValue(Me.txtKaifukuKoteiGaku, HtsB07x01MRow.NKaifukuKoteiGaku)
        ' Each amount that F5 can toggle gets its overwrite state back from its own Kbn column.
        Me.txtKaifukuKoteiGaku.IsOverWrite = HtsB07x01MRow.KaifukuKoteiGakuKbn

        HtsCommon.SetNValue(Me.txtKaifukuTanaoroshiGaku, HtsB07x01MRow.NKaifukuTanaoroshiGaku)
        ' The inventory amount keeps its own flag, separate from the fixed-asset amount above it.
        Me.txtKaifukuTanaoroshiGaku.IsOverWrite = HtsB07x01MRow.KaifukuTanaoroshiGakuKbn

        HtsCommon.SetNValue(Me.txtKaifukuTotal, HtsB07x01MRow.NKaifukuTotal)

        '発生拡大防止
        HtsCommon.SetNValue(Me.txtHasseiKakudaiBoshiKoteiGaku, HtsB07x01MRow.NHasseiKakudaiBoshiKoteiGaku)
        ' Same pattern for the damage-prevention pair: set the value first, then restore its
        ' overwrite state.
        Me.txtHasseiKakudaiBoshiKoteiGaku.IsOverWrite = HtsB07x01MRow.HasseiKakudaiBoshiKoteiGakuKbn

        HtsCommon.SetNValue(Me.txtHasseiKakudaiBoshiTanaoroshiGaku, HtsB07x01MRow.NHasseiKakudaiBoshiTanaoroshiGaku)
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.IsOverWrite = HtsB07x01MRow.HasseiKakudaiBoshiTanaoroshiGakuKbn

        HtsCommon.SetNValue(Me.txtHasseiKakudaiBoshiTotal, HtsB07x01MRow.NHasseiKakudaiBoshiTotal)

        ' This total has no overwrite flag, so F5 has no branch for it.
        HtsCommon.SetNValue(Me.txtKurikoshiKojoSonshitsuTotal, HtsB07x01MRow.NKurikoshiKojoSonshitsuTotal)

        '滅失損失
        HtsCommon.SetNValue(Me.txtMesshitsuKoteiGaku, HtsB07x01MRow.NMesshitsuKoteiGaku)
        ' Same pattern for the destroyed-loss pair, which the F5 handler also covers.
        Me.txtMesshitsuKoteiGaku.IsOverWrite = HtsB07x01MRow.MesshitsuKoteiGakuKbn

        HtsCommon.SetNValue(Me.txtMesshitsuTanaoroshiGaku, HtsB07x01MRow.NMesshitsuTanaoroshiGaku)
        Me.txtMesshitsuTanaoroshiGaku.IsOverWrite = HtsB07x01MRow.MesshitsuTanaoroshiGakuKbn

        HtsCommon.SetNValue(Me.txtMesshitsuTotal, HtsB07x01MRow.NMesshitsuTotal)

        '未済欠損額合計
        HtsCommon.SetNValue(Me.txtMisumiKessonGakuTotal, HtsB07x01MRow.NMisumiKessonGakuTotal)

        '災害の種類
        HtsCommon.SetNValue(Me.txtSaigaiShuruiName, HtsB07x01MRow.NSaigaiShuruiName)

        '災害損失
        HtsCommon.SetNValue(Me.txtSaigaiSonshitsuSoTotal, HtsB07x01MRow.NSaigaiSonshitsuSoTotal)

        '災害損失（小計）
        HtsCommon.SetNValue(Me.txtSaigaiSonshitsuSubTotalKoteiGaku, HtsB07x01MRow.NSaigaiSonshitsuSubTotalKoteiGaku)
        ' The disaster-loss subtotals are shown as stored, with no overwrite flag.
        HtsCommon.SetNValue(Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku, HtsB07x01MRow.NSaigaiSonshitsuSubTotalTanaoroshiGaku)

        HtsCommon.SetNValue(Me.txtSaigaiStopDate, HtsB07x01MRow.NSaigaiStopDate)

        '差引額
        HtsCommon.SetNValue(Me.txtSashihikiKoteiGaku, HtsB07x01MRow.NSashihikiKoteiGaku)
        HtsCommon.SetNValue(Me.txtSashihikiTanaoroshiGaku, HtsB07x01MRow.NSashihikiTanaoroshiGaku)
        ' The difference amounts are display-only here; none of them is given an overwrite state.
        HtsCommon.SetNValue(Me.txtSashihikiTotal, HtsB07x01MRow.NSashihikiTotal)

        '【青色欠損金の場合】
        HtsCommon.SetNValue(Me.txtTokiAoiroKojoMisumiKessonGaku, HtsB07x01MRow.NTokiAoiroKojoMisumiKessonGaku)
        ' The unused-loss amount for the blue-form case is set here, but its overwrite state is
        ' assigned only near the end of the method.
        HtsCommon.SetNValue(Me.txtTokiAoiroKurimodoshiGaku, HtsB07x01MRow.NTokiAoiroKurimodoshiGaku)
        '繰戻し額は手入力か
        If HtsB07x01MRow.TokiAoiroKurimodoshiGakuKbn = True Then
            ' Setting True or False from the flag is the same as assigning the flag directly, as
            ' is done for the disaster carry-back amount below.
            Me.txtTokiAoiroKurimodoshiGaku.IsOverWrite = True
        Else
            Me.txtTokiAoiroKurimodoshiGaku.IsOverWrite = False
        End If
        '【青色欠損金の翌期控除額】
        HtsCommon.SetNValue(Me.txtTokiAoiroYokukiKojoGaku, HtsB07x01MRow.NTokiAoiroYokukiKojoGaku)
        '【当期の欠損額】
        HtsCommon.SetNValue(Me.txtTokiKessonGaku, HtsB07x01MRow.NTokiKessonGaku)
        ' The current-period loss and its total carry no overwrite flags.
        HtsCommon.SetNValue(Me.txtTokiKessonTotal, HtsB07x01MRow.NTokiKessonTotal)
        '当期控除額合計
        HtsCommon.SetNValue(Me.txtTokiKojoGakuTotal, HtsB07x01MRow.NTokiKojoGakuTotal)
        '【災害発生の場合】
        HtsCommon.SetNValue(Me.txtTokiSaigaiKojoMisumiKessonGaku, HtsB07x01MRow.NTokiSaigaiKojoMisumiKessonGaku)
        HtsCommon.SetNValue(Me.txtTokiSaigaiKurimodoshiGaku, HtsB07x01MRow.NTokiSaigaiKurimodoshiGaku)
        ' The disaster carry-back amount's overwrite state comes straight from its Kbn column.
        Me.txtTokiSaigaiKurimodoshiGaku.IsOverWrite = HtsB07x01MRow.TokiSaigaiKurimodoshiGakuKbn


        HtsCommon.SetNValue(Me.txtTokiSaigaiYokukiKojoGaku, HtsB07x01MRow.NTokiSaigaiYokukiKojoGaku)
        HtsCommon.SetNValue(Me.txtYokukiKojoGakuTotal, HtsB07x01MRow.NYokukiKojoGakuTotal)
        ' The next-period deduction total and the carry-forward grand total are shown as stored.
        HtsCommon.SetNValue(Me.txtYokukiKurikoshiSoTotal, HtsB07x01MRow.NYokukiKurikoshiSoTotal)

        HtsCommon.SetNValue(Me.txtKampuSaigaiSonshitsuTanaoroshiGaku, HtsB07x01MRow.NKampuSaigaiSonshitsuTanaoroshiGaku)
        HtsCommon.SetNValue(Me.txtKampuSaigaiSonshitsuKoteiGaku, HtsB07x01MRow.NKampuSaigaiSonshitsuKoteiGaku)
        HtsCommon.SetNValue(Me.txtKampuSaigaiSonshitsuTotal, HtsB07x01MRow.NKampuSaigaiSonshitsuTotal)
        HtsCommon.SetNValue(Me.txtChukanSaigaiSonshitsuKurimodoshiTotal, HtsB07x01MRow.NChukanSaigaiSonshitsuKurimodoshiTotal)
        ' The refund and carry-back totals for disaster losses complete the header values; only
        ' flag handling follows.
        HtsCommon.SetNValue(Me.txtKurimodoshiSaigaiSonshitsuTotal, HtsB07x01MRow.NKurimodoshiSaigaiSonshitsuTotal)

        '【災害発生の場合】の入力可否を設定する
        If HtsB07x01MRow.TokiSaigaiKojoMisumiKessonGakuKbn = True Then
            ' The overwrite states of the two unused-loss amounts are set last, after all the
            ' values are in place.
            Me.txtTokiSaigaiKojoMisumiKessonGaku.IsOverWrite = True
        Else
            Me.txtTokiSaigaiKojoMisumiKessonGaku.IsOverWrite = False
        End If

        '【青色欠損金の場合】の入力可否を設定する
        If HtsB07x01MRow.TokiAoiroKojoMisumiKessonGakuKbn = True Then
            ' Blue-form unused-loss overwrite follows its own flag, independently of the disaster
            ' case above.
            Me.txtTokiAoiroKojoMisumiKessonGaku.IsOverWrite = True
        Else
            Me.txtTokiAoiroKojoMisumiKessonGaku.IsOverWrite = False
        End If

    End Sub

#End Region

#Region "B07x01ｘ明細　データセット"

    ''' <summary>
    ''' Ｂ０７ｘ０１ｘ明細　を表示する入力データをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB07x01xMeisai(ByVal isPageSelect As Boolean)
        'シートの再描画を中断する
        Me.shtSonkinSannyu.Redraw = False

        '行挿入より前に[キー選択モードの解除を行う必要があります。
        Me.shtSonkinSannyu.KeyAction(KeyAction.ActiveCellPrev)

        '損益通算の日付指定が必要な為
        Dim ResultFlg As Boolean
        ' The flag is True only when the second option is checked and the fiscal year starts on or
        ' after 2012/04/01. Because And is used rather than AndAlso, the date comparison is
        ' evaluated even when the option is off. For example, with the option checked and a year
        ' starting 2011/10/01, the result is False.
        If Me.optKessonkinSonkinSannyuKbn2.Checked = True And DateValue("2012/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
            ResultFlg = True
        Else
            ResultFlg = False
        End If
        ' Only row 0 of column 8 is tested. If it already matches, the loop is skipped, on the
        ' assumption that every row in that column shares row 0's state.
        If (Me.shtSonkinSannyu.Controller.IsResultCell(New Position(COL.NO8, ROW.NO0)) <> ResultFlg) Then
            For i = 0 To Me.shtSonkinSannyu.MaxRows - 1
                ' Every row of column 8 is switched together, covering both the start-date and
                ' end-date rows of each record.
                Me.shtSonkinSannyu.Controller.SetResultCell(New Position(COL.NO8, i), ResultFlg)
            Next
        End If

        For i = 0 To Me.shtSonkinSannyu.MaxRows - 1
            ' Columns 9 and 10 are made result cells on every row, whatever the option or date.
            Me.shtSonkinSannyu.Controller.SetResultCell(New Position(COL.NO9, i), True)
            Me.shtSonkinSannyu.Controller.SetResultCell(New Position(COL.NO10, i), True)
        Next

        ' intRow moves by two for each record. Record k uses rows 2k and 2k+1; for example, the
        ' third record (k=2) fills rows 4 and 5.
        Dim intRow As Integer
        'ここでデータをセットする。
        intRow = 0
        Dim r1 As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow
        ' Records are written in table order. Sheet rows beyond the last record are not touched
        ' here.
        For Each r1 In ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai
            '事業年度の開始日
            HtsCommon.SetNDateValue(Me.shtSonkinSannyu, r1.NJigyoNendoDateFrom, intRow, 0, COL.NO1, COL.NO3, COL.NO5)

            '【青色での申告の場合】
            HtsCommon.SetNValue(Me.shtSonkinSannyu, New Position(COL.NO7, intRow), r1.NAoiroSaigaiKessonAoiro)

            ' On the first row of a pair, column 8 holds the blue-form unused amount.
            HtsCommon.SetNValue(Me.shtSonkinSannyu, New Position(COL.NO8, intRow), r1.NAoiroSaigaiKojoMisaiAoiro)

            HtsCommon.SetNValue(Me.shtSonkinSannyu, New Position(COL.NO9, intRow), r1.NAoiroSaigaiTokiKojoGaku)
            ' The write-only states for columns 9 and 10 exist only on the first row of each pair;
            ' the second row never sets them.
            Me.shtSonkinSannyu.Controller.SetCellWriteOnly(New Position(COL.NO9, intRow), r1.AoiroSaigaiTokiKojoGakuKbn)

            HtsCommon.SetNValue(Me.shtSonkinSannyu, New Position(COL.NO10, intRow), r1.NAoiroSaigaiYokukiKojoGaku)
            ' Column 10 holds the next-period deduction and is restored the same way as column 9.
            Me.shtSonkinSannyu.Controller.SetCellWriteOnly(New Position(COL.NO10, intRow), r1.AoiroSaigaiYokukiKojoGakuKbn)

            ' The pointer now moves to the record's second row, which shows the end date and the
            ' disaster values.
            intRow += 1

            '事業年度の終了日
            HtsCommon.SetNDateValue(Me.shtSonkinSannyu, r1.NJigyoNendoDateTo, intRow, 0, COL.NO1, COL.NO3, COL.NO5)

            '【青色での申告の場合】
            HtsCommon.SetNValue(Me.shtSonkinSannyu, New Position(COL.NO7, intRow), r1.NAoiroSaigaiKessonSaigai)
            ' On the second row, columns 7 and 8 hold disaster amounts. Columns 9 and 10 of this
            ' row receive no value.
            HtsCommon.SetNValue(Me.shtSonkinSannyu, New Position(COL.NO8, intRow), r1.NAoiroSaigaiKojoMisaiSaigai)


            '損益通算の対象の場合は上書き入力状態をセットする
            If ResultFlg Then
                ' intRow has already advanced, so intRow - 1 points back to the record's first
                ' row. When ResultFlg is False, the existing column 8 write-only states are left
                ' as they were.
                Me.shtSonkinSannyu.Controller.SetCellWriteOnly(New Position(COL.NO8, intRow - 1), r1.AoiroSaigaiKojoMisaiAoiroKbn)
                Me.shtSonkinSannyu.Controller.SetCellWriteOnly(New Position(COL.NO8, intRow), r1.AoiroSaigaiKojoMisaiSaigaiKbn)
            End If
            ' Move past the pair to the next record's first row.
            intRow += 1
        Next

        'シートの再描画を行う
        Me.shtSonkinSannyu.Redraw = True

        '行挿入より前に[キー選択モードの解除を行う必要があります。
        Me.shtSonkinSannyu.KeyAction(KeyAction.ActiveCellPrev)
    End Sub

#End Region

#End Region

#Region "データ収集処理"


#Region "データ収集"

    '************************************************************************************
    '* 機能:データをバインディングしているデータソースに書き戻します。
    '* 引数:
    '*     
    '* 戻値:
    '*   
    '* 機能説明:Ｂ０７画面で発生したイベントにより、値を逐次バインディングソースに
    '*          書き戻します
    '*　 
    '************************************************************************************
    Private Sub GetData(ByVal isPageSelect As Boolean)

        ' This guard stops control events fired by SetData from writing partially loaded values
        ' back to the data source.
        If Me.IsSettingData Then
            Exit Sub
        End If

        ' The header is collected before the detail rows, in the same order that SetData fills
        ' them.
        Call GetDataB07x01x()

        ' isPageSelect is passed through unchanged, just as SetData passes it to the detail
        ' loader.
        Call GetDataB07x01Meisai(isPageSelect)

    End Sub

#End Region

#End Region

#End Region


#End Region

#End Region

End Class
