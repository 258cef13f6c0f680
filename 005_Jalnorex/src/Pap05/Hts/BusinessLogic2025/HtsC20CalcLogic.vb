' Works out a chain of amounts for each row of M_HtsC20Meisai from the base figures in row 0 of
' M_HtsChihoBasicInfo and M_HtsBasicInfo, and writes every result back into the same DataSet. The
' row results are also summed into three total columns of M_HtsChihoBasicInfo. Calc does all the
' row work. CalcControl and CalcBeppyo first run other calc-logic classes on the DataSet, each
' taking the DataSet returned by the step before, and then call Calc. Several derived columns have
' a companion ...Kbn flag: when the flag is false the column is recomputed, and when it is true
' the value already stored is kept.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
<ClassVersionAttribute("11.4.4")> _
Public Class HtsC20CalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Runs the capital-based and C22x02 steps, swaps the rates, then runs Calc, always in that
    ''' order. Each step gets the DataSet returned by the step before it, so Calc sees whatever the
    ''' earlier steps wrote, such as the M_HtsC22x02Meisai rows that its split branch reads.
    ''' </summary>
    Public Function CalcControl(ByVal UserContext As UserContextData,
                                      ByVal ds As DataSet) As DataSet

        Dim totalKojo As Decimal

        Dim cToiFukinoObj As New HtsOtherCalcLogic
        totalKojo = cToiFukinoObj.TyukanShihonkinCalc(UserContext, ds)

        '▼▼▽ 2013.05.16 長野・東御市で出現したため行追加 ▼▼▽
        '資本金×0.02を基に、課税標準額を算出します
        Dim cChihoCalc1 As New HtsChihoBasicCalcLogic
        ds = cChihoCalc1.Calc1(UserContext, ds)
        '算出した資本金１千万円当りの課税標準額を基に課税標準額を求めます
        Dim cC22x02CalcLogic As New HtsC22x02CalcLogic
        ds = cC22x02CalcLogic.Calc(UserContext, ds)

        'C20項目での地方税率を入替える
        Dim cHtsZeiritsuInyo As New HtsZeiritsuInyo
        ds = cHtsZeiritsuInyo.ShichosonZeiritsuInyo(UserContext, ds, False) 'ここでHtsC20CalcLogicクラスのCalcを呼び出すと、無限ループになってしまう。

        ' Calc comes last so that the row amounts are worked out with the rates that the swap
        ' above has just put in place.
        ds = Calc(UserContext, ds)

        Return ds

    End Function

    ''' <summary>
    ''' Calc runs once before the B06x03, C07x02 and C20x04x02 steps, so they see current C20 row
    ''' amounts. It runs again at the end so the C20 rows pick up any changes those steps make to
    ''' M_HtsC07x02 and M_HtsC07x02Sono2Meisai, which Calc reads for ForeignHojinKojoGaku.
    ''' </summary>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData,
                               ByVal ds As DataSet) As DataSet

        'C20項目での地方税率を入替える
        Dim cHtsZeiritsuInyo As New HtsZeiritsuInyo
        ds = cHtsZeiritsuInyo.ShichosonZeiritsuInyo(UserContext, ds, False) 'ここでHtsC20CalcLogicクラスのCalcを呼び出すと、無限ループになってしまう。

        ds = Calc(UserContext, ds)

        Dim cB06x03CalcLogic As New HtsB06x03CalcLogic
        ds = cB06x03CalcLogic.Calc(UserContext, ds)

        Dim cC07x02x02CalcLogic As New HtsC07x02x02CalcLogic
        ds = cC07x02x02CalcLogic.Calc(UserContext, ds)

        Dim cC20x04x02CalcLogic As New HtsC20x04x02CalcLogic
        ds = cC20x04x02CalcLogic.Calc(UserContext, ds)

        Dim cC07x02x01CalcLogic As New HtsC07x02x01CalcLogic
        ds = cC07x02x01CalcLogic.Calc(UserContext, ds)

        Dim cC07x02CalcLogic As New HtsC07x02CalcLogic
        ds = cC07x02CalcLogic.Calc(UserContext, ds)

        'C20項目での地方税率をもとに戻す
        ds = cHtsZeiritsuInyo.ShichosonZeiritsuInyo(UserContext, ds, False) 'ここでHtsC20CalcLogicクラスのCalcを呼び出すと、無限ループになってしまう。

        ds = Calc(UserContext, ds)

        Return ds

    End Function

    ''' <summary>
    ''' Changes ds in place and returns it. Needs row 0 of M_HtsChihoBasicInfo and M_HtsBasicInfo to
    ''' exist. M_HtsBeppyoRelation needs a row 0 whenever M_HtsC20Meisai has rows, and M_HtsC07x02
    ''' needs one when ShichosonBunkatukbn is "0" or "2", because Rows(0) fails on an empty table.
    ''' </summary>
    Public Function Calc(ByVal UserContext As UserContextData,
                         ByVal ds As DataSet) As DataSet

        ' When the flag is false, KimatsuShihonto is refreshed from KimatsuShihonTotal. When it is
        ' true, the value already in KimatsuShihonto is left as it stands.
        If NullReplace.NBool(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("KimatsuShihontoKbn")) = False Then
            ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("KimatsuShihonto") = NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("KimatsuShihonTotal"))
        End If

        Dim i As Integer
        Dim myRow As DataRow
        Dim KojoRow() As DataRow

        '▼▼▽ 2011.04.15 【新アドオン一覧】No53：均等割の計算(C20)が事業所担当者部数分だけ繰り返す対応 ▼▼▽
        Dim dvBunkatsuShikuchoson As New DataView(ds.Tables("M_HtsC22x02Meisai"))
        Dim dvJigyosho As New DataView(ds.Tables("M_HtsC20JigyoshoMeisai"))

        ' These three totals are added to row by row at the end of the loop. Clearing them here
        ' means a second call to Calc replaces the totals instead of adding onto the ones from the
        ' earlier run.
        ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("Shichosonkakuteikanpu") = DBNull.Value
        ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonkakuteiNofu") = DBNull.Value
        ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonChukanNofu") = DBNull.Value


        ' Each M_HtsC20Meisai row is handled on its own and is matched to other tables through its
        ' ShikuchosonCode. If the table is empty, the three totals stay DBNull.
        For i = 0 To ds.Tables("M_HtsC20Meisai").Rows.Count - 1
            ' The tax base written next is the same for every row: the sum of the four base
            ' columns, cut down at the thousands place, so 1,234,567 gives 1,234,000.
            myRow = ds.Tables("M_HtsC20Meisai").Rows(i)

            '「課税標準となる法人税額」 = 
            '「課税標準となる法人税額計算表」．課税標準となる法人税額
            myRow.Item("KazeiStandardHojinZei") = _
                Math.RoundDown(NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("KazeiStandardZeigaku")) _
                             + NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("KazeiStandardSpecialKojoGaku")) _
                             - NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("KazeiStandardKampuKojoGaku")) _
                             + NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("KazeiStandardTaishokuNenkinHojinZei")), -3)

            ' When its flag is false, YokukiChukanShinkokuYouhi is copied from the shared row.
            ' When the flag is true, the stored value is kept.
            If NullReplace.NBool(myRow.Item("YokukiChukanShinkokuYouhiKbn")) = False Then
                myRow.Item("YokukiChukanShinkokuYouhi") = ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("YokukiChukanShinkokuKbn")
            End If

            ' Any ShichosonBunkatukbn other than "1" takes this branch.
            ' KazeiStandardHojinZeiwariGaku is 0 when there are no staff (ShichosonJugyoTotal is
            ' 0) or when the Multi flag is set. The Multi path then carries the tax base instead.
            If NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")) <> "1" Then
                If NDec(myRow.Item("ShichosonJugyoTotal")) = 0 OrElse NBool(myRow.Item("KazeiStandardHojinZeiwariGakuMultiKbn")) Then
                    '「課税標準となる法人税額の法人税割額」 = 0
                    myRow.Item("KazeiStandardHojinZeiwariGaku") = 0
                Else
                    ' The tax base times the rate percent, divided by 100, dropping the fraction.
                    ' For example, 1,234,000 at a rate of 6.0 gives 74,040.
                    myRow.Item("KazeiStandardHojinZeiwariGaku") = Math.RoundDown(Math.Divide(NDec(myRow.Item("KazeiStandardHojinZei")) * NDec(myRow.Item("KazeiStandardHojinZeiritsu")), 100, 10), 0)
                End If

                '【ReTest項目】3 No28:「法人税割均等割額」簡便課税対応
                If NBool(myRow.Item("KazeiStandardHojinZeiwariGakuMultiKbn")) Then
                    ' With the flag set, the tax base is copied into KazeiStandardHojinZeiMulti,
                    ' so the Multi amount further down can use it. Without the flag it is cleared
                    ' to 0.
                    myRow.Item("KazeiStandardHojinZeiMulti") = myRow.Item("KazeiStandardHojinZei")
                Else
                    myRow.Item("KazeiStandardHojinZeiMulti") = 0
                End If
            Else
                myRow.Item("KazeiStandardHojinZeiwariGaku") = 0

                ' When ShichosonBunkatukbn is "1", the Multi base comes from the M_HtsC22x02Meisai
                ' detail rows for this municipality, and only rows with MeisaiKbn "1" count.
                dvBunkatsuShikuchoson.RowFilter = "JimushoID = '" & UserContext.JimushoID _
                                                & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID _
                                                & " AND ShikuchosonCode = '" & NullReplace.NStr(myRow.Item("ShikuchosonCode")) _
                                                & "' AND MeisaiKbn = '1'"

                ' Only the first matching row is used, and its BunkatsuStandard is multiplied by
                ' 1,000, so 1,234 gives 1,234,000. With no match the base is 0.
                If dvBunkatsuShikuchoson.Count < 1 Then
                    '【ReTest項目】3 No28:「法人税割均等割額」簡便課税対応
                    '「課税標準となる法人税額」 = 0
                    myRow.Item("KazeiStandardHojinZeiMulti") = 0
                Else
                    '【ReTest項目】3 No28:「法人税割均等割額」簡便課税対応
                    '「課税標準となる法人税額」 = 均等割課税標準Ｃあるいは均等割課税標準に分割された自治体の「課税標準となる個別帰属法人税額」を設定
                    myRow.Item("KazeiStandardHojinZeiMulti") = NDec(dvBunkatsuShikuchoson(0).Item("BunkatsuStandard")) * 1000
                End If
            End If

            ' When the Multi flag is set, KazeiStandardHojinZeiwariGakuMulti is not touched here,
            ' so the value already stored is kept.
            If NBool(myRow.Item("KazeiStandardHojinZeiwariGakuMultiKbn")) = False Then
                '「課税標準となる法人税額の多額の場合の法人税割額」 = 
                '「課税標準となる法人税額」×
                '「課税標準となる法人税額の多額の場合の法人税率」／１００

                If NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")) <> "1" Then
                    ' When ShichosonBunkatukbn is not "1", the Multi amount is always 0 here.
                    ' Together with the branch above, at most one of the two amounts is computed
                    ' for a row.
                    myRow.Item("KazeiStandardHojinZeiwariGakuMulti") = 0

                    '●要望No33
                    '本庁案分の分割基準（従業者数）が０のとき、「多額の場合の課税標準となる法人税額の法人税割額」は0とする。
                ElseIf NDec(myRow.Item("ShichosonJugyoTotal")) = 0 Then
                    myRow.Item("KazeiStandardHojinZeiwariGakuMulti") = 0
                Else
                    ' Same formula as the normal amount, but with the Multi base and rate. For
                    ' example, 2,000,000 at 8.4 gives 168,000.
                    myRow.Item("KazeiStandardHojinZeiwariGakuMulti") = Math.RoundDown(Math.Divide(NDec(myRow.Item("KazeiStandardHojinZeiMulti")) * NDec(myRow.Item("KazeiStandardHojinZeiritsuMulti")), 100, 10), 0)
                End If
                '▲▲▽ 2011.04.15 【新アドオン一覧】No53：均等割の計算(C20)が事業所担当者部数分だけ繰り返す対応 ▲▲▽
            End If

            ' With the flag false: 0 when there are no staff; the whole lower-row figure from
            ' M_HtsC07x02 when ShichosonBunkatukbn is "0" or "2"; otherwise the first
            ' M_HtsC07x02Sono2Meisai row with the same ShikuchosonCode, or 0 if there is none.
            If NBool(myRow.Item("ForeignHojinKojoGakuKbn")) = False Then
                If NDec(myRow.Item("ShichosonJugyoTotal")) = 0 Then
                    myRow.Item("ForeignHojinKojoGaku") = 0
                ElseIf NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")).Equals("0") OrElse NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")).Equals("2") Then
                    '「控除対象外国法人税額の本庁案分後の額」 = 控除対象外国法人税額計算表．当期控除額・下段
                    myRow.Item("ForeignHojinKojoGaku") = ds.Tables("M_HtsC07x02").Rows(0).Item("TokiKojoForeignZeiGedan")
                Else
                    KojoRow = ds.Tables("M_HtsC07x02Sono2Meisai").Select(String.Format("ShikuchosonCode = '{0}'", NullReplace.NStr(myRow.Item("ShikuchosonCode"))))
                    If KojoRow.Length = 0 Then
                        myRow.Item("ForeignHojinKojoGaku") = 0
                    Else
                        myRow.Item("ForeignHojinKojoGaku") = NullReplace.NDec(KojoRow(0).Item("ShichosonKojoForeignZei"))
                    End If
                End If
            End If

            ' Starts from the normal amount only when ShichosonBunkatukbn is not "1" and the Multi
            ' flag is clear. Every other case starts from the Multi amount. The four deductions
            ' are taken off and the result is cut down to hundreds, so 74,040 less 5,000 gives
            ' 69,000.
            If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")) <> "1" Then

                If NBool(myRow.Item("KazeiStandardHojinZeiwariGakuMultiKbn")) = False Then
                    myRow.Item("SashihikiHojinZeiwariGaku") = Math.RoundDown(
                      NDec(myRow.Item("KazeiStandardHojinZeiwariGaku")) _
                      - NDec(myRow.Item("ShichosonTokuteiKifuKojoGaku")) _
                      - NDec(myRow.Item("ForeignShotokuKojoGaku")) _
                      - NDec(myRow.Item("ForeignHojinKojoGaku")) _
                      - NDec(myRow.Item("KasoKeiriHojinZeiwariKojoGaku")), -2)
                Else
                    myRow.Item("SashihikiHojinZeiwariGaku") = Math.RoundDown(
                      NDec(myRow.Item("KazeiStandardHojinZeiwariGakuMulti")) _
                      - NDec(myRow.Item("ShichosonTokuteiKifuKojoGaku")) _
                      - NDec(myRow.Item("ForeignShotokuKojoGaku")) _
                      - NDec(myRow.Item("ForeignHojinKojoGaku")) _
                      - NDec(myRow.Item("KasoKeiriHojinZeiwariKojoGaku")), -2)
                End If
            Else
                myRow.Item("SashihikiHojinZeiwariGaku") = Math.RoundDown(
                  NDec(myRow.Item("KazeiStandardHojinZeiwariGakuMulti")) _
                  - NDec(myRow.Item("ShichosonTokuteiKifuKojoGaku")) _
                  - NDec(myRow.Item("ForeignShotokuKojoGaku")) _
                  - NDec(myRow.Item("ForeignHojinKojoGaku")) _
                  - NDec(myRow.Item("KasoKeiriHojinZeiwariKojoGaku")), -2)
            End If

            ' Only HojinKbn "0" and "4" keep an entered KakuteiToukiHojinZeiwariGakuUchi. Every
            ' other HojinKbn clears it.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn")) <> "0" AndAlso NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn")) <> "4" Then
                myRow.Item("KakuteiToukiHojinZeiwariGakuUchi") = 0
            End If

            ' For ShinkokuKbn "0" or "2", the amount is taken from the Uchi value cut down to
            ' hundreds. For other ShinkokuKbn it keeps its stored value.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "2" Then
                myRow.Item("KakuteiToukiHojinZeiwariGaku") = Math.RoundDown(NDec(myRow.Item("KakuteiToukiHojinZeiwariGakuUchi")), -2)
            End If

            '納付法人税割額は下記の計算によります
            '納付法人税割額＝（課税標準となる法人税額の法人税割額－控除後税額（各自治体に記載があった全ての法人税額－前期確定額（A））－特定寄附金の本庁案分額～（B）－外国税額の本庁案分額～（C）－ 外国法人税額の上段市町村案分後の額～確定申告書記載の各自治体に係る額の合計使用の場合 外国法人の税額の額～（D）） ― （前期中間納付額（E））
            myRow.Item("NofuHojinZeiwariGaku") = NDec(myRow.Item("SashihikiHojinZeiwariGaku")) - NDec(myRow.Item("KakuteiToukiHojinZeiwariGaku")) - NDec(myRow.Item("SozeiJoyakuHojinKojoGaku"))

            ' The difference has already been stored. Here, below zero it is cut at the tens
            ' place, and from zero upward at the hundreds place, so 12,345 becomes 12,300.
            If NDec(myRow.Item("NofuHojinZeiwariGaku")) < 0 Then
                myRow.Item("NofuHojinZeiwariGaku") = Math.RoundDown(NDec(myRow.Item("NofuHojinZeiwariGaku")), -1)
            Else
                myRow.Item("NofuHojinZeiwariGaku") = Math.RoundDown(NDec(myRow.Item("NofuHojinZeiwariGaku")), -2)
            End If

            ' Holds the sum of KintowariGaku over the M_HtsC20JigyoshoMeisai rows of this
            ' municipality. It starts at 0 for each row.
            Dim JigiotaShotokubunWariKintoTotal As Decimal = 0

            dvJigyosho.RowFilter = "JimushoID = '" & UserContext.JimushoID _
                                 & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID _
                                 & " AND ShikuchosonCode = '" & NullReplace.NStr(myRow.Item("ShikuchosonCode")) & "'"

            For Each Jigiryou As DataRowView In dvJigyosho
                JigiotaShotokubunWariKintoTotal += NullReplace.NDec(Jigiryou.Item("KintowariGaku"))
            Next

            ' With the flag false: when no site amounts exist, KintoGaku is prorated by months
            ' over 12 and cut to hundreds, so 50,000 for 7 months gives 29,166.67 and then 29,100.
            ' Otherwise the site total is used, cut to hundreds.
            If NBool(myRow.Item("KintoTsukiwariGakuKbn")) = False Then
                '2011.11.11 修正依頼書 №70（均等割：「均等割現年課税分額（月割）」について）
                If JigiotaShotokubunWariKintoTotal = 0 Then
                    '▼▼▽ 2011.04.15 【新アドオン一覧】No53：均等割の計算(C20)が事業所担当者部数分だけ繰り返す対応 ▼▼▽
                    'IF  「事業所別課税標準額・課税標準額帳簿」項目．均等割額の合計 = 0　AND
                    '▲▲▽ 2011.04.15 【新アドオン一覧】No53：均等割の計算(C20)が事業所担当者部数分だけ繰り返す対応 ▲▲▽
                    '「均等割現年課税分額（月割）」 = 
                    '「均等割現年課税分額」×「均等割該当月数」／１２ 

                    myRow.Item("KintoTsukiwariGaku") =
                        Math.RoundDown(
                          Math.Divide(NDec(myRow.Item("KintoGaku")) * NDec(myRow.Item("KintoJimushoShoyuTsuki")), 12, 10), -2)

                    '▼▼▽ 2011.04.15 【新アドオン一覧】No53：均等割の計算(C20)が事業所担当者部数分だけ繰り返す対応 ▼▼▽
                    'ELSE IF  「事業所別課税標準額・課税標準額帳簿」項目．均等割額の合計 <> 0
                    '▲▲▽ 2011.04.15 【新アドオン一覧】No53：均等割の計算(C20)が事業所担当者部数分だけ繰り返す対応 ▲▲▽
                Else
                    myRow.Item("KintoTsukiwariGaku") = Math.RoundDown(JigiotaShotokubunWariKintoTotal, -2)
                End If
            End If

            ' Same HojinKbn rule as the Uchi amount above, applied to the Kinto Uchi column.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn")) <> "0" AndAlso NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn")) <> "4" Then
                myRow.Item("KintoKakuteiToukiHojinZeiwariGakuUchi") = 0
            End If

            ' Same ShinkokuKbn rule as above: for "0" or "2" the Kinto amount is its Uchi value
            ' cut to hundreds.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "2" Then
                myRow.Item("KintoKakuteiToukiHojinZeiwariGaku") = Math.RoundDown(NDec(myRow.Item("KintoKakuteiToukiHojinZeiwariGakuUchi")), -2)
            End If

            '均等割納付法人税割額＝（均等割月割額－基準終了年度の確定申告年度に対応する均等割課税根拠法人税額～（Ｆ））
            myRow.Item("KintoNofuHojinZeiwariGaku") = NDec(myRow.Item("KintoTsukiwariGaku")) - NDec(myRow.Item("KintoKakuteiToukiHojinZeiwariGaku"))

            ' Same rounding as NofuHojinZeiwariGaku: below zero at the tens place, from zero
            ' upward at the hundreds place.
            If NDec(myRow.Item("KintoNofuHojinZeiwariGaku")) < 0 Then
                myRow.Item("KintoNofuHojinZeiwariGaku") = Math.RoundDown(NDec(myRow.Item("KintoNofuHojinZeiwariGaku")), -1)
            Else
                myRow.Item("KintoNofuHojinZeiwariGaku") = Math.RoundDown(NDec(myRow.Item("KintoNofuHojinZeiwariGaku")), -2)
            End If

            ' 還付法人税割額の合計を、控除欄セルを入力にて行う（部分練習時）
            If NBool(myRow.Item("KampuSeikyuZeiKbn")) = False Then
                ' With the flag false, the refund is the sum of the sizes of whichever of the two
                ' payable amounts is negative. For example, -3,000 and 5,000 give 3,000.
                myRow.Item("KampuSeikyuZei") = 0
                If NDec(myRow.Item("NofuHojinZeiwariGaku")) < 0 Then
                    myRow.Item("KampuSeikyuZei") = NDec(myRow.Item("KampuSeikyuZei")) + NDec(myRow.Item("NofuHojinZeiwariGaku")) * -1
                End If
                If NDec(myRow.Item("KintoNofuHojinZeiwariGaku")) < 0 Then
                    myRow.Item("KampuSeikyuZei") = NDec(myRow.Item("KampuSeikyuZei")) + NDec(myRow.Item("KintoNofuHojinZeiwariGaku")) * -1
                End If
            End If

            ' 納付市町村民税額も合計の入力処理を行う。
            If NBool(myRow.Item("NofuShichosonZeiKbn")) = False Then
                ' Adds only the payable amounts that are zero or more, then cuts to hundreds. With
                ' -3,000 and 5,000 this gives 5,000, so a negative amount goes into either the
                ' refund or the payment, never both.
                myRow.Item("NofuShichosonZei") = 0
                If NDec(myRow.Item("NofuHojinZeiwariGaku")) >= 0 Then
                    myRow.Item("NofuShichosonZei") = NDec(myRow.Item("NofuShichosonZei")) + NDec(myRow.Item("NofuHojinZeiwariGaku"))
                End If
                If NDec(myRow.Item("KintoNofuHojinZeiwariGaku")) >= 0 Then
                    myRow.Item("NofuShichosonZei") = NDec(myRow.Item("NofuShichosonZei")) + NDec(myRow.Item("KintoNofuHojinZeiwariGaku"))
                End If
                myRow.Item("NofuShichosonZei") = Math.RoundDown(NDec(myRow.Item("NofuShichosonZei")), -2)
            End If

            ' Always recomputed, with no flag. It is the payable total less the expected amount
            ' already entered for this row.
            myRow.Item("SashihikiiShichosonZei") = NDec(myRow.Item("NofuShichosonZei")) - NDec(myRow.Item("NofuShichosonMikomiZei"))

            '納付の場合「還付調書対象の還付分額」の合計を計算する
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "1" Then
                ' ChoshuYuyoZei takes the positive payable amount only when ShinkokuKbn is "1",
                ' ShichosonBunkatukbn is "1" and ChoshuYuyoTekiyoKbn is set. Every other
                ' combination stores 0.
                If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")) = "1" Then
                    If NBool(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ChoshuYuyoTekiyoKbn")) Then
                        If NDec(myRow.Item("NofuHojinZeiwariGaku")) > 0 Then
                            myRow.Item("ChoshuYuyoZei") = NDec(myRow.Item("NofuHojinZeiwariGaku"))
                        Else
                            myRow.Item("ChoshuYuyoZei") = 0
                        End If
                    Else
                        myRow.Item("ChoshuYuyoZei") = 0
                    End If
                Else
                    myRow.Item("ChoshuYuyoZei") = 0
                End If
            Else
                myRow.Item("ChoshuYuyoZei") = 0
            End If


            ' 中間納付額の合計を計算する
            ' 修正依頼書 №40 @ 2011.09.08
            'GAT側が「２．確定申告」のときは、法人税割額（C20 No.23）及び、均等割額（C20 No.24）の青色で入力された数値を中間納付額の合計に計上する。
            'GAT側が「０．選択無」、「１．更正報告」のとき、法人税割額（C20 No.18）と均等割額（C20 No.21）を中間納付額の合計に計上する。
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "2" Then
                ' For ShinkokuKbn "2" the interim total adds this row's two payable amounts. Other
                ' ShinkokuKbn values add the two Uchi amounts instead.
                ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonChukanNofu") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonChukanNofu")) + NDec(myRow.Item("NofuHojinZeiwariGaku")) + NDec(myRow.Item("KintoNofuHojinZeiwariGaku"))
            Else
                ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonChukanNofu") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonChukanNofu")) + NDec(myRow.Item("KakuteiToukiHojinZeiwariGakuUchi")) + NDec(myRow.Item("KintoKakuteiToukiHojinZeiwariGakuUchi"))
            End If

            Dim KakuteiHojinwari As Decimal     '法人税割
            Dim NofuHojinwari As Decimal        '法人税割
            Dim KakuteiKintoHojinwari As Decimal   '均等割
            Dim NofuKintoHojinwari As Decimal      '均等割
            ' KakuteiHojinwari and KakuteiKintoHojinwari are the rounded amounts less their Uchi
            ' inputs. These four values decide, one by one and by sign, which total each part goes
            ' to.
            KakuteiHojinwari = NDec(myRow.Item("KakuteiToukiHojinZeiwariGaku")) - NDec(myRow.Item("KakuteiToukiHojinZeiwariGakuUchi"))
            NofuHojinwari = NDec(myRow.Item("NofuHojinZeiwariGaku"))
            KakuteiKintoHojinwari = NDec(myRow.Item("KintoKakuteiToukiHojinZeiwariGaku")) - NDec(myRow.Item("KintoKakuteiToukiHojinZeiwariGakuUchi"))
            NofuKintoHojinwari = NDec(myRow.Item("KintoNofuHojinZeiwariGaku"))

            '■要望No210
            '特定一覧表（地方税用）で調書用として知事宛案分が行われている場合、納付額の合計に含まないとする。
            'GATでは、特定一覧表（地方税用）で知事宛案分を行っているかどうかを調査します。その結果、
            '知事宛案分を行っていた場合に限り、納付額（納付額の合計、課税標準となる法人税額の法人税割額等）に含みません。
            '※知事宛案分を計算するのは、中間申告の場合のみです。中間との差額を計算するわけではありません。
            '　また、法人計算欄の金額をそのまま中間納付額として納付額に含めるわけではありません。
            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("SozeiKokaJuminzeiSosaiKbn")) = True Then
                ' When the shared flag is set, all four parts are folded into one value, so only
                ' the combined sign decides the total. For example, 5,000 and -1,000 give 4,000,
                ' all counted as payment.
                KakuteiHojinwari = KakuteiHojinwari + NofuHojinwari + KakuteiKintoHojinwari + NofuKintoHojinwari
                NofuHojinwari = 0 : KakuteiKintoHojinwari = 0 : NofuKintoHojinwari = 0
            End If

            ' Parts above zero are added to ShichosonkakuteiNofu, across all rows.
            If KakuteiHojinwari > 0 Then ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonkakuteiNofu") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonkakuteiNofu")) + KakuteiHojinwari
            If NofuHojinwari > 0 Then ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonkakuteiNofu") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonkakuteiNofu")) + NofuHojinwari
            If KakuteiKintoHojinwari > 0 Then ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonkakuteiNofu") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonkakuteiNofu")) + KakuteiKintoHojinwari
            If NofuKintoHojinwari > 0 Then ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonkakuteiNofu") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonkakuteiNofu")) + NofuKintoHojinwari

            ' Parts of zero or below go to Shichosonkakuteikanpu, so this total stays zero or
            ' negative. For example, parts 0, 5,000, 0 and -1,000 add 5,000 to the payment total
            ' and -1,000 here.
            If KakuteiHojinwari <= 0 Then ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("Shichosonkakuteikanpu") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("Shichosonkakuteikanpu")) + KakuteiHojinwari
            If NofuHojinwari <= 0 Then ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("Shichosonkakuteikanpu") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("Shichosonkakuteikanpu")) + NofuHojinwari
            If KakuteiKintoHojinwari <= 0 Then ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("Shichosonkakuteikanpu") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("Shichosonkakuteikanpu")) + KakuteiKintoHojinwari
            If NofuKintoHojinwari <= 0 Then ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("Shichosonkakuteikanpu") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("Shichosonkakuteikanpu")) + NofuKintoHojinwari
        Next

        Return ds

    End Function

End Class
End Namespace
