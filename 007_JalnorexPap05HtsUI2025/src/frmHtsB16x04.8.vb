' Holds the blank-check for the detail rows of this form and the private enums that name its cell
' states, row states, lease kinds, input methods and grid row positions. CheckData walks every row
' of data.HtsB16x04MeisaiData.M_HtsB16x04Meisai and stops at the first field that holds an entry,
' so it answers whether the whole detail table is still unfilled. MeisaiRow numbers the detail
' grid rows 1 to 44, and TotalRow reuses the same numbers for the rows it lists, so one index
' names the same line in both enums. The enums hold no state; they only give names to fixed
' integers.
Option Explicit On

Imports Jalnorex.Pap05.Hts.UI2025.Util
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Gsk.Data
Imports GrapeCity.Win.MultiRow


Imports Jalnorex.Pap05.Common.UI

Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.UI


Partial Public Class frmHtsB16x04
    Inherits frmHtsTreePageBase

#Region "Private Methods"
    ''' <summary>
    ''' Returns True when no detail row holds any entry and False as soon as one does. Each field
    ''' kind has its own test. Flags and dates fail on presence alone. The class fields pass if null
    ''' or 0. Amounts and periods pass only when the NullReplace conversion equals 0. Tekiyo passes
    ''' if null or "". With zero rows the loop body never runs and the result is True.
    ''' </summary>
    Private Function CheckData(ByVal data As HtsShinkokushoInputData) As Boolean

        ' Rows are read by index from 0 upward, and the first entered field returns at once, so
        ' later rows are never examined. Example: with three rows where only row index 1 has
        ' LeaseKbn = 2, row 0 passes every test, row 1 returns False at the LeaseKbn check, and
        ' row 2 is not read.
        For i As Integer = 0 To data.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Count - 1

            ' Any non-null input method counts as an entry whatever its value. This differs from
            ' the class fields below, where a stored 0 is still treated as blank.
            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsInputMethodKbnNull = False Then
                Return False
            End If

            ' A stored rounding class of 0 is accepted as blank, so only a non-null, non-zero
            ' value marks the row as entered.
            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsSanshutsuGakuRoundKbnNull = False Then
                If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).SanshutsuGakuRoundKbn.Equals(0) = False Then
                    Return False
                End If

            End If

            ' The lease class, ShisanShurui, ShisanKouzou and ShisanSaimoku checks that follow use
            ' the same null-or-zero rule as the rounding class.
            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsLeaseKbnNull = False Then
                If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).LeaseKbn.Equals(0) = False Then
                    Return False
                End If

            End If

            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsShisanShuruiNull = False Then
                If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ShisanShurui.Equals(0) = False Then
                    Return False
                End If

            End If

            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsShisanKouzouNull = False Then
                If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ShisanKouzou.Equals(0) = False Then
                    Return False
                End If

            End If

            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsShisanSaimokuNull = False Then
                If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ShisanSaimoku.Equals(0) = False Then
                    Return False
                End If

            End If

            ' Both dates count as entered by presence alone, so once either is set there is no
            ' value that lets the row pass.
            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsKeiyakuDateNull = False Then
                Return False
            End If

            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsTaishakuJyogyoDateNull = False Then
                Return False
            End If

            ' Each amount goes through NullReplace.NDec before the comparison with 0, so the row
            ' passes only when the converted value equals exactly 0. Example: 0.5 or -1 returns
            ' False here.
            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuKokugaiLeaseShutokuGakuSoto).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuKokugaiLeaseShutokuGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuKokugaiLeaseAsshukuTsumitateGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuKokugaiLeaseSashihikiShutokuGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuKokugaiLeaseMitumoriZanzonGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuKokugaiLeaseCalcBaseGaku).Equals(0) = False Then
                Return False
            End If

            ' The fiscal-year bounds follow the date rule: any non-null value fails the row,
            ' whatever it holds.
            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsKyuLeaseJigyoNendoFromNull = False Then
                Return False
            End If

            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsKyuLeaseJigyoNendoToNull = False Then
                Return False
            End If


            ' The old lease, lease and long-term installment amounts below are tested with the
            ' same NDec-equals-0 rule as the old overseas lease amounts above.
            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuLeaseShutokuGakuSoto).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuLeaseShutokuGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuLeaseJigyoNendoSonkinGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuLeaseSashihikiShutokuGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuLeaseZankaHoshoGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).KyuLeaseCalcBaseGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).LeaseShutokuGakuSoto).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).LeaseShutokuGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).LeaseZankaHoshoGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).LeaseCalcBaseGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ChoboKimatsuChobo).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ChoboKimatsuTsumitate).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ChoboTsumitateTorikuzushi).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ChoboSashihikiChoboSoto).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ChoboSashihikiChobo).Equals(0) = False Then
                Return False
            End If

            ' The lease periods are converted with NullReplace.NInt instead of NDec and compared
            ' with 0. Example: a period of 12 returns False, and only a value converting to 0
            ' passes.
            If NullReplace.NInt(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).LeasePeriod1).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NInt(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).LeasePeriod2).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NInt(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).TokiLeasePeriod).Equals(0) = False Then
                Return False
            End If

            ' The normal-limit class is judged by presence only, like InputMethodKbn, so a stored
            ' 0 still marks the row as entered.
            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsTokiNormalShokyakuLimitKbnNull = False Then
                Return False
            End If

            ' The depreciation, shortfall, excess and carry-forward amounts that follow all use
            ' the NDec-equals-0 rule.
            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).TokiShokyakuGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).SashihikiShokyakuGakuFusoku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).SashihikiShokyakuGakuChoka).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ChokaZenkiKurikoshiGakuSoto).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ChokaZenkiKurikoshiGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ChokaTokiNinyoFusokuGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ChokaTokiNinyoTsumitateGaku).Equals(0) = False Then
                Return False
            End If

            If NullReplace.NDec(data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).ChokaYokukiKurikoshiGaku).Equals(0) = False Then
                Return False
            End If

            ' The remark is the only text field. It passes if null or exactly equal to "", so a
            ' value made only of spaces counts as an entry and returns False.
            If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).IsTekiyoNull = False Then
                If data.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i).Tekiyo.Equals("") = False Then
                    Return False
                End If

            End If
        Next

        ' Reached only when every row passed every test, which includes the case of an empty
        ' collection.
        Return True
    End Function
