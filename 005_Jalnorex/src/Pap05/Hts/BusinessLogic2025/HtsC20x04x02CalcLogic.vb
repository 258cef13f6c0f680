' Apportions a header credit limit across the municipality rows of M_HtsC20x04x02Meisai by
' employee count, applies each row's rate, and totals the results back onto the single header row.
' CalcControl and CalcBeppyo both run only Calc, which changes the passed DataSet in place and
' returns it. Calc must fill the header's limit and employee total before the row loop, because
' every row divides by those two values. The header sums come last because they read the finished
' rows.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports System.Data
Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>Calculation logic for HtsC20x04x02</summary>
    <ClassVersionAttribute("11.4.4")> _
    Public Class HtsC20x04x02CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' コントロールに値が入力された場合の計算を行います。
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算を行うデータセット</param>
        ''' <returns>計算済データセット</returns>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Control input and sheet display share the same full recalculation, so both entry
            ' points give identical results.
            Return Calc(userContext, ds)

        End Function

        ''' <summary>
        ''' 別表が表示された際の計算を行います。
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算を行うデータセット</param>
        ''' <returns>計算済データセット</returns>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            Return Calc(userContext, ds)

        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算を行うデータセット</param>
        ''' <returns>計算済データセット</returns>
        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            'M_HtsC06の中から東京都の行を抽出する
            Dim rowsC06() As DataRow = ds.Tables("M_HtsC06").Select("TodofukenCode = '13'")
            'M_HtsC06Sono2の中から東京都の行を抽出する
            Dim rowsC06Sono2() As DataRow = ds.Tables("M_HtsC06Sono2").Select("TodofukenCode = '13'")

            'メインテーブルの取得
            Dim rowHeader As DataRow = ds.Tables("M_HtsC20x04x02").Rows(0)

            '個々の項目の計算

            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) = True Then
                ' The linkage flag in M_HtsBeppyoRelation picks which limit is apportioned:
                ' M_HtsB06x03 when it is set, otherwise M_HtsC07x02x01. Each source reads its
                ' first row only.
                rowHeader("HojinzeiKojoGendogaku") = ds.Tables("M_HtsB06x03").Rows(0)("KojoGendogakuHojinzei")
            Else
                rowHeader("HojinzeiKojoGendogaku") = ds.Tables("M_HtsC07x02x01").Rows(0)("KojoGendogakuHojinzei")
            End If

            ' The header employee total sums Juminzei over every establishment row except Shurui
            ' '3'. Each detail row later applies the same exclusion, so a row's count is always a
            ' part of this total.
            rowHeader("JugyoshaSu") = _
                NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("SUM(Juminzei)", "Shurui <> '3'"))

            Dim dblZeiritsu() As Decimal

            '20100105
            ''差し引き法人税額の計算等で使用する税率を求める  Start
            '東京都特別区民税率参照区分が空白の場合
            If NBool(rowHeader("TokyoSpecialZeiritsuKbn")) = False Then
                Dim zeiritsu As New HtsZeiritsuInyo
                ' The ward rate is fetched only when the reference flag is off, and the second
                ' element of the returned list becomes the rate. When the flag is on, the stored
                ' TokyoSpecialZeiritsu is kept as it is.
                dblZeiritsu = zeiritsu.GetTokyoSpecialZeiritsuList(userContext, ds)

                rowHeader("TokyoSpecialZeiritsu") = dblZeiritsu(1)
            End If
            ''差し引き法人税額の計算等で使用する税率を求める  End
            For Each rowMeisai As DataRow In ds.Tables("M_HtsC20x04x02Meisai").Rows

                ''20100111 東京都の場合は23区を加算
                If rowMeisai("ShikuchosonName").Equals("東京都(特別区)") Then
                    ' The special-ward row adds up all establishments whose code begins with 131,
                    ' instead of matching one exact code.
                    rowMeisai("JugyoshaSu") = _
                        NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("SUM(Juminzei)", "ShichosonCode LIKE '131%' AND Shurui <> '3'"))
                Else
                    rowMeisai("JugyoshaSu") = _
                        NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("SUM(Juminzei)", String.Format("ShichosonCode = '{0}' AND Shurui <> '3'", NStr(rowMeisai("ShikuchosonCode")))))
                End If

                ' A zero header total would divide by zero, so every row's share is set to 0
                ' instead.
                If NDec(rowHeader("JugyoshaSu")) = 0 Then
                    rowMeisai("AnbunKokuzeiKojoGendogaku") = 0
                Else
                    Dim wkAnbunKokuzeiKojoGendogaku As Decimal = 0
                    Dim KeisanSu As String = CStr(System.Math.Abs(NDec(rowHeader("JugyoshaSu"))))
                    ' The per-employee share is truncated to as many decimal places as the total
                    ' has digits. Example: a limit of 1,000,000 over 300 employees gives 3333.333
                    ' (3 digits). A row with 120 employees then gets 3333.333 × 120 = 399999.96,
                    ' truncated to 399999. Because of the truncation, the row shares can add up to
                    ' less than the limit.
                    wkAnbunKokuzeiKojoGendogaku = Math.RoundDown(NDec(rowHeader("HojinzeiKojoGendogaku")) / NDec(rowHeader("JugyoshaSu")), Len(KeisanSu))
                    rowMeisai("AnbunKokuzeiKojoGendogaku") = Math.RoundDown(wkAnbunKokuzeiKojoGendogaku * NDec(rowMeisai("JugyoshaSu")), 0)
                End If

                ''20100111 東京都の場合は23区一律の税率を入れる
                If rowMeisai("ShikuchosonName").Equals("東京都(特別区)") Then
                    rowMeisai("Zeiritsu") = rowHeader("TokyoSpecialZeiritsu")
                Else
                    '市区町村コードをキーに市町村結果に存在するかを検索する
                    Dim rowsA() As DataRow
                    ' Other municipalities take their rate from the M_HtsC20Meisai row with the
                    ' same code. When no such row exists, Zeiritsu keeps its earlier value.
                    rowsA = ds.Tables("M_HtsC20Meisai").Select(String.Format("ShikuchosonCode = '{0}'", NStr(rowMeisai("ShikuchosonCode"))))

                    'レコードが存在する場合のみ行う
                    If 0 < rowsA.Length Then
                        rowMeisai("Zeiritsu") = rowsA(0)("KazeiStandardHojinZeiritsuMulti")
                    End If

                End If

                ' The rate is a percentage: 399999 at a rate of 12.1 gives 48399.879, truncated to
                ' 48399.
                rowMeisai("ShichosonZeiKojoGendogaku") = Math.RoundDown(NDec(rowMeisai("AnbunKokuzeiKojoGendogaku")) * (NDec(rowMeisai("Zeiritsu")) / 100), 0)

                '補正後従業者数算定率が「0」の場合は「0」、「0以外」の場合は下記の計算を行う
                If NDec(rowHeader("HoseigoJugyoshaSuCalcRitsu")) = 0 Then
                    rowMeisai("HoseigoJugyoshaSu") = 0
                Else
                    ' Employees are rescaled by the row rate over the header's calc rate. Example:
                    ' 120 employees, rate 12.1, calc rate 10 gives 120 × 0.121 × 10 = 145.2,
                    ' truncated to 145. A zero calc rate short-circuits to 0 to avoid dividing by
                    ' zero.
                    rowMeisai("HoseigoJugyoshaSu") = Math.RoundDown(NDec(rowMeisai("JugyoshaSu")) * (NDec(rowMeisai("Zeiritsu")) / 100) _
                       * (100 / NDec(rowHeader("HoseigoJugyoshaSuCalcRitsu"))), 0)
                End If


            Next


            'メインテーブルの計算
            rowHeader("AnbunHojinzeiKojoGendogaku") = NDec(ds.Tables("M_HtsC20x04x02Meisai").Compute("SUM(AnbunKokuzeiKojoGendogaku)", String.Empty))
            ' The header totals sum every detail row (the filter is empty), so they must come
            ' after the loop that fills the row values.
            rowHeader("ShichosonZeiKojoGendogaku") = NDec(ds.Tables("M_HtsC20x04x02Meisai").Compute("SUM(ShichosonZeiKojoGendogaku)", String.Empty))
            rowHeader("HoseigoJugyoshaSu") = NDec(ds.Tables("M_HtsC20x04x02Meisai").Compute("SUM(HoseigoJugyoshaSu)", String.Empty))

            Return ds

        End Function

    End Class
End Namespace
