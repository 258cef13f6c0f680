Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025
Imports System.Data

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' B04別表四（一）／別表四（二）_編集クラス
    ''' </summary>
    <ClassVersion("11.2.0")>
    Public Class HtsB04KaniEdit
        Inherits EditBase

        ''' <summary>
        ''' Holds the class name as plain text; it matches the class declaration and has to be
        ''' edited by hand if the class is renamed.
        ''' </summary>
        Const ClassName As String = "HtsB04KaniEdit"

        ''' <summary>
        ''' Each detail block has five lines. With next-sheet subtotals on, the fifth line holds the
        ''' subtotal, leaving four for detail rows.
        ''' </summary>
        Const B04KaniMaxKasanCnt As Integer = 5
        ''' <summary>
        ''' Deduction counterpart of B04KaniMaxKasanCnt, also five. In EditDataSetB04 it caps the
        ''' deduction loop at four rows, and an exact count of five sends row 4 to the fields ending
        ''' (05).
        ''' </summary>
        Const B04KaniMaxGensanCnt As Integer = 5

        ''' <summary>
        ''' Set by IsShukushoLayer to the number of addition and deduction detail rows it checked.
        ''' </summary>
        Dim b04KaniKasanCnt As Integer
        ''' <summary>
        ''' Deduction count, set right after b04KaniKasanCnt. Both fields are rewritten on every
        ''' preprinted run; EditDataSetB04 works out its own loop bounds from the table counts and
        ''' does not read either field.
        ''' </summary>
        Dim b04KaniGensanCnt As Integer


        ''' <summary>
        ''' When True, the fifth addition line shows the next-sheet subtotal from M_HtsB04 instead
        ''' of a fifth detail row, and the layer check covers only four detail rows.
        ''' </summary>
        Friend Property JiyoKasan As Boolean

        ''' <summary>
        ''' When True, the fifth deduction line shows the next-sheet subtotal from M_HtsB04 instead
        ''' of a fifth detail row, and the layer check covers only four detail rows.
        ''' </summary>
        Friend Property JiyoGensan As Boolean

        ''' <summary>
        ''' 出力制御
        ''' </summary>
        ''' <param name="Report"></param>
        ''' <param name="info"></param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase,
                               ByVal info As OutputInfoItem)
            ' 書式ファイルを開く
            Report.FormOpen("CORHT402", False)

            ' FormOpen sits outside the Try, so FormClose runs only after a successful open, and
            ' then always, even if checking or editing throws. Inside, CheckDataSet has to run
            ' first: it adds the placeholder rows that let the layer check and the editing read
            ' row 0 of every table.
            Try
                ' データセットのチェック
                CheckDataSet(info.Data)

                ' レイヤー制御
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    ' Original printing sets no layer and skips IsShukushoLayer, so
                    ' b04KaniKasanCnt and b04KaniGensanCnt are set only for preprinted output.
                    Case PrintSyurui.Orijinal
                        ' オリジナルの場合
                    Case PrintSyurui.Prepaid
                        ' プレプリントの場合
                        If IsShukushoLayer(info.Data) = True Then
                            ' 縮小レイヤー
                            Report.LayerSet("B,C")
                        Else
                            ' 通常レイヤー
                            Report.LayerSet("A,C")
                        End If
                End Select

                ' ポジション設定
                PositionSetting(Report, info, "HtsB04EditControl")

                ' 編集処理
                EditDataSet(Report, info)

            Finally
                ' 書式ファイルを閉じる
                Report.FormClose()
            End Try

        End Sub

        ''' <summary>
        ''' 縮小レイヤーチェック
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsShukushoLayer(ByVal ds As DataSet) As Boolean
            ' Returns True as soon as any amount or item name would overflow the normal layout.
            ' result is never changed, so reaching the end means every value fits and the answer
            ' is False.
            Dim result As Boolean = False

            ' Amounts outside plus or minus 999,999,999,999 (twelve digits) do not fit the normal
            ' layout. 999,999,999,999 itself still passes; 1,000,000,000,000 or -1,000,000,000,000
            ' makes the function return True.
            Dim maxValue As Decimal = 999999999999D
            ' Every amount tested below, in M_HtsB04 and in both detail tables, uses this one pair
            ' of bounds; no field has a limit of its own.
            Dim minValue As Decimal = -999999999999D
            ' A fresh typed dataset receives the M_HtsB04 table from ds through Merge, so the
            ' tests below can read typed row properties instead of looking columns up by name.
            Dim b04Data As New HtsB04Data
            ' Holds the addition detail rows. Its row count, limited by the JiyoKasan rule further
            ' down, decides how many rows the addition loop tests.
            Dim b04KasanData As New HtsB04KasanMeisaiData
            ' Holds the deduction detail rows, limited the same way by JiyoGensan.
            Dim b04GenzanData As New HtsB04GenzanMeisaiData

            ' Shared by the addition loop and the deduction loop; each For starts it again at 0.
            Dim i As Integer

            ' Only row 0 of M_HtsB04 is read. CheckDataSet has already made sure that row exists.
            b04Data.Merge(ds.Tables("M_HtsB04"))
            ' When reached from OutputEdit, CheckDataSet has already run, so this table has at
            ' least one row, which may be the placeholder with ID 0. The addition loop therefore
            ' tests at least row 0.
            b04KasanData.Merge(ds.Tables("M_HtsB04KasanMeisai"))
            ' Same for the deduction table: the placeholder keeps its count at 1 or more when
            ' reached from OutputEdit.
            b04GenzanData.Merge(ds.Tables("M_HtsB04GenzanMeisai"))


            '別表四
            If maxValue < b04Data.M_HtsB04(0).TokiriekiSogaku OrElse minValue > b04Data.M_HtsB04(0).TokiriekiSogaku Then Return True
            ' The retained column of the first line is tested like every other amount, even though
            ' EditDataSetB04 chooses its print pattern by whether the total column is null.
            If maxValue < b04Data.M_HtsB04(0).TokiriekiRyuho OrElse minValue > b04Data.M_HtsB04(0).TokiriekiRyuho Then Return True
            ' The outflow of the first line is split into a dividends field and an other field,
            ' and each is bounded on its own.
            If maxValue < b04Data.M_HtsB04(0).TokiriekiShagaiHaito OrElse minValue > b04Data.M_HtsB04(0).TokiriekiShagaiHaito Then Return True
            If maxValue < b04Data.M_HtsB04(0).TokiriekiShagaiOther OrElse minValue > b04Data.M_HtsB04(0).TokiriekiShagaiOther Then Return True
            ' The single items on the addition side start here. Each is tested on the same columns
            ' EditDataSetB04 prints for it: the total column plus a retained or an outflow column.
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuHojinZeiSogaku OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuHojinZeiSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuHojinZeiRyuho OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuHojinZeiRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuDofukemminZeiSogaku OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuDofukemminZeiSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuDofukemminZeiRyuho OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuDofukemminZeiRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuNozeiJutoKinSogaku OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuNozeiJutoKinSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuNozeiJutoKinRyuho OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuNozeiJutoKinRyuho Then Return True
            ' This item has a total column and an outflow column but no retained one, matching the
            ' 06-01 and 06-03 fields EditDataSetB04 writes for it.
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuFutaizeiSogaku OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuFutaizeiSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuFutaizeiShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuFutaizeiShagaiKingaku Then Return True
            ' Printed to the fields ending 07-01 and 07-02, total and retained.
            If maxValue < b04Data.M_HtsB04(0).ShokyakuChokagakuSogaku OrElse minValue > b04Data.M_HtsB04(0).ShokyakuChokagakuSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).ShokyakuChokagakuRyuho OrElse minValue > b04Data.M_HtsB04(0).ShokyakuChokagakuRyuho Then Return True
            ' These two items go to the fixed fields K-01(01)/K-03(01) and K-01(02)/K-03(02).
            ' Neither has a retained column, so only total and outflow are tested.
            If maxValue < b04Data.M_HtsB04(0).SonkinFusannyuYakuinKyuyoSogaku OrElse minValue > b04Data.M_HtsB04(0).SonkinFusannyuYakuinKyuyoSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinFusannyuYakuinKyuyoShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).SonkinFusannyuYakuinKyuyoShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinFusannyuKousaihiSogaku OrElse minValue > b04Data.M_HtsB04(0).SonkinFusannyuKousaihiSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinFusannyuKousaihiShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).SonkinFusannyuKousaihiShagaiKingaku Then Return True

            ' The next-sheet subtotals are bounded too, even when JiyoKasan and JiyoGensan are off
            ' and the subtotals would not be printed.
            If maxValue < b04Data.M_HtsB04(0).KasanJiyoTotalSogaku OrElse minValue > b04Data.M_HtsB04(0).KasanJiyoTotalSogaku Then Return True
            ' Each subtotal and total carries four amounts: total, retained, outside-the-book
            ' outflow (Sotogaki) and outflow. Any one of them out of range is enough to return
            ' True.
            If maxValue < b04Data.M_HtsB04(0).KasanJiyoTotalRyuho OrElse minValue > b04Data.M_HtsB04(0).KasanJiyoTotalRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki OrElse minValue > b04Data.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki Then Return True
            If maxValue < b04Data.M_HtsB04(0).KasanJiyoTotalShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).KasanJiyoTotalShagaiKingaku Then Return True
            ' The addition totals follow the same four-amount pattern as the subtotals above.
            If maxValue < b04Data.M_HtsB04(0).KasanTotalSogaku OrElse minValue > b04Data.M_HtsB04(0).KasanTotalSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KasanTotalRyuho OrElse minValue > b04Data.M_HtsB04(0).KasanTotalRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).KasanTotalShagaiKingakuSotogaki OrElse minValue > b04Data.M_HtsB04(0).KasanTotalShagaiKingakuSotogaki Then Return True
            If maxValue < b04Data.M_HtsB04(0).KasanTotalShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).KasanTotalShagaiKingaku Then Return True

            ' The deduction-side items start here. Like the addition items, each is tested on
            ' exactly two columns.
            If maxValue < b04Data.M_HtsB04(0).TokininnyoGenkashokyakugakuSogaku OrElse minValue > b04Data.M_HtsB04(0).TokininnyoGenkashokyakugakuSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).TokininnyoGenkashokyakugakuRyuho OrElse minValue > b04Data.M_HtsB04(0).TokininnyoGenkashokyakugakuRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).NozeiJutoJigyoZeiSogaku OrElse minValue > b04Data.M_HtsB04(0).NozeiJutoJigyoZeiSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).NozeiJutoJigyoZeiRyuho OrElse minValue > b04Data.M_HtsB04(0).NozeiJutoJigyoZeiRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).EkikinFusannyuUketorihaitoSogaku OrElse minValue > b04Data.M_HtsB04(0).EkikinFusannyuUketorihaitoSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).EkikinFusannyuUketorihaitoShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).EkikinFusannyuUketorihaitoShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).EkikinFusannyuForeignSogaku OrElse minValue > b04Data.M_HtsB04(0).EkikinFusannyuForeignSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).EkikinFusannyuForeignShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).EkikinFusannyuForeignShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).EkikinFusannyuJuzoSogaku OrElse minValue > b04Data.M_HtsB04(0).EkikinFusannyuJuzoSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).EkikinFusannyuJuzoShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).EkikinFusannyuJuzoShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).EkikinFusannyuTekikakuGenbutsuSogaku OrElse minValue > b04Data.M_HtsB04(0).EkikinFusannyuTekikakuGenbutsuSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).EkikinFusannyuTekikakuGenbutsuShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).EkikinFusannyuTekikakuGenbutsuShagaiKingaku Then Return True
            ' These two pairs combine total with retained and total with outflow, the same columns
            ' that are printed for them.
            If maxValue < b04Data.M_HtsB04(0).HojinZeiChukanKampuSogaku OrElse minValue > b04Data.M_HtsB04(0).HojinZeiChukanKampuSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).HojinZeiChukanKampuRyuho OrElse minValue > b04Data.M_HtsB04(0).HojinZeiChukanKampuRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).KurimodoshiKampuSogaku OrElse minValue > b04Data.M_HtsB04(0).KurimodoshiKampuSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KurimodoshiKampuShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).KurimodoshiKampuShagaiKingaku Then Return True
            ' The deduction next-sheet subtotals are bounded even when JiyoGensan is False and
            ' they would not be printed, just as the addition subtotals are.
            If maxValue < b04Data.M_HtsB04(0).GenzanJiyoTotalSogaku OrElse minValue > b04Data.M_HtsB04(0).GenzanJiyoTotalSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).GenzanJiyoTotalRyuho OrElse minValue > b04Data.M_HtsB04(0).GenzanJiyoTotalRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki OrElse minValue > b04Data.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki Then Return True
            If maxValue < b04Data.M_HtsB04(0).GenzanJiyoTotalShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).GenzanJiyoTotalShagaiKingaku Then Return True
            ' The deduction totals have four amounts each, like the addition totals.
            If maxValue < b04Data.M_HtsB04(0).GenzanTotalSogaku OrElse minValue > b04Data.M_HtsB04(0).GenzanTotalSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).GenzanTotalRyuho OrElse minValue > b04Data.M_HtsB04(0).GenzanTotalRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).GenzanTotalShagaiKingakuSotogaki OrElse minValue > b04Data.M_HtsB04(0).GenzanTotalShagaiKingakuSotogaki Then Return True
            If maxValue < b04Data.M_HtsB04(0).GenzanTotalShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).GenzanTotalShagaiKingaku Then Return True
            ' KariTotal and KariTotal2 further down are totals with four columns, bounded like the
            ' others.
            If maxValue < b04Data.M_HtsB04(0).KariTotalSogaku OrElse minValue > b04Data.M_HtsB04(0).KariTotalSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KariTotalRyuho OrElse minValue > b04Data.M_HtsB04(0).KariTotalRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).KariTotalShagaiKingakuSotogaki OrElse minValue > b04Data.M_HtsB04(0).KariTotalShagaiKingakuSotogaki Then Return True
            If maxValue < b04Data.M_HtsB04(0).KariTotalShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).KariTotalShagaiKingaku Then Return True

            ' The two items between KariTotal and KariTotal2 each have a total column and an
            ' outflow column.
            If maxValue < b04Data.M_HtsB04(0).KanrenshaShiharaiRishiSonkinFusannyuSogaku OrElse minValue > b04Data.M_HtsB04(0).KanrenshaShiharaiRishiSonkinFusannyuSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).ChokaRishiSonkinSannyuSogaku OrElse minValue > b04Data.M_HtsB04(0).ChokaRishiSonkinSannyuSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).ChokaRishiSonkinSannyuShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).ChokaRishiSonkinSannyuShagaiKingaku Then Return True
            ' KariTotal2 again has all four columns.
            If maxValue < b04Data.M_HtsB04(0).KariTotal2Sogaku OrElse minValue > b04Data.M_HtsB04(0).KariTotal2Sogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KariTotal2Ryuho OrElse minValue > b04Data.M_HtsB04(0).KariTotal2Ryuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).KariTotal2ShagaiKingakuSotogaki OrElse minValue > b04Data.M_HtsB04(0).KariTotal2ShagaiKingakuSotogaki Then Return True
            If maxValue < b04Data.M_HtsB04(0).KariTotal2ShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).KariTotal2ShagaiKingaku Then Return True
            ' From here up to the grand totals, each item has two columns. The partnership item
            ' near the end of this group pairs total with retained, not with outflow.
            If maxValue < b04Data.M_HtsB04(0).SonkinFusannyuKifukinSogaku OrElse minValue > b04Data.M_HtsB04(0).SonkinFusannyuKifukinSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinFusannyuKifukinShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).SonkinFusannyuKifukinShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KojoShotokuZeiSogaku OrElse minValue > b04Data.M_HtsB04(0).KojoShotokuZeiSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KojoShotokuZeiShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).KojoShotokuZeiShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KojoForeignHojinZeiSogaku OrElse minValue > b04Data.M_HtsB04(0).KojoForeignHojinZeiSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KojoForeignHojinZeiShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).KojoForeignHojinZeiShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).ForeignShotokuZeiSogaku OrElse minValue > b04Data.M_HtsB04(0).ForeignShotokuZeiSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).ForeignShotokuZeiShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).ForeignShotokuZeiShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuKumiaiSonshitsugakuSogaku OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuKumiaiSonshitsugakuSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuKumiaiSonshitsugakuRyuho OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuKumiaiSonshitsugakuRyuho Then Return True
            ' All four grand-total columns use the same bounds as everything else.
            If maxValue < b04Data.M_HtsB04(0).TotalSogaku OrElse minValue > b04Data.M_HtsB04(0).TotalSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).TotalRyuho OrElse minValue > b04Data.M_HtsB04(0).TotalRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).TotalShagaiKingakuSotogaki OrElse minValue > b04Data.M_HtsB04(0).TotalShagaiKingakuSotogaki Then Return True
            If maxValue < b04Data.M_HtsB04(0).TotalShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).TotalShagaiKingaku Then Return True

            ' Two more two-column items, each total with outflow.
            If maxValue < b04Data.M_HtsB04(0).ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku OrElse minValue > b04Data.M_HtsB04(0).ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).ItenShisanJotoRiekiSogaku OrElse minValue > b04Data.M_HtsB04(0).ItenShisanJotoRiekiSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).ItenShisanJotoRiekiShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).ItenShisanJotoRiekiShagaiKingaku Then Return True

            ' SashihikiTotal has four columns. The KessonKin amounts after it switch between
            ' two-column items and a four-column total.
            If maxValue < b04Data.M_HtsB04(0).SashihikiTotalSogaku OrElse minValue > b04Data.M_HtsB04(0).SashihikiTotalSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SashihikiTotalRyuho OrElse minValue > b04Data.M_HtsB04(0).SashihikiTotalRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).SashihikiTotalShagaiKingakuSotogaki OrElse minValue > b04Data.M_HtsB04(0).SashihikiTotalShagaiKingakuSotogaki Then Return True
            If maxValue < b04Data.M_HtsB04(0).SashihikiTotalShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).SashihikiTotalShagaiKingaku Then Return True
            ' The total field here has no Sogaku suffix; its partner is the ShagaiKingaku column.
            If maxValue < b04Data.M_HtsB04(0).KessonKinSonkinSannyugaku OrElse minValue > b04Data.M_HtsB04(0).KessonKinSonkinSannyugaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KessonKinSonkinSannyugakuShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).KessonKinSonkinSannyugakuShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KessonKinSashihikiTotalSogaku OrElse minValue > b04Data.M_HtsB04(0).KessonKinSashihikiTotalSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KessonKinSashihikiTotalRyuho OrElse minValue > b04Data.M_HtsB04(0).KessonKinSashihikiTotalRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).KessonKinSashihikiTotalShagaiKingakuSotogaki OrElse minValue > b04Data.M_HtsB04(0).KessonKinSashihikiTotalShagaiKingakuSotogaki Then Return True
            If maxValue < b04Data.M_HtsB04(0).KessonKinSashihikiTotalShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).KessonKinSashihikiTotalShagaiKingaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KessonKinTokiKojogakuSogaku OrElse minValue > b04Data.M_HtsB04(0).KessonKinTokiKojogakuSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).KessonKinTokiKojogakuShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).KessonKinTokiKojogakuShagaiKingaku Then Return True
            ' Sokei is a four-column total; all of its columns are bounded.
            If maxValue < b04Data.M_HtsB04(0).SokeiSogaku OrElse minValue > b04Data.M_HtsB04(0).SokeiSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SokeiRyuho OrElse minValue > b04Data.M_HtsB04(0).SokeiRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).SokeiShagaiKingakuSotogaki OrElse minValue > b04Data.M_HtsB04(0).SokeiShagaiKingakuSotogaki Then Return True
            If maxValue < b04Data.M_HtsB04(0).SokeiShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).SokeiShagaiKingaku Then Return True
            ' This item pairs a total column with a retained column.
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuZanyoZaisanSogaku OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuZanyoZaisanSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).SonkinSannyuZanyoZaisanRyuho OrElse minValue > b04Data.M_HtsB04(0).SonkinSannyuZanyoZaisanRyuho Then Return True

            ' ShotokuKingaku is the last group in M_HtsB04. Once its four amounts pass, only the
            ' detail rows are left to decide the layer.
            If maxValue < b04Data.M_HtsB04(0).ShotokuKingakuSogaku OrElse minValue > b04Data.M_HtsB04(0).ShotokuKingakuSogaku Then Return True
            If maxValue < b04Data.M_HtsB04(0).ShotokuKingakuRyuho OrElse minValue > b04Data.M_HtsB04(0).ShotokuKingakuRyuho Then Return True
            If maxValue < b04Data.M_HtsB04(0).ShotokuKingakuShagaiKingakuSotogaki OrElse minValue > b04Data.M_HtsB04(0).ShotokuKingakuShagaiKingakuSotogaki Then Return True
            If maxValue < b04Data.M_HtsB04(0).ShotokuKingakuShagaiKingaku OrElse minValue > b04Data.M_HtsB04(0).ShotokuKingakuShagaiKingaku Then Return True

            ' JiyoKasan and JiyoGensan must have their final values before OutputEdit runs,
            ' because both this count and EditDataSetB04's choice for the fifth addition line
            ' depend on them. With JiyoKasan False and seven rows, all seven are tested, although
            ' EditDataSetB04 prints at most five addition rows.
            If JiyoKasan = False Then
                ' Without next-sheet subtotals, every row in the addition table is checked.
                b04KaniKasanCnt = b04KasanData.M_HtsB04KasanMeisai.Count
            Else
                ' With next-sheet subtotals on, the fifth addition line shows the subtotal instead
                ' of a detail row. So at most detail rows 0 to 3 are checked, limited by the
                ' count the table holds.
                b04KaniKasanCnt = Math.Min(B04KaniMaxKasanCnt - 1, b04KasanData.M_HtsB04KasanMeisai.Count)
            End If

            ' Example: JiyoGensan True with six rows gives Min(4, 6) = 4, so rows 0 to 3 are
            ' tested; with two rows, Min(4, 2) = 2. JiyoGensan False with six rows tests all six.
            If JiyoGensan = False Then
                ' The placeholder row from CheckDataSet is counted like a real row.
                b04KaniGensanCnt = b04GenzanData.M_HtsB04GenzanMeisai.Count
            Else
                ' Same rule as for additions: with next-sheet subtotals on, at most deduction
                ' detail rows 0 to 3 are checked.
                b04KaniGensanCnt = Math.Min(B04KaniMaxGensanCnt - 1, b04GenzanData.M_HtsB04GenzanMeisai.Count)
            End If

            '加算明細欄
            For i = 0 To b04KaniKasanCnt - 1
                ' Each addition detail row must keep its three amounts within the same bounds as
                ' the main table, and its item name must fit too. The trimmed name is measured in
                ' Shift_JIS bytes, where a full-width character takes two bytes and a half-width
                ' one takes one. Thirteen full-width characters give 26 bytes and keep the normal
                ' layout; fourteen give 28 and switch to the compact one, as do 27 half-width
                ' characters.
                If maxValue < b04KasanData.M_HtsB04KasanMeisai(i).KasanMeisaiSogaku OrElse minValue > b04KasanData.M_HtsB04KasanMeisai(i).KasanMeisaiSogaku Then Return True
                ' Row i is read by position. i stays below the count fixed above, so it never goes
                ' past the table's last row.
                If maxValue < b04KasanData.M_HtsB04KasanMeisai(i).KasanMeisaiRyuho OrElse minValue > b04KasanData.M_HtsB04KasanMeisai(i).KasanMeisaiRyuho Then Return True
                ' The outflow amount is bounded whatever the row's category holds, including the
                ' "※" category whose amount EditDataSetB04 sends to the KIGOU field when it is row
                ' 4.
                If maxValue < b04KasanData.M_HtsB04KasanMeisai(i).KasanMeisaiShagaiKingaku OrElse minValue > b04KasanData.M_HtsB04KasanMeisai(i).KasanMeisaiShagaiKingaku Then Return True

                '加算明細 科目
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Trim(b04KasanData.M_HtsB04KasanMeisai(i).KasanMeisaiKbn)) >= 27 Then Return True
            Next

            '減算明細欄
            For i = 0 To b04KaniGensanCnt - 1
                ' Deduction detail rows follow the same rules as addition rows: three amounts
                ' within the bounds, and a trimmed Shift_JIS name under 27 bytes.
                If maxValue < b04GenzanData.M_HtsB04GenzanMeisai(i).GenzanMeisaiSogaku OrElse minValue > b04GenzanData.M_HtsB04GenzanMeisai(i).GenzanMeisaiSogaku Then Return True
                ' Here deduction rows are indexed from 0. EditDataSetB04 reaches the same rows as
                ' i - 1, with i starting at 1.
                If maxValue < b04GenzanData.M_HtsB04GenzanMeisai(i).GenzanMeisaiRyuho OrElse minValue > b04GenzanData.M_HtsB04GenzanMeisai(i).GenzanMeisaiRyuho Then Return True
                ' As on the addition side, the outflow is tested regardless of the category text.
                If maxValue < b04GenzanData.M_HtsB04GenzanMeisai(i).GenzanMeisaiShagaiKingaku OrElse minValue > b04GenzanData.M_HtsB04GenzanMeisai(i).GenzanMeisaiShagaiKingaku Then Return True

                ' 減算明細 科目
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Trim(b04GenzanData.M_HtsB04GenzanMeisai(i).GenzanMeisaiKbn)) >= 27 Then Return True
            Next

            ' Reaching this point gives False, so OutputEdit keeps the normal "A,C" layer.
            Return result


        End Function

        ''' <summary>
        ''' 編集用データセットのチェック
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <remarks></remarks>
        Private Sub CheckDataSet(ByVal ds As DataSet)

            'データセットに書式に必要なマスタ
            Dim common As New CmmKomonsakiInfoData
            ' The typed datasets give the empty-table tests below typed Count, NewRow and Add
            ' members.
            Dim b04Data As New HtsB04Data
            Dim b04KasanData As New HtsB04KasanMeisaiData
            Dim b04GensanData As New HtsB04GenzanMeisaiData

            ' The company-info table also gets a placeholder here, even though EditDataSetB04
            ' takes the company name and period dates from UserContext.
            common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            b04Data.Merge(ds.Tables("M_HtsB04"))
            b04KasanData.Merge(ds.Tables("M_HtsB04KasanMeisai"))
            ' M_HtsBasicInfo, which EditDataSet also merges, is neither tested nor filled here.
            b04GensanData.Merge(ds.Tables("M_HtsB04GenzanMeisai"))

            ' An empty table gets one placeholder row carrying only the office ID and NaibuID from
            ' UserContext, so that row 0 exists for IsShukushoLayer and EditDataSetB04. Tables
            ' that already have rows are left as they are.
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                ' NewM_CmmKomonsakiInfoRow only creates the row. It joins the table, and Count
                ' becomes 1, at the Add call below.
                Dim commonNew As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                ' The placeholder names the current office and client from UserContext; no other
                ' column is set.
                commonNew.JimushoID = UserContext.JimushoID
                commonNew.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(commonNew)
            End If

            ' Without a row here, every b04.M_HtsB04(0) read in IsShukushoLayer and EditDataSetB04
            ' would find no row 0.
            If 0 = b04Data.M_HtsB04.Count Then
                ' Only the two IDs are set on the new row; every amount column keeps the value a
                ' new row starts with.
                Dim b04New As HtsB04Data.M_HtsB04Row = b04Data.M_HtsB04.NewM_HtsB04Row
                b04New.JimushoID = UserContext.JimushoID
                b04New.NaibuID = UserContext.Komonsaki.NaibuID
                b04Data.M_HtsB04.AddM_HtsB04Row(b04New)
            End If

            ' The addition placeholder also gives EditDataSetB04 one row to print. With an empty
            ' table, the count becomes 1, the loop runs once with i = 1, and row 0 goes to the
            ' fields ending (03).
            If 0 = b04KasanData.M_HtsB04KasanMeisai.Count Then
                Dim b04KasanNew As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow = b04KasanData.M_HtsB04KasanMeisai.NewM_HtsB04KasanMeisaiRow
                b04KasanNew.JimushoID = UserContext.JimushoID
                ' The placeholder sets only its two IDs and its detail ID, so any text or amount
                ' EditDataSetB04 prints for this row is whatever a newly made row starts with.
                b04KasanNew.NaibuID = UserContext.Komonsaki.NaibuID
                ' A placeholder detail row gets ID 0. It still counts as one detail row, so the
                ' layer check and the detail loops treat it as row 0.
                b04KasanNew.KasanMeisaiID = 0
                ' After this Add the table has exactly one row, which is what both detail loops
                ' and the layer check will see.
                b04KasanData.M_HtsB04KasanMeisai.AddM_HtsB04KasanMeisaiRow(b04KasanNew)
            End If

            ' Deduction counterpart: with an empty table, EditDataSetB04 prints this placeholder
            ' to the fields ending (01).
            If 0 = b04GensanData.M_HtsB04GenzanMeisai.Count Then
                Dim b04GensanNew As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow = b04GensanData.M_HtsB04GenzanMeisai.NewM_HtsB04GenzanMeisaiRow
                b04GensanNew.JimushoID = UserContext.JimushoID
                b04GensanNew.NaibuID = UserContext.Komonsaki.NaibuID
                ' Same detail ID 0 as the addition placeholder, and again only the IDs are set.
                b04GensanNew.GenzanMeisaiID = 0
                b04GensanData.M_HtsB04GenzanMeisai.AddM_HtsB04GenzanMeisaiRow(b04GensanNew)
            End If

            ' The four tables are merged back into ds. Without this, the placeholders would exist
            ' only in the local datasets disposed below.
            ds.Merge(common.M_CmmKomonsakiInfo)
            ' Each Merge targets the table of the same name in ds, so later reads through
            ' ds.Tables by name, in IsShukushoLayer and EditDataSet, see the placeholder rows.
            ds.Merge(b04Data.M_HtsB04)
            ds.Merge(b04KasanData.M_HtsB04KasanMeisai)
            ds.Merge(b04GensanData.M_HtsB04GenzanMeisai)

            ' Disposed only after the merge back into ds.
            common.Dispose()
            ' The order within the group does not matter, since the merges into ds are already
            ' done.
            b04Data.Dispose()
            b04KasanData.Dispose()
            b04GensanData.Dispose()
        End Sub

        ''' <summary>
        ''' 書式に値をセットする処理
        ''' </summary>
        ''' <param name="Report"></param>
        ''' <param name="info"></param>
        ''' <remarks></remarks>
        Public Sub EditDataSet(ByVal Report As EngineBase,
                               ByVal info As OutputInfoItem)

            '別表四（一）の編集
            Dim common As New CmmKomonsakiInfoData
            ' Each table is merged into its typed dataset so that EditDataSetB04 works on typed
            ' rows. The datasets are disposed only after editing finishes.
            Dim b04Data As New HtsB04Data
            ' The addition and deduction detail tables are passed separately so EditDataSetB04 can
            ' bound each loop by its own count.
            Dim b04KasanData As New HtsB04KasanMeisaiData
            Dim b04GensanData As New HtsB04GenzanMeisaiData
            ' M_HtsBasicInfo is merged and passed on, but CheckDataSet adds no placeholder for it.
            Dim basicInfo As New HtsBasicInfoData

            ' EditDataSet relies on CheckDataSet having run on info.Data, as OutputEdit arranges.
            ' Called on its own with an empty M_HtsB04, the row 0 reads in EditDataSetB04 would
            ' have no row to read.
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            b04Data.Merge(info.Data.Tables("M_HtsB04"))
            b04KasanData.Merge(info.Data.Tables("M_HtsB04KasanMeisai"))
            b04GensanData.Merge(info.Data.Tables("M_HtsB04GenzanMeisai"))
            basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            ' All editing happens in this one call, before any of the datasets is disposed.
            EditDataSetB04(Report, common, b04Data, b04KasanData, b04GensanData, basicInfo)

            ' Disposal happens only after EditDataSetB04 returns.
            common.Dispose()
            b04Data.Dispose()
            b04KasanData.Dispose()
            b04GensanData.Dispose()
            basicInfo.Dispose()

        End Sub

        ''' <summary>
        ''' データセット（中間体）の編集
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="common">共通マスタデータセット</param>
        ''' <param name="b04">HTSB04データセット</param>
        ''' <param name="b04Kasan">HTSB04加算明細データセット</param>
        ''' <param name="b04Gensan">HTSB04減算明細データセット</param>
        ''' <param name="basicInfo">HTS基本情報データセット</param>
        ''' <remarks></remarks>
        Private Sub EditDataSetB04(ByVal report As EngineBase,
                                ByVal common As CmmKomonsakiInfoData,
                                ByVal b04 As HtsB04Data,
                                ByVal b04Kasan As HtsB04KasanMeisaiData,
                                ByVal b04Gensan As HtsB04GenzanMeisaiData,
                                ByVal basicInfo As HtsBasicInfoData)

            'タイトルブロック
            ReportText(report, "WR-B000-000-ZGYO-ZI", CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))              '事業年度From
            ' Both period dates go through CreateDateString with the same flags; only the source
            ' date differs.
            ReportText(report, "WR-B000-000-ZGYO-IT", CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))                '事業年度To
            ' The company name, like both period dates above, comes from UserContext.Komonsaki,
            ' not from M_CmmKomonsakiInfo.
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)                                                  '法人名

            '記 （各金額欄に計算した金額を設定）

            '所得の金額の計算に関する明細書
            ReportText(report, "WA-B040-000-01-01", NRSetFormat(b04.M_HtsB04(0).NTokiriekiSogaku, "#,###,###,###,##0", 19, True))                            '当期利益又は当期欠損の額(総額)
            ' The retained column's pattern depends on the total column. When the total is null,
            ' the retained amount uses the all-# pattern; otherwise it uses the pattern ending in
            ' 0, the same one the total uses.
            If b04.M_HtsB04(0).IsTokiriekiSogakuNull Then
                ' With a null total, the retained amount uses the all-# pattern, the same one the
                ' single items further down use.
                ReportText(report, "WA-B040-000-01-02", NRSetFormat(b04.M_HtsB04(0).NTokiriekiRyuho, "#,###,###,###,###", 19, True))                           '当期利益又は当期欠損の額(留保)
            Else
                ' With a non-null total, both columns of the first line use the same pattern.
                ReportText(report, "WA-B040-000-01-02", NRSetFormat(b04.M_HtsB04(0).NTokiriekiRyuho, "#,###,###,###,##0", 19, True))                           '当期利益又は当期欠損の額(留保)
            End If

            ' Both outflow parts of the first line use the pattern ending in 0, like the line's
            ' total column.
            ReportText(report, "WA-B040-000-01-03-HAITOU", NRSetFormat(b04.M_HtsB04(0).NTokiriekiShagaiHaito, "#,###,###,###,##0", 19, True))                 '当期利益又は当期欠損の額(社外流出:配当等)
            ReportText(report, "WA-B040-000-01-03-SONOTA", NRSetFormat(b04.M_HtsB04(0).NTokiriekiShagaiOther, "#,###,###,###,##0", 19, True))                 '当期利益又は当期欠損の額(社外流出:その他)

            ' Every NRSetFormat call in this method passes 19 and True; only the value and the
            ' pattern change from field to field.
            ReportText(report, "WA-B040-000-02-01", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuHojinZeiSogaku, "#,###,###,###,###", 19, True))               '　損金算入　法人税額(総額)
            ReportText(report, "WA-B040-000-02-02", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuHojinZeiRyuho, "#,###,###,###,###", 19, True))                '　損金算入　法人税額(留保)

            ReportText(report, "WA-B040-000-03-01", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuDofukemminZeiSogaku, "#,###,###,###,###", 19, True))          '　損金算入　道府県民税額(総額)
            ReportText(report, "WA-B040-000-03-02", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuDofukemminZeiRyuho, "#,###,###,###,###", 19, True))           '　損金算入　道府県民税額(留保)

            ReportText(report, "WA-B040-000-05-01", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuNozeiJutoKinSogaku, "#,###,###,###,###", 19, True))           '　損金算入　納税充当金(総額)
            ReportText(report, "WA-B040-000-05-02", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuNozeiJutoKinRyuho, "#,###,###,###,###", 19, True))            '　損金算入　納税充当金(留保)

            ' This item is written to 06-01 and 06-03 only; it has no 06-02 retained field.
            ReportText(report, "WA-B040-000-06-01", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuFutaizeiSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-06-03", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuFutaizeiShagaiKingaku, "#,###,###,###,###", 19, True))

            ' This item writes total and retained only, to 07-01 and 07-02.
            ReportText(report, "WA-B040-000-07-01", NRSetFormat(b04.M_HtsB04(0).NShokyakuChokagakuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B040-000-07-02", NRSetFormat(b04.M_HtsB04(0).NShokyakuChokagakuRyuho, "#,###,###,###,###", 19, True))

            ' These two items take the fixed suffixes (01) and (02). The addition detail loop
            ' below starts at (03), so the two sets of fields never overlap.
            ReportText(report, "WA-B040-000-K-01(01)", NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuYakuinKyuyoSogaku, "#,###,###,###,###", 19, True))       '　損金不算入　役員給与の損金不算入額（総額）
            ReportText(report, "WA-B040-000-K-03(01)", NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuYakuinKyuyoShagaiKingaku, "#,###,###,###,###", 19, True)) '　損金不算入　役員給与の損金不算入額（社外流出）

            ' Written to the (02) pair, right after the (01) pair above.
            ReportText(report, "WA-B040-000-K-01(02)", NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKousaihiSogaku, "#,###,###,###,###", 19, True))          '　損金不算入　交際費等の損金不算入額（総額）
            ReportText(report, "WA-B040-000-K-03(02)", NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKousaihiShagaiKingaku, "#,###,###,###,###", 19, True))    '　損金不算入　交際費等の損金不算入額（社外流出）

            ' Totals pass a pattern ending in 0, while single items pass an all-# pattern. The
            ' retained amount of the first line above is the only field that switches between the
            ' two.
            ReportText(report, "KasanTotalSogaku", NRSetFormat(b04.M_HtsB04(0).NKasanTotalSogaku, "#,###,###,###,##0", 19, True))                            '　加算計(総額)
            ' Total and retained use the pattern ending in 0, as totals do throughout this method.
            ReportText(report, "KasanTotalRyuho", NRSetFormat(b04.M_HtsB04(0).NKasanTotalRyuho, "#,###,###,###,##0", 19, True))                             '　加算計(留保)
            ' Unlike the other outside-the-book fields, this one is written only when the amount
            ' is nonzero; otherwise the field is left untouched.
            If b04.M_HtsB04(0).KasanTotalShagaiKingakuSotogaki <> 0 Then
                ReportText(report, "KasanTotalShagaiKingakuSotogaki", NRSetFormat(b04.M_HtsB04(0).NKasanTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))      '　加算計(社外流出【外書き】)
            End If
            ' The outflow total is always written, unlike its outside-the-book partner just above.
            ReportText(report, "KasanTotalShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NKasanTotalShagaiKingaku, "#,###,###,###,##0", 19, True))            '　加算計(社外流出)

            ' From here on, field names match the row property names, not the WA-B040 codes used
            ' above.
            ReportText(report, "TokininnyoGenkashokyakugakuSogaku", NRSetFormat(b04.M_HtsB04(0).NTokininnyoGenkashokyakugakuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "TokininnyoGenkashokyakugakuRyuho", NRSetFormat(b04.M_HtsB04(0).NTokininnyoGenkashokyakugakuRyuho, "#,###,###,###,###", 19, True))
            ReportText(report, "NozeiJutoJigyoZeiSogaku", NRSetFormat(b04.M_HtsB04(0).NNozeiJutoJigyoZeiSogaku, "#,###,###,###,###", 19, True))           '　納税充当金計上等に係る事業税額(総額)
            ReportText(report, "NozeiJutoJigyoZeiRyuho", NRSetFormat(b04.M_HtsB04(0).NNozeiJutoJigyoZeiRyuho, "#,###,###,###,###", 19, True))            '　納税充当金計上等に係る事業税額(留保)
            ' Each Ekikin item writes a total and an outflow, the two columns IsShukushoLayer
            ' bounds for it.
            ReportText(report, "EkikinFusannyuUketorihaitoSogaku", NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuUketorihaitoSogaku, "#,###,###,###,###", 19, True))                         '　益金不算入   受取配当金(総額)
            ReportText(report, "EkikinFusannyuUketorihaitoShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuUketorihaitoShagaiKingaku, "#,###,###,###,###", 19, True))           '　益金不算入   受取配当金(社外流出)
            ReportText(report, "EkikinFusannyuForeignSogaku", NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuForeignSogaku, "#,###,###,###,###", 19, True))                                   '　益金不算入   外国子会社から受ける剰余金の配当等の額(総額)
            ReportText(report, "EkikinFusannyuForeignShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuForeignShagaiKingaku, "#,###,###,###,###", 19, True))                     '　益金不算入   外国子会社から受ける剰余金の配当等の額(社外流出)
            ReportText(report, "EkikinFusannyuJuzoSogaku", NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuJuzoSogaku, "#,###,###,###,###", 19, True))                                         '　益金不算入   受贈益(総額)
            ReportText(report, "EkikinFusannyuJuzoShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuJuzoShagaiKingaku, "#,###,###,###,###", 19, True))                           '　益金不算入   受贈益(社外流出)
            ReportText(report, "EkikinFusannyuTekikakuGenbutsuSogaku", NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuTekikakuGenbutsuSogaku, "#,###,###,###,###", 19, True))                 '　益金不算入   適格現物分配に係る益金不算入額(総額)
            ReportText(report, "EkikinFusannyuTekikakuGenbutsuShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuTekikakuGenbutsuShagaiKingaku, "#,###,###,###,###", 19, True))   '　益金不算入   適格現物分配に係る益金不算入額(社外流出)
            ' These two pairs write total with retained and total with outflow, the same columns
            ' that are bounded for them.
            ReportText(report, "HojinZeiChukanKampuSogaku", NRSetFormat(b04.M_HtsB04(0).NHojinZeiChukanKampuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "HojinZeiChukanKampuRyuho", NRSetFormat(b04.M_HtsB04(0).NHojinZeiChukanKampuRyuho, "#,###,###,###,###", 19, True))
            ReportText(report, "KurimodoshiKampuSogaku", NRSetFormat(b04.M_HtsB04(0).NKurimodoshiKampuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KurimodoshiKampuShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NKurimodoshiKampuShagaiKingaku, "#,###,###,###,###", 19, True))
            '　（　減算
            ReportText(report, "GenzanTotalSogaku", NRSetFormat(b04.M_HtsB04(0).NGenzanTotalSogaku, "#,###,###,###,##0", 19, True))                        ' 減算計(総額)
            ReportText(report, "GenzanTotalRyuho", NRSetFormat(b04.M_HtsB04(0).NGenzanTotalRyuho, "#,###,###,###,##0", 19, True))                        ' 減算計(留保)
            ReportText(report, "GenzanTotalShagaiKingakuSotogaki", NRSetFormat(b04.M_HtsB04(0).NGenzanTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            ReportText(report, "GenzanTotalShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NGenzanTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

            '　（　仮　　　　　　　計
            ReportText(report, "KariTotalSogaku", NRSetFormat(b04.M_HtsB04(0).NKariTotalSogaku, "#,###,###,###,##0", 19, True))                            ' 仮　計(総額)
            ReportText(report, "KariTotalRyuho", NRSetFormat(b04.M_HtsB04(0).NKariTotalRyuho, "#,###,###,###,##0", 19, True))                             ' 仮　計(留保)
            ReportText(report, "KariTotalShagaiKingakuSotogaki", NRSetFormat(b04.M_HtsB04(0).NKariTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            ReportText(report, "KariTotalShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NKariTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

            ' Both interest items are single items, so they use the all-# pattern.
            ReportText(report, "KanrenshaShiharaiRishiSonkinFusannyuSogaku", NRSetFormat(b04.M_HtsB04(0).NKanrenshaShiharaiRishiSonkinFusannyuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku, "#,###,###,###,###", 19, True))

            ReportText(report, "ChokaRishiSonkinSannyuSogaku", NRSetFormat(b04.M_HtsB04(0).NChokaRishiSonkinSannyuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "ChokaRishiSonkinSannyuShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NChokaRishiSonkinSannyuShagaiKingaku, "#,###,###,###,###", 19, True))

            '　（　仮　　計　　　　２
            ReportText(report, "KariTotal2Sogaku", NRSetFormat(b04.M_HtsB04(0).NKariTotal2Sogaku, "#,###,###,###,##0", 19, True))                             ' 仮　計２(総額)
            ReportText(report, "KariTotal2Ryuho", NRSetFormat(b04.M_HtsB04(0).NKariTotal2Ryuho, "#,###,###,###,##0", 19, True))                             ' 仮　計２(留保)
            ReportText(report, "KariTotal2ShagaiKingakuSotogaki", NRSetFormat(b04.M_HtsB04(0).NKariTotal2ShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            ReportText(report, "KariTotal2ShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NKariTotal2ShagaiKingaku, "#,###,###,###,##0", 19, True))


            ' The items from here to the grand totals are single items with two fields each.
            ReportText(report, "SonkinFusannyuKifukinSogaku", NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKifukinSogaku, "#,###,###,###,###", 19, True))                               '　寄附金の損金不算入額(総額)
            ReportText(report, "SonkinFusannyuKifukinShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKifukinShagaiKingaku, "#,###,###,###,###", 19, True))                '　寄附金の損金不算入額(社外流出)
            ReportText(report, "KojoShotokuZeiSogaku", NRSetFormat(b04.M_HtsB04(0).NKojoShotokuZeiSogaku, "#,###,###,###,###", 19, True))                                                 '　控除所得税額(総額)
            ReportText(report, "KojoShotokuZeiShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NKojoShotokuZeiShagaiKingaku, "#,###,###,###,###", 19, True))                                       '　控除所得税額(社外流出)
            ReportText(report, "KojoForeignHojinZeiSogaku", NRSetFormat(b04.M_HtsB04(0).NKojoForeignHojinZeiSogaku, "#,###,###,###,###", 19, True))                                        '　控除対象外国法人税額(総額)
            ReportText(report, "KojoForeignHojinZeiShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NKojoForeignHojinZeiShagaiKingaku, "#,###,###,###,###", 19, True))                                  '　控除対象外国法人税額(社外流出)
            ReportText(report, "ForeignShotokuZeiSogaku", NRSetFormat(b04.M_HtsB04(0).NForeignShotokuZeiSogaku, "#,###,###,###,###", 19, True))                                        '　外国所得税額(総額)
            ReportText(report, "ForeignShotokuZeiShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NForeignShotokuZeiShagaiKingaku, "#,###,###,###,###", 19, True))                                  '　外国所得税額(社外流出)
            ReportText(report, "SonkinSannyuKumiaiSonshitsugakuSogaku", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuKumiaiSonshitsugakuSogaku, "#,###,###,###,###", 19, True))                '　組合等損失額(総額)
            ReportText(report, "SonkinSannyuKumiaiSonshitsugakuRyuho", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuKumiaiSonshitsugakuRyuho, "#,###,###,###,###", 19, True))                '　組合等損失額(留保)
            ' The grand totals use the pattern ending in 0 except for the outside-the-book column.
            ReportText(report, "TotalSogaku", NRSetFormat(b04.M_HtsB04(0).NTotalSogaku, "#,###,###,###,##0", 19, True))                                   '　合計(総額)
            ReportText(report, "TotalRyuho", NRSetFormat(b04.M_HtsB04(0).NTotalRyuho, "#,###,###,###,##0", 19, True))                                    '　合計(留保)
            ReportText(report, "TotalShagaiKingakuSotogaki", NRSetFormat(b04.M_HtsB04(0).NTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            ReportText(report, "TotalShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NTotalShagaiKingaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku", NRSetFormat(b04.M_HtsB04(0).NChukanKurimodoshiKampuSaigaiKessonEkikinSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku, "#,###,###,###,###", 19, True))
            ReportText(report, "ItenShisanJotoRiekiSogaku", NRSetFormat(b04.M_HtsB04(0).NItenShisanJotoRiekiSogaku, "#,###,###,###,###", 19, True))    '　移転資産等譲渡利益額(総額)
            ReportText(report, "ItenShisanJotoRiekiShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NItenShisanJotoRiekiShagaiKingaku, "#,###,###,###,###", 19, True))    '　移転資産等譲渡利益額(社外流出)
            ' SashihikiTotal follows the same four-field total layout.
            ReportText(report, "SashihikiTotalSogaku", NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalSogaku, "#,###,###,###,##0", 19, True))                                   '　差引計(総額)
            ReportText(report, "SashihikiTotalRyuho", NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalRyuho, "#,###,###,###,##0", 19, True))                                    '　差引計(留保)
            ReportText(report, "SashihikiTotalShagaiKingakuSotogaki", NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            ReportText(report, "SashihikiTotalShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalShagaiKingaku, "#,###,###,###,##0", 19, True))
            ' The total field here has no Sogaku suffix and is paired with its outflow field.
            ReportText(report, "KessonKinSonkinSannyugaku", NRSetFormat(b04.M_HtsB04(0).NKessonKinSonkinSannyugaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KessonKinSonkinSannyugakuShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NKessonKinSonkinSannyugakuShagaiKingaku, "#,###,###,###,###", 19, True))
            ' KessonKinSashihikiTotal is a total, so three of its four columns use the pattern
            ' ending in 0.
            ReportText(report, "KessonKinSashihikiTotalSogaku", NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalSogaku, "#,###,###,###,##0", 19, True))
            ReportText(report, "KessonKinSashihikiTotalRyuho", NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalRyuho, "#,###,###,###,##0", 19, True))
            ReportText(report, "KessonKinSashihikiTotalShagaiKingakuSotogaki", NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            ReportText(report, "KessonKinSashihikiTotalShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalShagaiKingaku, "#,###,###,###,##0", 19, True))
            ' KessonKinTokiKojogaku is a single item and uses the all-# pattern in both columns.
            ReportText(report, "KessonKinTokiKojogakuSogaku", NRSetFormat(b04.M_HtsB04(0).NKessonKinTokiKojogakuSogaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KessonKinTokiKojogakuShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NKessonKinTokiKojogakuShagaiKingaku, "#,###,###,###,###", 19, True))

            ' Sokei uses the same total pattern split.
            ReportText(report, "SokeiSogaku", NRSetFormat(b04.M_HtsB04(0).NSokeiSogaku, "#,###,###,###,##0", 19, True))              '　総計（総額）
            ReportText(report, "SokeiRyuho", NRSetFormat(b04.M_HtsB04(0).NSokeiRyuho, "#,###,###,###,##0", 19, True))               '　総計（留保）
            ReportText(report, "SokeiShagaiKingakuSotogaki", NRSetFormat(b04.M_HtsB04(0).NSokeiShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            ReportText(report, "SokeiShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NSokeiShagaiKingaku, "#,###,###,###,##0", 19, True))

            ' A single item written to a total field and a retained field.
            ReportText(report, "SonkinSannyuZanyoZaisanSogaku", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuZanyoZaisanSogaku, "#,###,###,###,###", 19, True))

            ReportText(report, "SonkinSannyuZanyoZaisanRyuho", NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuZanyoZaisanRyuho, "#,###,###,###,###", 19, True))

            ' These are the last M_HtsB04 values written; the detail blocks follow.
            ReportText(report, "ShotokuKingakuSogaku", NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuSogaku, "#,###,###,###,##0", 19, True))                    ' 所得金額（総額)
            ReportText(report, "ShotokuKingakuRyuho", NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuRyuho, "#,###,###,###,##0", 19, True))                     ' 所得金額（留保)
            ReportText(report, "ShotokuKingakuShagaiKingakuSotogaki", NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            ReportText(report, "ShotokuKingakuShagaiKingaku", NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuShagaiKingaku, "#,###,###,###,##0", 19, True))
            '■別表４（一）加算明細欄 

            '中段用 明細記載欄（総額・留保）
            Dim i As Integer
            ' iPtr is the two-digit suffix number for the addition detail fields.
            Dim iPtr As Integer
            ' The highest i the addition loop reaches, which is also the number of rows it prints.
            Dim b04KasanLoop As Integer
            ' tmp holds the suffix of the fifth addition line.
            Dim tmp As String
            ' This and the next variable hold the fifth row's category with every full-width and
            ' half-width space removed.
            Dim tmpShagaiKbn As String
            Dim tmpGensanShagaiKbn As String
            ' Both detail loops start i at 1 and read row i - 1, so the first table row is row 0.
            Dim baseIndex As Integer = 1

            ' Five or more rows cap the loop at 4, which leaves row 4 to the fifth-line logic
            ' below. Example: 7 rows give 4, 5 rows give 4, 3 rows give 3. After CheckDataSet the
            ' count is at least 1.
            If B04KaniMaxKasanCnt <= b04Kasan.M_HtsB04KasanMeisai.Count Then
                b04KasanLoop = B04KaniMaxKasanCnt - 1
            Else
                b04KasanLoop = b04Kasan.M_HtsB04KasanMeisai.Count
            End If

            ' i runs from 1 to b04KasanLoop, and iPtr = i + 2 maps i = 1 to suffix (03) and i = 4
            ' to (06).
            For i = baseIndex To b04KasanLoop
                iPtr = i + 2
                ' ToString("00") pads the suffix, so 3 becomes "03" and the field is
                ' "WA-B040-000-K-KBN-MEI(03)".
                ReportText(report, "WA-B040-000-K-KBN-MEI(" & iPtr.ToString("00") & ")", b04Kasan.M_HtsB04KasanMeisai(i - 1).NKasanMeisaiKbn)                                                       '加算明細　区分名称
                ReportText(report, "WA-B040-000-K-01(" & iPtr.ToString("00") & ")", NRSetFormat(b04Kasan.M_HtsB04KasanMeisai(i - 1).NKasanMeisaiSogaku, "#,###,###,###,###", 19, True))               '加算明細　総額
                ReportText(report, "WA-B040-000-K-02(" & iPtr.ToString("00") & ")", NRSetFormat(b04Kasan.M_HtsB04KasanMeisai(i - 1).NKasanMeisaiRyuho, "#,###,###,###,###", 19, True))                '加算明細　留保
                ' The category is written as plain text, without NRSetFormat.
                ReportText(report, "WA-B040-000-K-ETC-KBN(" & iPtr.ToString("00") & ")", b04Kasan.M_HtsB04KasanMeisai(i - 1).NKasanMeisaiShagaiKbn)                                                   '加算明細　社外流出区分
                ' Unlike the fifth line, these rows always write the outflow to their own (03) to
                ' (06) field, whatever the category says.
                ReportText(report, "WA-B040-000-K-03(" & iPtr.ToString("00") & ")", NRSetFormat(b04Kasan.M_HtsB04KasanMeisai(i - 1).NKasanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))   '加算明細　社外流出
            Next

            'その他欄
            tmp = String.Format("{0:D2}", 7)

            ' tmp is "07", the addition line that takes either the fifth detail row or the
            ' next-sheet subtotal, depending on JiyoKasan.
            If JiyoKasan = False Then
                ' Row 4 is written only when the table holds exactly five rows. With six or more
                ' rows and JiyoKasan False, this method writes no row from index 4 on.
                If b04Kasan.M_HtsB04KasanMeisai.Count = B04KaniMaxKasanCnt Then
                    ReportText(report, "WA-B040-000-K-KBN-MEI(" & tmp & ")", b04Kasan.M_HtsB04KasanMeisai(4).NKasanMeisaiKbn)
                    ReportText(report, "WA-B040-000-K-01(" & tmp & ")", NRSetFormat(b04Kasan.M_HtsB04KasanMeisai(4).NKasanMeisaiSogaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B040-000-K-02(" & tmp & ")", NRSetFormat(b04Kasan.M_HtsB04KasanMeisai(4).NKasanMeisaiRyuho, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B040-000-K-ETC-KBN(" & tmp & ")", b04Kasan.M_HtsB04KasanMeisai(4).NKasanMeisaiShagaiKbn)

                    ' Full-width and half-width spaces are removed before comparing, so a category
                    ' padded with spaces around "※" still counts as the "※" marker.
                    tmpShagaiKbn = b04Kasan.M_HtsB04KasanMeisai(4).KasanMeisaiShagaiKbn.Replace("　", "")
                    tmpShagaiKbn = tmpShagaiKbn.Replace(" ", "")
                    ' A "※" category moves the outflow amount to the KIGOU field instead of the
                    ' line-07 outflow column. The category label itself has already been printed
                    ' above.
                    If tmpShagaiKbn = "※" Then
                        ReportText(report, "WA-B040-001-KG-03-KIGOU", NRSetFormat(b04Kasan.M_HtsB04KasanMeisai(4).NKasanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))   '加算社外流出の「※」
                    Else
                        ' Any other category, including an empty one, puts the amount in the (07)
                        ' outflow field.
                        ReportText(report, "WA-B040-000-K-03(" & tmp & ")", NRSetFormat(b04Kasan.M_HtsB04KasanMeisai(4).NKasanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
                    End If
                End If
            Else
                ' With JiyoKasan True, the (07) fields stay blank when all four subtotal amounts
                ' are zero. The fifth detail row is not written in this branch either.
                If (b04.M_HtsB04(0).KasanJiyoTotalSogaku <> 0 OrElse b04.M_HtsB04(0).KasanJiyoTotalRyuho <> 0 _
                    OrElse b04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki <> 0 OrElse b04.M_HtsB04(0).KasanJiyoTotalShagaiKingaku <> 0) Then
                    ' The subtotal label takes the (07) category-name field.
                    ReportText(report, "WA-B040-000-K-KBN-MEI(" & tmp & ")", "（次　葉　小　計）")
                    ReportText(report, "WA-B040-000-K-01(" & tmp & ")", NRSetFormat(b04.M_HtsB04(0).NKasanJiyoTotalSogaku, "#,###,###,###,###", 19, True)) '次葉小計　総額
                    ReportText(report, "WA-B040-000-K-02(" & tmp & ")", NRSetFormat(b04.M_HtsB04(0).NKasanJiyoTotalRyuho, "#,###,###,###,###", 19, True)) '次葉小計　留保

                    ' This test and the next share the same condition: a nonzero outside-the-book
                    ' amount puts that amount in the KIGOU field and marks the category "外※".
                    If b04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki <> 0 Then
                        ReportText(report, "WA-B040-001-KG-03-KIGOU", NRSetFormat(b04.M_HtsB04(0).NKasanJiyoTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
                    End If
                    If b04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki <> 0 Then
                        ' 外※ fills the (07) category field, where a detail row would otherwise
                        ' write its own category.
                        ReportText(report, "WA-B040-000-K-ETC-KBN(" & tmp & ")", "外※")
                    End If

                    ' The outflow subtotal is printed whether or not the outside-the-book amount
                    ' was nonzero.
                    ReportText(report, "WA-B040-000-K-03(" & tmp & ")", NRSetFormat(b04.M_HtsB04(0).NKasanJiyoTotalShagaiKingaku, "#,###,###,###,###", 19, True)) '次葉小計　社外流出
                End If

            End If

            ' Same rule as the addition bound: five or more rows give 4, fewer give the row count.
            Dim b04GenzanLoop As Integer
            If B04KaniMaxGensanCnt <= b04Gensan.M_HtsB04GenzanMeisai.Count Then
                b04GenzanLoop = B04KaniMaxGensanCnt - 1
            Else
                b04GenzanLoop = b04Gensan.M_HtsB04GenzanMeisai.Count
            End If

            ' Deduction suffixes come straight from i, so rows 0 to 3 land on (01) to (04) and the
            ' fifth line is (05). The addition block starts at (03) instead.
            For i = baseIndex To b04GenzanLoop

                ReportText(report, "WA-B040-000-G-KBN-MEI(" & i.ToString("00") & ")", b04Gensan.M_HtsB04GenzanMeisai(i - 1).NGenzanMeisaiKbn)                                                      '減算明細　区分名称
                ReportText(report, "WA-B040-000-G-01(" & i.ToString("00") & ")", NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(i - 1).NGenzanMeisaiSogaku, "#,###,###,###,###", 19, True))                 '減算明細　総額
                ReportText(report, "WA-B040-000-G-02(" & i.ToString("00") & ")", NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(i - 1).NGenzanMeisaiRyuho, "#,###,###,###,###", 19, True))              '減算明細　留保
                ' The category is written as text, as in the addition loop.
                ReportText(report, "WA-B040-000-G-ETC-KBN(" & i.ToString("00") & ")", b04Gensan.M_HtsB04GenzanMeisai(i - 1).NGenzanMeisaiShagaiKbn)                                              '減算明細　社外流出区分
                ReportText(report, "WA-B040-000-G-03(" & i.ToString("00") & ")", NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(i - 1).NGenzanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
            Next

            If JiyoGensan = False Then
                ' Exactly five rows are needed for row 4 to reach the (05) fields. The JiyoGensan
                ' branch below uses those same (05) fields for the subtotal.
                If b04Gensan.M_HtsB04GenzanMeisai.Count = B04KaniMaxGensanCnt Then
                    ReportText(report, "WA-B040-000-G-KBN-MEI(05)", b04Gensan.M_HtsB04GenzanMeisai(4).NGenzanMeisaiKbn)
                    ReportText(report, "WA-B040-000-G-01(05)", NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(4).NGenzanMeisaiSogaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B040-000-G-02(05)", NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(4).NGenzanMeisaiRyuho, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B040-000-G-ETC-KBN(05)", b04Gensan.M_HtsB04GenzanMeisai(4).NGenzanMeisaiShagaiKbn)

                    ' Same space removal as for the addition row, so "※" padded with either kind
                    ' of space still matches.
                    tmpGensanShagaiKbn = b04Gensan.M_HtsB04GenzanMeisai(4).GenzanMeisaiShagaiKbn.Replace("　", "")
                    tmpGensanShagaiKbn = tmpGensanShagaiKbn.Replace(" ", "")

                    If tmpGensanShagaiKbn = "※" Then
                        ' The deduction KIGOU field is GG and the addition one is KG, so the two
                        ' markers go to separate fields.
                        ReportText(report, "WA-B040-001-GG-03-KIGOU", NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(4).NGenzanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))  '減算　社外流出の「※」
                    Else
                        ReportText(report, "WA-B040-000-G-03(05)", NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(4).NGenzanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
                    End If
                End If
            Else
                ' The deduction next-sheet subtotal is printed only when at least one of its four
                ' amounts is nonzero. A nonzero outside-the-book amount goes to the KIGOU field
                ' and marks "外※".
                If (b04.M_HtsB04(0).GenzanJiyoTotalSogaku <> 0 OrElse b04.M_HtsB04(0).GenzanJiyoTotalRyuho <> 0 _
                    OrElse b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki <> 0 OrElse b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingaku <> 0) Then
                    ' The subtotal label takes the (05) category-name field.
                    ReportText(report, "WA-B040-000-G-KBN-MEI(05)", "（次　葉　小　計）")
                    ReportText(report, "WA-B040-000-G-01(05)", NRSetFormat(b04.M_HtsB04(0).NGenzanJiyoTotalSogaku, "#,###,###,###,###", 19, True)) '次葉小計　総額
                    ReportText(report, "WA-B040-000-G-02(05)", NRSetFormat(b04.M_HtsB04(0).NGenzanJiyoTotalRyuho, "#,###,###,###,###", 19, True)) '次葉小計　留保

                    ' This test and the next share one condition, as on the addition side.
                    If b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki <> 0 Then
                        ReportText(report, "WA-B040-001-GG-03-KIGOU", NRSetFormat(b04.M_HtsB04(0).NGenzanJiyoTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
                    End If

                    If b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki <> 0 Then
                        ReportText(report, "WA-B040-000-G-ETC-KBN(05)", "外※")
                    End If

                    ' The outflow subtotal is written whether or not the outside-the-book amount
                    ' was nonzero.
                    ReportText(report, "WA-B040-000-G-03(05)", NRSetFormat(b04.M_HtsB04(0).NGenzanJiyoTotalShagaiKingaku, "#,###,###,###,###", 19, True)) '次葉小計　社外流出
                End If

            End If

            ' eTax対応 マーク
            If ReportCommonInfo.Instance.Etax Then
                ' Written with report.Text rather than ReportText, so only this field receives the
                ' mark and no "-S" twin does.
                report.Text("DEN-TEKIYONENDO", "令七・四・一")

            End If

        End Sub

        ''' <summary>
        ''' 申告書出力（総額・留保）
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="objname"></param>
        ''' <param name="value"></param>
        ''' <remarks></remarks>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            ' Every value is written twice: to the named field and to the same name with "-S"
            ' appended. The layer chosen in OutputEdit does not change what is written here.
            report.Text(objname, value)
            ' Example: objname "TotalSogaku" writes the same value to both "TotalSogaku" and
            ' "TotalSogaku-S".
            report.Text(objname + "-S", value)
        End Sub


        ''' <summary>
        ''' 文字列返還(年)
        ''' </summary>
        ''' <param name="dt"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function CreateDataStringYear(ByVal dt As Object) As String

            ' A null date still yields the separators, with 元 in the year place and month and day
            ' left empty.
            If dt Is DBNull.Value Then
                Return "元.."
            End If

            ' DateUtil does the era conversion; this function only formats its result.
            Dim du As New DateUtil
            Dim jpEra As New JapaneseEra
            ' CDate converts dt first. A value that is neither DBNull nor convertible to Date
            ' throws here.
            jpEra = du.ToJapaneseEra(CDate(dt))

            ' Era year 1 is written as 元 rather than 1.
            If jpEra.Year = 1 Then
                ' Example: era year 1, month 11 and day 5 give the era followed by "元.11. 5", with
                ' the day padded by RSet.
                Return jpEra.Era & "元." & RSet(jpEra.Month.ToString("##"), 2) & "." & RSet(jpEra.Day.ToString("##"), 2)
            Else
                ' RSet pads each part to two characters with a leading space. For example, era
                ' year 12, month 3 and day 9 give the era followed by "12. 3. 9".
                Return jpEra.Era & RSet(jpEra.Year.ToString("##"), 2) & "." & RSet(jpEra.Month.ToString("##"), 2) & "." & RSet(jpEra.Day.ToString("##"), 2)
            End If
        End Function
    End Class
End Namespace
