' Fills one report form, identified by FromID, with the amounts and detail rows of the B04 tables
' held in an OutputInfoItem's DataSet. OutputEdit drives the sequence. It opens the form and pads
' empty tables through CheckDataSet. When both copies are printed, it picks print layers from
' IsShukushoLayer. It then lets EditDataSet copy the rows into typed DataSets for EditDataSetB04
' to format and write. The form is closed even if a step inside the Try throws. Every field write
' except one fixed literal goes through ReportText, which also fills a twin object named with a
' "-S" suffix. The JiyoKasan and JiyoGensan flags, set before output, switch the detail areas to
' continuation-sheet subtotals.
Option Strict On
Option Explicit On
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    '************************************************************************************************
    '機能：修正申告書(一表)(様式第七号（一）)ＢＤ編集ロジッククラス
    '
    '機能説明：１．帳票に表示するデータを編集する。
    '*************************************************************************************************
    <ClassVersionAttribute("11.4.1")> _
    Public Class HtsB04Edit
        Inherits EditBase

#Region "定数定義"

        Private Const ClassName As String = "HtsB04Edit"
        ''' <summary>
        ''' Form identifier handed to Report.FormOpen at the start of OutputEdit; every later
        ''' LayerSet, Text and Visible call in this class acts on the form opened with it.
        ''' </summary>
        Private Const FromID As String = "CORHT400"

#End Region

#Region "WindowsFormsデザイナで生成されたコード"

        ''' <summary>
        ''' Number of add-side detail rows that IsShukushoLayer inspects. It starts at 1.
        ''' IsShukushoLayer replaces it with the table's row count when JiyoKasan is False, or
        ''' lowers it by one when JiyoKasan is True. A first call with JiyoKasan True therefore
        ''' turns 1 into 0, and no add-side detail row is range-checked.
        ''' </summary>
        Private b04KasanCnt As Integer = 1
        ''' <summary>
        ''' Subtract-side counterpart of b04KasanCnt, driven by JiyoGensan in the same way. When
        ''' JiyoGensan is False it becomes the subtract-side row count; otherwise it is lowered by
        ''' one from its current value.
        ''' </summary>
        Private b04GensanCnt As Integer = 1
        ''' <summary>
        ''' When True, the add-side detail slot 02 prints the continuation-sheet subtotal from the
        ''' M_HtsB04 row instead of a detail row, and IsShukushoLayer lowers its detail count
        ''' instead of taking the row count. It defaults to False and must be set by code in the
        ''' same assembly before OutputEdit runs.
        ''' </summary>
        Friend Property JiyoKasan() As Boolean
        ''' <summary>
        ''' When True, subtract-side slot 01 prints the continuation-sheet subtotal instead of
        ''' detail row 0, and IsShukushoLayer lowers b04GensanCnt instead of taking the row count.
        ''' It defaults to False.
        ''' </summary>
        Friend Property JiyoGensan() As Boolean

#End Region

