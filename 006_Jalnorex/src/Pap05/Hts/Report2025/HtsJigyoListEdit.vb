' Lays out a tax payment list report on the form "CORHT00B", four detail rows per page. OutputEdit
' works out the page count with GetMaxPage, then opens, fills and closes one form per page,
' calling EditDataSet and then PositionSetting each time. EditDataSet pulls the header, totals and
' detail tables out of the passed DataSet. Which detail row and page come next is carried between
' calls in the fields currentPage, outCount and maxPage. GetMaxPage is shared and only counts
' detail rows, so it can be used before any page is drawn.
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
''' <summary>
''' The page fields below make an instance stateful: OutputEdit must set maxPage before EditDataSet
''' runs, and each EditDataSet call moves on from the row and page the previous call left.
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.2.1")>
Public Class HtsJigyoListEdit
    Inherits HtsEditBase

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
    End Sub

#End Region

#Region " プロパティ "

    ''' <summary>
    ''' 1-based number of the page EditDataSet is writing. It drives the page label and the
    ''' last-page test, and it only rises when all four detail slots of a page were filled.
    ''' </summary>
    Private currentPage As Integer = 1
    ''' <summary>
    ''' Page count from GetMaxPage, stored by OutputEdit before the first EditDataSet call. 1 means
    ''' no page label, and currentPage = maxPage marks the page that shows the totals.
    ''' </summary>
    Private maxPage As Integer
    ''' <summary>
    ''' Zero-based index of the next row in M_HtsJigyoListMeisai. It runs on across pages, so page 2
    ''' starts at row 4. It is set only here, when the instance is created, and nothing in this
    ''' class resets it.
    ''' </summary>
    Private outCount As Integer = 0
