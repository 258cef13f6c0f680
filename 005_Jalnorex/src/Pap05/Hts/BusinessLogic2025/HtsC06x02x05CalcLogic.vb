Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 別表六（十二）の二 計算ロジック
    ''' </summary>
    <ClassVersion("11.4.0")> _
    Public Class HtsC06x02x05CalcLogic : Inherits BusinessLogicBase


        ''' <summary>
        ''' 制御情報計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算対象のDataSet</param>
        ''' <returns>計算結果のDataSet</returns>
        ''' <remarks>契約情報を元に制御情報を設定する</remarks>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Calc changes the tables of ds in place and returns the same DataSet, so this call
            ' and CalcBeppyo give the same result.
            ds = Me.Calc(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 別表計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算対象のDataSet</param>
        ''' <returns>計算結果のDataSet</returns>
        ''' <remarks>画面入力、印字情報をもとに計算する</remarks>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ds = Me.Calc(UserContext, ds)

            Return ds

        End Function


        ''' <summary>
        ''' 別表計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算対象のDataSet</param>
        ''' <returns>計算結果のDataSet</returns>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim M_HtsC06x02x05 As DataRow
            Dim M_HtsC06x02x05Meisai As DataTable

            'データの取得
            M_HtsC06x02x05 = ds.Tables("M_HtsC06x02x05").Rows(0)
            M_HtsC06x02x05Meisai = ds.Tables("M_HtsC06x02x05Meisai")

            '法人税額　課税土地譲渡利益金額の明細より
            If NullReplace.NBool(M_HtsC06x02x05("TokiKojoKampuHojinZeiKbn")) = False Then
                '連結・単体区分
                If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) = True Then
                    '連結の場合
                    'B01 別表一 節 83
                    'B12 別表三（十一）15 縦1～縦7
                    '連結納税の場合
                    '当期に属する…相当額の金額の計算に関する明細書
                    '「課税法人税額、中間納付税額及び控除税額」の計の「法人税額」
                    M_HtsC06x02x05("TokiKojoKampuHojinZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KampuSeikyuZeiSoto"))
                Else
                    '単体の場合
                    M_HtsC06x02x05("TokiKojoKampuHojinZei") = 0D
                End If
            End If

            Dim Row_i As Integer
            ' This is the running D and is not reset inside the loop.
            Dim TotalKazeiStandardZeiGaku As Decimal = 0 '課税標準となる法人税額
            Dim SubTotalKojoKampuHojinZei As Decimal = 0 '控除譲渡税額　小計、小計
            Dim SubTotalKiKojoGaku As Decimal = 0        '控除　小計　前期及び前前期若しくは随時分　小計
            Dim SubTotalKojoMisaiGaku As Decimal = 0     '繰越控除額のみ　小計
            Dim SubTotalTokiKojoGaku As Decimal = 0      '控除額　小計
            Dim SubTotalYokukiKurikoshiGaku As Decimal = 0  '翌期繰越額　小計

            ' With no detail rows the subtotals stay 0 and the totals come only from the
            ' current-period amounts.
            For Row_i = 0 To M_HtsC06x02x05Meisai.Rows.Count - 1
                '控除不足額　行 = 控除譲渡税額　行 - 控除額　行
                M_HtsC06x02x05Meisai.Rows(Row_i)("KojoMisaiGaku") = NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("KojoKampuHojinZei")) - NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("KiKojoGaku"))

                '控除不足額　行
                '０未満の場合、０にする(A04、A08は入力時に計算で0未満入力不可能)
                If NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("KojoMisaiGaku")) < 0 Then
                    ' The clamped value is what the next row subtracts from D, so this must run
                    ' before the loop moves on.
                    M_HtsC06x02x05Meisai.Rows(Row_i)("KojoMisaiGaku") = 0D
                End If

                ' A04　控除し得ない金額の計算に関する明細書
                'i=1の場合、
                '　D=A04縦3 - A04縦1 + A04_28_31
                'i>1の場合、
                '　D = D1 - 控除不足額　行(i-1行目)
                If Row_i = 0 Then
                    ' Only row 0 reads the basic-info table, so the running D starts from that
                    ' row's three amounts. Rows(0) must exist there.
                    TotalKazeiStandardZeiGaku = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardZeigaku")) - NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardShitohitokuZeigaku")) + NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("KazeiStandardSpecialKojoGaku"))
                Else

                    ' D carries over from the previous row and is reduced by that row's clamped
                    ' shortfall, not by its deduction, so row order matters. With a base of 1,000,
                    ' row 0 shortfall 300 and row 1 shortfall 900, row 1 gets D = 700, deduction
                    ' 700 and carry-forward 200.
                    TotalKazeiStandardZeiGaku = TotalKazeiStandardZeiGaku - NullReplace.NDec(ds.Tables("M_HtsC06x02x05Meisai").Rows(Row_i - 1)("KojoMisaiGaku"))
                End If

                '控除額　行
                'IF(D >= 控除不足額　行(i),
                '　控除不足額　行 (i)
                'ELSE
                '　D)
                If NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("KojoMisaiGaku")) >= TotalKazeiStandardZeiGaku Then
                    ' The deduction is capped at the remaining D. A negative D gives a negative
                    ' value here, which the check below sets back to 0.
                    M_HtsC06x02x05Meisai.Rows(Row_i)("TokiKojoGaku") = TotalKazeiStandardZeiGaku
                Else
                    M_HtsC06x02x05Meisai.Rows(Row_i)("TokiKojoGaku") = NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("KojoMisaiGaku"))
                End If

                '控除額　行　0以下の場合は0
                If NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("TokiKojoGaku")) < 0 Then
                    ' The shortfall is never below 0 after the clamp above, so the deduction
                    ' always ends up between 0 and that row's shortfall.
                    M_HtsC06x02x05Meisai.Rows(Row_i)("TokiKojoGaku") = 0D
                End If

                '翌期繰越額　行
                '1行目の場合は、0を設定
                'それ以外は翌期繰越額　行= 控除不足額　行 - 控除額　行
                If Row_i = 0 Then
                    ' The first row's carry-forward is always 0, even when its shortfall is larger
                    ' than its deduction.
                    M_HtsC06x02x05Meisai.Rows(Row_i)("YokukiKurikoshiGaku") = 0D
                Else
                    ' This is never negative, because the deduction never exceeds the shortfall.
                    M_HtsC06x02x05Meisai.Rows(Row_i)("YokukiKurikoshiGaku") = NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("KojoMisaiGaku")) - NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("TokiKojoGaku"))
                End If


                '小計行　控除譲渡税額
                'Row_i　控除譲渡税額　行の Sum
                SubTotalKojoKampuHojinZei = SubTotalKojoKampuHojinZei + NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("KojoKampuHojinZei"))

                '小計行　控除額　前期及び前前期若しくは随時分
                'Row_i　控除額　前期及び前前期若しくは随時分　行の Sum
                SubTotalKiKojoGaku = SubTotalKiKojoGaku + NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("KiKojoGaku"))

                '小計行　繰越控除額のみ
                'Row_i　控除不足額　行の Sum
                SubTotalKojoMisaiGaku = SubTotalKojoMisaiGaku + NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("KojoMisaiGaku"))

                '小計行　控除額　小計 
                'Row_i　控除額　行の Sum
                SubTotalTokiKojoGaku = SubTotalTokiKojoGaku + NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("TokiKojoGaku"))


                '小計行　翌期繰越額　小計
                'Row_i　翌期繰越額　行の Sum
                SubTotalYokukiKurikoshiGaku = SubTotalYokukiKurikoshiGaku + NullReplace.NDec(M_HtsC06x02x05Meisai.Rows(Row_i)("YokukiKurikoshiGaku"))

            Next

            ' The subtotals are written only after every row has been processed, because they sum
            ' values set inside the loop.
            M_HtsC06x02x05("SubTotalKojoKampuHojinZei") = SubTotalKojoKampuHojinZei     '控除譲渡税額　小計  
            M_HtsC06x02x05("SubTotalKiKojoGaku") = SubTotalKiKojoGaku                   '控除額　前期及び前前期若しくは随時分　小計  
            M_HtsC06x02x05("SubTotalKojoMisaiGaku") = SubTotalKojoMisaiGaku             '繰越控除額　小計  
            M_HtsC06x02x05("SubTotalTokiKojoGaku") = SubTotalTokiKojoGaku               '控除額　小計  
            M_HtsC06x02x05("SubTotalYokukiKurikoshiGaku") = SubTotalYokukiKurikoshiGaku '翌期繰越額　小計

            '控除不足額　合計（時期）
            M_HtsC06x02x05("TokiKojoMisaiGaku") = NullReplace.NDec(M_HtsC06x02x05("TokiKojoKampuHojinZei"))

            '控除額　合計（時期）  
            M_HtsC06x02x05("TokiKojoGaku") = NullReplace.NDec(M_HtsC06x02x05("TotalTokiKojoGakuDojo"))

            '翌期繰越額　合計（時期）
            M_HtsC06x02x05("TokiYokukiKurikoshiGaku") = NullReplace.NDec(M_HtsC06x02x05("TokiKojoMisaiGaku")) - NullReplace.NDec(M_HtsC06x02x05("TokiKojoGaku"))


            '控除不足額　合計（道府県）  
            M_HtsC06x02x05("TotalKojoMisaiGakuDojo") = NullReplace.NDec(M_HtsC06x02x05("TotalKojoKampuHojinZeiDojo"))

            '翌期繰越額　合計（道府県）
            M_HtsC06x02x05("TotalYokukiKurikoshiGakuDojo") = NullReplace.NDec(M_HtsC06x02x05("TotalKojoMisaiGakuDojo")) - NullReplace.NDec(M_HtsC06x02x05("TotalTokiKojoGakuDojo"))

            '控除譲渡税額　合計（道府県）＿残
            M_HtsC06x02x05("TotalKojoKampuHojinZeiDojoSoto") = NullReplace.NDec(M_HtsC06x02x05("TokiKojoKampuHojinZei")) - NullReplace.NDec(M_HtsC06x02x05("TotalKojoKampuHojinZeiDojo"))

            '控除不足額　合計（道府県）＿残(合計（道府県）以外の全て）
            M_HtsC06x02x05("TotalKojoMisaiGakuDojoSoto") = NullReplace.NDec(M_HtsC06x02x05("TotalKojoKampuHojinZeiDojoSoto"))

            '翌期繰越額　合計（道府県）＿残(合計（道府県）以外の全て）
            M_HtsC06x02x05("TotalYokukiKurikoshiGakuDojoSoto") = NullReplace.NDec(M_HtsC06x02x05("TotalKojoMisaiGakuDojoSoto"))


            '計算結果の出力

            '控除譲渡税額　合計
            M_HtsC06x02x05("TotalKojoKampuHojinZei") = NullReplace.NDec(M_HtsC06x02x05("TokiKojoKampuHojinZei")) + SubTotalKojoKampuHojinZei

            '控除額　合計　各期分
            M_HtsC06x02x05("TotalKiKojoGaku") = SubTotalKiKojoGaku

            '控除不足額　合計 = 控除不足額（時期） + 控除不足額　小計
            M_HtsC06x02x05("TotalKojoMisaiGaku") = NullReplace.NDec(M_HtsC06x02x05("TokiKojoMisaiGaku")) + SubTotalKojoMisaiGaku

            '控除額　合計 = 控除額（時期） + 控除額　小計
            M_HtsC06x02x05("TotalTokiKojoGaku") = NullReplace.NDec(M_HtsC06x02x05("TokiKojoGaku")) + SubTotalTokiKojoGaku

            '翌期繰越額　合計 = 翌期繰越額（時期） + 翌期繰越額　小計
            M_HtsC06x02x05("TotalYokukiKurikoshiGaku") = NullReplace.NDec(M_HtsC06x02x05("TokiYokukiKurikoshiGaku")) + SubTotalYokukiKurikoshiGaku

            Return ds

        End Function

    End Class
End Namespace
