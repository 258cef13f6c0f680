' Copies the depreciation detail grid of this form into the detail dataset and passes the form's
' input data to a calculation gateway. GetDataB16x01Meisai reads three detail records from the
' sheet shtGenkaShokyaku into the rows of B16x01MeisaiData that start at dataIndex. Each record
' comes from its own seven-row block of the sheet. On a page move it also removes rows that
' IsBlankMeisai judges empty and, if a gap was closed, renumbers MeisaiID from zero into a new
' dataset. CalcBeppyoHtsB16x01 first pulls the sheet through GetData, sends ShinkokushoInputData
' to CalcBeppyo, merges the result with SetCalcData and can then redraw the sheet with SetData.
' CalcControlHtsB16x01 does the same merge through CalcControl but neither reads nor redraws the
' sheet.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB16x01
    Inherits frmHtsTreePageBase

#Region "構造体定義"

#End Region

#Region "変数定義"

#End Region

#Region "Sheetアイテムの定義"

#End Region

#Region "デバッグキー対応"

#End Region

#Region "デバッグマクロ対応"

#End Region

#Region "その他のメソッド"

#Region "「明細」データの設定情報取得(private)"

    ''' <summary>
    ''' 「明細」について、画面にセットされたデータを取得するメソッドです。
    ''' </summary>
    ''' <param name="isPageSelect">ページの遷移フラグ</param>
    ''' <remarks></remarks>
    Private Sub GetDataB16x01Meisai(ByVal isPageSelect As Boolean)

        '入力中の欄が反映されない為、明細の一覧にフォーカスを移動
        shtGenkaShokyaku.KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))

        '画面の値を明細データに取得
        Dim data As New HtsB16x01MeisaiData
        ' Top sheet row of the block being read: 0, 7 and 14 for the first, second and third
        ' record. A few items come from rows +1, +2 or +4 of the same block.
        Dim sheetIndex As Integer = 0
        ' Set only when a removed blank row still had a surviving row after it. It decides whether
        ' MeisaiID is renumbered at the end.
        Dim IsDeleteFlag As Boolean = False
        ' Fills exactly three table rows per call, so rows dataIndex to dataIndex+2 must already
        ' exist. For example, dataIndex 3 fills rows 3, 4 and 5 from sheet blocks 0, 7 and 14.
        For rowIDX As Integer = dataIndex To dataIndex + 2
            '行単位の繰り返し
            With B16x01MeisaiData.M_HtsB16x01Meisai(rowIDX)

                ' 1行目(入力方法区分)
                .NInputMethodKbn = GetSheetDBValue(sheetIndex, 1)

                '区分の値で処理を分ける
                Select Case GetInputMethodKbn(sheetIndex)
                    ' The input method on the block's top row decides which columns are read.
                    ' Meisai gets its own set, and every other method falls to Case Else.
                    Case InputMethodKbn.Meisai '明細
                        '** 1行目(計算結果)
                        .NShisanKouzou = GetSheetDBValue(sheetIndex + 1, 5)                  '資産構造
                        .NShisanSaimoku = GetSheetDBValue(sheetIndex, 6)                     '資産細目
                        .NShutokuDate = GetDateValue(sheetIndex, 7)                          '取得
                        .NJyogyoDate = GetDateValue(sheetIndex, 8)                           '除却(日)
                        .NTokiShokyakuTsuki = GetSheetDBValue(sheetIndex, 9)                 '期間
                        .NChoboKimatsuChobo = GetSheetDBValue(sheetIndex, 16)                '帳簿
                        .NChoboKimatsuTsumitate = GetSheetDBValue(sheetIndex, 17)            '積立て
                        .NChoboTsumitateTorikuzushi = GetSheetDBValue(sheetIndex, 18)        '取崩し
                        .NChoboSonkinKeijo = GetSheetDBValue(sheetIndex, 21)                 '損金経理額
                        .NChoboZenkiKurikoshiSoto = GetSheetDBValue(sheetIndex, 22)          '(　除額)
                        .NChoboZenkiKurikoshi = GetSheetDBValue(sheetIndex, 23)              '前期から繰越した償却超過額
                        .NZanzonGaku = GetSheetDBValue(sheetIndex, 25)                       '期末現在高(差引翌期へ繰越す帳簿価額)

                        '** 2行目(計算結果)
                        .NKyuSashihikiShutoku = GetSheetDBValue(sheetIndex, 26)              '差引取得価額(注2)
                        ' Each ...Kbn flag records whether the matching cell is write-only at the
                        ' moment of reading. If a column moves, move the value and its flag
                        ' together.
                        .KyuSashihikiShutokuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 26))
                        .NKyuShokyakuRitsu = GetSheetDBValue(sheetIndex, 28)                 '償却率
                        .NKyuSanshutsuGaku1 = GetSheetDBValue(sheetIndex, 29)                '算出額(1)
                        .KyuSanshutsuGaku1Kbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 29))
                        .NKyuZokaRitsu = GetSheetDBValue(sheetIndex, 30)                     '増加率

                        ' 1行目(手動入力)
                        .NShokyakuRitsuKakko = GetSheetDBValue(sheetIndex, 35)               '償却率(括弧内)
                        .NShokyakuRitsu = GetSheetDBValue(sheetIndex, 36)                    '償却率
                        .NZokaRitsu = GetSheetDBValue(sheetIndex, 38)                        '増加率

                        ' 1行目(計算結果)
                        .NFusokuYokukiKurikoshiTokiGaku = GetSheetDBValue(sheetIndex, 63)    '翌期に繰越す償却不足額（④－③）
                        .FusokuYokukiKurikoshiTokiGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 63))
                    ' Columns 5–9, 16–18, 21–23, 25, 26, 28, 30, 35, 36, 38 and 63 are not read
                    ' here, so those fields keep what the row already held. Columns 20, 52, 53, 58
                    ' and 59 are read only here, and column 29 is read in both branches.
                    Case Else '改定償却
                        '** その他基本明細
                        .NChoboSashihikiChobo = GetSheetDBValue(sheetIndex, 20)              '差引翌期へ繰越す帳簿価額１
                        .NSashihikiShokyakuGakuFusoku = GetSheetDBValue(sheetIndex, 52)      '不足額
                        .NSashihikiShokyakuGakuChoka = GetSheetDBValue(sheetIndex, 53)       '超過額

                        .NChokaYokukiKurikoshiGaku = GetSheetDBValue(sheetIndex, 58)         '翌期へ繰越す超過額（① － ② ）
                        .NFusokuYokukiKurikoshiFusokuGaku = GetSheetDBValue(sheetIndex, 59)  '翌期へ繰越す不足額（② － ①）
                        .NKyuSanshutsuGaku1 = GetSheetDBValue(sheetIndex, 29)                '算出額(1)(満額換算)
                        ' In this branch the flag for column 29 is forced to True instead of being
                        ' taken from the sheet.
                        .KyuSanshutsuGaku1Kbn = True                                         '算出額(1)(満額換算)

                End Select

                '' ● 行単位の処理(基本明細、明細で同じ)
                '** 1行目(入力方法区分)
                .NTokiSanshutsuGakuRoundKbn = GetSheetDBValue(sheetIndex, 2)             '期間中償却額端数条件
                .NShisanShubetsu = GetSheetDBValue(sheetIndex, 3)                        '資産種別

                '** 1行目(計算結果)
                .NShisanShurui = GetSheetDBValue(sheetIndex + 1, 4)                      '資産種類
                .NTaiyoNensu = GetSheetDBValue(sheetIndex, 10)                           '耐用期間
                .NShutokuGakuSoto = GetSheetDBValue(sheetIndex, 11)                      '取得額(当期取得)
                .NShutokuGaku = GetSheetDBValue(sheetIndex, 12)                          '取得額(合計)
                .NAsshukuTsumitateGaku = GetSheetDBValue(sheetIndex, 13)                 '圧縮積立額等
                .NSashihikiShutokuGakuUchi = GetSheetDBValue(sheetIndex, 14)             '差引取得額（内書）
                .NSashihikiShutokuGaku = GetSheetDBValue(sheetIndex, 15)                 '差引取得額
                .NChoboSashihikiChoboSoto = GetSheetDBValue(sheetIndex, 19)              '差引翌期へ繰越額（内書）

                .NChoboTotal = GetSheetDBValue(sheetIndex, 24)                           '合計額

                '** 2行目(手動入力)
                .NKyuNormalShokyakuLimit = GetSheetDBValue(sheetIndex, 32)               '通常償却限度額
                .KyuNormalShokyakuLimitKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 32))

                '** 3行目(手動入力)
                .NKyuSanshutsuGaku2 = GetSheetDBValue(sheetIndex, 33)                    '算出額(2)
                .KyuSanshutsuGaku2Kbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 33))

                '** 3行目(手動入力)
                .NSanshutsuGaku = GetSheetDBValue(sheetIndex, 37)                        '算出額
                .SanshutsuGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 37))

                '** 4行目
                .NKubunNumber = GetSheetDBValue(sheetIndex + 1, 42)                      '区分番号
                ' The branch number is looked up by block position: sheetIndex \ 7 gives 0, 1 and
                ' 2 for blocks 0, 7 and 14.
                .NKubunNumberSub = KubunNumberSub(sheetIndex \ 7)                        '区分番号枝番
                .NTekiyoJo = GetSheetDBValue(sheetIndex, 43)                             '摘要(上)
                ' The three summary lines all come from column 43, on rows +0, +2 and +4 of the
                ' block.
                .NTekiyoJo2 = GetSheetDBValue(sheetIndex + 2, 43)                        '摘要(上)
                .NTekiyoKo = GetSheetDBValue(sheetIndex + 4, 43)                         '摘要(下)
                .NTekiyoKbn = GetSheetDBValue(sheetIndex, 44)                            '摘要(区分)
                .NTekiyoJoKoShokyakuRitsu = GetSheetDBValue(sheetIndex, 45)              '償却率
                .NSpecialShokyakuLimitSoto = GetSheetDBValue(sheetIndex, 46)             '本年分特例償却限度額（内書）
                .NSpecialShokyakuLimit = GetSheetDBValue(sheetIndex, 47)                 '本年分特例償却限度額
                .NZenkiFusokuGakuUchi = GetSheetDBValue(sheetIndex, 48)                  '償却不足額（内書）
                .NZenkiFusokuGaku = GetSheetDBValue(sheetIndex, 49)                      '償却不足額

                '** 5行目
                .NChokaZenkiKurikoshiGakuSoto = GetSheetDBValue(sheetIndex, 54)          '前期から繰り越す超過額（内書）
                .NChokaZenkiKurikoshiGaku = GetSheetDBValue(sheetIndex, 55)              '前期から繰り越す超過額
                .NChokaTokiNinyoFusokuGaku = GetSheetDBValue(sheetIndex, 56)             '当期認容額
                .NChokaTokiNinyoTsumitateGaku = GetSheetDBValue(sheetIndex, 57)          '当期積立額
                .NFusokuTokiRoundGaku = GetSheetDBValue(sheetIndex, 60)                  '当期償却額(不足額から建設)
                .NMergerSpecialShokyakuFusokuGaku = GetSheetDBValue(sheetIndex, 64)      '合併特別償却不足額
                .NTekiyo = GetSheetDBValue(sheetIndex, 65)                               '適用

                ' 1行目(入力方法区分)
                .NKyuShokyakukisogaku = GetSheetDBValue(sheetIndex, 27)                  '償却の基礎になる金額
                .NKyuZokaGaku = GetSheetDBValue(sheetIndex, 31)                          '増加額
                .NShokyakukisogaku = GetSheetDBValue(sheetIndex, 34)                     '償却の基礎になる金額
                .NZokaGaku = GetSheetDBValue(sheetIndex, 39)                             '増加額
                .NNormalShokyakuLimit = GetSheetDBValue(sheetIndex, 40)                  '通常償却限度額
                .NTokiNormalShokyakuLimit = GetSheetDBValue(sheetIndex, 41)              '当期分通常償却限度額
                .NTokiAllShokyakuLimitTotal = GetSheetDBValue(sheetIndex, 50)            '充当不足額
                .NTokiShokyakuGaku = GetSheetDBValue(sheetIndex, 51)                     '償却額
                ' These flags belong to columns read for every input method. Their values were
                ' taken above, so value and flag come from the same cell.
                .TokiShokyakuTsukiKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 9))                           '期間
                .SashihikiShutokuGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 15))             '差引取得額
                .ChoboTotalKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 24))                         '合計額
                .KyuShokyakukisogakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 27))                 '償却の基礎になる金額
                .KyuZokaGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 31))                         '増加額
                .ShokyakukisogakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 34))                   '償却の基礎になる金額
                .ZokaGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 39))                            '増加額
                .NormalShokyakuLimitKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 40))                 '通常償却限度額
                .TokiNormalShokyakuLimitKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 41))             '当期分通常償却限度額
                .TokiAllShokyakuLimitTotalKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 50))           '充当不足額
                .TokiShokyakuGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(sheetIndex, 51))                    '償却額

            End With
            ' Moves to the next seven-row block. After the third record sheetIndex stays at 14
            ' because no case matches, and the loop ends there.
            Select Case sheetIndex
                Case 0
                    sheetIndex = 7
                Case 7
                    sheetIndex = 14
            End Select
        Next

        '***** 全明細クリアの対応 *****
        Dim Meisai As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow

        ' Blank rows are removed only on a page move. Otherwise the rows stay exactly as they were
        ' filled above.
        If (isPageSelect) Then
            '「戻り」「進む」時処理
            '一時保存のデータを、一時領域にコピー
            tempB16x01MeisaiData = CType(ShinkokushoInputData.HtsB16x01MeisaiData.Copy(), HtsB16x01MeisaiData)

            tempMaxMeisaiID = MaxMeisaiID
            '空明細を削除していきます
            For rowIDX As Integer = B16x01MeisaiData.M_HtsB16x01Meisai.Count - 1 To 0 Step -1
                Meisai = B16x01MeisaiData.M_HtsB16x01Meisai(rowIDX)
                '空明細かを判定する。
                If (IsBlankMeisai(Meisai, False)) Then
                    B16x01MeisaiData.M_HtsB16x01Meisai.RemoveM_HtsB16x01MeisaiRow(Meisai)
                    If Not IsDeleteFlag Then
                        ' After a removal, Count equals rowIDX only if the removed row was the
                        ' last one left. With five rows where rows 3 and 4 are blank, Count
                        ' becomes 4 and then 3, and the flag stays False. If only row 1 is blank,
                        ' Count becomes 4, which is not 1, so the flag is set.
                        If rowIDX <> B16x01MeisaiData.M_HtsB16x01Meisai.Count Then
                            IsDeleteFlag = True
                        End If
                    End If
                End If
            Next

            If IsDeleteFlag Then
                ' Starts from -1 so the first copied row gets MeisaiID 0. For example, surviving
                ' IDs 0, 2 and 3 become 0, 1 and 2, and MaxMeisaiID ends at 2.
                MaxMeisaiID = -1
                For Each meisaiRow As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow In B16x01MeisaiData.M_HtsB16x01Meisai
                    Dim meisaidta As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow
                    meisaidta = data.M_HtsB16x01Meisai.NewM_HtsB16x01MeisaiRow
                    ' ItemArray copies every column value, including the old MeisaiID, which the
                    ' next line overwrites.
                    meisaidta.ItemArray = meisaiRow.ItemArray
                    meisaidta.MeisaiID = MaxMeisaiID + 1
                    data.M_HtsB16x01Meisai.AddM_HtsB16x01MeisaiRow(meisaidta)
                    MaxMeisaiID = meisaidta.MeisaiID
                Next
                ' The renumbered set replaces the input data's detail set. When no gap was closed,
                ' that set is left as it was and data is not used.
                ShinkokushoInputData.HtsB16x01MeisaiData = data
            End If

        End If

    End Sub

#End Region

#Region "「明細行空チェック」のメソッド"
    ''' <summary>
    ''' 明細行が空(入力されていない)かを確認する
    ''' </summary>
    ''' <param name="rowB16x01Meisai">確認する明細行データ</param>
    ''' <param name="allKbn">全てチェックするかどうか</param>
    ''' <returns>True:空、False:空でない</returns>
    ''' <remarks></remarks>


    Private Function IsBlankMeisai(ByVal rowB16x01Meisai As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow, ByVal allKbn As Boolean) As Boolean '(表)

        ' 行単位の繰り返し
        With rowB16x01Meisai

            '全クリアのみ
            If (allKbn) Then
                ' 1行目(入力方法区分)
                If Not .IsInputMethodKbnNull Then
                    ' Only a full clear (allKbn True) also requires the input method, rounding and
                    ' asset type columns to be null. The page-move cleanup above passes False and
                    ' skips them.
                    Return False
                End If
                If Not .IsTokiSanshutsuGakuRoundKbnNull Then
                    Return False
                End If
                If Not .IsShisanShubetsuNull Then
                    Return False
                End If
            End If

            ' 1行目(計算結果)
            If Not .ShisanShurui.Equals(String.Empty) Then
                ' The check stops at the first item that holds a value. Text counts as empty only
                ' when it equals String.Empty, and amounts only when they are 0.
                Return False
            End If
            If Not .ShisanKouzou.Equals(String.Empty) Then
                Return False
            End If
            If Not .ShisanSaimoku.Equals(String.Empty) Then
                Return False
            End If
            ' Dates count as empty only when the column holds DBNull.Value, which is compared by
            ' reference with Is.
            If Not .NShutokuDate Is Global.System.DBNull.Value Then
                Return False
            End If
            If Not .NJyogyoDate Is Global.System.DBNull.Value Then
                Return False
            End If
            If Not .TokiShokyakuTsuki = 0 Then
                Return False
            End If
            If Not .TaiyoNensu = 0 Then
                Return False
            End If
            If Not .ShutokuGakuSoto = 0 Then
                Return False
            End If
            If Not .ShutokuGaku = 0 Then
                Return False
            End If
            If Not .AsshukuTsumitateGaku = 0 Then
                Return False
            End If
            If Not .SashihikiShutokuGakuUchi = 0 Then
                Return False
            End If
            If Not .SashihikiShutokuGaku = 0 Then
                Return False
            End If
            If Not .ChoboKimatsuChobo = 0 Then
                Return False
            End If
            If Not .ChoboKimatsuTsumitate = 0 Then
                Return False
            End If
            If Not .ChoboTsumitateTorikuzushi = 0 Then
                Return False
            End If
            If Not .ChoboSashihikiChoboSoto = 0 Then
                Return False
            End If
            If Not .ChoboSashihikiChobo = 0 Then
                Return False
            End If
            If Not .ChoboSonkinKeijo = 0 Then
                Return False
            End If
            If Not .ChoboZenkiKurikoshiSoto = 0 Then
                Return False
            End If
            If Not .ChoboZenkiKurikoshi = 0 Then
                Return False
            End If
            If Not .ChoboTotal = 0 Then
                Return False
            End If
            If Not .ZanzonGaku = 0 Then
                Return False
            End If
            '2行目計算結果
            If Not .KyuSashihikiShutoku = 0 Then
                Return False
            End If
            If Not .KyuShokyakukisogaku = 0 Then
                Return False
            End If
            If Not .KyuShokyakuRitsu = 0 Then
                Return False
            End If
            If Not .KyuSanshutsuGaku1 = 0 Then
                Return False
            End If
            '' 1行目(入力方法区分)
            If Not .KyuZokaRitsu = 0 Then
                Return False
            End If
            If Not .KyuZokaGaku = 0 Then
                Return False
            End If
            '2行目手動
            If Not .KyuNormalShokyakuLimit = 0 Then
                Return False
            End If
            '3行目手動
            If Not .KyuSanshutsuGaku2 = 0 Then
                Return False
            End If
            '1行目(入力方法区分)改定償却
            If Not .Shokyakukisogaku = 0 Then
                Return False
            End If
            If Not .ShokyakuRitsuKakko = 0 Then
                Return False
            End If
            '3行目手動
            If Not .ShokyakuRitsu = 0 Then
                Return False
            End If
            If Not .SanshutsuGaku = 0 Then
                Return False
            End If
            If Not .ZokaRitsu = 0 Then
                Return False
            End If
            If Not .ZokaGaku = 0 Then
                Return False
            End If
            If Not .NormalShokyakuLimit = 0 Then
                Return False
            End If
            '4行目計算結果
            If Not .TokiNormalShokyakuLimit = 0 Then
                Return False
            End If
            If Not .KubunNumber.Equals(String.Empty) Then
                Return False
            End If
            If Not .TekiyoJo.Equals(String.Empty) Then
                Return False
            End If
            If Not .TekiyoJo2.Equals(String.Empty) Then
                Return False
            End If
            If Not .TekiyoKo.Equals(String.Empty) Then
                Return False
            End If

            ' 適用区分(手動入力)
            If Not .IsTekiyoKbnNull() Then
                ' The summary category is checked by its null state, not by a zero or empty value
                ' like the items around it.
                Return False
            End If
            ' 償却率(計算結果)
            If Not .TekiyoJoKoShokyakuRitsu = 0 Then
                Return False
            End If
            ' 本年分特例償却限度額（内書）(計算結果)
            If Not .SpecialShokyakuLimitSoto = 0 Then
                Return False
            End If
            ' 本年分特例償却限度額(計算結果)
            If Not .SpecialShokyakuLimit = 0 Then
                Return False
            End If
            ' 償却不足額（内書）(計算結果)
            If Not .ZenkiFusokuGakuUchi = 0 Then
                Return False
            End If
            ' 償却不足額(計算結果)
            If Not .ZenkiFusokuGaku = 0 Then
                Return False
            End If
            ' 充当不足額(計算結果)
            If Not .TokiAllShokyakuLimitTotal = 0 Then
                Return False
            End If
            ' 償却額(入力方法区分)
            If Not .TokiShokyakuGaku = 0 Then
                Return False
            End If
            ' 不足額(手動入力)
            If Not .SashihikiShokyakuGakuFusoku = 0 Then
                Return False
            End If
            ' 超過額(手動入力)
            If Not .SashihikiShokyakuGakuChoka = 0 Then
                Return False
            End If
            ' 前期から繰り越す超過額（内書）(計算結果)
            If Not .ChokaZenkiKurikoshiGakuSoto = 0 Then
                Return False
            End If
            ' 前期から繰り越す超過額(計算結果)
            If Not .ChokaZenkiKurikoshiGaku = 0 Then
                Return False
            End If
            ' 当期認容額(計算結果)
            If Not .ChokaTokiNinyoFusokuGaku = 0 Then
                Return False
            End If
            ' 当期積立額(計算結果)
            If Not .ChokaTokiNinyoTsumitateGaku = 0 Then
                Return False
            End If

            ' ③差引超過額(計算結果)
            If Not .ChokaYokukiKurikoshiGaku = 0 Then
                Return False
            End If

            ' ④差引不足額(計算結果)
            If Not .FusokuYokukiKurikoshiFusokuGaku = 0 Then
                Return False
            End If


            ' 当期償却額(不足額から建設)(計算結果)
            If Not .FusokuTokiRoundGaku = 0 Then
                Return False
            End If

            ' 翌期に繰越す償却不足額（差引不足額）
            If Not .FusokuYokukiKurikoshiGaku = 0 Then
                Return False
            End If

            ' 翌期に繰越す償却不足額（2年以内）
            If Not .FusokuYokukiKurikoshiZenkiGaku = 0 Then
                Return False
            End If

            ' 翌期に繰越す償却不足額（最後）(手動入力)
            If Not .FusokuYokukiKurikoshiTokiGaku = 0 Then
                Return False
            End If
            ' 合併特別償却不足額(手動入力)
            If Not .MergerSpecialShokyakuFusokuGaku = 0 Then
                Return False
            End If


            ' 適用(手動入力)
            If Not .Tekiyo.Equals(String.Empty) Then
                ' Getting past this check means every listed item is empty. The boolean ...Kbn
                ' flags taken from IsCellWriteOnly are not checked, so a row whose only content is
                ' those flags still counts as blank.
                Return False
            End If

        End With

        ' 全項目が空欄なら 真
        Return True

    End Function