#End Region
#Region " メソッド "
    ' ''' <param name="report">帳票出力エンジン</param>
    ' ''' <param name="info">出力対象情報クラス</param>
    ' ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' Shows whether report has a form open, so the Catch block closes it only when FormOpen
        ' succeeded and FormClose has not yet run.
        Dim isFormOpen As Boolean = False
        Try
            '******************************************************************************
            '出力種類が明細の場合は実行しない
            '******************************************************************************
            If Framework.Report.Engine.ReportCommonInfo.Instance.OutputSyurui = Framework.Report.Engine.OutputSyurui.Meisaisyurui Then
                Exit Sub
            End If
            ' The page count has to be known before the loop, because EditDataSet compares
            ' currentPage with it.
            maxPage = GetMaxPage(info.Data)
            ' With no detail rows a single form still goes out, carrying only the shared items.
            ' EditDataSet is skipped because it indexes detail rows that are not there.
            If maxPage = 0 Then
                report.FormOpen("CORHT00B", False)
                isFormOpen = True
                report.LayerSet("A,B")

                '位置設定（共通項目）
                PositionSetting(report, info)
                report.FormClose()
                isFormOpen = False
                Exit Sub
            End If
            ' Each pass is one physical page. EditDataSet must run once per page in this order,
            ' since it advances outCount and currentPage for the next pass.
            For i As Integer = 1 To maxPage
                report.FormOpen("CORHT00B", False)
                isFormOpen = True
                report.LayerSet("A,B")

                '帳票へのデータの追加(固定行エリア)
                EditDataSet(report, info)

                '帳票へのデータの追加(共通項目）
                PositionSetting(report, info)
                report.FormClose()
                isFormOpen = False
            Next

        Catch ex As Exception
            ' Closes a form left open by a failing page before the exception is passed on.
            If isFormOpen = True Then
                report.FormClose()
            End If
            Throw ex
        End Try
    End Sub

    ' ''' <summary>
    ' ''' 帳票へのデータの追加
    ' ''' </summary>
    ' ''' <param name="report">帳票出力エンジン</param>
    ' ''' <param name="info">出力対象情報クラス</param>
    ' ''' <remarks></remarks>
    Public Overrides Sub EditDataSet(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        '共通部分、明細部分それぞれのデータセット作成
        Dim dataBasic As New HtsBasicInfoData()
        ' Each call re-merges the source tables into fresh typed datasets, so every page reads the
        ' same full data. Only the current position decides which rows are shown.
        Dim dataHtsJigyoStop As New HtsJigyoListData
        Dim dataHtsJigyoListMeisai As New HtsJigyoListMeisaiData
        'データの分割
        dataBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        dataHtsJigyoStop.Merge(info.Data.Tables("M_HtsJigyoList"))
        dataHtsJigyoListMeisai.Merge(info.Data.Tables("M_HtsJigyoListMeisai"))


        'ページ
        If maxPage = 1 Then
            report.Text("WR-PAGE", String.Empty)
        Else
            report.Text("WR-PAGE", String.Format("({0}/{1})",
                                                 Framework.Library.Strings.RSetFormat(currentPage, "##", 2),
                                                 Framework.Library.Strings.RSetFormat(maxPage, "##", 2)))
        End If


        ' The header fields come from UserContext.Komonsaki rather than from info.Data.
        report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
        '対象事業年度
        report.Text("WR-B000-000-ZGYO-ZGY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
        report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
        report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
        report.Text("WR-B000-000-ZGYO-IGY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
        report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
        report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

        ' Only the first row of M_HtsBasicInfo is read, so that table needs at least one row
        ' whenever detail rows exist.
        report.Text("WA-B000-000-TUKI-1", Framework.Library.Strings.RSetFormat(dataBasic.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp, "##", 2))

        ' Pages before the last get the asterisk filler in WR-KESHIKOMI instead of totals. The
        ' eight totals from row 0 of M_HtsJigyoList are printed only on the last page. With three
        ' pages, pages 1 and 2 show the filler and page 3 shows the totals.
        If currentPage <> maxPage Then
            report.Text("WR-KESHIKOMI", "＊＊＊＊＊＊")
        Else
            report.Text("WA-C00B-000-KEI(01)", Framework.Library.Strings.RSetFormat(dataHtsJigyoStop.M_HtsJigyoList(0).GokeiNenzei, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-KEI(02)", Framework.Library.Strings.RSetFormat(dataHtsJigyoStop.M_HtsJigyoList(0).GokeiTyukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KEI(03)", Framework.Library.Strings.RSetFormat(dataHtsJigyoStop.M_HtsJigyoList(0).GokeiShinkokuNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KEI(04)", Framework.Library.Strings.RSetFormat(dataHtsJigyoStop.M_HtsJigyoList(0).GokeiShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-KEI(05)", Framework.Library.Strings.RSetFormat(dataHtsJigyoStop.M_HtsJigyoList(0).GokeiMikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KEI(06)", Framework.Library.Strings.RSetFormat(dataHtsJigyoStop.M_HtsJigyoList(0).GokeiSashihikiNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KEI(07)", Framework.Library.Strings.RSetFormat(dataHtsJigyoStop.M_HtsJigyoList(0).GokeiSashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-KEI(08)", Framework.Library.Strings.RSetFormat(dataHtsJigyoStop.M_HtsJigyoList(0).GokeiRaikiyoteiNofu, "#,###,###,###,##0", 19, True))
        End If

        ' Four slots per page, matching the divide-by-4 in GetMaxPage. Slot i is filled from row
        ' outCount, so on page 2 slot 1 takes row 4.
        For i As Integer = 1 To 4
            Dim index As String

            ' The slot number, formatted with the mask "00" in width 2, is appended to every field
            ' name in this slot.
            index = Framework.Library.Strings.RSetFormat(i, "00", 2)

            report.Text("WA-C00B-000-N-JIGYO(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoNofuGaku, "#,###,###,###,##0", 19, True))
            report.Text("WA-C060-000-ZEI-47-U(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoChukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C060-000-ZEI-49(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoShinkokuNofuUp, "#,###,###,###,##0", 19, True))
            report.Text("WA-C060-000-ZEI-54(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoMikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C060-000-ZEI-55(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoSashihikiNofuUp, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-JI-YOTEI(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoRaikiyoteiNofu, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-N-CHIHOU(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).ChihohojinNofuGaku, "#,###,###,###,##0", 19, True))
            report.Text("WA-C060-000-ZEI-60-U(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).ChihohojinChukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C060-000-ZEI-62(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).ChihohojinShinkokuNofuUp, "#,###,###,###,##0", 19, True))
            report.Text("WA-C060-000-ZEI-63(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).ChihohojinMikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C060-000-ZEI-64(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).ChihohojinSashihikiNofuUp, "#,###,###,###,##0", 19, True))
            report.Text("WA-C060-000-CHI-YOTEI(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).ChihohojinRaikiyoteiNofu, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-N-HOJN(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).HojinNofuGaku, "#,###,###,###,##0", 19, True))
            report.Text("WA-C060-000-13-U(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).HojinChukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C060-000-16(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).HojinShinkokuNofuUp, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-HOJN-YOTEI(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).HojinRaikiyoteiNofu, "#,###,###,###,##0", 19, True))
            report.Text("WA-C060-000-18(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).KintoNofuGaku, "#,###,###,###,##0", 19, True))
            report.Text("WA-C060-000-19-U(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).KintoChukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C060-000-20(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).KintoShinkokuNofuUp, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-KINTO-YOTEI(" & index & ")", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).KintoRaikiyoteiNofu, "#,###,###,###,##0", 19, True))
            ' These field names carry a slot index and a column index separated by a space, such
            ' as slot 03 with column 01. The eight columns follow the same order as the totals on
            ' the last page.
            report.Text("WA-C00B-000-KENZEI-KEI(" & index & " 01)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).DofuNofuGaku, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-KENZEI-KEI(" & index & " 02)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).DofuChukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KENZEI-KEI(" & index & " 03)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).DofuShinkokuNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KENZEI-KEI(" & index & " 04)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).DofuShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-KENZEI-KEI(" & index & " 05)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).DofuMikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KENZEI-KEI(" & index & " 06)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).DofuSashihikiNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KENZEI-KEI(" & index & " 07)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).DofuSashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-KENZEI-KEI(" & index & " 08)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).DofuRaikiyoteiNofu, "#,###,###,###,##0", 19, True))

            ' The prefecture name is a string and is written unformatted, unlike the amounts
            ' around it.
            report.Text("WA-C060-000-KEN-MEI(" & index & ")", dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).TodofukenName)

            report.Text("WA-C00B-000-KEN-KEI(" & index & " 01)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoDofuNofuGaku, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-KEN-KEI(" & index & " 02)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoDofuChukanNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KEN-KEI(" & index & " 03)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoDofuShinkokuNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KEN-KEI(" & index & " 04)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoDofuShinkokuNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-KEN-KEI(" & index & " 05)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoDofuMikomiNofu, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KEN-KEI(" & index & " 06)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoDofuSashihikiNofuUp, "#,###,###,###,###", 19, True))
            report.Text("WA-C00B-000-KEN-KEI(" & index & " 07)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoDofuSashihikiNofuDown, "#,###,###,###,##0", 19, True))
            report.Text("WA-C00B-000-KEN-KEI(" & index & " 08)", Framework.Library.Strings.RSetFormat(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai(outCount).JigyoDofuRaikiyoteiNofu, "#,###,###,###,##0", 19, True))


            ' Once the last detail row is written the method leaves, and any remaining slots stay
            ' blank. With 5 rows, page 2 fills slot 1 from row 4 and then stops. currentPage is
            ' not advanced on this path, which is only reached on the last page.
            If outCount >= (dataHtsJigyoListMeisai.M_HtsJigyoListMeisai.Count - 1) Then
                Exit Sub
            End If
            ' Advanced only after the end test, so outCount never passes the last row index.
            outCount += 1
        Next
        ' Reached only when all four slots were filled and rows remain. The next call then takes
        ' the following page's label and the last-page test.
        currentPage += 1
    End Sub

    ''' <summary>
    ''' Shared and stateless. It merges only M_HtsJigyoListMeisai from the given DataSet and returns
    ''' pages of four rows.
    ''' </summary>
    Public Shared Function GetMaxPage(ByVal data As DataSet) As Integer
        Dim maxPage As Integer = 0
        'データの分割
        Dim dataHtsJigyoListMeisai As New HtsJigyoListMeisaiData
        dataHtsJigyoListMeisai.Merge(data.Tables("M_HtsJigyoListMeisai"))
        ' An empty or absent detail set gives 0, which OutputEdit treats as one form with only the
        ' shared items.
        If dataHtsJigyoListMeisai.M_HtsJigyoListMeisai.Count = 0 Then
            Return maxPage
        End If
        ' The row count is divided as a Double and passed to RoundUp with 0 digits. With four rows
        ' per page, 9 rows give 2.25 and need 3 pages, and 8 rows give exactly 2.
        maxPage = Convert.ToInt32(Framework.Library.Math.RoundUp(dataHtsJigyoListMeisai.M_HtsJigyoListMeisai.Count / 4, 0))
        Return maxPage
    End Function
#End Region

End Class
End Namespace
