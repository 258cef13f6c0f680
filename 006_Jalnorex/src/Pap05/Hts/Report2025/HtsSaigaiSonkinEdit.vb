' Prints the disaster deduction form, which has a main-table section filled once and a detail
' section of four detail rows per page. OutputEdit merges both tables into typed datasets, works
' out the page count, and then handles each page in turn: it opens the form, sets layers A and B,
' positions it, and calls EditDataSet and EditDataSetMeisai with the index of that page's first
' detail row, then closes the form. That start index is the state shared by the loop and both
' helpers. EditDataSet prints main-table values only when it is zero, and EditDataSetMeisai prints
' up to four rows from it.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Report2025
''' <summary>
''' 災害損金用Edit
''' </summary>
Public Class HtsSaigaiSonkinEdit
    Inherits EditBase

    Private Const TableNameHonhyo As String = "M_HtsSaigaiSonkin"
    Private Const TableNameMeisai As String = "M_HtsSaigaiSonkinMeisai"
    Private Const FormID As String = "CorHtsSaigaiSonkin"
    Private Const Layer As String = "A,B"

    '1ページあたりの最大列数
    Private Const ColumnsPerPage As Integer = 4
    ''' <summary>
    '災害損金出力
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="info">出力情報コレクション</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim SaigaiSonkinData As New HtsSaigaiSonkinData
        Dim SaigaiSonkinMeisaiData As New HtsSaigaiSonkinMeisaiData

        'テーブルを事前にデータセットへマージ
        SaigaiSonkinData.Merge(info.Data.Tables(TableNameHonhyo))
        SaigaiSonkinMeisaiData.Merge(info.Data.Tables(TableNameMeisai))

        ' The detail row count is divided by four as a Decimal and passed to Math.RoundUp with
        ' zero digits; for example, 9 rows give a quotient of 2.25.
        Dim pageCount As Integer = CInt(Math.RoundUp(Decimal.Divide(New Decimal(SaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Count), New Decimal(ColumnsPerPage)), 0))
        ' With no detail rows the count is zero, so one page is still forced in order to print the
        ' main-table values.
        If pageCount = 0 Then
            pageCount = 1
        End If
        Dim startMeisaiGyouBan As Integer = 0

        For i As Integer = 1 To pageCount

            'Wordを開く
            report.FormOpen(FormID, False)

            Try
                report.LayerSet(Layer)

                'ポジション設定
                Me.PositionSetting(report, info)

                'データ出力
                EditDataSet(report, SaigaiSonkinData, startMeisaiGyouBan)
                EditDataSetMeisai(report, SaigaiSonkinMeisaiData, startMeisaiGyouBan)

                'ページが4件出力されたことを想定して計算する
                startMeisaiGyouBan += ColumnsPerPage

            Finally
                'Wordを閉じる
                report.FormClose()

            End Try

        Next

        'データセットの破棄
        SaigaiSonkinData.Dispose()
        SaigaiSonkinMeisaiData.Dispose()

    End Sub

    ''' <summary>
    ''' データセットの値を帳票に出力します(本表)
    ''' </summary>
    ''' <param name="report">Reportクラス</param>
    ''' <remarks>Reportに印字する</remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal chohyoData As HtsSaigaiSonkinData, ByVal meisaiGyouBan As Integer)
        ' SetKomonsakiInfo runs on every page, before the early return that limits the main-table
        ' amounts to the first page (start index 0).
        HtsReportCommon.SetKomonsakiInfo(report, UserContext)
        If meisaiGyouBan <> 0 Then
            Return
        End If
        ' Only the first main-table row is printed, so that table must hold one row.
        Dim honhyo As HtsSaigaiSonkinData.M_HtsSaigaiSonkinRow = chohyoData.M_HtsSaigaiSonkin(0)

        ReportText(report, "SaigaiDate", HtsReportCommon.CreateDateString(honhyo.NSaigaiDate, False, False))
        ReportText(report, "MitsumoriTotal", HtsReportCommon.NRSetFormat(honhyo.NMitsumoriTotal, "#,###,###,###,###", 19, True))
        ReportText(report, "HokenKinTotal", HtsReportCommon.NRSetFormat(honhyo.NHokenKinTotal, "#,###,###,###,###", 19, True))
        ReportText(report, "NounyuLimitGaku", HtsReportCommon.NRSetFormat(honhyo.NNounyuLimitGaku, "#,###,###,###,###", 19, True))
        ReportText(report, "TokiKuriireGaku", HtsReportCommon.NRSetFormat(honhyo.TokiKuriireGaku, "#,###,###,###,###", 19, True))
        ReportText(report, "KuriireLimitGaku", HtsReportCommon.NRSetFormat(honhyo.NKuriireLimitGaku, "#,###,###,###,###", 19, True))
        ' This field alone uses a pattern ending in 0 instead of #, unlike every other amount on
        ' the form.
        ReportText(report, "KuriireLimitOverGaku", HtsReportCommon.NRSetFormat(honhyo.NKuriireLimitOverGaku, "#,###,###,###,##0", 19, True))
        ReportText(report, "KimatsuSaigaiSonshitsuZandaka", HtsReportCommon.NRSetFormat(honhyo.NKimatsuSaigaiSonshitsuZandaka, "#,###,###,###,###", 19, True))

        'データセットの破棄
        honhyo = Nothing

    End Sub

    ''' <summary>
    ''' データセットの値を帳票に出力します(明細)
    ''' </summary>
    ''' <param name="report">Reportクラス</param>
    ''' <remarks>Reportに印字する</remarks>
    Private Sub EditDataSetMeisai(ByVal report As EngineBase, ByVal chohyoMeisaiData As HtsSaigaiSonkinMeisaiData, ByVal meisaiGyouBan As Integer)

        ' With no detail rows there is nothing to index, so the page carries only the main-table
        ' part.
        If chohyoMeisaiData.M_HtsSaigaiSonkinMeisai.Count = 0 Then
            Return
        End If

        For count As Integer = 1 To ColumnsPerPage

            ' meisaiGyouBan is ByVal, so the increments below move only this local cursor and the
            ' caller keeps its own start index. Field names take a two-digit slot suffix; for
            ' example, count 3 writes HisaiShisanName(03).
            With chohyoMeisaiData.M_HtsSaigaiSonkinMeisai(meisaiGyouBan)

                ReportText(report, String.Format("HisaiShisanName({0:00})", count), .NHisaiShisanName)
                ReportText(report, String.Format("HisaiShisanAddress({0:00})", count), .NHisaiShisanAddress)
                ReportText(report, String.Format("HisaiShisanSaimoku({0:00})", count), .NHisaiShisanSaimoku)
                ReportText(report, String.Format("HisaiShisanJigyoDate({0:00})", count), HtsReportCommon.CreateDateString(.NHisaiShisanJigyoDate, False, False))
                ReportText(report, String.Format("KachiGenshoChobo({0:00})", count), HtsReportCommon.NRSetFormat(.NKachiGenshoChobo, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("KachiGenshoShisan({0:00})", count), HtsReportCommon.NRSetFormat(.NKachiGenshoShisan, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("KachiGenshoGaku({0:00})", count), HtsReportCommon.NRSetFormat(.NKachiGenshoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("YokuShuzenHiyouMitsumoriGaku({0:00})", count), HtsReportCommon.NRSetFormat(.NYokuShuzenHiyouMitsumoriGaku, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("SaiShutokuGaku({0:00})", count), HtsReportCommon.NRSetFormat(.NSaiShutokuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("MiShokyakuGaku({0:00})", count), HtsReportCommon.NRSetFormat(.NMiShokyakuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("HisaiShisanGaku({0:00})", count), HtsReportCommon.NRSetFormat(.NHisaiShisanGaku, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("SashihikiMitsumoriGaku({0:00})", count), HtsReportCommon.NRSetFormat(.NSashihikiMitsumoriGaku, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("HiyouMitsumoriGaku({0:00})", count), HtsReportCommon.NRSetFormat(.NHiyouMitsumoriGaku, "#,###,###,###,###", 19, True))
                ReportText(report, String.Format("YokuHokenKin({0:00})", count), HtsReportCommon.NRSetFormat(.NYokuHokenKin, "#,###,###,###,###", 19, True))

                'TableIndexに加算
                meisaiGyouBan += 1

                'TableIndex+1件目(次ページ先頭)
                If chohyoMeisaiData.M_HtsSaigaiSonkinMeisai.Count <= meisaiGyouBan Then
                    Exit For
                End If

            End With

        Next

    End Sub

    ''' <summary>
    ''' Reportの変更可能なTextボックスを変更します
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="objname">Reportオブジェクト名</param>
    ''' <param name="value">Reportオブジェクトの文字列</param>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
        report.Text(objname, value)
    End Sub
End Class
End Namespace