#Region "プリント実行イベント"

        ''' <summary>
        ''' プリント実行イベント
        ''' </summary>
        ''' <param name="Report"></param>
        ''' <param name="info"></param>
        ''' <remarks>情報を出力先に出力する</remarks>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' Opened outside the Try, so the FormClose in the Finally only runs once the form has
            ' actually been opened; if FormOpen itself throws, nothing is closed.
            Report.FormOpen(FromID, False)
            Try
                '帳票に出力するデータを作成する。
                CheckDataSet(info.Data)

                '出力様式 1:正副 2:正　3:副
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    ' Both-copies output is the only case that changes layers; the shrink check
                    ' decides whether layer B or layer A is combined with C and D.
                    Case PrintSyurui.Seihuku '正副
                        ' IsShukushoLayer reads row 0 of M_HtsB04 without checking the row count,
                        ' so it depends on CheckDataSet having run just above and padded an empty
                        ' table with one row.
                        If (IsShukushoLayer(info.Data)) Then
                            ' Some amount lies outside ±999,999,999,999 or some detail label is
                            ' too long in Shift_JIS bytes, so layer B is used in place of layer A.
                            Report.LayerSet("B,C,D")

                        Else
                            ' Every checked amount and label fits, so layer A is used together
                            ' with C and D.
                            Report.LayerSet("A,C,D")

                        End If
                    ' Single-copy output makes no LayerSet call, and neither does any other
                    ' PrintSyurui value, including the copy-only one; the form keeps the layers it
                    ' was opened with.
                    Case PrintSyurui.Sei '正
                End Select
                ' PositionSetting comes from EditBase. It is called after the layer choice and
                ' before any field text is written, with the same Report and info.
                PositionSetting(Report, info)
                ' EditDataSet reads info.Data again rather than receiving the typed sets built
                ' here. It therefore sees the placeholder rows that CheckDataSet merged back into
                ' the DataSet.
                EditDataSet(Report, info)

            Finally
                ' Runs both on success and when CheckDataSet, IsShukushoLayer, PositionSetting or
                ' EditDataSet throws. The exception still propagates to the caller after the form
                ' is closed.
                Report.FormClose()

            End Try
        End Sub


        ''' <summary>
        ''' 縮小判定レイアウトを表示する必要があるかの判定処理を行う関数
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsShukushoLayer(ByVal ds As DataSet) As Boolean

            ' Never assigned in this function, so the final Return yields the Boolean default
            ' False; every True result comes from an early Return.
            Dim Shukushoflg As Boolean
            ' Fresh typed DataSets are filled from the shared DataSet, and all checks read these
            ' copies; nothing is written back to ds.
            Dim b04 As New HtsB04Data

            'B04関連
            Dim b04KasanMeisai As New HtsB04KasanMeisaiData
            Dim b04GenzanMeisai As New HtsB04GenzanMeisaiData

            ' The allowed range is -999,999,999,999 to 999,999,999,999, twelve nines each way. The
            ' tests use strict comparisons, so 999,999,999,999 itself passes, while
            ' 1,000,000,000,000 or -1,000,000,000,000 returns True.
            Const maxFourDigit As Decimal = 999999999999D
            Const minFourDigit As Decimal = -999999999999D


            ' Each Merge copies the named table's rows into the matching typed table, so the table
            ' name must be present in ds.
            b04.Merge(ds.Tables("M_HtsB04"))
            b04KasanMeisai.Merge(ds.Tables("M_HtsB04KasanMeisai"))
            b04GenzanMeisai.Merge(ds.Tables("M_HtsB04GenzanMeisai"))

            '所得金額（赤字）（２６－（１９＋２３）） 総額
            If minFourDigit > b04.M_HtsB04(0).TokiriekiSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).TokiriekiSogaku Then
                ' The first field found outside the range ends the scan with True, and later
                ' fields are not inspected. Every block below has this same shape. An amount that
                ' is printed on the form but has no block here can never switch the form to the
                ' reduced layer.
                Return True
            End If
            '所得金額（赤字）（２６－（１９＋２３）） 留保
            If minFourDigit > b04.M_HtsB04(0).TokiriekiRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).TokiriekiRyuho Then
                ' The retained portion of a line is tested on its own. A line whose total is in
                ' range but whose retained amount is not still switches the layer.
                Return True
            End If
            '所得金額（赤字）（２６－（１９＋２３）） 社外流出（配当）
            If minFourDigit > b04.M_HtsB04(0).TokiriekiShagaiHaito OrElse
                     maxFourDigit < b04.M_HtsB04(0).TokiriekiShagaiHaito Then
                Return True
            End If
            '所得金額（赤字）（２６－（１９＋２３）） 社外流出（その他）
            If minFourDigit > b04.M_HtsB04(0).TokiriekiShagaiOther OrElse
                     maxFourDigit < b04.M_HtsB04(0).TokiriekiShagaiOther Then
                Return True
            End If
            '損金算入法人税その他法人税額 納付すべき法人税額 総額
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuHojinZeiSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuHojinZeiSogaku Then
                Return True
            End If
            '損金算入法人税その他法人税額 納付すべき法人税額 留保
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuHojinZeiRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuHojinZeiRyuho Then
                Return True
            End If
            '損金算入法人税その他法人税額 納付すべき道府県民税額 総額
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuDofukemminZeiSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuDofukemminZeiSogaku Then
                Return True
            End If
            '損金算入法人税その他法人税額 納付すべき道府県民税額 留保
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuDofukemminZeiRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuDofukemminZeiRyuho Then
                Return True
            End If
            '損金算入法人税その他法人税額 納付すべき事業税額 総額
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuNozeiJutoKinSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuNozeiJutoKinSogaku Then
                Return True
            End If
            '損金算入法人税その他法人税額 納付すべき事業税額 留保
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuNozeiJutoKinRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuNozeiJutoKinRyuho Then
                Return True
            End If
            '損金算入法人税その他税額 附帯税（利子税・延滞金を含む。） 総額
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuFutaizeiSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuFutaizeiSogaku Then
                Return True
            End If
            '損金算入法人税その他税額 附帯税（利子税・延滞金を含む。） 社外流出
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuFutaizeiShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuFutaizeiShagaiKingaku Then
                Return True
            End If
            '加算法人税額の控除額 総額
            If minFourDigit > b04.M_HtsB04(0).ShokyakuChokagakuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ShokyakuChokagakuSogaku Then
                Return True
            End If
            '加算法人税額の控除額 留保
            If minFourDigit > b04.M_HtsB04(0).ShokyakuChokagakuRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).ShokyakuChokagakuRyuho Then
                Return True
            End If
            '損金算入役員給与 総額
            If minFourDigit > b04.M_HtsB04(0).SonkinFusannyuYakuinKyuyoSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinFusannyuYakuinKyuyoSogaku Then
                Return True
            End If
            '損金算入役員給与 社外流出
            If minFourDigit > b04.M_HtsB04(0).SonkinFusannyuYakuinKyuyoShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinFusannyuYakuinKyuyoShagaiKingaku Then
                Return True
            End If
            '損金算入交際費等の損金不算入額 総額
            If minFourDigit > b04.M_HtsB04(0).SonkinFusannyuKousaihiSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinFusannyuKousaihiSogaku Then
                Return True
            End If
            '損金算入交際費等の損金不算入額 社外流出
            If minFourDigit > b04.M_HtsB04(0).SonkinFusannyuKousaihiShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinFusannyuKousaihiShagaiKingaku Then
                Return True
            End If
            '　（人件費以外の費用等）の金額　計の次葉に転記する金額 総額
            If minFourDigit > b04.M_HtsB04(0).KasanJiyoTotalSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KasanJiyoTotalSogaku Then
                ' The continuation-sheet totals are range-checked even though EditDataSetB04
                ' prints them only when JiyoKasan is True.
                Return True
            End If
            '　（人件費以外の費用等）の金額　計の次葉に転記する金額 留保
            If minFourDigit > b04.M_HtsB04(0).KasanJiyoTotalRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).KasanJiyoTotalRyuho Then
                Return True
            End If
            '　（人件費以外の費用等）の金額　計の次葉に転記する金額 社外流出（外書き）／※
            If minFourDigit > b04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki OrElse
                     maxFourDigit < b04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki Then
                ' Outside-entry (Sotogaki) amounts get the same range as ordinary amounts,
                ' although EditDataSetB04 writes some of them only when they are non-zero.
                Return True
            End If
            '　（人件費以外の費用等）の金額　計の次葉に転記する金額 社外流出
            If minFourDigit > b04.M_HtsB04(0).KasanJiyoTotalShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KasanJiyoTotalShagaiKingaku Then
                Return True
            End If
            '　（人件費以外の費用等）の金額　計 総額
            If minFourDigit > b04.M_HtsB04(0).KasanTotalSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KasanTotalSogaku Then
                Return True
            End If
            '　（人件費以外の費用等）の金額　計 留保
            If minFourDigit > b04.M_HtsB04(0).KasanTotalRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).KasanTotalRyuho Then
                Return True
            End If
            '　（人件費以外の費用等）の金額　計 社外流出（外書き） ※
            If minFourDigit > b04.M_HtsB04(0).KasanTotalShagaiKingakuSotogaki OrElse
                     maxFourDigit < b04.M_HtsB04(0).KasanTotalShagaiKingakuSotogaki Then
                Return True
            End If
            '　（人件費以外の費用等）の金額　計 社外流出
            If minFourDigit > b04.M_HtsB04(0).KasanTotalShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KasanTotalShagaiKingaku Then
                Return True
            End If
            '特定株式等に係る譲渡原価の額 総額
            If minFourDigit > b04.M_HtsB04(0).TokininnyoGenkashokyakugakuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).TokininnyoGenkashokyakugakuSogaku Then
                Return True
            End If
            '特定株式等に係る譲渡原価の額 留保
            If minFourDigit > b04.M_HtsB04(0).TokininnyoGenkashokyakugakuRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).TokininnyoGenkashokyakugakuRyuho Then
                Return True
            End If
            '納税充当金から支出した事業税等の金額 総額
            If minFourDigit > b04.M_HtsB04(0).NozeiJutoJigyoZeiSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).NozeiJutoJigyoZeiSogaku Then
                Return True
            End If
            '納税充当金から支出した事業税等の金額 留保
            If minFourDigit > b04.M_HtsB04(0).NozeiJutoJigyoZeiRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).NozeiJutoJigyoZeiRyuho Then
                Return True
            End If
            '受取配当等の益金不算入額  内国法人から受ける配当等の額に係る益金不算入額 総額
            If minFourDigit > b04.M_HtsB04(0).EkikinFusannyuUketorihaitoSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).EkikinFusannyuUketorihaitoSogaku Then
                Return True
            End If
            '受取配当等の益金不算入額  内国法人から受ける配当等の額に係る益金不算入額 社外流出
            If minFourDigit > b04.M_HtsB04(0).EkikinFusannyuUketorihaitoShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).EkikinFusannyuUketorihaitoShagaiKingaku Then
                Return True
            End If
            '受取配当等の益金不算入額  外国子会社から受ける配当等の額に係る益金不算入額 総額
            If minFourDigit > b04.M_HtsB04(0).EkikinFusannyuForeignSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).EkikinFusannyuForeignSogaku Then
                Return True
            End If
            '受取配当等の益金不算入額  外国子会社から受ける配当等の額に係る益金不算入額 社外流出
            If minFourDigit > b04.M_HtsB04(0).EkikinFusannyuForeignShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).EkikinFusannyuForeignShagaiKingaku Then
                Return True
            End If
            '受取配当等の益金不算入額 受益権の売買目的株式からの配当等の額に係る益金不算入額 総額
            If minFourDigit > b04.M_HtsB04(0).EkikinFusannyuJuzoSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).EkikinFusannyuJuzoSogaku Then
                Return True
            End If
            '受取配当等の益金不算入額 受益権の売買目的株式からの配当等の額に係る益金不算入額 社外流出
            If minFourDigit > b04.M_HtsB04(0).EkikinFusannyuJuzoShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).EkikinFusannyuJuzoShagaiKingaku Then
                Return True
            End If
            '受取配当等の益金不算入額 適格現物分配に係る益金不算入額 総額
            If minFourDigit > b04.M_HtsB04(0).EkikinFusannyuTekikakuGenbutsuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).EkikinFusannyuTekikakuGenbutsuSogaku Then
                Return True
            End If
            '受取配当等の益金不算入額 適格現物分配に係る益金不算入額 社外流出
            If minFourDigit > b04.M_HtsB04(0).EkikinFusannyuTekikakuGenbutsuShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).EkikinFusannyuTekikakuGenbutsuShagaiKingaku Then
                Return True
            End If
            '法人税額から控除される所得税額等(  (  個別帖の計) 総額
            If minFourDigit > b04.M_HtsB04(0).HojinZeiChukanKampuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).HojinZeiChukanKampuSogaku Then
                Return True
            End If
            '法人税額から控除される所得税額等(  (  個別帖の計) 留保
            If minFourDigit > b04.M_HtsB04(0).HojinZeiChukanKampuRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).HojinZeiChukanKampuRyuho Then
                Return True
            End If
            '繰越損益金（損は外書き又は「△」）当期中増減の理由 総額
            If minFourDigit > b04.M_HtsB04(0).KurimodoshiKampuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KurimodoshiKampuSogaku Then
                Return True
            End If
            '繰越損益金（損は外書き又は「△」）当期中増減の理由 社外流出
            If minFourDigit > b04.M_HtsB04(0).KurimodoshiKampuShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KurimodoshiKampuShagaiKingaku Then
                Return True
            End If
            '減算計③＋④の次葉に転記する金額 総額
            If minFourDigit > b04.M_HtsB04(0).GenzanJiyoTotalSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).GenzanJiyoTotalSogaku Then
                ' Subtract-side continuation totals are checked unconditionally, just like the
                ' add-side ones above.
                Return True
            End If
            '減算計③＋④の次葉に転記する金額 留保
            If minFourDigit > b04.M_HtsB04(0).GenzanJiyoTotalRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).GenzanJiyoTotalRyuho Then
                Return True
            End If
            '減算計③＋④の次葉に転記する金額 社外流出（外書き）※
            If minFourDigit > b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki OrElse
                     maxFourDigit < b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki Then
                Return True
            End If
            '減算計③＋④の次葉に転記する金額 社外流出
            If minFourDigit > b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingaku Then
                Return True
            End If
            '減算(別表五(一)「３」＋③＋④) ②計 総額
            If minFourDigit > b04.M_HtsB04(0).GenzanTotalSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).GenzanTotalSogaku Then
                Return True
            End If
            '減算(別表五(一)「３」＋③＋④) ②計 留保
            If minFourDigit > b04.M_HtsB04(0).GenzanTotalRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).GenzanTotalRyuho Then
                Return True
            End If
            '減算(別表五(一)「３」＋③＋④) ②計  社外流出(外書き)※
            If minFourDigit > b04.M_HtsB04(0).GenzanTotalShagaiKingakuSotogaki OrElse
                     maxFourDigit < b04.M_HtsB04(0).GenzanTotalShagaiKingakuSotogaki Then
                Return True
            End If
            '減算(別表五(一)「３」＋③＋④) ②計  社外流出
            If minFourDigit > b04.M_HtsB04(0).GenzanTotalShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).GenzanTotalShagaiKingaku Then
                Return True
            End If
            '　（①＋②＋３０） 計 総額
            If minFourDigit > b04.M_HtsB04(0).KariTotalSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KariTotalSogaku Then
                Return True
            End If
            '　（①＋②＋３０） 計 留保
            If minFourDigit > b04.M_HtsB04(0).KariTotalRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).KariTotalRyuho Then
                Return True
            End If
            '　（①＋②＋３０） 計  社外流出(外書き)※
            If minFourDigit > b04.M_HtsB04(0).KariTotalShagaiKingakuSotogaki OrElse
                     maxFourDigit < b04.M_HtsB04(0).KariTotalShagaiKingakuSotogaki Then
                Return True
            End If
            '　（①＋②＋３０） 計  社外流出
            If minFourDigit > b04.M_HtsB04(0).KariTotalShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KariTotalShagaiKingaku Then
                Return True
            End If
            '関連者等に係る所得の金額の計算に係る損金算入額 総額
            If minFourDigit > b04.M_HtsB04(0).KanrenshaShiharaiRishiSonkinFusannyuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KanrenshaShiharaiRishiSonkinFusannyuSogaku Then
                Return True
            End If
            '関連者等に係る所得の金額の計算に係る損金算入額 社外流出
            If minFourDigit > b04.M_HtsB04(0).KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku Then
                Return True
            End If
            '超過利子額の損金算入額 総額
            If minFourDigit > b04.M_HtsB04(0).ChokaRishiSonkinSannyuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ChokaRishiSonkinSannyuSogaku Then
                Return True
            End If
            '超過利子額の損金算入額 社外流出
            If minFourDigit > b04.M_HtsB04(0).ChokaRishiSonkinSannyuShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ChokaRishiSonkinSannyuShagaiKingaku Then
                Return True
            End If
            '(  ３６＋３７) 計 総額
            If minFourDigit > b04.M_HtsB04(0).KariTotal2Sogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KariTotal2Sogaku Then
                Return True
            End If
            '(  ３６＋３７) 計 留保
            If minFourDigit > b04.M_HtsB04(0).KariTotal2Ryuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).KariTotal2Ryuho Then
                Return True
            End If
            '(  ３６＋３７) 計  社外流出(外書き)※
            If minFourDigit > b04.M_HtsB04(0).KariTotal2ShagaiKingakuSotogaki OrElse
                     maxFourDigit < b04.M_HtsB04(0).KariTotal2ShagaiKingakuSotogaki Then
                Return True
            End If
            '(  ３６＋３７) 計  社外流出
            If minFourDigit > b04.M_HtsB04(0).KariTotal2ShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KariTotal2ShagaiKingaku Then
                Return True
            End If
            '国又は地方公共団体に対する寄附金  総額
            If minFourDigit > b04.M_HtsB04(0).SonkinFusannyuKifukinSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinFusannyuKifukinSogaku Then
                Return True
            End If
            '国又は地方公共団体に対する寄附金  社外流出
            If minFourDigit > b04.M_HtsB04(0).SonkinFusannyuKifukinShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinFusannyuKifukinShagaiKingaku Then
                Return True
            End If
            '沖縄ＳＰ金融業関連地方公共団体に対する寄附金 総額
            If minFourDigit > b04.M_HtsB04(0).OkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).OkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku Then
                Return True
            End If
            '沖縄ＳＰ金融業関連地方公共団体に対する寄附金 社外流出
            If minFourDigit > b04.M_HtsB04(0).OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku Then
                Return True
            End If
            '既に納税した所得税額等の控除前の所得に係る所得税額  総額
            If minFourDigit > b04.M_HtsB04(0).KojoShotokuZeiSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KojoShotokuZeiSogaku Then
                Return True
            End If
            '既に納税した所得税額等の控除前の所得に係る所得税額  社外流出
            If minFourDigit > b04.M_HtsB04(0).KojoShotokuZeiShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KojoShotokuZeiShagaiKingaku Then
                Return True
            End If
            '既に納税した外国法人税額の控除前の所得に係る外国法人税額 総額
            If minFourDigit > b04.M_HtsB04(0).KojoForeignHojinZeiSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KojoForeignHojinZeiSogaku Then
                Return True
            End If
            '既に納税した外国法人税額の控除前の所得に係る外国法人税額 社外流出
            If minFourDigit > b04.M_HtsB04(0).KojoForeignHojinZeiShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KojoForeignHojinZeiShagaiKingaku Then
                Return True
            End If
            '納税者から引き継ぐ外国所得税額等に係る所得税等の額  総額
            If minFourDigit > b04.M_HtsB04(0).ForeignShotokuZeiSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ForeignShotokuZeiSogaku Then
                Return True
            End If
            '納税者から引き継ぐ外国所得税額等に係る所得税等の額  社外流出
            If minFourDigit > b04.M_HtsB04(0).ForeignShotokuZeiShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ForeignShotokuZeiShagaiKingaku Then
                Return True
            End If
            '損金算入協同組合等の事業分量配当等の額 総額
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuKumiaiSonshitsugakuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuKumiaiSonshitsugakuSogaku Then
                Return True
            End If
            '損金算入協同組合等の事業分量配当等の額 留保
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuKumiaiSonshitsugakuRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuKumiaiSonshitsugakuRyuho Then
                Return True
            End If
            '損金算入差額負債利子控除額及び非適格合併等に係る引継純資産超過額利子控除額  総額
            If minFourDigit > b04.M_HtsB04(0).TaigaisenpakuSonkinEkikinSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).TaigaisenpakuSonkinEkikinSogaku Then
                ' The raw signed value is tested here. EditDataSetB04 prints its magnitude when it
                ' is negative, which has the same size, so the range test matches the printed
                ' digits in both cases.
                Return True
            End If
            '損金算入差額負債利子控除額及び非適格合併等に係る引継純資産超過額利子控除額  社外流出
            If minFourDigit > b04.M_HtsB04(0).TaigaisenpakuSonkinEkikinShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).TaigaisenpakuSonkinEkikinShagaiKingaku Then
                Return True
            End If
            '　（①＋②＋３７＋４０＋４１） 計 総額
            If minFourDigit > b04.M_HtsB04(0).TotalSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).TotalSogaku Then
                Return True
            End If
            '　（①＋②＋３７＋４０＋４１） 計 留保
            If minFourDigit > b04.M_HtsB04(0).TotalRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).TotalRyuho Then
                Return True
            End If
            '　（①＋②＋３７＋４０＋４１） 計  社外流出(外書き)※
            If minFourDigit > b04.M_HtsB04(0).TotalShagaiKingakuSotogaki OrElse
                     maxFourDigit < b04.M_HtsB04(0).TotalShagaiKingakuSotogaki Then
                Return True
            End If
            '　（①＋②＋３７＋４０＋４１） 計  社外流出
            If minFourDigit > b04.M_HtsB04(0).TotalShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).TotalShagaiKingaku Then
                Return True
            End If
            '益金算入額 額当割増前配当等の額に係る益金算入額  総額
            If minFourDigit > b04.M_HtsB04(0).EkikinsannyuKeiyakuHaitoSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).EkikinsannyuKeiyakuHaitoSogaku Then
                Return True
            End If
            '益金算入額 額当割増前配当等の額に係る益金算入額 留保
            If minFourDigit > b04.M_HtsB04(0).EkikinsannyuKeiyakuHaitoRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).EkikinsannyuKeiyakuHaitoRyuho Then
                Return True
            End If
            '特定目的会社に係る課税の特例  総額
            If minFourDigit > b04.M_HtsB04(0).TokuteiMokutekiShiharaihaitoSonkinsannyuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).TokuteiMokutekiShiharaihaitoSonkinsannyuSogaku Then
                Return True
            End If
            '特定目的会社に係る課税の特例  留保
            If minFourDigit > b04.M_HtsB04(0).TokuteiMokutekiShiharaihaitoSonkinsannyuRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).TokuteiMokutekiShiharaihaitoSonkinsannyuRyuho Then
                Return True
            End If
            '中間申告における繰戻しによる還付に係る欠損金額 総額
            If minFourDigit > b04.M_HtsB04(0).ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku Then
                Return True
            End If
            '中間申告における繰戻しによる還付に係る欠損金額 社外流出
            If minFourDigit > b04.M_HtsB04(0).ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku Then
                Return True
            End If
            '非適格合併等により資産等超過額相当額の譲渡を受けた時の当該資産等超過額相当額  総額
            If minFourDigit > b04.M_HtsB04(0).ItenShisanJotoRiekiSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ItenShisanJotoRiekiSogaku Then
                Return True
            End If
            '非適格合併等により資産等超過額相当額の譲渡を受けた時の当該資産等超過額相当額 社外流出
            If minFourDigit > b04.M_HtsB04(0).ItenShisanJotoRiekiShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ItenShisanJotoRiekiShagaiKingaku Then
                Return True
            End If
            '「肩書住所地以外にある事務所等」５６の計 総額
            If minFourDigit > b04.M_HtsB04(0).SashihikiTotalSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SashihikiTotalSogaku Then
                Return True
            End If
            '「肩書住所地以外にある事務所等」５６の計 留保
            If minFourDigit > b04.M_HtsB04(0).SashihikiTotalRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).SashihikiTotalRyuho Then
                Return True
            End If
            '「肩書住所地以外にある事務所等」５６の計  社外流出(外書き)※
            If minFourDigit > b04.M_HtsB04(0).SashihikiTotalShagaiKingakuSotogaki OrElse
                     maxFourDigit < b04.M_HtsB04(0).SashihikiTotalShagaiKingakuSotogaki Then
                Return True
            End If
            '「肩書住所地以外にある事務所等」５６の計  社外流出
            If minFourDigit > b04.M_HtsB04(0).SashihikiTotalShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SashihikiTotalShagaiKingaku Then
                Return True
            End If
            '欠損金の損金算入額及び還付所得事業年度 総額
            If minFourDigit > b04.M_HtsB04(0).KessonKinSonkinSannyugaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KessonKinSonkinSannyugaku Then
                Return True
            End If
            '欠損金の損金算入額及び還付所得事業年度 社外流出
            If minFourDigit > b04.M_HtsB04(0).KessonKinSonkinSannyugakuShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KessonKinSonkinSannyugakuShagaiKingaku Then
                Return True
            End If
            '「肩書住所地以外にある事務所等」５９の計 総額
            If minFourDigit > b04.M_HtsB04(0).KessonKinSashihikiTotalSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KessonKinSashihikiTotalSogaku Then
                Return True
            End If
            '「肩書住所地以外にある事務所等」５９の計 留保
            If minFourDigit > b04.M_HtsB04(0).KessonKinSashihikiTotalRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).KessonKinSashihikiTotalRyuho Then
                Return True
            End If
            '「肩書住所地以外にある事務所等」５９の計  社外流出(外書き)※外書き
            If minFourDigit > b04.M_HtsB04(0).KessonKinSashihikiTotalShagaiKingakuSotogaki OrElse
                     maxFourDigit < b04.M_HtsB04(0).KessonKinSashihikiTotalShagaiKingakuSotogaki Then
                Return True
            End If
            '「肩書住所地以外にある事務所等」５９の計  社外流出
            If minFourDigit > b04.M_HtsB04(0).KessonKinSashihikiTotalShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KessonKinSashihikiTotalShagaiKingaku Then
                Return True
            End If
            '当期控除額の計算 総額
            If minFourDigit > b04.M_HtsB04(0).KessonKinTokiKojogakuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KessonKinTokiKojogakuSogaku Then
                Return True
            End If
            '当期控除額の計算 社外流出
            If minFourDigit > b04.M_HtsB04(0).KessonKinTokiKojogakuShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KessonKinTokiKojogakuShagaiKingaku Then
                Return True
            End If
            'その他 総額
            If minFourDigit > b04.M_HtsB04(0).SokeiSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SokeiSogaku Then
                Return True
            End If
            'その他 留保
            If minFourDigit > b04.M_HtsB04(0).SokeiRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).SokeiRyuho Then
                Return True
            End If
            'その他  社外流出(外書き)※
            If minFourDigit > b04.M_HtsB04(0).SokeiShagaiKingakuSotogaki OrElse
                     maxFourDigit < b04.M_HtsB04(0).SokeiShagaiKingakuSotogaki Then
                Return True
            End If
            'その他  社外流出
            If minFourDigit > b04.M_HtsB04(0).SokeiShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SokeiShagaiKingaku Then
                Return True
            End If
            '震災特別控除額   総額
            If minFourDigit > b04.M_HtsB04(0).ShinKoshoTankoSpecialKojoSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ShinKoshoTankoSpecialKojoSogaku Then
                Return True
            End If
            '震災特別控除額   社外流出
            If minFourDigit > b04.M_HtsB04(0).ShinKoshoTankoSpecialKojoShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ShinKoshoTankoSpecialKojoShagaiKingaku Then
                Return True
            End If
            '農業生産法人of社外流出 総額
            If minFourDigit > b04.M_HtsB04(0).NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku Then
                Return True
            End If
            '農業生産法人of社外流出 留保
            If minFourDigit > b04.M_HtsB04(0).NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho Then
                Return True
            End If
            '関西及び中部国際空港整備準備金of社外流出 総額
            If minFourDigit > b04.M_HtsB04(0).KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku Then
                Return True
            End If
            '関西及び中部国際空港整備準備金of社外流出 留保
            If minFourDigit > b04.M_HtsB04(0).KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho Then
                Return True
            End If
            '特別勘定繰入れの損金算入額 総額
            If minFourDigit > b04.M_HtsB04(0).SpecialKanjokuriireSonkinSannyugakuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SpecialKanjokuriireSonkinSannyugakuSogaku Then
                Return True
            End If
            '特別勘定繰入れの損金算入額 留保
            If minFourDigit > b04.M_HtsB04(0).SpecialKanjokuriireSonkinSannyugakuRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).SpecialKanjokuriireSonkinSannyugakuRyuho Then
                Return True
            End If
            '特別勘定繰入れの損金算入額 社外流出
            If minFourDigit > b04.M_HtsB04(0).SpecialKanjokuriireSonkinSannyugakuShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SpecialKanjokuriireSonkinSannyugakuShagaiKingaku Then
                Return True
            End If
            '特許権等譲渡益課税の特別控除 総額
            If minFourDigit > b04.M_HtsB04(0).PatentJotoSpecialKojoSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).PatentJotoSpecialKojoSogaku Then
                Return True
            End If
            '特許権等譲渡益課税の特別控除 社外流出
            If minFourDigit > b04.M_HtsB04(0).PatentJotoSpecialKojoShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).PatentJotoSpecialKojoShagaiKingaku Then
                Return True
            End If
            '損金算入外国子会社配当金 総額
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuZanyoZaisanSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuZanyoZaisanSogaku Then
                Return True
            End If
            '損金算入外国子会社配当金 留保
            If minFourDigit > b04.M_HtsB04(0).SonkinSannyuZanyoZaisanRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).SonkinSannyuZanyoZaisanRyuho Then
                Return True
            End If
            '⑤⇒⑯ 総額
            If minFourDigit > b04.M_HtsB04(0).ShotokuKingakuSogaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ShotokuKingakuSogaku Then
                Return True
            End If
            '個別計⑯ 留保
            If minFourDigit > b04.M_HtsB04(0).ShotokuKingakuRyuho OrElse
                     maxFourDigit < b04.M_HtsB04(0).ShotokuKingakuRyuho Then
                Return True
            End If
            '個別計⑯ 社外流出(外書き)　※
            If minFourDigit > b04.M_HtsB04(0).ShotokuKingakuShagaiKingakuSotogaki OrElse
                     maxFourDigit < b04.M_HtsB04(0).ShotokuKingakuShagaiKingakuSotogaki Then
                Return True
            End If
            '個別計⑯  社外流出
            If minFourDigit > b04.M_HtsB04(0).ShotokuKingakuShagaiKingaku OrElse
                     maxFourDigit < b04.M_HtsB04(0).ShotokuKingakuShagaiKingaku Then
                ' Last single-row field. The detail tables are only examined when no M_HtsB04
                ' amount was out of range.
                Return True
            End If

            ' With JiyoKasan False, every add-side detail row is scanned; for three rows, the loop
            ' below checks indexes 0, 1 and 2.
            If Not JiyoKasan Then
                b04KasanCnt = b04KasanMeisai.M_HtsB04KasanMeisai.Count
            Else
                ' With JiyoKasan True, the stored count is lowered by one instead of being
                ' refreshed from the table. From the initial value of 1 this gives 0, so the loop
                ' below does not run.
                b04KasanCnt = b04KasanCnt - 1
            End If
            If Not JiyoGensan Then
                ' With JiyoGensan False, every subtract-side row is scanned, and CheckDataSet has
                ' guaranteed at least one.
                b04GensanCnt = b04GenzanMeisai.M_HtsB04GenzanMeisai.Count
            Else
                ' With JiyoGensan True, the subtract-side count is lowered by one from its stored
                ' value, in the same way as the add side.
                b04GensanCnt = b04GensanCnt - 1
            End If

            '設定は２個固定。
            For columnCnt As Integer = 0 To b04KasanCnt - 1
                ' The total, retained and outflow amounts of each add-side detail row face the
                ' same ±999,999,999,999 test as the single-row fields.
                If minFourDigit > b04KasanMeisai.M_HtsB04KasanMeisai(columnCnt).KasanMeisaiSogaku OrElse
                    maxFourDigit < b04KasanMeisai.M_HtsB04KasanMeisai(columnCnt).KasanMeisaiSogaku Then
                    Return True
                End If
                If minFourDigit > b04KasanMeisai.M_HtsB04KasanMeisai(columnCnt).KasanMeisaiRyuho OrElse
                         maxFourDigit < b04KasanMeisai.M_HtsB04KasanMeisai(columnCnt).KasanMeisaiRyuho Then
                    Return True
                End If
                If minFourDigit > b04KasanMeisai.M_HtsB04KasanMeisai(columnCnt).KasanMeisaiShagaiKingaku OrElse
                         maxFourDigit < b04KasanMeisai.M_HtsB04KasanMeisai(columnCnt).KasanMeisaiShagaiKingaku Then
                    Return True
                End If
                ' Labels are measured in Shift_JIS bytes after Trim removes outer spaces; a
                ' full-width character counts 2 bytes and a half-width one counts 1. Thirteen
                ' full-width characters give 26 bytes and pass. Fourteen give 28 and return True,
                ' and so do 27 half-width characters.
                If Encoding.GetEncoding("Shift_JIS").GetByteCount(Trim(b04KasanMeisai.M_HtsB04KasanMeisai(columnCnt).KasanMeisaiKbn)) >= 27 Then
                    ' A long label alone is enough to choose the reduced layer, even when every
                    ' amount is in range.
                    Return True
                End If

            Next

            '設定は1個固定
            For columnCnt As Integer = 0 To b04GensanCnt - 1
                ' Subtract-side rows get the same amount test. Indexing by columnCnt relies on
                ' b04GensanCnt not exceeding the row count, which holds when the count was taken
                ' from Count.
                If minFourDigit > b04GenzanMeisai.M_HtsB04GenzanMeisai(columnCnt).GenzanMeisaiSogaku OrElse
                    maxFourDigit < b04GenzanMeisai.M_HtsB04GenzanMeisai(columnCnt).GenzanMeisaiSogaku Then
                    Return True
                End If
                If minFourDigit > b04GenzanMeisai.M_HtsB04GenzanMeisai(columnCnt).GenzanMeisaiRyuho OrElse
                         maxFourDigit < b04GenzanMeisai.M_HtsB04GenzanMeisai(columnCnt).GenzanMeisaiRyuho Then
                    Return True
                End If
                If minFourDigit > b04GenzanMeisai.M_HtsB04GenzanMeisai(columnCnt).GenzanMeisaiShagaiKingaku OrElse
                         maxFourDigit < b04GenzanMeisai.M_HtsB04GenzanMeisai(columnCnt).GenzanMeisaiShagaiKingaku Then
                    Return True
                End If
                ' Same 27-byte Shift_JIS label limit as on the add side.
                If Encoding.GetEncoding("Shift_JIS").GetByteCount(Trim(b04GenzanMeisai.M_HtsB04GenzanMeisai(columnCnt).GenzanMeisaiKbn)) >= 27 Then
                    Return True
                End If

            Next

            ' Reached only when every inspected amount and label fits, so the normal layer is
            ' chosen.
            Return (Shukushoflg)

        End Function

        ''' <summary>
        ''' データセットのチェック（データがない場合は空行を追加する）
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <remarks></remarks>
        Private Sub CheckDataSet(ByVal ds As DataSet)

            ' Each table is copied into its own typed set, so that a missing row can be created
            ' with the typed NewRow method and then merged back.
            Dim common As New CmmKomonsakiInfoData
            Dim b04 As New HtsB04Data

            'B04関連
            Dim b04KasanMeisai As New HtsB04KasanMeisaiData
            Dim b04GenzanMeisai As New HtsB04GenzanMeisaiData


            ' The copies are filled from ds first, so the Count checks below see exactly the rows
            ' the caller supplied.
            common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            b04.Merge(ds.Tables("M_HtsB04"))
            b04KasanMeisai.Merge(ds.Tables("M_HtsB04KasanMeisai"))
            b04GenzanMeisai.Merge(ds.Tables("M_HtsB04GenzanMeisai"))


            ' An empty table gets one placeholder row keyed with UserContext.JimushoID and
            ' UserContext.Komonsaki.NaibuID. This table's other columns are left as the new row
            ' sets them.
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                Dim prmRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                prmRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                prmRow.JimushoID = UserContext.JimushoID
                prmRow.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(prmRow)
            End If

            ' The summary table is padded the same way. Both IsShukushoLayer and EditDataSetB04
            ' read M_HtsB04(0) with no row check, so this row is what keeps an empty input from
            ' failing there.
            If 0 = b04.M_HtsB04.Count Then
                Dim prmRow As HtsB04Data.M_HtsB04Row
                prmRow = b04.M_HtsB04.NewM_HtsB04Row
                prmRow.JimushoID = UserContext.JimushoID
                prmRow.NaibuID = UserContext.Komonsaki.NaibuID
                b04.M_HtsB04.AddM_HtsB04Row(prmRow)
            End If

            ' An empty add-side detail table gets one row with KasanMeisaiID 0. Because this
            ' leaves exactly one row, EditDataSetB04 prints it in slot 02 when JiyoKasan is False.
            If 0 = b04KasanMeisai.M_HtsB04KasanMeisai.Count Then
                Dim prmRow As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow
                prmRow = b04KasanMeisai.M_HtsB04KasanMeisai.NewM_HtsB04KasanMeisaiRow
                prmRow.JimushoID = UserContext.JimushoID
                prmRow.NaibuID = UserContext.Komonsaki.NaibuID
                prmRow.KasanMeisaiID = 0
                b04KasanMeisai.M_HtsB04KasanMeisai.AddM_HtsB04KasanMeisaiRow(prmRow)
            End If

            ' The subtract side is padded with GenzanMeisaiID 0. EditDataSetB04 reads
            ' M_HtsB04GenzanMeisai(0) without any count check, in both print and e-Tax paths.
            If 0 = b04GenzanMeisai.M_HtsB04GenzanMeisai.Count Then
                Dim prmRow As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow
                prmRow = b04GenzanMeisai.M_HtsB04GenzanMeisai.NewM_HtsB04GenzanMeisaiRow
                prmRow.JimushoID = UserContext.JimushoID
                prmRow.NaibuID = UserContext.Komonsaki.NaibuID
                prmRow.GenzanMeisaiID = 0
                b04GenzanMeisai.M_HtsB04GenzanMeisai.AddM_HtsB04GenzanMeisaiRow(prmRow)
            End If


            ' Merging back is what makes the placeholder rows visible to IsShukushoLayer and
            ' EditDataSet, because both of them re-read ds rather than these typed copies.
            ds.Merge(common.M_CmmKomonsakiInfo)
            ds.Merge(b04.M_HtsB04)
            ds.Merge(b04KasanMeisai.M_HtsB04KasanMeisai)
            ds.Merge(b04GenzanMeisai.M_HtsB04GenzanMeisai)

            ' The typed sets are scratch copies; ds keeps the merged rows after they are disposed.
            common.Dispose()
            b04.Dispose()
            b04KasanMeisai.Dispose()
            b04GenzanMeisai.Dispose()
        End Sub
