' Fills in the apportionment figures for one form from the tables of a single DataSet and writes
' the results back into that DataSet. CalcControl and CalcBeppyo both delegate to Calc. Calc first
' sets the header row of M_HtsC07x02x02: the deduction limit, the total employee count and the
' special-ward rate. It then walks each detail row of M_HtsC07x02x02Meisai to set its employee
' count, apportioned limit, rate, tax limit and adjusted employee count. Finally it sums the
' detail columns back into the header row.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 別表十七(二の二)計算クラス実装クラス
    ''' </summary>
    <ClassVersion("11.4.1")> _
    Public Class HtsC07x02x02CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        ''' <remarks>メイン画面用</remarks>
        Public Function CalcControl(userContext As UserContextData, ds As DataSet) As DataSet

            '50700 別表十七(二の二)-レイアウト変更
            ds = Me.Calc(userContext, ds)

            ' Both public entry points run the same Calc, so a change to Calc affects the screen
            ' and the printed form alike.
            Return ds
        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        ''' <remarks>帳票印刷用</remarks>
        Public Function CalcBeppyo(userContext As UserContextData, ds As DataSet) As DataSet

            '50700 別表十七(二の二)-レイアウト変更
            ds = Me.Calc(userContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function Calc(userContext As UserContextData, ds As DataSet) As DataSet

            Dim rowsTokyo As DataRow()
            Dim r As DataRow
            Dim rowsZeiritsu As DataRow()

            Dim rowsC06Sono2() As DataRow
            ' Both Tokyo lookups (code '13') run once before the loop and are reused for every
            ' Tokyo municipality row; JigyoYoshikiKbn decides which of the two is read.
            rowsTokyo = ds.Tables("M_HtsC06").Select("TodofukenCode = '13'")
            rowsC06Sono2 = ds.Tables("M_HtsC06Sono2").Select("TodofukenCode = '13'")

            '①'添付Noと名称の判定
            r = ds.Tables("M_HtsC07x02x02").Rows(0)

            'H24.11.7 帳票改ざんチェック対応 <s>
            If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                'H24.11.7 帳票改ざんチェック対応 <e>

                r("HojinzeiKojoGendogaku") = ds.Tables("M_HtsB06x03").Rows(0)("KojoGendogakuHojinzei")  '連動

            Else

                ' HojinKojinRendoKbn picks which table supplies the limit; each table read here
                ' needs at least one row, or Rows(0) throws.
                r("HojinzeiKojoGendogaku") = ds.Tables("M_HtsC07x02x01").Rows(0)("KojoGendogakuHojinzei")  '非連動

            End If

            '法人住民税均等割の課税標準の算定期間における当該事業所等のない町村に従業者の数を含める集計を行った当該町村及び都内の事業所等における暦月の各末日の従業者の数
            r("JugyoshaSu") = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("SUM(Juminzei)", "Shurui <> '3'"))


            '3.５．法人住民税法人税割額等の算定
            '    特別区内の事業所等に係る法人住民税法人税割額（標準税率）
            '＝特別区内の事業所等に係る法人住民税法人税割額

            '２．特別区内の事業所に係る法人住民税の課税標準額の・・・
            If NullReplace.NBool(r("TokyoSpecialZeiritsuKbn")) = False Then

                Dim tokyoSpecial As New HtsZeiritsuInyo

                ' This must run before the loop, because special-ward rows copy
                ' TokyoSpecialZeiritsu. When the flag is True, the value already in the header row
                ' is kept and copied instead.
                Dim rateList As Decimal() = tokyoSpecial.GetTokyoSpecialZeiritsuList(userContext, ds)

                r("TokyoSpecialZeiritsu") = rateList(0)

            End If

            Dim rowLoop As DataRow

            For Each rowLoop In ds.Tables("M_HtsC07x02x02Meisai").Rows

                '県民税の均等割額の算定対象人数（按分基礎額又は法人住民税の課税標準額の算定対象人数）
                If rowLoop("TodofukenName").Equals("東京都(特別区)") = True Then

                    '法人住民税均等割額の算定対象人数（按分基礎額又は法人住民税の課税標準額の算定対象人数）
                    rowLoop("JugyoshaSu") = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("SUM(Juminzei)", "ShichosonCode LIKE '131%' AND Shurui <> '3'"))
                    '＊　特別区個々の要入力とする。
                    '　（考え方を変えた。最後に、都道府県で集計値を出す。）

                ElseIf rowLoop("TodofukenName").Equals("東京都(市町村)") = True Then

                    '法人住民税均等割額の算定対象人数（按分基礎額又は法人住民税の課税標準額の算定対象人数）
                    rowLoop("JugyoshaSu") = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("SUM(Juminzei)", "ShichosonCode LIKE '13%' AND ShichosonCode NOT LIKE '131%' AND Shurui <> '3'"))
                    '＊　市町村個々の要入力とする。
                    '　（考え方を変えた。最後に、都道府県で集計値を出す。）

                Else

                    '法人住民税均等割額の算定対象人数（按分基礎額又は法人住民税の課税標準額の算定対象人数）
                    rowLoop("JugyoshaSu") = NullReplace.NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("SUM(Juminzei)",
                                                              String.Format("ShichosonCode LIKE '{0}%' AND Shurui <> '3'",
                                                              NullReplace.NStr(rowLoop("TodofukenCode"))))) '県コードを置き換えす

                End If

                '法人住民税均等割の額（率）
                If NullReplace.NDec(r("JugyoshaSu")) = 0 Then

                    ' A zero header total would divide by zero below, so every row then gets a
                    ' zero share.
                    rowLoop("AnbunHojinzeiKojoGendogaku") = 0D

                Else

                    Dim MathNum As Decimal = 0.0
                    ' The digit count of the total sets how many decimals the per-employee amount
                    ' keeps. For example, a total of 3 gives "3", so one decimal place is kept.
                    Dim scale As String = System.Math.Abs(NullReplace.NDec(r("JugyoshaSu")))

                    '***** 丸めを切り捨てに変更 *****
                    MathNum = Framework.Library.Math.RoundDown(NullReplace.NDec(r("HojinzeiKojoGendogaku")) / NullReplace.NDec(r("JugyoshaSu")), Len(scale))

                    ' Example: a limit of 1000 with a total of 3 gives 333.3 per employee after
                    ' rounding down to one decimal. A row with 2 employees gets 666.6, rounded
                    ' down to 666.
                    rowLoop("AnbunHojinzeiKojoGendogaku") = Framework.Library.Math.RoundDown(MathNum * NullReplace.NDec(rowLoop("JugyoshaSu")), 0)

                End If

                '法人税割（率）

                '東京特別区の税率は上で算出する
                If rowLoop("TodofukenName").Equals("東京都(特別区)") Then

                    rowLoop("Zeiritsu") = r("TokyoSpecialZeiritsu")

                ElseIf rowLoop("TodofukenName").Equals("東京都(市町村)") Then

                    ' If no matching rate row exists, Zeiritsu keeps whatever value the detail row
                    ' already held.
                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then

                        If 0 < rowsTokyo.Length Then

                            rowLoop("Zeiritsu") = rowsTokyo(0)("TokyoshichosonlKazeiRitsu")

                        End If

                    Else

                        If 0 < rowsC06Sono2.Length Then

                            rowLoop("Zeiritsu") = rowsC06Sono2(0)("TokyoshichosonlKazeiRitsu")

                        End If

                    End If

                    '20141204 他の道府県の税率の選択
                Else

                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then

                        rowsZeiritsu = ds.Tables("M_HtsC06").Select(
                        String.Format("TodofukenCode = '{0}'",
                                      NullReplace.NStr(rowLoop("TodofukenCode"))))

                        If 0 < rowsZeiritsu.Length Then

                            rowLoop("Zeiritsu") = rowsZeiritsu(0)("HojinZeiwariRitsu")

                        End If

                    Else

                        rowsZeiritsu = ds.Tables("M_HtsC06Sono2").Select(
                                        String.Format("TodofukenCode = '{0}'",
                                         NullReplace.NStr(rowLoop("TodofukenCode"))))

                        If 0 < rowsZeiritsu.Length Then

                            rowLoop("Zeiritsu") = rowsZeiritsu(0)("HojinZeiwariRitsu")

                        End If

                    End If

                End If

                ' Zeiritsu is a percentage. For example, an apportioned 400000 at 6 gives 24000,
                ' with any fraction dropped.
                rowLoop("DofukenZeiKojoGendogaku") = Framework.Library.Math.RoundDown(NullReplace.NDec(rowLoop("AnbunHojinzeiKojoGendogaku")) * (NullReplace.NDec(rowLoop("Zeiritsu")) / 100), 0)

                ' A zero calculation ratio would divide by zero in the formula, so the adjusted
                ' count is forced to zero.
                If NullReplace.NDec(r("HoseigoJugyoshaSuCalcRitsu")) = 0 Then

                    rowLoop("HoseigoJugyoshaSu") = 0D

                Else

                    '【補正後従業者数】＝【事業所に係る法人住民税の従業者数割の課税標準となる従業者数】×【税率】÷（100÷【法第53条第5項に規定する補正後従業者数の計算の基準（％）】）
                    rowLoop("HoseigoJugyoshaSu") = Framework.Library.Math.RoundDown(NullReplace.NDec(rowLoop("JugyoshaSu")) * (NullReplace.NDec(rowLoop("Zeiritsu")) / 100) * (100 / NullReplace.NDec(r("HoseigoJugyoshaSuCalcRitsu"))), 0)

                End If

            Next

            '実数一括

            r("AnbunHojinzeiKojoGendogaku") = NullReplace.NDec(ds.Tables("M_HtsC07x02x02Meisai").Compute("SUM(AnbunHojinzeiKojoGendogaku)", String.Empty))

            ' The header totals add up values that were already rounded down row by row. They can
            ' therefore be lower than a single calculation on the header figures.
            r("DofukenZeiKojoGendogaku") = NullReplace.NDec(ds.Tables("M_HtsC07x02x02Meisai").Compute("SUM(DofukenZeiKojoGendogaku)", String.Empty))

            r("HoseigoJugyoshaSu") = NullReplace.NDec(ds.Tables("M_HtsC07x02x02Meisai").Compute("SUM(HoseigoJugyoshaSu)", String.Empty))

            ' The same DataSet passed in is updated in place and returned.
            Return ds

        End Function

    End Class

End Namespace
