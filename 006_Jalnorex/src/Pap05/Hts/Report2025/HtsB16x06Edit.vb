' Prints one report form from five typed tables: common client info, basic info, the single row
' holding the totals, and two detail lists, one under the Kinto name and one under the Ichiji
' name. OutputEdit pulls the tables out of info.Data, records whether any detail row has a
' ShishutsuGaku value, and works out how many four-slot pages are needed. It then opens one form
' per page. EditDataSet fills each page and returns the next page index, which drives the loop.
' The rows of both lists that share an index print side by side, the totals go in slot 04 of the
' last page, and blank padding rows are added wherever one list is shorter than the other.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025

Namespace Pap05.Hts.Report2025

<ClassVersion("11.3.0")>
Public Class HtsB16x06Edit
    Inherits EditBase

#Region "クラス内定数"
    Const ClassName As String = "HtsB16x06Edit"
#End Region


#Region "帳票モジュール"
    ''' <summary>
    ''' Remainder of the detail count divided by four. OutputEdit sets it and EditDataSet reads it
    ''' on the last page, where both of its branches write the page's detail rows followed by the
    ''' totals row.
    ''' </summary>
    Dim amari As Integer = 0
    ''' <summary>
    ''' Zero-based index of the last page. OutputEdit prints pages 0 through pagecnt, and
    ''' EditDataSet writes the totals row only on the page whose index equals this value.
    ''' </summary>
    Dim pagecnt As Integer = 0

    ''' <summary>
    ''' 明細の存在有無
    ''' </summary>
    Private isKintoExistence As Boolean = False
    ''' <summary>
    ''' Set to True by CheckMeisaiExistence when at least one row of the matching list has a
    ''' ShishutsuGaku value. EditDataSetb16x06MeisaiGoukei writes the totals label for a list only
    ''' when its flag is True and writes an empty label otherwise. Nothing in this class sets the
    ''' flags back to False.
    ''' </summary>
    Private isIchijiExistence As Boolean = False