#End Region

#Region "ロジック"

        ''' <summary>
        ''' データセットの編集
        ''' </summary>
        ''' <param name="Report">帳票Viewerクラス</param>
        ''' <param name="info">帳票出力情報</param>
        ''' <remarks>Viewerに表示する内容をデータセットをもとに作成する。</remarks>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' Six typed copies are built from info.Data. CheckDataSet padded only the first four,
            ' so M_HtsBasicInfo and M_HtsB03x01 arrive exactly as the caller supplied them.
            Dim common As New CmmKomonsakiInfoData
            Dim b04 As New HtsB04Data
            Dim b04Kasan As New HtsB04KasanMeisaiData
            Dim b04Gensan As New HtsB04GenzanMeisaiData
            Dim basicInfo As New HtsBasicInfoData
            Dim b03x01 As New HtsB03x01Data

            ' データセットマージ
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            b04.Merge(info.Data.Tables("M_HtsB04"))
            b04Kasan.Merge(info.Data.Tables("M_HtsB04KasanMeisai"))
            b04Gensan.Merge(info.Data.Tables("M_HtsB04GenzanMeisai"))
            basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            ' EditDataSetB04 reads M_HtsB03x01(0) when ReportCommonInfo.Instance.Etax is True, so
            ' for e-Tax output this table must hold at least one row.
            b03x01.Merge(info.Data.Tables("M_HtsB03x01"))

            ' ビュ ワー編集の呼び出し
            EditDataSetB04(Report, common, b04, b04Kasan, b04Gensan, basicInfo, b03x01)

            ' インスタンス破棄
            common.Dispose()
            ' The typed copies are disposed only after EditDataSetB04 has returned, and by then
            ' every value has already been handed to the report.
            b04.Dispose()
            b04Kasan.Dispose()
            b04Gensan.Dispose()
            basicInfo.Dispose()
            b03x01.Dispose()
        End Sub

        ''' <summary>
        ''' 損金算入等の控除課税所得金額等の計算に関する明細書(Hts.B04)
        ''' </summary>
        ''' <param name="report">帳票クラス</param>
        ''' <param name="common">共通項目データセット</param>
        ''' <param name="b04">b04データセット</param>
        ''' <param name="b04Kasan">加算明細データセット</param>
        ''' <param name="b04Gensan">減産明細データセット</param>
        ''' <remarks></remarks>
        Private Sub EditDataSetB04(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal b04 As HtsB04Data, _
                                   ByVal b04Kasan As HtsB04KasanMeisaiData, ByVal b04Gensan As HtsB04GenzanMeisaiData, _
                                   ByVal basicInfo As HtsBasicInfoData, ByVal b03x01 As HtsB03x01Data)
            ' The period start and end come from UserContext rather than from the DataSet.
            ' HtsReportCommon.CreateDateString gets the same True and False flags for both, so the
            ' two dates share one layout.
            ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))
            ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))

            ' The client name is passed through unformatted, so both the plain field and its -S
            ' twin receive the same text.
            ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)

            '所得金額（赤字）（２６－（１９＋２３）） 総額
            ReportText(report, "TokiriekiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokiriekiSogaku, "#,###,###,###,##0", 19, True))
            '所得金額（赤字）（２６－（１９＋２３）） 留保
            If b04.M_HtsB04(0).IsTokiriekiSogakuNull Then
                'nullの場合は、0を表示しない
                ReportText(report, "TokiriekiRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokiriekiRyuho, "#,###,###,###,###", 19, True))
            Else
                'nullでない場合
                ReportText(report, "TokiriekiRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokiriekiRyuho, "#,###,###,###,##0", 19, True))
            End If
            '所得金額（赤字）（２６－（１９＋２３）） 社外流出（配当）
            ReportText(report, "TokiriekiShagaiHaito", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokiriekiShagaiHaito, "#,###,###,###,##0", 19, True))
            '所得金額（赤字）（２６－（１９＋２３）） 社外流出（その他）
            ReportText(report, "TokiriekiShagaiOther", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokiriekiShagaiOther, "#,###,###,###,##0", 19, True))


            '損金算入法人税その他法人税額 納付すべき法人税額 総額 
            ReportText(report, "SonkiｎSannyuHojinZeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuHojinZeiSogaku, "#,###,###,###,###", 19, True))
            '損金算入法人税その他法人税額 納付すべき法人税額 留保
            ReportText(report, "SonkiｎSannyuHojinZeiRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuHojinZeiRyuho, "#,###,###,###,###", 19, True))
            '損金算入法人税その他法人税額 納付すべき道府県民税額 総額
            ReportText(report, "SonkiｎSannyuDofukemminZeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuDofukemminZeiSogaku, "#,###,###,###,###", 19, True))
            '損金算入法人税その他法人税額 納付すべき道府県民税額 留保
            ReportText(report, "SonkiｎSannyuDofukemminZeiRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuDofukemminZeiRyuho, "#,###,###,###,###", 19, True))
            '損金算入法人税その他法人税額 納付すべき事業税額 総額
            ReportText(report, "SonkiｎSannyuNozeiJutoKinSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuNozeiJutoKinSogaku, "#,###,###,###,###", 19, True))
            '損金算入法人税その他法人税額 納付すべき事業税額 留保
            ReportText(report, "SonkiｎSannyuNozeiJutoKinRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuNozeiJutoKinRyuho, "#,###,###,###,###", 19, True))
            '損金算入法人税その他税額 附帯税（利子税・延滞金を含む。） 総額
            ReportText(report, "SonkinSannyuFutaizeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuFutaizeiSogaku, "#,###,###,###,###", 19, True))
            '損金算入法人税その他税額 附帯税（利子税・延滞金を含む。） 社外流出
            ReportText(report, "SonkinSannyuFutaizeiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuFutaizeiShagaiKingaku, "#,###,###,###,###", 19, True))
            '加算法人税額の控除額 総額
            ReportText(report, "ShokyakuChokagakuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShokyakuChokagakuSogaku, "#,###,###,###,###", 19, True))
            '加算法人税額の控除額 留保
            ReportText(report, "ShokyakuChokagakuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShokyakuChokagakuRyuho, "#,###,###,###,###", 19, True))
            '損金算入役員給与 総額
            ReportText(report, "SonkinFusannyuYakuinKyuyoSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuYakuinKyuyoSogaku, "#,###,###,###,###", 19, True))
            '損金算入役員給与 社外流出
            ReportText(report, "SonkinFusannyuYakuinKyuyoShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuYakuinKyuyoShagaiKingaku, "#,###,###,###,###", 19, True))
            '損金算入交際費等の損金不算入額 総額
            ReportText(report, "SonkinFusannyuKousaihiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKousaihiSogaku, "#,###,###,###,###", 19, True))
            '損金算入交際費等の損金不算入額 社外流出
            ReportText(report, "SonkinFusannyuKousaihiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKousaihiShagaiKingaku, "#,###,###,###,###", 19, True))

            '　（人件費以外の費用等）の金額　計 総額
            ReportText(report, "KasanTotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanTotalSogaku, "#,###,###,###,##0", 19, True))
            '　（人件費以外の費用等）の金額　計 留保
            ReportText(report, "KasanTotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanTotalRyuho, "#,###,###,###,##0", 19, True))
            '　（人件費以外の費用等）の金額　計 社外流出（外書き）※
            If b04.M_HtsB04(0).KasanTotalShagaiKingakuSotogaki <> 0 Then
                ' The outside-entry outflow amount is written only when it is non-zero. When it is
                ' zero, neither this field nor its -S twin is touched, unlike the neighbouring
                ' total cells, which always get a value.
                ReportText(report, "KasanTotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            End If
            '　（人件費以外の費用等）の金額　計 社外流出
            ReportText(report, "KasanTotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanTotalShagaiKingaku, "#,###,###,###,##0", 19, True))


            '特定株式等に係る譲渡原価の額 総額 
            ReportText(report, "TokininnyoGenkashokyakugakuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokininnyoGenkashokyakugakuSogaku, "#,###,###,###,###", 19, True))
            '特定株式等に係る譲渡原価の額 留保
            ReportText(report, "TokininnyoGenkashokyakugakuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokininnyoGenkashokyakugakuRyuho, "#,###,###,###,###", 19, True))
            '納税充当金から支出した事業税等の金額 総額
            ReportText(report, "NozeiJutoJigyoZeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NNozeiJutoJigyoZeiSogaku, "#,###,###,###,###", 19, True))
            '納税充当金から支出した事業税等の金額 留保
            ReportText(report, "NozeiJutoJigyoZeiRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NNozeiJutoJigyoZeiRyuho, "#,###,###,###,###", 19, True))
            '受取配当等の益金不算入額  内国法人から受ける配当等の額に係る益金不算入額 総額
            ReportText(report, "EkikinFusannyuUketorihaitoSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuUketorihaitoSogaku, "#,###,###,###,###", 19, True))
            '受取配当等の益金不算入額  内国法人から受ける配当等の額に係る益金不算入額 社外流出
            ReportText(report, "EkikinFusannyuUketorihaitoShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuUketorihaitoShagaiKingaku, "#,###,###,###,###", 19, True))
            '受取配当等の益金不算入額  外国子会社から受ける配当等の額に係る益金不算入額 総額
            ReportText(report, "EkikinFusannyuForeignSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuForeignSogaku, "#,###,###,###,###", 19, True))
            '受取配当等の益金不算入額  外国子会社から受ける配当等の額に係る益金不算入額 社外流出
            ReportText(report, "EkikinFusannyuForeignShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuForeignShagaiKingaku, "#,###,###,###,###", 19, True))
            '受取配当等の益金不算入額 受益権の売買目的株式からの配当等の額に係る益金不算入額 総額
            ReportText(report, "EkikinFusannyuJuzoSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuJuzoSogaku, "#,###,###,###,###", 19, True))
            '受取配当等の益金不算入額 受益権の売買目的株式からの配当等の額に係る益金不算入額 社外流出
            ReportText(report, "EkikinFusannyuJuzoShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuJuzoShagaiKingaku, "#,###,###,###,###", 19, True))
            '受取配当等の益金不算入額 適格現物分配に係る益金不算入額 総額
            ReportText(report, "EkikinFusannyuTekikakuGenbutsuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuTekikakuGenbutsuSogaku, "#,###,###,###,###", 19, True))
            '受取配当等の益金不算入額 適格現物分配に係る益金不算入額 社外流出
            ReportText(report, "EkikinFusannyuTekikakuGenbutsuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinFusannyuTekikakuGenbutsuShagaiKingaku, "#,###,###,###,###", 19, True))
            '法人税額から控除される所得税額等(  (  個別帖の計) 総額
            ReportText(report, "HojinZeiChukanKampuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NHojinZeiChukanKampuSogaku, "#,###,###,###,###", 19, True))
            '法人税額から控除される所得税額等(  (  個別帖の計) 留保
            ReportText(report, "HojinZeiChukanKampuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NHojinZeiChukanKampuRyuho, "#,###,###,###,###", 19, True))


            '繰越損益金（損は外書き又は「△」）当期中増減の理由 総額
            ReportText(report, "KurimodoshiKampuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKurimodoshiKampuSogaku, "#,###,###,###,###", 19, True))
            '繰越損益金（損は外書き又は「△」）当期中増減の理由 社外流出
            ReportText(report, "KurimodoshiKampuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKurimodoshiKampuShagaiKingaku, "#,###,###,###,###", 19, True))

            '減算計③＋④の次葉に転記する金額 総額
            ReportText(report, "GenzanTotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanTotalSogaku, "#,###,###,###,##0", 19, True))
            '減算計③＋④の次葉に転記する金額 留保
            ReportText(report, "GenzanTotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanTotalRyuho, "#,###,###,###,##0", 19, True))
            '減算計③＋④の次葉に転記する金額 社外流出（外書き）※
            ReportText(report, "GenzanTotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '減算計③＋④の次葉に転記する金額 社外流出
            ReportText(report, "GenzanTotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

            '　（①＋②＋３０） 計 総額
            ReportText(report, "KariTotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotalSogaku, "#,###,###,###,##0", 19, True))
            '　（①＋②＋３０） 計 留保
            ReportText(report, "KariTotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotalRyuho, "#,###,###,###,##0", 19, True))
            '　（①＋②＋３０） 計  社外流出(外書き)※
            ReportText(report, "KariTotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '　（①＋②＋３０） 計  社外流出
            ReportText(report, "KariTotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotalShagaiKingaku, "#,###,###,###,##0", 19, True))


            '関連者等に係る所得の金額の計算に係る損金算入額 総額
            ReportText(report, "KanrenshaShiharaiRishiSonkinFusannyuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKanrenshaShiharaiRishiSonkinFusannyuSogaku, "#,###,###,###,###", 19, True))
            '関連者等に係る所得の金額の計算に係る損金算入額 社外流出
            ReportText(report, "KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku, "#,###,###,###,###", 19, True))
            '超過利子額の損金算入額 総額
            ReportText(report, "ChokaRishiSonkinSannyuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NChokaRishiSonkinSannyuSogaku, "#,###,###,###,###", 19, True))
            '超過利子額の損金算入額 社外流出
            ReportText(report, "ChokaRishiSonkinSannyuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NChokaRishiSonkinSannyuShagaiKingaku, "#,###,###,###,###", 19, True))
            '(  ３６＋３７) 計 総額
            ReportText(report, "KariTotal2Sogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotal2Sogaku, "#,###,###,###,##0", 19, True))
            '(  ３６＋３７) 計 留保
            ReportText(report, "KariTotal2Ryuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotal2Ryuho, "#,###,###,###,##0", 19, True))
            '(  ３６＋３７) 計  社外流出(外書き)※
            ReportText(report, "KariTotal2ShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotal2ShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '(  ３６＋３７) 計  社外流出
            ReportText(report, "KariTotal2ShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKariTotal2ShagaiKingaku, "#,###,###,###,##0", 19, True))
            '国又は地方公共団体に対する寄附金  総額
            ReportText(report, "SonkinFusannyuKifukinSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKifukinSogaku, "#,###,###,###,###", 19, True))
            '国又は地方公共団体に対する寄附金  社外流出
            ReportText(report, "SonkinFusannyuKifukinShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinFusannyuKifukinShagaiKingaku, "#,###,###,###,###", 19, True))
            '沖縄ＳＰ金融業関連地方公共団体に対する寄附金 総額
            ReportText(report, "OkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku, "#,###,###,###,###", 19, True))
            '沖縄ＳＰ金融業関連地方公共団体に対する寄附金 社外流出
            ReportText(report, "OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku, "#,###,###,###,###", 19, True))
            '既に納税した所得税額等の控除前の所得に係る所得税額  総額
            ReportText(report, "KojoShotokuZeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKojoShotokuZeiSogaku, "#,###,###,###,###", 19, True))
            '既に納税した所得税額等の控除前の所得に係る所得税額  社外流出
            ReportText(report, "KojoShotokuZeiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKojoShotokuZeiShagaiKingaku, "#,###,###,###,###", 19, True))
            '既に納税した外国法人税額の控除前の所得に係る外国法人税額 総額
            ReportText(report, "KojoForeignHojinZeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKojoForeignHojinZeiSogaku, "#,###,###,###,###", 19, True))
            '既に納税した外国法人税額の控除前の所得に係る外国法人税額 社外流出
            ReportText(report, "KojoForeignHojinZeiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKojoForeignHojinZeiShagaiKingaku, "#,###,###,###,###", 19, True))
            '納税者から引き継ぐ外国所得税額等に係る所得税等の額  総額
            ReportText(report, "ForeignShotokuZeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NForeignShotokuZeiSogaku, "#,###,###,###,###", 19, True))
            '納税者から引き継ぐ外国所得税額等に係る所得税等の額  社外流出
            ReportText(report, "ForeignShotokuZeiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NForeignShotokuZeiShagaiKingaku, "#,###,###,###,###", 19, True))
            '損金算入協同組合等の事業分量配当等の額 総額
            ReportText(report, "SonkinSannyuKumiaiSonshitsugakuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuKumiaiSonshitsugakuSogaku, "#,###,###,###,###", 19, True))
            '損金算入協同組合等の事業分量配当等の額 留保
            ReportText(report, "SonkinSannyuKumiaiSonshitsugakuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuKumiaiSonshitsugakuRyuho, "#,###,###,###,###", 19, True))
            '損金算入差額負債利子控除額及び非適格合併等に係る引継純資産超過額利子控除額  総額
            If b04.M_HtsB04(0).TaigaisenpakuSonkinEkikinSogaku < 0 Then
                ' A negative total is printed as its magnitude, so -5,000 becomes 5,000. Both
                ' branches of this item pass False as the last NRSetFormat argument, where most
                ' other amounts pass True.
                ReportText(report, "TaigaisenpakuSonkinEkikinSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).TaigaisenpakuSonkinEkikinSogaku * -1, "#,###,###,###,###", 19, False))
            Else
                ' Zero or positive totals go through the N-prefixed property, as the other cells
                ' do.
                ReportText(report, "TaigaisenpakuSonkinEkikinSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTaigaisenpakuSonkinEkikinSogaku, "#,###,###,###,###", 19, False))
            End If
            '損金算入差額負債利子控除額及び非適格合併等に係る引継純資産超過額利子控除額  社外流出
            If b04.M_HtsB04(0).TaigaisenpakuSonkinEkikinSogaku < 0 Then
                ' The sign test reads TaigaisenpakuSonkinEkikinSogaku, not the outflow amount
                ' itself. The outflow cell is therefore negated exactly when the total cell is,
                ' whatever the outflow's own sign.
                ReportText(report, "TaigaisenpakuSonkinEkikinShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).TaigaisenpakuSonkinEkikinShagaiKingaku * -1, "#,###,###,###,###", 19, False))
            Else
                ReportText(report, "TaigaisenpakuSonkinEkikinShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTaigaisenpakuSonkinEkikinShagaiKingaku, "#,###,###,###,###", 19, False))
            End If

            '　（①＋②＋３７＋４０＋４１） 計 総額
            ReportText(report, "TotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTotalSogaku, "#,###,###,###,##0", 19, True))
            '　（①＋②＋３７＋４０＋４１） 計 留保
            ReportText(report, "TotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTotalRyuho, "#,###,###,###,##0", 19, True))
            '　（①＋②＋３７＋４０＋４１） 計  社外流出(外書き)※
            ReportText(report, "TotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '　（①＋②＋３７＋４０＋４１） 計  社外流出
            ReportText(report, "TotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

            '益金算入額 額当割増前配当等の額に係る益金算入額  総額
            ReportText(report, "EkikinsannyuKeiyakuHaitoSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinsannyuKeiyakuHaitoSogaku, "#,###,###,###,###", 19, True))
            '益金算入額 額当割増前配当等の額に係る益金算入額 留保
            ReportText(report, "EkikinsannyuKeiyakuHaitoRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NEkikinsannyuKeiyakuHaitoRyuho, "#,###,###,###,###", 19, True))
            '特定目的会社に係る課税の特例  総額
            ReportText(report, "TokuteiMokutekiShiharaihaitoSonkinsannyuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokuteiMokutekiShiharaihaitoSonkinsannyuSogaku, "#,###,###,###,###", 19, True))
            '特定目的会社に係る課税の特例  留保
            ReportText(report, "TokuteiMokutekiShiharaihaitoSonkinsannyuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NTokuteiMokutekiShiharaihaitoSonkinsannyuRyuho, "#,###,###,###,###", 19, True))
            '中間申告における繰戻しによる還付に係る欠損金額 総額
            ReportText(report, "ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NChukanKurimodoshiKampuSaigaiKessonEkikinSogaku, "#,###,###,###,###", 19, True))
            '中間申告における繰戻しによる還付に係る欠損金額 社外流出
            ReportText(report, "ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku, "#,###,###,###,###", 19, True))

            '非適格合併等により資産等超過額相当額の譲渡を受けた時の当該資産等超過額相当額  総額
            ReportText(report, "ItenShisanJotoRiekiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NItenShisanJotoRiekiSogaku, "#,###,###,###,###", 19, True))
            '非適格合併等により資産等超過額相当額の譲渡を受けた時の当該資産等超過額相当額 社外流出
            ReportText(report, "ItenShisanJotoRiekiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NItenShisanJotoRiekiShagaiKingaku, "#,###,###,###,###", 19, True))
            '「肩書住所地以外にある事務所等」５６の計 総額
            ReportText(report, "SashihikiTotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalSogaku, "#,###,###,###,##0", 19, True))
            '「肩書住所地以外にある事務所等」５６の計 留保
            ReportText(report, "SashihikiTotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalRyuho, "#,###,###,###,##0", 19, True))
            '「肩書住所地以外にある事務所等」５６の計  社外流出(外書き)※
            ReportText(report, "SashihikiTotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '「肩書住所地以外にある事務所等」５６の計  社外流出
            ReportText(report, "SashihikiTotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSashihikiTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

            '欠損金の損金算入額及び還付所得事業年度 総額 
            ReportText(report, "KessonKinSonkinSannyugaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSonkinSannyugaku, "#,###,###,###,###", 19, True))
            '欠損金の損金算入額及び還付所得事業年度 社外流出 
            ReportText(report, "KessonKinSonkinSannyugakuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSonkinSannyugakuShagaiKingaku, "#,###,###,###,###", 19, True))
            '「肩書住所地以外にある事務所等」５９の計 総額
            ReportText(report, "KessonKinSashihikiTotalSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalSogaku, "#,###,###,###,##0", 19, True))
            '「肩書住所地以外にある事務所等」５９の計 留保
            ReportText(report, "KessonKinSashihikiTotalRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalRyuho, "#,###,###,###,##0", 19, True))
            '「肩書住所地以外にある事務所等」５９の計  社外流出(外書き)※外書き
            ReportText(report, "KessonKinSashihikiTotalShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '「肩書住所地以外にある事務所等」５９の計  社外流出
            ReportText(report, "KessonKinSashihikiTotalShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinSashihikiTotalShagaiKingaku, "#,###,###,###,##0", 19, True))

            '当期控除額の計算 総額
            ReportText(report, "KessonKinTokiKojogakuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinTokiKojogakuSogaku, "#,###,###,###,###", 19, True))
            '当期控除額の計算 社外流出
            ReportText(report, "KessonKinTokiKojogakuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKessonKinTokiKojogakuShagaiKingaku, "#,###,###,###,###", 19, True))
            '「その他」の計 総額
            ReportText(report, "SokeiSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSokeiSogaku, "#,###,###,###,##0", 19, True))
            '「その他」の計 留保
            ReportText(report, "SokeiRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSokeiRyuho, "#,###,###,###,##0", 19, True))
            '「その他」の計  社外流出(外書き)※
            ReportText(report, "SokeiShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSokeiShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '「その他」の計  社外流出
            ReportText(report, "SokeiShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSokeiShagaiKingaku, "#,###,###,###,##0", 19, True))

            '震災特別控除額   総額
            ReportText(report, "ShinKoshoTankoSpecialKojoSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShinKoshoTankoSpecialKojoSogaku, "#,###,###,###,###", 19, True))
            '震災特別控除額   社外流出
            ReportText(report, "ShinKoshoTankoSpecialKojoShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShinKoshoTankoSpecialKojoShagaiKingaku, "#,###,###,###,###", 19, True))

            '農業生産法人of社外流出 総額
            ReportText(report, "NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku, "#,###,###,###,###", 19, True))
            '農業生産法人of社外流出 留保
            ReportText(report, "NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho, "#,###,###,###,###", 19, True))
            '関西及び中部国際空港整備準備金of社外流出
            ReportText(report, "KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku, "#,###,###,###,###", 19, True))
            '関西及び中部国際空港整備準備金of社外流出
            ReportText(report, "KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho, "#,###,###,###,###", 19, True))
            '特別勘定繰入れの損金算入額 総額
            ReportText(report, "SpecialKanjokuriireSonkinSannyugakuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSpecialKanjokuriireSonkinSannyugakuSogaku, "#,###,###,###,###", 19, True))
            '特別勘定繰入れの損金算入額 留保
            ReportText(report, "SpecialKanjokuriireSonkinSannyugakuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSpecialKanjokuriireSonkinSannyugakuRyuho, "#,###,###,###,###", 19, True))
            '特別勘定繰入れの損金算入額 社外流出 
            ReportText(report, "SpecialKanjokuriireSonkinSannyugakuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSpecialKanjokuriireSonkinSannyugakuShagaiKingaku, "#,###,###,###,###", 19, True))

            '特許権等譲渡益課税の特別控除 総額
            ReportText(report, "PatentJotoSpecialKojoSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NPatentJotoSpecialKojoSogaku, "#,###,###,###,###", 19, True))
            '特許権等譲渡益課税の特別控除 社外流出
            ReportText(report, "PatentJotoSpecialKojoShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NPatentJotoSpecialKojoShagaiKingaku, "#,###,###,###,###", 19, True))
            '損金算入外国子会社配当金 総額
            ReportText(report, "SonkinSannyuZanyoZaisanSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuZanyoZaisanSogaku, "#,###,###,###,###", 19, True))
            '損金算入外国子会社配当金 留保
            ReportText(report, "SonkinSannyuZanyoZaisanRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NSonkinSannyuZanyoZaisanRyuho, "#,###,###,###,###", 19, True))
            '⑤⇒⑯ 総額
            ReportText(report, "ShotokuKingakuSogaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuSogaku, "#,###,###,###,##0", 19, True))
            '個別計⑯ 留保
            ReportText(report, "ShotokuKingakuRyuho", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuRyuho, "#,###,###,###,##0", 19, True))
            '個別計⑯ 社外流出(外書き)　※
            ReportText(report, "ShotokuKingakuShagaiKingakuSotogaki", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
            '個別計⑯  社外流出
            ReportText(report, "ShotokuKingakuShagaiKingaku", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NShotokuKingakuShagaiKingaku, "#,###,###,###,##0", 19, True))

            '益金算入額 額当割増前配当等の額に係る益金算入額  ※
            '２列目 ⑧  に係る益金算入額 ※ を表示する場合
            If (b04.M_HtsB04(0).TaigaisenpakuSonkinEkikinShagaiKingaku > 0) Then
                ' The strike-through objects follow the sign of the outflow amount on this line. A
                ' positive amount shows both Sonkin objects and hides the Ekikin ones, a negative
                ' amount does the reverse, and zero hides all four.
                Report.Visible("DelLineSonkinOver", True) '損金算入文字消し
                Report.Visible("DelLineSonkinUnder", True) '損金算入文字消し
                Report.Visible("DelLineEkikinOver", False) '益金算入文字消し
                Report.Visible("DelLineEkikinUnder", False) '益金算入文字消し

                '２列目 ⑧  に係る益金算入額 ※
                '－ を表示する場合
            ElseIf (b04.M_HtsB04(0).TaigaisenpakuSonkinEkikinShagaiKingaku < 0) Then
                ' Negative outflow: the Ekikin wording is struck and the Sonkin wording is left
                ' visible.
                Report.Visible("DelLineSonkinOver", False) '損金算入文字消し
                Report.Visible("DelLineSonkinUnder", False) '損金算入文字消し
                Report.Visible("DelLineEkikinOver", True) '益金算入文字消し
                Report.Visible("DelLineEkikinUnder", True) '益金算入文字消し


            Else
                ' Every branch sets all four objects, so the outcome never depends on the form's
                ' initial visibility settings.
                Report.Visible("DelLineSonkinOver", False) '損金算入文字消し
                Report.Visible("DelLineSonkinUnder", False) '損金算入文字消し
                Report.Visible("DelLineEkikinOver", False) '益金算入文字消し
                Report.Visible("DelLineEkikinUnder", False) '益金算入文字消し

            End If

#Region "加算項目"
            ' 金額明細(加算)
            Dim ColumnNumber As Integer = 0
            ' Two-digit suffix used to build numbered field names such as KasanMeisaiKbn(02).
            Dim ColumnNumber2 As String = String.Empty
            If 1 <= b04Kasan.M_HtsB04KasanMeisai.Count Then
                ColumnNumber = 0
            Else
                ColumnNumber = b04Kasan.M_HtsB04KasanMeisai.Count
            End If

            Dim rowItem As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow = Nothing
            For count As Integer = 0 To ColumnNumber - 1
                ' The D2 format turns index 0 into 01 and index 1 into 02, matching the numbered
                ' fields on the form.
                ColumnNumber2 = String.Format("{0:D2}", count + 1)

                rowItem = b04Kasan.M_HtsB04KasanMeisai(count)
                ReportText(Report, "KasanMeisaiKbn(" & ColumnNumber2 & ")", rowItem.NKasanMeisaiKbn)
                ReportText(Report, "KasanMeisaiSogaku(" & ColumnNumber2 & ")", HtsReportCommon.NRSetFormat(rowItem.NKasanMeisaiSogaku, "#,###,###,###,###", 19, True))
                ReportText(Report, "KasanMeisaiRyuho(" & ColumnNumber2 & ")", HtsReportCommon.NRSetFormat(rowItem.NKasanMeisaiRyuho, "#,###,###,###,###", 19, True))
                ReportText(Report, "KasanMeisaiShagaiKbn(" & ColumnNumber2 & ")", rowItem.NKasanMeisaiShagaiKbn)
                ReportText(Report, "KasanMeisaiShagaiKingaku(" & ColumnNumber2 & ")", HtsReportCommon.NRSetFormat(rowItem.NKasanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
            Next

            ' Slot 02 is the add-side line filled below, both for a single detail row and for the
            ' continuation-sheet subtotal.
            ColumnNumber2 = String.Format("{0:D2}", 2)
            ' 次葉移管でないのとき
            If Not JiyoKasan Then
                ' Only a lone add-side row is printed here. With two or more rows and JiyoKasan
                ' False, nothing is written to slot 02.
                If 1 = b04Kasan.M_HtsB04KasanMeisai.Count Then
                    ' Count - 1 is 0 here, so this is the only row, and it may be CheckDataSet's
                    ' placeholder with ID 0.
                    Dim rowItem2 As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow = b04Kasan.M_HtsB04KasanMeisai(b04Kasan.M_HtsB04KasanMeisai.Count - 1)
                    ReportText(Report, "KasanMeisaiKbn(" & ColumnNumber2 & ")", rowItem2.NKasanMeisaiKbn)
                    ReportText(Report, "KasanMeisaiSogaku(" & ColumnNumber2 & ")", HtsReportCommon.NRSetFormat(rowItem2.NKasanMeisaiSogaku, "#,###,###,###,###", 19, True))
                    ReportText(Report, "KasanMeisaiRyuho(" & ColumnNumber2 & ")", HtsReportCommon.NRSetFormat(rowItem2.NKasanMeisaiRyuho, "#,###,###,###,###", 19, True))
                    ReportText(Report, "KasanMeisaiShagaiKbn(" & ColumnNumber2 & ")", rowItem2.NKasanMeisaiShagaiKbn)
                    Dim wkKasanMeisaiShagaiKbn As String
                    wkKasanMeisaiShagaiKbn = rowItem2.KasanMeisaiShagaiKbn.Replace("　", "")
                    wkKasanMeisaiShagaiKbn = wkKasanMeisaiShagaiKbn.Replace(" ", "")
                    ' An exact "※" sends the outflow amount to the Soto field instead of the plain
                    ' one; exactly one of the two fields receives the amount.
                    If wkKasanMeisaiShagaiKbn = "※" Then
                        ReportText(Report, "KasanMeisaiShagaiKingakuSoto(" & ColumnNumber2 & ")", HtsReportCommon.NRSetFormat(rowItem2.NKasanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
                    Else
                        ReportText(Report, "KasanMeisaiShagaiKingaku(" & ColumnNumber2 & ")", HtsReportCommon.NRSetFormat(rowItem2.NKasanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
                    End If


                End If
            Else
                ' With JiyoKasan True and all four subtotals zero, slot 02 is left empty rather
                ' than showing a zero subtotal line.
                If (0 = b04.M_HtsB04(0).KasanJiyoTotalSogaku) AndAlso (0 = b04.M_HtsB04(0).KasanJiyoTotalRyuho) AndAlso (0 = b04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki) AndAlso (0 = b04.M_HtsB04(0).KasanJiyoTotalShagaiKingaku) Then
                    '計用なし（全て0の場合は出力対象外）
                Else
                    ' A fixed caption takes the place of the detail label whenever the subtotal is
                    ' shown.
                    ReportText(Report, "KasanMeisaiKbn(" & ColumnNumber2 & ")", "（次　葉　小　計）")
                    ReportText(Report, "KasanMeisaiSogaku(" & ColumnNumber2 & ")", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanJiyoTotalSogaku, "#,###,###,###,###", 19, True))
                    ReportText(Report, "KasanMeisaiRyuho(" & ColumnNumber2 & ")", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanJiyoTotalRyuho, "#,###,###,###,###", 19, True))
                    ' The Soto amount and the 外※ class are written only for a non-zero Sotogaki
                    ' subtotal, while the ordinary outflow amount is always written in this
                    ' branch.
                    If b04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki <> 0 Then
                        ReportText(Report, "KasanMeisaiShagaiKingakuSoto(" & ColumnNumber2 & ")", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanJiyoTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
                    End If
                    If b04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki <> 0 Then
                        ReportText(Report, "KasanMeisaiShagaiKbn(" & ColumnNumber2 & ")", "外※")
                    End If
                    ReportText(Report, "KasanMeisaiShagaiKingaku(" & ColumnNumber2 & ")", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NKasanJiyoTotalShagaiKingaku, "#,###,###,###,###", 19, True))
                End If
            End If

#End Region

#Region "減算項目"
            ' 金額明細(減算)
            ' 次葉移管でないのとき
            If Not JiyoGensan Then
                ' The subtract side has a single slot, 01, filled from row 0, which CheckDataSet
                ' guarantees exists; further subtract-side rows are not printed on this form.
                ReportText(Report, "GenzanMeisaiKbn(01)", b04Gensan.M_HtsB04GenzanMeisai(0).NGenzanMeisaiKbn)
                ReportText(Report, "GenzanMeisaiSogaku(01)", HtsReportCommon.NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(0).NGenzanMeisaiSogaku, "#,###,###,###,###", 19, True))
                ReportText(Report, "GenzanMeisaiRyuho(01)", HtsReportCommon.NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(0).NGenzanMeisaiRyuho, "#,###,###,###,###", 19, True))
                ReportText(Report, "GenzanMeisaiShagaiKbn(01)", b04Gensan.M_HtsB04GenzanMeisai(0).NGenzanMeisaiShagaiKbn)
                Dim wkGenzanMeisaiShagaiKbn As String
                ' Same space stripping and exact "※" test as on the add side, choosing between
                ' GenzanMeisaiShagaiKingakuSoto(01) and GenzanMeisaiShagaiKingaku(01).
                wkGenzanMeisaiShagaiKbn = b04Gensan.M_HtsB04GenzanMeisai(0).GenzanMeisaiShagaiKbn.Replace("　", "")
                wkGenzanMeisaiShagaiKbn = wkGenzanMeisaiShagaiKbn.Replace(" ", "")
                If wkGenzanMeisaiShagaiKbn = "※" Then
                    ReportText(Report, "GenzanMeisaiShagaiKingakuSoto(01)", HtsReportCommon.NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(0).NGenzanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(Report, "GenzanMeisaiShagaiKingaku(01)", HtsReportCommon.NRSetFormat(b04Gensan.M_HtsB04GenzanMeisai(0).NGenzanMeisaiShagaiKingaku, "#,###,###,###,###", 19, True))
                End If
            Else
                ' In continuation mode, all-zero subtotals leave slot 01 empty.
                If (0 = b04.M_HtsB04(0).GenzanJiyoTotalSogaku) AndAlso (0 = b04.M_HtsB04(0).GenzanJiyoTotalRyuho) AndAlso (0 = b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki) AndAlso (0 = b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingaku) Then
                    '計用なし（全て0の場合は出力対象外）
                Else
                    ' The subtotal caption replaces the detail label, and its Sotogaki amount and
                    ' 外※ class are written only when that subtotal is non-zero.
                    ReportText(Report, "GenzanMeisaiKbn(01)", "（次　葉　小　計）")
                    ReportText(Report, "GenzanMeisaiSogaku(01)", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanJiyoTotalSogaku, "#,###,###,###,###", 19, True))
                    ReportText(Report, "GenzanMeisaiRyuho(01)", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanJiyoTotalRyuho, "#,###,###,###,###", 19, True))
                    If b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki <> 0 Then
                        ReportText(Report, "GenzanMeisaiShagaiKingakuSoto(01)", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanJiyoTotalShagaiKingakuSotogaki, "#,###,###,###,###", 19, True))
                    End If
                    If b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki <> 0 Then
                        ReportText(Report, "GenzanMeisaiShagaiKbn(01)", "外※")
                    End If
                    ReportText(Report, "GenzanMeisaiShagaiKingaku(01)", HtsReportCommon.NRSetFormat(b04.M_HtsB04(0).NGenzanJiyoTotalShagaiKingaku, "#,###,###,###,###", 19, True))
                End If
            End If

#End Region
            ' The DEN- fields, the fixed literal in DEN-TEKIYONENDO and OkinawaSpecialAreaKbn are
            ' written only here. When Etax is False, none of them are set.
            If ReportCommonInfo.Instance.Etax Then
                '次葉の小計が全て0の場合は明細の区分を出力
                If (0 = b04.M_HtsB04(0).KasanJiyoTotalSogaku) AndAlso (0 = b04.M_HtsB04(0).KasanJiyoTotalRyuho) AndAlso (0 = b04.M_HtsB04(0).KasanJiyoTotalShagaiKingakuSotogaki) AndAlso (0 = b04.M_HtsB04(0).KasanJiyoTotalShagaiKingaku) Then

                    ' This test does not look at JiyoKasan. It runs whenever the add-side
                    ' subtotals are all zero and there is exactly one add-side row, and with more
                    ' rows no DEN- add-side class is written.
                    If b04Kasan.M_HtsB04KasanMeisai.Count = 1 Then
                        With b04Kasan.M_HtsB04KasanMeisai(b04Kasan.M_HtsB04KasanMeisai.Count - 1)
                            ' Here a "※" anywhere in the class selects the Soto field, so "外※"
                            ' also goes to Soto. The printed slot above used an exact match after
                            ' stripping spaces instead.
                            If .KasanMeisaiShagaiKbn.IndexOf("※") <> -1 Then
                                ReportText(Report, "DEN-KasanMeisaiShagaiKbnSoto(02)", .NKasanMeisaiShagaiKbn)
                            Else
                                ReportText(Report, "DEN-KasanMeisaiShagaiKbn(02)", .NKasanMeisaiShagaiKbn)
                            End If
                        End With
                    End If

                Else
                    With b04.M_HtsB04(0)
                        ' With a non-zero subtotal, the continuation-sheet class decides. Any "※"
                        ' writes the literal 外※ to the Soto field instead of the stored text.
                        If .KasanJiyoTotalShagaiKbn.IndexOf("※") <> -1 Then
                            ReportText(Report, "DEN-KasanMeisaiShagaiKbnSoto(02)", "外※")
                        Else
                            ReportText(Report, "DEN-KasanMeisaiShagaiKbn(02)", .NKasanJiyoTotalShagaiKbn)
                        End If
                    End With
                End If

                '次葉の小計が全て0の場合は明細の区分を出力
                If (0 = b04.M_HtsB04(0).GenzanJiyoTotalSogaku) AndAlso (0 = b04.M_HtsB04(0).GenzanJiyoTotalRyuho) AndAlso (0 = b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingakuSotogaki) AndAlso (0 = b04.M_HtsB04(0).GenzanJiyoTotalShagaiKingaku) Then
                    ' Row 0 always exists after CheckDataSet, so the subtract side needs no count
                    ' check before reading it.
                    With b04Gensan.M_HtsB04GenzanMeisai(0)
                        If .GenzanMeisaiShagaiKbn.IndexOf("※") <> -1 Then
                            ReportText(Report, "DEN-GenzanMeisaiShagaiKbnSoto(01)", .NGenzanMeisaiShagaiKbn)
                        Else
                            ReportText(Report, "DEN-GenzanMeisaiShagaiKbn(01)", .NGenzanMeisaiShagaiKbn)
                        End If
                    End With
                Else
                    With b04.M_HtsB04(0)
                        ' Same rule as on the add side: a subtotal class containing "※" becomes
                        ' the literal 外※ in the Soto field, otherwise the stored class goes to the
                        ' plain field.
                        If .GenzanJiyoTotalShagaiKbn.IndexOf("※") <> -1 Then
                            ReportText(Report, "DEN-GenzanMeisaiShagaiKbnSoto(01)", "外※")
                        Else
                            ReportText(Report, "DEN-GenzanMeisaiShagaiKbn(01)", .NGenzanJiyoTotalShagaiKbn)
                        End If

                    End With
                End If
                ' Written with Report.Text directly, so unlike ReportText no -S twin receives this
                ' value.
                Report.Text("DEN-TEKIYONENDO", "令七・四・一")

                '所得がゼロの場合は該当しないため、1で固定で出力
                If b03x01.M_HtsB03x01(0).ShotokuChoseiEkikinSannyugaku = 0 Then
                    ReportText(Report, "OkinawaSpecialAreaKbn", "1")
                Else
                    ReportText(Report, "OkinawaSpecialAreaKbn", "2")
                End If

            End If

        End Sub

        ''' <summary>
        ''' Every field write in this class except DEN-TEKIYONENDO goes through here. The value is
        ''' written unchanged to objname and to objname with "-S" appended, so renaming a field
        ''' affects both objects.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
            report.Text(objname & "-S", value) '添字付きのObjectもある帳票のため、念のため出力
        End Sub

        ''' <summary>
        ''' 年月日を日本式年号に変換する
        ''' </summary>
        ''' <param name="dt"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function CreateDataStringYear(ByVal dt As Object) As String
            ' A DBNull value returns a fixed placeholder string without conversion. Any other
            ' value goes through CDate, so it must be a Date or convertible to one.
            If dt Is DBNull.Value Then
                Return "元.."
            End If

            ' The era value supplies Era, Year, Month and Day, which are joined below with "."
            ' separators.
            Dim du As New DateUtil
            Dim era As New JapaneseEra
            era = du.ToJapaneseEra(CDate(dt))

            ' Year 1 of an era is written with 元 instead of a number, giving the era name, 元, then
            ' the padded month and day.
            If era.Year = 1 Then
                ' RSet pads month and day on the left to two characters, so month 3 becomes a
                ' space followed by 3.
                Return era.Era + "元." + RSet(era.Month.ToString("##"), 2) + "." + RSet(era.Day.ToString("##"), 2)
            End If
            ' Other years are padded the same way. Year 12, month 3, day 5 gives the era name
            ' followed by "12. 3. 5", each part two characters wide.
            Return era.Era + RSet(era.Year.ToString("##"), 2) + "." + RSet(era.Month.ToString("##"), 2) + "." + RSet(era.Day.ToString("##"), 2)
        End Function

#End Region

    End Class

End Namespace