#End Region

#End Region

#Region "計算ロジックの呼び出し"

#Region "控除・繰越欄の計算処理(private)"

    ''' <summary>
    ''' 控除・繰越欄について、データを集計するメソッドです。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsB16x01()

        ' The gateway performs the calculation; this form only converts its data, sends it and
        ' merges the result.
        Dim calcLogic As New HtsB16x01CalcLogicGW
        Dim dsRetData As New DataSet

        ' Sends ShinkokushoInputData as it stands. Nothing is read from the sheet first, so any
        ' sheet edits not yet copied into it are left out of this calculation.
        dsRetData = calcLogic.CalcControl(UserContext, ToDataSetShinkokushoData(ShinkokushoInputData))

        '計算結果をセット
        SetCalcData(dsRetData, ShinkokushoInputData)

        ' Releases the returned DataSet only after SetCalcData has merged its values into
        ' ShinkokushoInputData.
        dsRetData.Dispose()
        dsRetData = Nothing
        calcLogic = Nothing

    End Sub

#End Region

#Region "別表のデータの計算処理"

    ''' <summary>
    ''' 別表内のデータを集計するメソッドです。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoHtsB16x01(Optional ByVal setKbn As Boolean = True)

        ' With setKbn False the results are merged into ShinkokushoInputData, but the sheet is not
        ' redrawn.
        Dim calcLogic As New HtsB16x01CalcLogicGW
        Dim dsRetData As New DataSet

        'シート上の値を取得
        GetData(False)

        ' GetData(False) runs first so the calculation uses the values currently on the sheet.
        ' Without it, the calculation would work on whatever was last copied from the sheet.
        dsRetData = calcLogic.CalcBeppyo(UserContext, ToDataSetShinkokushoData(ShinkokushoInputData))

        '計算結果をセット
        SetCalcData(dsRetData, ShinkokushoInputData)

        '区分処理
        If setKbn Then
            'シートを再設定
            SetData(False)
        End If

        ' The sheet is redrawn before the returned DataSet is released, so SetData reads from
        ' ShinkokushoInputData, which already holds the merged values.
        dsRetData.Dispose()
        dsRetData = Nothing
        calcLogic = Nothing

    End Sub

#End Region

#End Region

End Class