#End Region

    ''' <summary>
    ''' 印刷対象データの抽出と雛形の選択、改ページ制御等を行います
    ''' </summary>
    ''' <param name="Report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        '共通情報
        Dim common As New CmmKomonsakiInfoData
        ' Each typed dataset is filled by merging the table of the same name from info.Data. A
        ' missing or empty table leaves the typed table with zero rows, and CheckDataSet later
        ' adds a placeholder row for that case.
        common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))

        '基本情報
        Dim htsBasic As New HtsBasicInfoData
        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))

        Dim b16x06 As New HtsB16x06Data
        b16x06.Merge(info.Data.Tables("M_HtsB16x06"))

        Dim b16x06Kintomeisai As New HtsB16x06KintoMeisaiData
        b16x06Kintomeisai.Merge(info.Data.Tables("M_HtsB16x06KintoMeisai"))
        Dim b16x06Ichijimeisai As New HtsB16x06IchijiMeisaiData
        b16x06Ichijimeisai.Merge(info.Data.Tables("M_HtsB16x06IchijiMeisai"))

        Dim kintoCnt As Integer
        Dim ichijiCnt As Integer
        Dim strKeyMeisai As String
        Dim i As Integer = 0

        strKeyMeisai = String.Empty

        ' Both counts are taken before CheckDataSet adds its placeholder rows, so an empty list
        ' counts 0 here. EditDataSetb16x06Meisai counts again at print time and sees the
        ' placeholder.
        kintoCnt = b16x06Kintomeisai.M_HtsB16x06KintoMeisai.Count()           ' 繰上償還期間限度額等の明細数
        ichijiCnt = b16x06Ichijimeisai.M_HtsB16x06IchijiMeisai.Count()        ' 一時償還金の償還金等の明細数
        '明細の存在チェック
        CheckMeisaiExistence(b16x06Kintomeisai, b16x06Ichijimeisai)
        '＜明細ページ数決定＞
        Dim repetitionCount As Integer = 0
        ' The two lists print in parallel: row n of each list shares slot n on the same page. The
        ' number of pages therefore follows whichever list is longer.
        If kintoCnt < ichijiCnt Then
            repetitionCount = ichijiCnt
        Else
            repetitionCount = kintoCnt
        End If

        ' Each page has four slots, and the totals row always takes slot 04 of the last page. The
        ' last page index is therefore repetitionCount \ 4. For example, 3 rows give index 0, one
        ' page with the totals in slot 04. Four rows give index 1, because all four slots of page
        ' 0 are full and the totals move to page 1. Seven rows give index 1, with rows 4 to 6 and
        ' the totals on page 1.
        If repetitionCount <= 3 Then
            pagecnt = 0
            ' 繰上償還期間限度額等の明細あまり
            amari = b16x06Kintomeisai.M_HtsB16x06KintoMeisai.Count() Mod 4
        Else
            pagecnt = repetitionCount \ 4
            'あまり部分
            amari = repetitionCount Mod 4

        End If
        ' Runs pagecnt + 1 times. The counter i changes only through the value EditDataSet
        ' returns, so that return must stay one more than the page just printed or the loop never
        ' ends.
        While i <= pagecnt
            ' Each page opens its own form. The Finally block closes the form even when writing
            ' the page throws, so a failed page never leaves a form open.
            Report.FormOpen("CORHTG60_2", False)
            Try
                '最初の1回のみ
                If 0 = i Then
                    ' Runs once, before any row is read. It makes sure every table has at least
                    ' one row, which IsShukushoLayer and the totals writer need because they read
                    ' b16x06.M_HtsB16x06(0) directly. It also merges the tables, with any added
                    ' rows, back into info.Data.
                    CheckDataSet(info.Data, common, b16x06, htsBasic, b16x06Kintomeisai, b16x06Ichijimeisai)
                    'レイヤーの設定
                    If Jalnorex.Pap05.Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui = Jalnorex.Pap05.Framework.Report.Engine.PrintSyurui.Shukusho Then
                        ' Layer "A,C" is used when every amount checked by IsShukushoLayer lies
                        ' within the amount limits, and "B,C" when at least one amount is outside
                        ' them.
                        If IsShukushoLayer(info.Data, b16x06, b16x06Kintomeisai, b16x06Ichijimeisai) Then
                            strKeyMeisai = "A,C"
                        Else
                            strKeyMeisai = "B,C"
                        End If
                    End If
                End If
                ' strKeyMeisai is set only during the first page, so later pages reuse the same
                ' layer setting.
                Report.LayerSet(strKeyMeisai)
                '帳票の設置開始座標（左上）を設定します
                PositionSetting(Report, info)

                '帳票レイアウトに個々のデータを出力します
                i = EditDataSet(Report, info, i, common, b16x06, htsBasic, b16x06Kintomeisai, b16x06Ichijimeisai)
            Finally
                Report.FormClose()
            End Try
        End While

        ' The typed datasets are released only after every page has been written, because each
        ' page reads from them and padding rows may be added to the detail tables along the way.
        common.Dispose()
        htsBasic.Dispose()
        b16x06.Dispose()
        b16x06Kintomeisai.Dispose()
        b16x06Ichijimeisai.Dispose()
    End Sub

    ''' <summary>
    ''' データの存在をチェックする
    ''' <para>
    ''' チェック内容：
    ''' 　支出額が入力された明細が存在するかをしらべる。
    ''' </para>
    ''' </summary>
    ''' <param name="b16x06Kintomeisai"></param>
    ''' <param name="b16x06Ichijimeisai"></param>
    ''' <remarks></remarks>
    Private Sub CheckMeisaiExistence(ByVal b16x06Kintomeisai As HtsB16x06KintoMeisaiData, ByVal b16x06Ichijimeisai As HtsB16x06IchijiMeisaiData)
        ' Each loop stops at the first row whose ShishutsuGaku is not null. A list with no such
        ' row, or with no rows at all, leaves its flag unchanged.
        Dim i As Integer = 0
        For i = 0 To b16x06Kintomeisai.M_HtsB16x06KintoMeisai.Count() - 1
            If Not b16x06Kintomeisai.M_HtsB16x06KintoMeisai(i).IsShishutsuGakuNull() Then
                isKintoExistence = True
                Exit For
            End If
        Next

        For i = 0 To b16x06Ichijimeisai.M_HtsB16x06IchijiMeisai.Count() - 1
            If Not b16x06Ichijimeisai.M_HtsB16x06IchijiMeisai(i).IsShishutsuGakuNull() Then
                isIchijiExistence = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' 桁数内に全てのデータが収まっているかを判定する
    ''' <para>繰上償還期間限度額等の明細</para>
    ''' <para>一時償還金の償還金等の明細</para>
    ''' <para>合計</para>
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="b16x06"></param>
    ''' <param name="b16x06Kintomeisai"></param>
    ''' <param name="b16x06Ichijimeisai"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsShukushoLayer(ByVal ds As DataSet, ByVal b16x06 As HtsB16x06Data, ByVal b16x06Kintomeisai As HtsB16x06KintoMeisaiData, ByVal b16x06Ichijimeisai As HtsB16x06IchijiMeisaiData) As Boolean


        '金額の桁数の上限・下限を設定する
        Dim limitMaxVal As Decimal = 999999999999D
        ' The upper bound has twelve nines and the lower bound is minus eleven nines. Both bounds
        ' are inclusive because the checks below use a strict comparison.
        Dim limitMinVal As Decimal = -99999999999D

        '帳票固有の入力チェックを行う(文字数チェック以外)
        Return IsOutGakuLengthOther(limitMaxVal, limitMinVal, b16x06, b16x06Kintomeisai, b16x06Ichijimeisai)
    End Function

    ''' <summary>
    ''' 桁数内に全てのデータが収まっているかを判定する
    ''' <para>繰上償還期間限度額等の明細</para>
    ''' <para>一時償還金の償還金等の明細</para>
    ''' <para>合計</para>
    ''' </summary>
    ''' <param name="limitMaxVal"></param>
    ''' <param name="limitMinVal"></param>
    ''' <param name="b16x06"></param>
    ''' <param name="b16x06Kintomeisai"></param>
    ''' <param name="b16x06Ichijimeisai"></param>
    ''' <remarks></remarks>
    Private Function IsOutGakuLengthOther(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal b16x06 As HtsB16x06Data, _
                            ByVal b16x06Kintomeisai As HtsB16x06KintoMeisaiData, ByVal b16x06Ichijimeisai As HtsB16x06IchijiMeisaiData) As Boolean
        '対象レコードをセット
        Dim kmstr As HtsB16x06KintoMeisaiData = b16x06Kintomeisai
        ' Every amount column of every Kinto row is compared with the bounds, and the method
        ' returns False at the first value outside them.
        Dim cnt As Integer = 0         'カウンター用

        '【繰上償還額等の明細】の桁数チェック
        For cnt = 0 To b16x06Kintomeisai.M_HtsB16x06KintoMeisai.Count() - 1
            ' Example: 999,999,999,999 passes the upper check, 1,000,000,000,000 fails it, and
            ' -100,000,000,000 fails the lower check.
            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).ShishutsuGaku) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).ShishutsuGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).TokiShokyakuLimit) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).TokiShokyakuLimit < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).SpecialShokyakuLimitGakuSoto) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).SpecialShokyakuLimitGakuSoto < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).SpecialShokyakuLimitGaku) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).SpecialShokyakuLimitGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).ZenkiKurikoshiFusokuGaku) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).ZenkiKurikoshiFusokuGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).TokiShokyakuLimitGakuTotal) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).TokiShokyakuLimitGakuTotal < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).TokiShokyakuGaku) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).TokiShokyakuGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).ShokyakuFusokuGaku) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).ShokyakuFusokuGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).ShokyakuChokaGaku) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).ShokyakuChokaGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).ZenkiKurikoshiGakuSoto) _
                 OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).ZenkiKurikoshiGakuSoto < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).ZenkiKurikoshiGaku) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).ZenkiKurikoshiGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).TokiKurikoshiGaku) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).TokiKurikoshiGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).YokukiKurikoshiGaku) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).YokukiKurikoshiGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).YokukiKurikoshiFusokuGaku) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).YokukiKurikoshiFusokuGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).TokiKirisuteFusokuGaku) _
                                    OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).TokiKirisuteFusokuGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).SashihikiYokukiKurikoshiGaku) _
                     OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).SashihikiYokukiKurikoshiGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).YokukiKurikoshiFusokuGakuZenki) _
                        OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).YokukiKurikoshiFusokuGakuZenki < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).YokukiKurikoshiFusokuGakuToki) _
                        OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).YokukiKurikoshiFusokuGakuToki < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < kmstr.M_HtsB16x06KintoMeisai(cnt).GappeiShokyakuFusokuGaku) _
                        OrElse (kmstr.M_HtsB16x06KintoMeisai(cnt).GappeiShokyakuFusokuGaku < limitMinVal) Then
                Return False
            End If
        Next

        'object解放
        kmstr = Nothing

        '一時償還金の償還金
        Dim in1jmst As HtsB16x06IchijiMeisaiData = b16x06Ichijimeisai
        Dim in1cnt As Integer = 0
        ' Applies the same inclusive bounds check to the five amount columns of each Ichiji row.
        For in1cnt = 0 To b16x06Ichijimeisai.M_HtsB16x06IchijiMeisai.Count() - 1
            If (limitMaxVal < in1jmst.M_HtsB16x06IchijiMeisai(in1cnt).ShishutsuGaku) _
                        OrElse (in1jmst.M_HtsB16x06IchijiMeisai(in1cnt).ShishutsuGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < in1jmst.M_HtsB16x06IchijiMeisai(in1cnt).ZenkiShokyakuGakuSoto) _
                        OrElse (in1jmst.M_HtsB16x06IchijiMeisai(in1cnt).ZenkiShokyakuGakuSoto < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < in1jmst.M_HtsB16x06IchijiMeisai(in1cnt).ZenkiShokyakuGaku) _
                        OrElse (in1jmst.M_HtsB16x06IchijiMeisai(in1cnt).ZenkiShokyakuGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < in1jmst.M_HtsB16x06IchijiMeisai(in1cnt).TokiShokyakuGaku) _
                        OrElse (in1jmst.M_HtsB16x06IchijiMeisai(in1cnt).TokiShokyakuGaku < limitMinVal) Then
                Return False
            End If

            If (limitMaxVal < in1jmst.M_HtsB16x06IchijiMeisai(in1cnt).KimatsuChoboGaku) _
                        OrElse (in1jmst.M_HtsB16x06IchijiMeisai(in1cnt).KimatsuChoboGaku < limitMinVal) Then
                Return False
            End If
        Next

        'object解放
        in1jmst = Nothing

        '【合計】項目の桁数チェック
        Dim b16x06mstr As HtsB16x06Data.M_HtsB16x06Row = b16x06.M_HtsB16x06(0)
        ' The totals live in the first row of the b16x06 table. This row exists because
        ' CheckDataSet runs first in OutputEdit.
        If (limitMaxVal < b16x06mstr.KintoShishutsuTotal) OrElse (b16x06mstr.KintoShishutsuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoTokiShokyakuLimitTotal) OrElse (b16x06mstr.KintoTokiShokyakuLimitTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoSpecialShokyakuLimitGakuTotalSoto) OrElse (b16x06mstr.KintoSpecialShokyakuLimitGakuTotalSoto < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoSpecialShokyakuLimitGakuTotal) OrElse (b16x06mstr.KintoSpecialShokyakuLimitGakuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoZenkiKurikoshiFusokuGakuTotal) OrElse (b16x06mstr.KintoZenkiKurikoshiFusokuGakuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoTokiShokyakuLimitGakuTotalTotal) OrElse (b16x06mstr.KintoTokiShokyakuLimitGakuTotalTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoTokiShokyakuTotal) OrElse (b16x06mstr.KintoTokiShokyakuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoShokyakuFusokuTotal) OrElse (b16x06mstr.KintoShokyakuFusokuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoShokyakuChokaTotal) OrElse (b16x06mstr.KintoShokyakuChokaTotal < limitMinVal) Then
            Return False
        End If

        '外数
        If (limitMaxVal < b16x06mstr.KintoZenkiKurikoshiTotalSoto) OrElse (b16x06mstr.KintoZenkiKurikoshiTotalSoto < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoZenkiKurikoshiTotal) OrElse (b16x06mstr.KintoZenkiKurikoshiTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoTokiKurikoshiTotal) OrElse (b16x06mstr.KintoTokiKurikoshiTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoYokukiKurikoshiTotal) OrElse (b16x06mstr.KintoYokukiKurikoshiTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoYokukiKurikoshiFusokuGakuTotal) OrElse (b16x06mstr.KintoYokukiKurikoshiFusokuGakuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoTokiKirisuteFusokuGakuTotal) OrElse (b16x06mstr.KintoTokiKirisuteFusokuGakuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoSashihikiYokukiKurikoshiGakuTotal) OrElse (b16x06mstr.KintoSashihikiYokukiKurikoshiGakuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoYokukiKurikoshiFusokuGakuZenkiTotal) OrElse (b16x06mstr.KintoYokukiKurikoshiFusokuGakuZenkiTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoYokukiKurikoshiFusokuGakuTokiTotal) OrElse (b16x06mstr.KintoYokukiKurikoshiFusokuGakuTokiTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.KintoGappeiShokyakuFusokuGakuTotal) OrElse (b16x06mstr.KintoGappeiShokyakuFusokuGakuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.IchijiShishutsuTotal) OrElse (b16x06mstr.IchijiShishutsuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.IchijiZenkiShokyakuTotalSoto) OrElse (b16x06mstr.IchijiZenkiShokyakuTotalSoto < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.IchijiZenkiShokyakuTotal) OrElse (b16x06mstr.IchijiZenkiShokyakuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.IchijiTokiShokyakuTotal) OrElse (b16x06mstr.IchijiTokiShokyakuTotal < limitMinVal) Then
            Return False
        End If

        If (limitMaxVal < b16x06mstr.IchijiKimatsuChoboTotal) OrElse (b16x06mstr.IchijiKimatsuChoboTotal < limitMinVal) Then
            Return False
        End If

        'object解放
        b16x06mstr = Nothing

        ' Reached only when every detail amount and every total lies within the bounds.
        Return True
    End Function

    ''' <summary>
    ''' 帳票テーブルからマッピングテーブルを作成する
    ''' <para>帳票テーブルからマッピングテーブルを作成する</para>
    ''' </summary>
    ''' <param name="Report"></param>
    ''' <param name="info"></param>
    ''' <param name="meisaiId"></param>
    ''' <param name="b16x06"></param>
    ''' <remarks></remarks>
    Public Function EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal meisaiId As Integer, _
            ByVal common As CmmKomonsakiInfoData, _
            ByVal b16x06 As HtsB16x06Data, _
            ByVal htsBasic As HtsBasicInfoData, _
            ByVal b16x06KintoMeisai As HtsB16x06KintoMeisaiData, _
            ByVal b16x06IchijiMeisai As HtsB16x06IchijiMeisaiData) As Integer
        ' The header (start and end business years and the client name) is written on every page,
        ' not only the first.
        EditDataSetb16x06(Report, common, b16x06, htsBasic, meisaiId)
        '合計等の出力
        If pagecnt = meisaiId Then
            If amari = 0 Then
                '＜繰上償還期間限度額等の明細の枠0個場合＞
                EditDataSetb16x06Meisai(Report, b16x06, b16x06KintoMeisai, b16x06IchijiMeisai, meisaiId)
                EditDataSetb16x06MeisaiGoukei(Report, b16x06, meisaiId)
            Else
                '＜繰上償還期間限度額等の明細以外のあまり枠がある場合＞
                EditDataSetb16x06Meisai(Report, b16x06, b16x06KintoMeisai, b16x06IchijiMeisai, meisaiId)
                EditDataSetb16x06MeisaiGoukei(Report, b16x06, meisaiId)
            End If
        Else
            '＜繰上償還期間限度額等の明細以外枠数の場合＞
            EditDataSetb16x06Meisai(Report, b16x06, b16x06KintoMeisai, b16x06IchijiMeisai, meisaiId)
        End If
        ' The page index is passed by value, so the caller sees the next index only through this
        ' return value.
        meisaiId = meisaiId + 1
        Return meisaiId
    End Function
    ''' <summary>
    ''' 必要なレコードがない場合は追加します
    ''' <para>１年度あたりのレコードは１つしか利用しないため、１レコード分のデータがあるかを確認し</para>
    ''' <para>なければ追加します</para>
    ''' </summary>
    ''' <param name="ds">帳票テーブルより作成したデータセット(のコピー)</param>
    ''' <param name="common">所属情報</param>
    ''' <param name="b16x06">各帳票テーブル</param>
    ''' <param name="htsBasic"></param>
    ''' <param name="b16x06KintoMeisai"></param>
    ''' <param name="b16x06IchijiMeisai"></param>
    ''' <remarks></remarks>
    Private Sub CheckDataSet(ByVal ds As DataSet, ByVal common As CmmKomonsakiInfoData, _
                             ByVal b16x06 As HtsB16x06Data, _
                             ByVal htsBasic As HtsBasicInfoData, _
                             ByVal b16x06KintoMeisai As HtsB16x06KintoMeisaiData, _
                             ByVal b16x06IchijiMeisai As HtsB16x06IchijiMeisaiData)
        ' For each table that is empty, adds one row keyed by the current JimushoID and NaibuID so
        ' that later code always finds a row to read. A table that already has rows is left
        ' unchanged.
        If 0 = common.M_CmmKomonsakiInfo.Count Then
            '共通データの作成
            Dim newData As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
            newData.JimushoID = UserContext.JimushoID
            newData.NaibuID = UserContext.Komonsaki.NaibuID
            common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(newData)
        End If

        If 0 = htsBasic.M_HtsBasicInfo.Count Then

            '基本データの作成
            Dim hsRow As HtsBasicInfoData.M_HtsBasicInfoRow
            hsRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
            hsRow.JimushoID = UserContext.JimushoID
            hsRow.NaibuID = UserContext.Komonsaki.NaibuID
            htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(hsRow)
        End If

        If 0 = b16x06.M_HtsB16x06.Count Then
            'データレコードがない場合にデータレコードを作成する

            Dim b16x06NewRow As HtsB16x06Data.M_HtsB16x06Row = b16x06.M_HtsB16x06.NewM_HtsB16x06Row()
            b16x06NewRow.JimushoID = UserContext.JimushoID
            b16x06NewRow.NaibuID = UserContext.Komonsaki.NaibuID

            b16x06.M_HtsB16x06.AddM_HtsB16x06Row(b16x06NewRow)
        End If

        If 0 = b16x06KintoMeisai.M_HtsB16x06KintoMeisai.Count Then
            '繰上償還期間限度額等の明細データの作成

            Dim b16x06KintomeisaiNewRow As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow = b16x06KintoMeisai.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow()
            b16x06KintomeisaiNewRow.JimushoID = UserContext.JimushoID
            b16x06KintomeisaiNewRow.NaibuID = UserContext.Komonsaki.NaibuID
            ' A placeholder detail row gets MeisaiID 0. This is the same value getMaxMeisaiID() +
            ' 1 produces for an empty table.
            b16x06KintomeisaiNewRow.MeisaiID = 0

            b16x06KintoMeisai.M_HtsB16x06KintoMeisai.AddM_HtsB16x06KintoMeisaiRow(b16x06KintomeisaiNewRow)
        End If

        If 0 = b16x06IchijiMeisai.M_HtsB16x06IchijiMeisai.Count Then
            '一時償還金の償還等の明細データの作成
            Dim b16x06IchijimeisaiNewRow As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow = b16x06IchijiMeisai.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow()
            b16x06IchijimeisaiNewRow.JimushoID = UserContext.JimushoID
            b16x06IchijimeisaiNewRow.NaibuID = UserContext.Komonsaki.NaibuID
            b16x06IchijimeisaiNewRow.MeisaiID = 0

            b16x06IchijiMeisai.M_HtsB16x06IchijiMeisai.AddM_HtsB16x06IchijiMeisaiRow(b16x06IchijimeisaiNewRow)
        End If

        ' Copies the possibly extended tables back into the caller's DataSet so that it also
        ' contains the placeholder rows.
        ds.Merge(common.M_CmmKomonsakiInfo)
        ds.Merge(htsBasic.M_HtsBasicInfo)
        ds.Merge(b16x06.M_HtsB16x06)
        ds.Merge(b16x06KintoMeisai.M_HtsB16x06KintoMeisai)
        ds.Merge(b16x06IchijiMeisai.M_HtsB16x06IchijiMeisai)
    End Sub
    ''' <summary>
    ''' EditDataSetb16x06
    ''' </summary>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub EditDataSetb16x06(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, _
            ByVal b16x06 As HtsB16x06Data, _
            ByVal htsBasic As HtsBasicInfoData, _
            ByVal meisaiId As Integer)
        ' Both fiscal-year bounds are formatted by HtsReportCommon.CreateDateString, with both
        ' flags set to False.
        ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
    End Sub
    ''' <summary>
    ''' EditDataSetb16x06Meisai
    ''' </summary>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub EditDataSetb16x06Meisai(ByVal report As EngineBase, ByVal b16x06 As HtsB16x06Data, ByVal b16x06KintoMeisai As HtsB16x06KintoMeisaiData, ByVal b16x06IchijiMeisai As HtsB16x06IchijiMeisaiData, ByVal meisaiId As Integer)
        '繰上償還額等の明細カウント
        Dim kintoMeisaiCount As Integer = b16x06KintoMeisai.M_HtsB16x06KintoMeisai.Count
        Dim ichijiMeisaiCount As Integer = b16x06IchijiMeisai.M_HtsB16x06IchijiMeisai.Count


        ' The current counts are used here, including any placeholder or padding rows already
        ' added, and the larger count limits the slice.
        Dim saiyoRows As Integer = 0
        If kintoMeisaiCount < ichijiMeisaiCount Then
            saiyoRows = ichijiMeisaiCount
        Else
            saiyoRows = kintoMeisaiCount
        End If

        Dim i As Integer = 0
        Dim keyJouhoNo As String

        ' Page meisaiId covers indexes meisaiId*4 to meisaiId*4+3, clipped to the last existing
        ' index. Example: page 1 with 6 rows gives 4 to 7, clipped to 4 to 5, and these print in
        ' slots 01 and 02. When the clipped end comes before the start, as on the totals-only page
        ' for exactly 4 rows, no detail row is written.
        Dim stratIdx As Integer = meisaiId * 4
        Dim endIdx As Integer = stratIdx + 3
        If endIdx > saiyoRows - 1 Then
            endIdx = saiyoRows - 1
        End If

        For cnt As Integer = stratIdx To endIdx Step 1
            i = i + 1
            keyJouhoNo = i.ToString("00")
            ' When the Kinto list is shorter than the Ichiji list, a blank row is appended so that
            ' index cnt exists. Pages are printed in ascending order and cnt grows by one each
            ' time, so each added row lands exactly at index cnt.
            If cnt >= kintoMeisaiCount Then
                AddDataB16x06KintoMeisai(b16x06KintoMeisai)
            End If
            ' Each field is written to a slot-numbered object name such as "(01)". ReportText also
            ' writes the same value to the "-S" copy of that name.
            With b16x06KintoMeisai.M_HtsB16x06KintoMeisai(cnt)
                '１：繰上償還額等の明細
                'NO.
                ReportText(report, "WA-B160-060-SYURUI-01-U" & "(" & keyJouhoNo & ")", .NShisanShurui)
                '年月
                ReportText(report, "WR-B160-060-GYM-02" & "(" & keyJouhoNo & ")", CreateDataStringYearMonth(.NShishutsuGengo))
                '支出額
                ReportText(report, "WA-B160-060-03" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NShishutsuGaku, "#,###,###,###,###", 19, True))
                '償還月
                ReportText(report, "WA-B160-060-TUKI-04" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NShokyakuTsuki, "###", 3, False))
                ReportText(report, "WA-B160-060-TUKI-05" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NTokiTsuki, "###", 3, False))
                '償還限度額
                ReportText(report, "WA-B160-060-06" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NTokiShokyakuLimit, "#,###,###,###,###", 19, True))
                '適用条項
                ReportText(report, "TekiyoJo(" & keyJouhoNo & ")", .NTekiyoJo)
                ReportText(report, "TekiyoJo_Moji(" & keyJouhoNo & ")", "条")

                ReportText(report, "TekiyoJo2(" & keyJouhoNo & ")", .NTekiyoJo2)
                ReportText(report, "TekiyoKo(" & keyJouhoNo & ")", .NTekiyoKo)
                ReportText(report, "TekiyoKo_Moji(" & keyJouhoNo & ")", "項")

                ' The rate is printed as "N/100" only when TekiyoJoKoShokyakuRitsu is greater than
                ' 0. Otherwise the rate field is not written at all.
                If 0 < .TekiyoJoKoShokyakuRitsu Then
                    '100分の率
                    ReportText(report, "TekiyoJoKoShokyakuRitsu(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NTekiyoJoKoShokyakuRitsu, "###", 3, False) & "/100")
                End If

                ReportText(report, "SpecialShokyakuLimitGakuSoto(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NSpecialShokyakuLimitGakuSoto, "#,###,###,###,###", 19, True))
                '内数
                ReportText(report, "SpecialShokyakuLimitGaku(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NSpecialShokyakuLimitGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "ZenkiKurikoshiFusokuGaku(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NZenkiKurikoshiFusokuGaku, "#,###,###,###,###", 19, True))

                '限度額の計
                ReportText(report, "TokiShokyakuLimitGakuTotal(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NTokiShokyakuLimitGakuTotal, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-060-07" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NTokiShokyakuGaku, "#,###,###,###,###", 19, False))
                ReportText(report, "WA-B160-060-08" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NShokyakuFusokuGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-060-09" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NShokyakuChokaGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "WA-B160-060-10-S" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NZenkiKurikoshiGakuSoto, "#,###,###,###,###", 19, False))
                ReportText(report, "WA-B160-060-10" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NZenkiKurikoshiGaku, "#,###,###,###,###", 19, False))

                ReportText(report, "WA-B160-060-11" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NTokiKurikoshiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B160-060-12" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "YokukiKurikoshiFusokuGaku(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NYokukiKurikoshiFusokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "TokiKirisuteFusokuGaku(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NTokiKirisuteFusokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "SashihikiYokukiKurikoshiGaku(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NSashihikiYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "YokukiKurikoshiFusokuGakuZenki(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NYokukiKurikoshiFusokuGakuZenki, "#,###,###,###,###", 19, True))
                ReportText(report, "YokukiKurikoshiFusokuGakuToki(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NYokukiKurikoshiFusokuGakuToki, "#,###,###,###,###", 19, True))
                ReportText(report, "GappeiShokyakuFusokuGaku(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NGappeiShokyakuFusokuGaku, "#,###,###,###,###", 19, True))
            End With

            '２：一時償還金の償還金等の明細
            If cnt >= ichijiMeisaiCount Then
                ' Pads the Ichiji list the same way as the Kinto list, so both lists have a row at
                ' every printed index.
                AddDataB16x06IchijiMeisai(b16x06IchijiMeisai)
            End If
            With b16x06IchijiMeisai.M_HtsB16x06IchijiMeisai(cnt)
                'NO.
                ReportText(report, "WA-B160-060-SYURUI-13-U" & "(" & keyJouhoNo & ")", .NShisanShurui)
                '支出額
                ReportText(report, "WA-B160-060-14" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NShishutsuGaku, "#,###,###,###,###", 19, False))

                ReportText(report, "WA-B160-060-15-O" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NZenkiShokyakuGakuSoto, "#,###,###,###,###", 19, False))
                ReportText(report, "WA-B160-060-15" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NZenkiShokyakuGaku, "#,###,###,###,###", 19, False))

                ReportText(report, "WA-B160-060-16" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NTokiShokyakuGaku, "#,###,###,###,###", 19, False))
                ReportText(report, "WA-B160-060-17" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKimatsuChoboGaku, "#,###,###,###,###", 19, True))
            End With

        Next

        ' For e-Tax output a fixed applicable-year text is written to "DEN-TEKIYONENDO" on every
        ' page that prints detail rows.
        If Jalnorex.Pap05.Framework.Report.Engine.ReportCommonInfo.Instance.Etax Then
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If
    End Sub
    ''' <summary>
    ''' EditDataSetb16x06MeisaiGoukei
    ''' </summary>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub EditDataSetb16x06MeisaiGoukei(ByVal report As EngineBase, ByVal b16x06 As HtsB16x06Data, ByVal meisaiId As Integer)
        ' The totals always use slot 04, the fourth slot of the page, which is why the page count
        ' keeps that slot free on the last page.
        Dim i As Integer = 4
        Dim keyJouhoNo As String = i.ToString("00")


        ' Reads the single totals row of b16x06. The label "合計" for each list is shown only when
        ' that list's existence flag is True.
        With b16x06.M_HtsB16x06(0)
            '１：繰上償還額等の明細：合計行
            If isKintoExistence = False Then
                ReportText(report, "WA-B160-060-SYURUI-01-U" & "(" & keyJouhoNo & ")", "")
            Else
                ReportText(report, "WA-B160-060-SYURUI-01-U" & "(" & keyJouhoNo & ")", "　　合　計")
            End If

            '支出額
            ReportText(report, "WA-B160-060-03" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoShishutsuTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-060-06" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoTokiShokyakuLimitTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "SpecialShokyakuLimitGakuSoto" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.KintoSpecialShokyakuLimitGakuTotalSoto, "#,###,###,###,###", 19, True))
            '内数
            ReportText(report, "SpecialShokyakuLimitGaku" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoSpecialShokyakuLimitGakuTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "ZenkiKurikoshiFusokuGaku" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoZenkiKurikoshiFusokuGakuTotal, "#,###,###,###,###", 19, True))
            '限度額の計
            ReportText(report, "TokiShokyakuLimitGakuTotal" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoTokiShokyakuLimitGakuTotalTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-060-07" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoTokiShokyakuTotal, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B160-060-08" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoShokyakuFusokuTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-060-09" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoShokyakuChokaTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-060-10-S" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoZenkiKurikoshiTotalSoto, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B160-060-10" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoZenkiKurikoshiTotal, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B160-060-11" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoTokiKurikoshiTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-060-12" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoYokukiKurikoshiTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "YokukiKurikoshiFusokuGaku" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoYokukiKurikoshiFusokuGakuTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "TokiKirisuteFusokuGaku" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoTokiKirisuteFusokuGakuTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "SashihikiYokukiKurikoshiGaku" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoSashihikiYokukiKurikoshiGakuTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "YokukiKurikoshiFusokuGakuZenki" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoYokukiKurikoshiFusokuGakuZenkiTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "YokukiKurikoshiFusokuGakuToki" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoYokukiKurikoshiFusokuGakuTokiTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "GappeiShokyakuFusokuGaku" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NKintoGappeiShokyakuFusokuGakuTotal, "#,###,###,###,###", 19, True))

            '２：一時償還金の償還金等の明細：合計行
            If isIchijiExistence = False Then
                ReportText(report, "WA-B160-060-SYURUI-13-U" & "(" & keyJouhoNo & ")", "")
            Else
                ReportText(report, "WA-B160-060-SYURUI-13-U" & "(" & keyJouhoNo & ")", "　　合　計")
            End If
            '支出額
            ReportText(report, "WA-B160-060-14" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NIchijiShishutsuTotal, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B160-060-15-O" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NIchijiZenkiShokyakuTotalSoto, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B160-060-15" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NIchijiZenkiShokyakuTotal, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B160-060-16" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NIchijiTokiShokyakuTotal, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B160-060-17" & "(" & keyJouhoNo & ")", HtsReportCommon.NRSetFormat(.NIchijiKimatsuChoboTotal, "#,###,###,###,###", 19, True))
        End With
    End Sub
    ''' <summary>
    ''' ReportText
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="objname"></param>
    ''' <param name="value"></param>
    ''' <remarks></remarks>
    Private Overloads Sub ReportText(ByVal report As EngineBase, _
                                     ByVal objname As String, _
                                     ByVal value As Object)
        ' Every value goes to two report objects, the given name and the same name with "-S"
        ' appended. Any new field written through this method must exist under both names in the
        ' form.
        report.Text(objname, value)
        report.Text(objname & "-S", value)
    End Sub
    ''' <summary>
    ''' データ文字列を編集する
    ''' </summary>
    ''' <param name="dt">DateTime 編集するオブジェクト</param>
    ''' <returns>dt で指定されたオブジェクトを文字列に変換したもの</returns>
    ''' <remarks>データをそのまま文字列に変換するのとは違い、「何年 何月」の形に編集する</remarks>
    Private Function CreateDataStringYearMonth(ByVal dt As Object) As String
        ' A DBNull value yields an empty string, so a row without a year-month prints nothing.
        If dt Is System.DBNull.Value Then Return String.Empty

        Dim dateUtil As DateUtil = New DateUtil()
        Dim work As JapaneseEra = Nothing   ' 作業エリア
        Dim buf As String

        ' The value is cast to Date and converted to the Japanese era, and the era name, year and
        ' month are read from the result.
        work = dateUtil.ToJapaneseEra(CType(dt, Date))
        dateUtil = Nothing

        '元号文字列を取得
        buf = work.Era
        '年を取得
        If (work.Year = 1) Then
            ' The first year of an era is printed as "元" instead of the number 1.
            buf = buf & "元"
        Else
            ' The year and the month are each right-aligned to two characters with RSet. For
            ' example, era year 5 and month 3 give the era name followed by " 5年 3月".
            buf = buf & RSet(work.Year.ToString("##"), 2)
        End If
        '月

        buf = buf & "年" & RSet(work.Month.ToString("##"), 2) & "月"

        work = Nothing

        Return buf
    End Function


    ''' <summary>
    ''' レコードの追加
    ''' </summary>
    ''' <param name="b16x06KintoMeisai"></param>
    ''' <remarks></remarks>
    Private Sub AddDataB16x06KintoMeisai(ByVal b16x06KintoMeisai As HtsB16x06KintoMeisaiData)
        '繰上償還額等の明細データの作成
        Dim b16x06KintomeisaiNewRow As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow = b16x06KintoMeisai.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow()
        b16x06KintomeisaiNewRow.JimushoID = UserContext.JimushoID
        b16x06KintomeisaiNewRow.NaibuID = UserContext.Komonsaki.NaibuID
        '連番
        b16x06KintomeisaiNewRow.MeisaiID = getMaxMeisaiID(b16x06KintoMeisai.M_HtsB16x06KintoMeisai) + 1


        ' Every data column of the padding row is explicitly set to null, so the row carries no
        ' values and its ShishutsuGaku counts as null. Only the ID columns and MeisaiID are set.
        ' MeisaiID is one more than the highest existing ID: with IDs 0, 1 and 2 the new row gets
        ' 3.
        b16x06KintomeisaiNewRow.SetInputMethodKbnNull()
        b16x06KintomeisaiNewRow.SetShishutsuGengoNull()
        b16x06KintomeisaiNewRow.SetShokyakuTsukiNull()
        b16x06KintomeisaiNewRow.SetTokiTsukiNull()
        b16x06KintomeisaiNewRow.SetRoundKbnNull()
        b16x06KintomeisaiNewRow.SetShisanShuruiNull()
        b16x06KintomeisaiNewRow.SetShishutsuGakuNull()
        b16x06KintomeisaiNewRow.SetZenkiShokyakuGakuNull()
        b16x06KintomeisaiNewRow.SetZenkiShokyakuTukiNull()
        b16x06KintomeisaiNewRow.SetTokiShokyakuLimitKbnNull()
        b16x06KintomeisaiNewRow.SetTokiShokyakuLimitNull()

        b16x06KintomeisaiNewRow.SetKubunNumberNull()
        b16x06KintomeisaiNewRow.SetKubunNumberSubNull()

        b16x06KintomeisaiNewRow.SetTekiyoMeisaiIDNull()
        b16x06KintomeisaiNewRow.SetTekiyoJoNull()
        b16x06KintomeisaiNewRow.SetTekiyoJo2Null()
        b16x06KintomeisaiNewRow.SetTekiyoKoNull()
        b16x06KintomeisaiNewRow.SetTekiyoJoKoShokyakuRitsuNull()
        b16x06KintomeisaiNewRow.SetSpecialShokyakuLimitGakuSotoNull()
        b16x06KintomeisaiNewRow.SetSpecialShokyakuLimitGakuNull()
        b16x06KintomeisaiNewRow.SetZenkiKurikoshiFusokuGakuNull()
        b16x06KintomeisaiNewRow.SetTokiShokyakuLimitGakuTotalNull()
        b16x06KintomeisaiNewRow.SetTokiShokyakuGakuNull()
        b16x06KintomeisaiNewRow.SetShokyakuFusokuGakuNull()
        b16x06KintomeisaiNewRow.SetShokyakuChokaGakuNull()
        b16x06KintomeisaiNewRow.SetZenkiKurikoshiGakuSotoNull()
        b16x06KintomeisaiNewRow.SetZenkiKurikoshiGakuNull()
        b16x06KintomeisaiNewRow.SetTokiKurikoshiGakuNull()
        b16x06KintomeisaiNewRow.SetYokukiKurikoshiGakuNull()
        b16x06KintomeisaiNewRow.SetYokukiKurikoshiFusokuGakuNull()
        b16x06KintomeisaiNewRow.SetTokiKirisuteFusokuGakuNull()
        b16x06KintomeisaiNewRow.SetSashihikiYokukiKurikoshiGakuNull()
        b16x06KintomeisaiNewRow.SetYokukiKurikoshiFusokuGakuZenkiNull()
        b16x06KintomeisaiNewRow.SetYokukiKurikoshiFusokuGakuTokiNull()
        b16x06KintomeisaiNewRow.SetGappeiShokyakuFusokuGakuNull()

        ' The row is appended to the end of the table, which is what lets EditDataSetb16x06Meisai
        ' index it right afterwards.
        b16x06KintoMeisai.M_HtsB16x06KintoMeisai.AddM_HtsB16x06KintoMeisaiRow(b16x06KintomeisaiNewRow)
        b16x06KintomeisaiNewRow = Nothing
    End Sub
    ''' <summary>
    ''' レコードの追加
    ''' </summary>
    ''' <param name="b16x06IchijiMeisai"></param>
    ''' <remarks></remarks>
    Private Sub AddDataB16x06IchijiMeisai(ByVal b16x06IchijiMeisai As HtsB16x06IchijiMeisaiData)
        '一時償還金の償還等データの作成
        Dim b16x06IchijimeisaiNewRow As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow = b16x06IchijiMeisai.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow()
        ' Builds an Ichiji padding row the same way: IDs from UserContext, MeisaiID set to the
        ' current maximum plus one, and all amount columns set to null.
        b16x06IchijimeisaiNewRow.JimushoID = UserContext.JimushoID
        b16x06IchijimeisaiNewRow.NaibuID = UserContext.Komonsaki.NaibuID
        '連番
        b16x06IchijimeisaiNewRow.MeisaiID = getMaxMeisaiID(b16x06IchijiMeisai.M_HtsB16x06IchijiMeisai) + 1

        b16x06IchijimeisaiNewRow.SetShisanShuruiNull()
        b16x06IchijimeisaiNewRow.SetShishutsuGakuNull()
        b16x06IchijimeisaiNewRow.SetZenkiShokyakuGakuSotoNull()
        b16x06IchijimeisaiNewRow.SetZenkiShokyakuGakuNull()
        b16x06IchijimeisaiNewRow.SetTokiShokyakuGakuNull()
        b16x06IchijimeisaiNewRow.SetKimatsuChoboGakuNull()

        b16x06IchijiMeisai.M_HtsB16x06IchijiMeisai.AddM_HtsB16x06IchijiMeisaiRow(b16x06IchijimeisaiNewRow)
        b16x06IchijimeisaiNewRow = Nothing
    End Sub


    ''' <summary>
    ''' 指定データテーブル内の明細番号の最大値を返す
    ''' </summary>
    ''' <param name="table">対象となるDataTable</param>
    ''' <returns>対象データテーブル内の明細番号の最大値。データがない場合は-1を返す</returns>
    ''' <remarks></remarks>
    Private Function getMaxMeisaiID(ByVal table As DataTable) As Integer
        ' For an empty table the method returns -1, so the first added row gets MeisaiID 0.
        If table.Rows.Count <= 0 Then Return -1

        ' Sorting a DataView leaves the table's own row order unchanged. The view puts the largest
        ' MeisaiID first.
        Dim view As DataView = New DataView(table)
        view.Sort = "MeisaiID DESC"

        ' When the first row of the descending view has a null MeisaiID, the method also returns
        ' -1.
        If IsDBNull(view(0)("MeisaiID")) Then Return -1

        ' Returns the largest MeisaiID converted to Integer.
        Return CType(view(0)("MeisaiID"), Integer)
    End Function

End Class

End Namespace
