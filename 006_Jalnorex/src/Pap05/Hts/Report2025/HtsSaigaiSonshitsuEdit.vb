' Prints the disaster loss form: a main-table totals section plus a detail section of twelve rows
' per page, laid out with one of two layer pairs chosen by the size of the amounts. OutputEdit
' merges both tables and computes the page count. When PrintSyurui is 1, it asks IsShukushoLayer
' whether any amount falls outside the checked range and picks layers B,C if so, or A,C otherwise.
' Each page is then opened with that layer string, positioned, filled by EditDataSet and
' EditDataSetMeisai from the running start index, and closed. ReportText writes every value to
' both its plain and its '-S' field.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Report2025
''' <summary>
''' 災害損失用Edit
''' </summary>
''' <remarks></remarks>
Public Class HtsSaigaiSonshitsuEdit
    Inherits EditBase

    Private Const TableNameHonhyo As String = "M_HtsSaigaiSonshitsu"
    Private Const TableNameMeisai As String = "M_HtsSaigaiSonshitsuMeisai"
    Private Const FormID As String = "CorHtsSaigaiSonshitsu"
    ''' <summary>
    ''' Rows per page.
    ''' </summary>
    Private Const ColumnsPerPage As Integer = 12

    ''' <summary>
    '災害損失出力
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="info">出力情報コレクション</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim SaigaiSonshitsuData As New HtsSaigaiSonshitsuData
        Dim SaigaiSonshitsuMeisaiData As New HtsSaigaiSonshitsuMeisaiData

        'テーブルを事前にデータセットへマージ
        SaigaiSonshitsuData.Merge(info.Data.Tables(TableNameHonhyo))
        SaigaiSonshitsuMeisaiData.Merge(info.Data.Tables(TableNameMeisai))

        ' Stays empty unless PrintSyurui is 1; for any other print type the empty string is still
        ' passed to LayerSet on every page.
        Dim Layer As String
        Dim pageCount As Integer = CInt(Math.RoundUp(Decimal.Divide(New Decimal(SaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Count), New Decimal(ColumnsPerPage)), 0))
        ' Zero detail rows still yield one page, so the totals are printed.
        If pageCount = 0 Then
            pageCount = 1
        End If
        Dim startMeisaiGyouBan As Integer = 0
        Layer = String.Empty

        '印刷種類によって出力処理を行う
        Select Case ReportCommonInfo.Instance.PrintSyurui
            Case 1  '印刷
                ' The layer choice is made once for the whole output, so a single out-of-range
                ' amount on any row switches every page to B,C.
                If IsShukushoLayer(SaigaiSonshitsuData, SaigaiSonshitsuMeisaiData) Then
                    Layer = "B,C"
                Else
                    Layer = "A,C"
                End If
            Case 2  'FLCS登録

        End Select

        ' Each page is opened and then, through the Finally, closed even when filling it throws;
        ' the exception then propagates out of the loop.
        For i As Integer = 1 To pageCount
            'Wordを開く
            report.FormOpen(FormID, False)

            Try
                report.LayerSet(Layer)
                'ポジション設定
                Me.PositionSetting(report, info)

                'データ出力
                EditDataSet(report, SaigaiSonshitsuData, startMeisaiGyouBan, Layer)
                EditDataSetMeisai(report, SaigaiSonshitsuMeisaiData, startMeisaiGyouBan)

                'ページが12件出力されたことを想定して計算する
                startMeisaiGyouBan += ColumnsPerPage

            Finally
                'Wordを閉じる
                report.FormClose()

            End Try
        Next

        'データセットの破棄
        SaigaiSonshitsuData.Dispose()
        SaigaiSonshitsuMeisaiData.Dispose()

    End Sub
    ''' <summary>
    ''' 縮小対象レイヤーか？
    ''' </summary>
    ''' <param name="chohyoData"></param>
    ''' <param name="chohyoMeisai"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsShukushoLayer(chohyoData As HtsSaigaiSonshitsuData, chohyoMeisai As HtsSaigaiSonshitsuMeisaiData) As Boolean
        ' Scans every detail row and then the single main row, returning True at the first amount
        ' above 9,999,999,999 or below -999,999,999. For example, 10,000,000,000 or -1,000,000,000
        ' gives True, while 9,999,999,999 and -999,999,999 do not. The upper bound has ten digits
        ' and the lower bound nine.
        For meisaiindex As Integer = 0 To chohyoMeisai.M_HtsSaigaiSonshitsuMeisai.Count - 1
            With chohyoMeisai.M_HtsSaigaiSonshitsuMeisai(meisaiindex)
                If 9999999999 < .SaigaiMaeChoboGaku OrElse _
                   .SaigaiMaeChoboGaku < -999999999 Then
                    Return True
                End If
                If 9999999999 < .ShisanMesshitsuGaku OrElse _
                   .ShisanMesshitsuGaku < -999999999 Then
                    Return True
                End If
                If 9999999999 < .HigaiKaifukuHiyouGaku OrElse _
                   .HigaiKaifukuHiyouGaku < -999999999 Then
                    Return True
                End If
                If 9999999999 < .HigaiBoshiGaku OrElse _
                   .HigaiBoshiGaku < -999999999 Then
                    Return True
                End If
                If 9999999999 < .SonshitsuGakuTotal OrElse _
                  .SonshitsuGakuTotal < -999999999 Then
                    Return True
                End If
                If 9999999999 < .HokenKinOrSongaiBaishoKinGaku OrElse _
                  .HokenKinOrSongaiBaishoKinGaku < -999999999 Then
                    Return True
                End If
            End With
        Next

        ' Reads row 0 of the main table, so a main row must exist even when there are no detail
        ' rows.
        With chohyoData.M_HtsSaigaiSonshitsu(0)
            If 9999999999 < .HigaiKaifukuGakuTokubetsuKanjoJodan OrElse _
                .HigaiKaifukuGakuTokubetsuKanjoJodan < -999999999 Then
                Return True
            End If
            If 9999999999 < .HigaiKaifukuGakuTokubetsuKanjoGedan OrElse _
                .HigaiKaifukuGakuTokubetsuKanjoGedan < -999999999 Then
                Return True
            End If
            If 9999999999 < .TokubetsuKanjoTotalJodan OrElse _
                .TokubetsuKanjoTotalJodan < -999999999 Then
                Return True
            End If
            If 9999999999 < .TokubetsuKanjoTotalGedan OrElse _
                .TokubetsuKanjoTotalGedan < -999999999 Then
                Return True
            End If
            If 9999999999 < .ShisanMesshitsuGakuTotal OrElse _
                .ShisanMesshitsuGakuTotal < -999999999 Then
                Return True
            End If
            If 9999999999 < .HigaiKaifukuHiyouGakuTotal OrElse _
                .HigaiKaifukuHiyouGakuTotal < -999999999 Then
                Return True
            End If
            If 9999999999 < .HigaiBoshiGakuTotal OrElse _
                .HigaiBoshiGakuTotal < -999999999 Then
                Return True
            End If
            If 9999999999 < .SonshitsuGakuTotal OrElse _
                .SonshitsuGakuTotal < -999999999 Then
                Return True
            End If
            If 9999999999 < .HokenKinOrSongaiBaishoKinTotal OrElse _
                .HokenKinOrSongaiBaishoKinTotal < -999999999 Then
                Return True
            End If
        End With
        ' All six amounts on each detail row and all nine main-table amounts are within range, so
        ' the A,C pair is kept.
        Return False
    End Function
    ''' <summary>
    ''' データセットの値を帳票に出力します(本表)
    ''' </summary>
    ''' <param name="report">Reportクラス</param>
    ''' <remarks>Reportに印字する</remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal chohyoData As HtsSaigaiSonshitsuData, ByVal meisaiGyouBan As Integer, layer As String)
        ' With B,C the header is written directly, and only under '-S' names, instead of through
        ' SetKomonsakiInfo: the Komonsaki FromJigyoNendo and ToJigyoNendo dates and Name.
        If layer = "B,C" Then
            report.Text("FromJigyoNendo-S", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            report.Text("ToJigyoNendo-S", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            report.Text("KomonsakiName-S", UserContext.Komonsaki.Name)
        Else
            ' Any other layer string, including the empty one from a non-print run, uses the
            ' shared helper.
            HtsReportCommon.SetKomonsakiInfo(report, UserContext)
        End If

        ' The header goes on every page, but the totals only on the first page (start index 0).
        If meisaiGyouBan <> 0 Then
            Return
        End If

        Dim honhyo As HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsuRow = chohyoData.M_HtsSaigaiSonshitsu(0)

        ReportText(report, "HigaiKaifukuGakuTokubetsuKanjoJodan", HtsReportCommon.NRSetFormat(honhyo.HigaiKaifukuGakuTokubetsuKanjoJodan, "#,###,###,###,###", 19, True))
        ReportText(report, "HigaiKaifukuGakuTokubetsuKanjoGedan", HtsReportCommon.NRSetFormat(honhyo.HigaiKaifukuGakuTokubetsuKanjoGedan, "#,###,###,###,###", 19, True))
        ReportText(report, "TokubetsuKanjoTotalJodan", HtsReportCommon.NRSetFormat(honhyo.TokubetsuKanjoTotalJodan, "#,###,###,###,###", 19, True))
        ReportText(report, "TokubetsuKanjoTotalGedan", HtsReportCommon.NRSetFormat(honhyo.TokubetsuKanjoTotalGedan, "#,###,###,###,###", 19, True))
        ReportText(report, "ShisanMesshitsuGakuTotal", HtsReportCommon.NRSetFormat(honhyo.ShisanMesshitsuGakuTotal, "#,###,###,###,###", 19, True))
        ReportText(report, "HigaiKaifukuHiyouGakuTotal", HtsReportCommon.NRSetFormat(honhyo.HigaiKaifukuHiyouGakuTotal, "#,###,###,###,###", 19, True))
        ReportText(report, "HigaiBoshiGakuTotal", HtsReportCommon.NRSetFormat(honhyo.HigaiBoshiGakuTotal, "#,###,###,###,###", 19, True))
        ReportText(report, "SonshitsuGakuTotal", HtsReportCommon.NRSetFormat(honhyo.SonshitsuGakuTotal, "#,###,###,###,###", 19, True))
        ReportText(report, "HokenKinOrSongaiBaishoKinTotal", HtsReportCommon.NRSetFormat(honhyo.HokenKinOrSongaiBaishoKinTotal, "#,###,###,###,###", 19, True))

        'データセットの破棄
        honhyo = Nothing

    End Sub


    ''' <summary>
    ''' データセットの値を帳票に出力します(明細)
    ''' </summary>
    ''' <param name="report">Reportクラス</param>
    ''' <remarks>Reportに印字する</remarks>
    Private Sub EditDataSetMeisai(ByVal report As EngineBase, ByVal chohyoMeisai As HtsSaigaiSonshitsuMeisaiData, ByVal meisaiGyouBan As Integer)

        ' Without detail rows the page keeps only the header and totals.
        If chohyoMeisai.M_HtsSaigaiSonshitsuMeisai.Count = 0 Then
            Return
        End If

        For count As Integer = 1 To ColumnsPerPage

            ' Each slot gets a two-digit suffix, so count 12 writes ShisanShurui(12); ShisanShurui
            ' is passed unformatted while the amounts go through NRSetFormat.
            With chohyoMeisai.M_HtsSaigaiSonshitsuMeisai(meisaiGyouBan)
                ReportText(report, String.Format("ShisanShurui({0:00})", count), .ShisanShurui)
                ReportText(report, String.Format("SaigaiMaeChoboGaku({0:00})", count), HtsReportCommon.NRSetFormat(.SaigaiMaeChoboGaku, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("ShisanMesshitsuGaku({0:00})", count), HtsReportCommon.NRSetFormat(.ShisanMesshitsuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("HigaiKaifukuHiyouGaku({0:00})", count), HtsReportCommon.NRSetFormat(.HigaiKaifukuHiyouGaku, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("HigaiBoshiGaku({0:00})", count), HtsReportCommon.NRSetFormat(.HigaiBoshiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("SonshitsuGakuTotal({0:00})", count), HtsReportCommon.NRSetFormat(.SonshitsuGakuTotal, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("HokenKinOrSongaiBaishoKinGaku({0:00})", count), HtsReportCommon.NRSetFormat(.HokenKinOrSongaiBaishoKinGaku, "#,###,###,###,###", 19, True))
                'TableIndexに加算
                meisaiGyouBan += 1

                'TableIndex+1件目(次ページ先頭)
                If chohyoMeisai.M_HtsSaigaiSonshitsuMeisai.Count <= meisaiGyouBan Then
                    Exit For
                End If

            End With

        Next

    End Sub

    ''' <summary>
    ''' Reportの変更可能なTextボックスを変更します
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="objName">Reportオブジェクト名</param>
    ''' <param name="value">Reportオブジェクトの文字列</param>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objName As String, ByVal value As Object)
        report.Text(objName, value)
        ' Every field is also written with an '-S' suffix, so both the plain and the '-S' boxes
        ' carry the value whichever layer pair was set.
        report.Text(objName & "-S", value)
    End Sub
End Class
End Namespace
