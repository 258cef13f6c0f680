' Prints the import error list, twenty detail rows to a page, opening and closing one form per
' page. OutputEdit copies the first table of the input into its own DataSet and works out the page
' count. For each page it sets the layers, the fixed items, the header and that page's slice of
' rows. The slice start is a running index that OutputEdit advances by twenty after each page and
' OutputPageMeisai clamps at the last row. Text columns go through OutputReportText, which names
' the field from a prefix and a two-digit slot number and cuts the value to a byte limit.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Report2025
Public Class HtsImportErrListEdit
    Inherits EditBase

#Region "内部定数定義"
    '帳票ID
    Const FormID As String = "CORImportErrList"

    ''' <summary>
    ''' Rows per page; it also sets the slot range 01 to 20 used in field names and the step of the
    ''' page start index.
    ''' </summary>
    Const PageMeisaiCount As Integer = 20

#End Region

#Region "編集処理"
    Public Sub New()
    End Sub

    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim ds As New DataSet
        ds.Merge(info.Data.Tables(0))
        Dim tbl As DataTable = ds.Tables(0)

        ' Zero rows give zero pages, so the loop body never runs and no form is opened.
        Dim totalPageCount As Integer = System.Convert.ToInt32(Math.RoundUp(tbl.Rows.Count / PageMeisaiCount, 0))
        Dim pageNo As Integer

        Dim nextStartMeisaiIndex As Integer = 0
        For pageNo = 1 To totalPageCount

            report.FormOpen(FormID, False)

            Try

                report.LayerSet("A,B")
                'ページ固定項目設定
                PositionSetting(report, info)

                'ヘッダー項目出力
                OutputPageHeader(report, pageNo)

                '明細項目出力
                OutputPageMeisai(report, tbl, nextStartMeisaiIndex)

            Finally
                ' Runs in Finally so each opened page form is closed even when an output step
                ' throws.
                report.FormClose()

            End Try

            nextStartMeisaiIndex = nextStartMeisaiIndex + PageMeisaiCount
        Next
        ds.Dispose()
        ds = Nothing

    End Sub

    ''' <summary>
    ''' ページヘッダー項目を出力します。
    ''' </summary>
    ''' <param name="report">帳票作成用クラスのインスタンス</param>
    ''' <param name="currentPageNo">現在のページ番号</param>
    ''' <remarks></remarks>
    Private Sub OutputPageHeader(ByVal report As EngineBase, ByVal currentPageNo As Integer)
        report.Text("KomonsakiNo", UserContext.Komonsaki.KomonsakiID)
        report.Text("KomonsakiName", UserContext.Komonsaki.Name)
        report.Text("Page", HtsReportCommon.NRSetFormat(currentPageNo, "###", 3, False))
    End Sub

    ''' <summary>
    ''' ページの明細項目を出力します。
    ''' </summary>
    ''' <param name="report">帳票作成用クラスのインスタンス</param>
    ''' <param name="meisaiData">明細のデータソース</param>
    ''' <param name="startMeisaiIndex">このページの開始する位置</param>
    ''' <remarks></remarks>
    Private Sub OutputPageMeisai(ByVal report As EngineBase, ByVal meisaiData As DataTable, ByVal startMeisaiIndex As Integer)

        ' The last page is cut short: with 45 rows the third page starts at 40, its end of 59
        ' becomes 44, and only slots 01 to 05 are filled.
        Dim endMeisaiIndex As Integer = startMeisaiIndex + PageMeisaiCount - 1
        If meisaiData.Rows.Count - 1 < endMeisaiIndex Then
            endMeisaiIndex = meisaiData.Rows.Count - 1
        End If

        Dim reportMeisaiNo As Integer = 1
        Dim meisaiRow As DataRow = Nothing

        For dataRowIndex As Integer = startMeisaiIndex To endMeisaiIndex
            meisaiRow = meisaiData.Rows(dataRowIndex)

            ' The No column shows the running number across pages, so row index 40 prints 41 in
            ' slot No-01 of the third page.
            report.Text(String.Format("No-{0:D2}", reportMeisaiNo), HtsReportCommon.NRSetFormat(dataRowIndex + 1, "###", 3, False))
            OutputReportText(report, "Sheet-", reportMeisaiNo, meisaiRow, "SheetName", 32)
            report.Text(String.Format("Line-{0:D2}", reportMeisaiNo), HtsReportCommon.NRSetFormat(NullReplace.NInt(meisaiRow("RowNo")), "####", 4, False))
            OutputReportText(report, "ErrorItem-", reportMeisaiNo, meisaiRow, "ColumnName", 40)
            OutputReportText(report, "Content-", reportMeisaiNo, meisaiRow, "CellValue", 60)
            OutputReportText(report, "ErrorContent-", reportMeisaiNo, meisaiRow, "Description", 72)

            reportMeisaiNo += 1
        Next

        meisaiRow = Nothing

    End Sub

    ''' <summary>
    ''' 指定されたデータを長さ制限付きで帳票に出力する
    ''' </summary>
    ''' <param name="report">帳票作成用クラスのインスタンス</param>
    ''' <param name="objectBaseName">オブジェクト名のプレフィクス（オブジェクト名としてのindexは連番になるデフォルト作成時。）</param>
    ''' <param name="objectIndex">オブジェクト名の添え字。このクラス内での連番の数値を指定</param>
    ''' <param name="sourceRow">データソースの行</param>
    ''' <param name="sourceColumnName">データソースの行のカラム名</param>
    ''' <param name="maxByteLength">文字列の長さの指定。このバイト数を越える場合は切れます</param>
    ''' <remarks></remarks>
    Private Sub OutputReportText(ByVal report As EngineBase, ByVal objectBaseName As String, ByVal objectIndex As Integer, _
        ByVal sourceRow As DataRow, ByVal sourceColumnName As String, ByVal maxByteLength As Integer)

        ' The field name is the prefix plus a two-digit index, e.g. Sheet-03; MidB keeps at most
        ' maxByteLength bytes, counted from the first byte.
        report.Text(String.Format("{0}{1:D2}", objectBaseName, objectIndex), _
                    Strings.MidB(NullReplace.NStr(sourceRow(sourceColumnName)), 1, maxByteLength))
    End Sub


#End Region

End Class
End Namespace