#End Region

#Region "Private Enum"

    ''' <summary>
    ''' No values are given, so the members take 0 to 3 in declaration order. Inserting or
    ''' reordering members shifts every later value.
    ''' </summary>
    Private Enum CellState
        Syudo
        RendoUwagaki
        RendoOnly
        GrayOut
    End Enum

    ''' <summary>
    ''' The members take 0, 1 and 2 in declaration order, so any stored or compared value depends on
    ''' this order.
    ''' </summary>
    Private Enum MeisaiState
        Exist
        Add
        Delete
    End Enum

    ''' <summary>
    ''' Values are 0, 1 and 2 by position. The three names line up with the three amount groups in
    ''' MeisaiRow: rows 9-14, 15-22 and 23-26.
    ''' </summary>
    Private Enum LeaseKbn
        KyuKokugaiLease
        KyuLeaseData
        LeaseDataTeigakuhou
    End Enum

    ''' <summary>
    ''' Meisai is 0 and Total is 1.
    ''' </summary>
    Private Enum InputMethodKbn
        Meisai
        Total
    End Enum

#End Region

#Region "Constant"

    ''' <summary>
    ''' Detail grid row positions start at 1 and run without gaps to 44. CheckData reads the row
    ''' fields in broadly this same order, from the input method down to the remark.
    ''' </summary>
    Private Enum MeisaiRow
        rowInputMethodKbn = 1                               '入力区分
        rowTokiSanshutsuGakuRoundKbn = 2                    '（時期）算出額端数区分 【001230】
        rowShisanShubetsu = 3                               '【資産】　　　資産種別
        rowShisanShurui = 4                                 '【資産】　　　資産種類
        rowShisanKouzou = 5                                 '【資産】　　　資産構造
        rowShisanSaimoku = 6                                '【資産】　　　資産細目
        rowKeiyakuDate = 7                                  '【資産】　　　リース契約年月日　【001231】
        rowTaishakuJyogyoDate = 8                           '【資産】　　　貸借開始年月日
        rowKyuKokugaiLeaseShutokuGakuSoto = 9               '【旧国外リース】収得金額（総額) 【001365】
        rowKyuKokugaiLeaseShutokuGaku = 10                  '【旧国外リース】収得金額 【001366】
        rowKyuKokugaiLeaseAsshukuTsumitateGaku = 11         '【旧国外リース】圧縮積立金額 【001367】
        rowKyuKokugaiLeaseSashihikiShutokuGaku = 12         '【旧国外リース】差引取得価額 【001368】
        rowKyuKokugaiLeaseMitumoriZanzonGaku = 13           '【旧国外リース】未償却残額見積額 【001369】
        rowKyuKokugaiLeaseCalcBaseGaku = 14                 '【旧国外リース】計算の基礎となる金額 【001370】
        ''' <summary>
        ''' Rows 15 and 16 hold fiscal-year bounds rather than amounts. TotalRow has no members for
        ''' them.
        ''' </summary>
        rowKyuLeaseJigyoNendoFrom = 15                      '【旧リース】リース事業年度から　【001371】
        rowKyuLeaseJigyoNendoTo = 16                        '【旧リース】リース事業年度まで　【001372】
        rowKyuLeaseShutokuGakuSoto = 17                     '【旧リース】収得金額（総額) 【001373】
        rowKyuLeaseShutokuGaku = 18                         '【旧リース】収得金額 【001374】
        rowKyuLeaseJigyoNendoSonkinGaku = 19                '【旧リース】減価償却額 【001375】
        rowKyuLeaseSashihikiShutokuGaku = 20                '【旧リース】差引取得価額 【001376】
        rowKyuLeaseZankaHoshoGaku = 21                      '【旧リース】残存割合に相当する金額 【001377】
        rowKyuLeaseCalcBaseGaku = 22                        '【旧リース】計算の基礎となる金額 【001378】
        rowLeaseShutokuGakuSoto = 23                        '【リース】総額 【001379】
        rowLeaseShutokuGaku = 24                            '【リース】収得金額 【001380】
        rowLeaseZankaHoshoGaku = 25                         '【リース】残存保証額 【001381】
        rowLeaseCalcBaseGaku = 26                           '【リース】計算の基礎となる金額 【001382】
        rowChoboKimatsuChobo = 27                           '【長期】期末長期割賦販売等未経過額 【001383】
        rowChoboKimatsuTsumitate = 28                       '【長期】期末延払基準等として必要な積立金額 【001384】
        rowChoboTsumitateTorikuzushi = 29                   '【長期】積立金取崩額 【001385】
        rowChoboSashihikiChoboSoto = 30                     '【長期】長期割賦未経過額の総額 【001386】
        rowChoboSashihikiChobo = 31                         '【長期】長期割賦未経過額　【001387】
        ''' <summary>
        ''' Rows 32 to 34 are periods, which CheckData converts with NInt. TotalRow has no members
        ''' for this range.
        ''' </summary>
        rowLeasePeriod1 = 32                                '【リース】リース期間 【001388】
        rowLeasePeriod2 = 33                                '【リース】中途解約制限 【001389】
        rowTokiLeasePeriod = 34                             '（時期）未経過リース期間 【000347】
        rowTokiNormalShokyakuLimit = 35                     '（時期）通常償却限度額を基礎とする区分の計算 【001390】
        rowTokiShokyakuGaku = 36                            '（時期）償却額 【001391】
        rowSashihikiShokyakuGakuFusoku = 37                 '（差引き）償却不足額 【001392】
        rowSashihikiShokyakuGakuChoka = 38                  '（差引き）償却超過額の当期認容額 【001393】
        rowChokaZenkiKurikoshiGakuSoto = 39                      '（超過額）前期繰越額（総額) 【001394】
        rowChokaZenkiKurikoshiGaku = 40                      '（超過額）前期繰越額 【001395】
        rowChokaTokiNinyoFusokuGaku = 41                    '（超過額） 当期認容額 【001396】
        rowChokaTokiNinyoTsumitateGaku = 42                 '（超過額） 期         【001397】
        rowChokaYokukiKurikoshiGaku = 43                    '（超過額） 翌期に繰り越す金額 【001398】
        ''' <summary>
        ''' The remark row is the last position; TotalRow uses the same number 44 under the name
        ''' rowBiko.
        ''' </summary>
        rowTekiyo = 44                                      '摘要
    End Enum

    ''' <summary>
    ''' Repeats the MeisaiRow numbers for the amount rows plus rows 35 and 44. It skips 1-8, 15-16
    ''' and 32-34, so a total row and its detail row share one index and the numbers here are not
    ''' contiguous.
    ''' </summary>
    Private Enum TotalRow
        rowKyuKokugaiLeaseShutokuGakuSoto = 9           '旧国外リース】収得金額（総額)
        rowKyuKokugaiLeaseShutokuGaku = 10              '旧国外リース】収得金額
        rowKyuKokugaiLeaseAsshukuTsumitateGaku = 11     '旧国外リース】圧縮積立金額
        rowKyuKokugaiLeaseSashihikiShutokuGaku = 12     '旧国外リース】差引取得価額
        rowKyuKokugaiLeaseMitumoriZanzonGaku = 13       '旧国外リース】未償却残額見積額
        rowKyuKokugaiLeaseCalcBaseGaku = 14             '旧国外リース】計算の基礎となる金額
        rowKyuLeaseShutokuGakuSoto = 17                 '【旧リース】収得金額（総額)
        rowKyuLeaseShutokuGaku = 18                     '【旧リース】収得金額
        rowKyuLeaseJigyoNendoSonkinGaku = 19            '【旧リース】減価償却額
        rowKyuLeaseSashihikiShutokuGaku = 20            '【旧リース】差引取得価額
        rowKyuLeaseZankaHoshoGaku = 21                  '【旧リース】残存割合に相当する金額
        rowKyuLeaseCalcBaseGaku = 22                    '【旧リース】計算の基礎となる金額
        rowLeaseShutokuGakuSoto = 23                    '【リース】総額
        rowLeaseShutokuGaku = 24                        '【リース】収得金額
        rowLeaseZankaHoshoGaku = 25                     '【リース】残存保証額
        rowLeaseCalcBaseGaku = 26                       '【リース】計算の基礎となる金額
        rowChoboKimatsuChobo = 27                       '【長期】期末長期割賦販売等未経過額
        rowChoboKimatsuTsumitate = 28                   '【長期】期末延払基準等として必要な積立金額
        rowChoboTsumitateTorikuzushi = 29               '【長期】積立金取崩額
        rowChoboSashihikiChoboSoto = 30                 '【長期】長期割賦未経過額の総額
        rowChoboSashihikiChobo = 31                     '【長期】長期割賦未経過額
        ''' <summary>
        ''' Row 35 is a class value, not an amount, in the detail rows, where CheckData fails it on
        ''' presence alone. It still takes a position here.
        ''' </summary>
        rowTokiNormalShokyakuLimit = 35                 '（時期）通常償却限度額を基礎とする区分の計算
        rowTokiShokyakuGaku = 36                        '（時期）償却額
        rowSashihikiShokyakuGakuFusoku = 37             '（差引き）償却不足額
        rowSashihikiShokyakuGakuChoka = 38              '（差引き）償却超過額の当期認容額
        rowChokaZenkiKurikoshiGakuSoto = 39             '（超過額）前期繰越額（総額)
        rowChokaZenkiKurikoshiGaku = 40                 '（超過額）前期繰越額
        rowChokaTokiNinyoFusokuGaku = 41                '（超過額） 当期認容額
        rowChokaTokiNinyoTsumitateGaku = 42             '（超過額） 期
        rowChokaYokukiKurikoshiGaku = 43                '（超過額） 翌期に繰り越す金額
        ''' <summary>
        ''' Same position as MeisaiRow.rowTekiyo. Keep both at 44 so the last row lines up in both
        ''' enums.
        ''' </summary>
        rowBiko = 44                                    '備考行
    End Enum

#End Region


End Class
