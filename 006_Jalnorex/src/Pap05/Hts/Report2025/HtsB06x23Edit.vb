' Prints this statement form as one or more pages. Header figures come from a single-row table and
' appear on the first page only, while detail rows fill up to five columns per page. OutputEdit
' copies both input tables into typed datasets and picks the form layers once. Then, for each
' page, it opens the form, sets layers and offsets, writes header and detail, and closes it. The
' running detail-row index is the only state carried between pages: it is passed by value to both
' writers and advanced by the caller. Every text and visibility write is mirrored onto a matching
' "-S" object.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
''' <summary>
''' 適用額明細書(別表六(二十三))（フルオーダー）
''' </summary>
Public Class HtsB06x23Edit
    Inherits EditBase

    ''' <summary>
    ''' Key of the header table in info.Data; EditDataSet reads its row 0, so it must hold at least
    ''' one row when the first page prints.
    ''' </summary>
    Private Const TableNameHonhyo As String = "M_HtsB06x23"

    ''' <summary>
    ''' Key of the detail table; each of its rows fills one column of a page.
    ''' </summary>
    Private Const TableNameMeisai As String = "M_HtsB06x23Meisai"

    ''' <summary>
    ''' Form layout opened afresh for every page.
    ''' </summary>
    Private Const FormID As String = "CORHT06x23"

    ''' <summary>
    ''' 1ページの最大件数
    ''' </summary>
    Private Const ColumnsPerPage As Integer = 5

    ''' <summary>
    ''' 帳票を出力します。
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        '帳票に渡すデータの取得
        Dim chohyoData As New HtsB06x23Data
        Dim chohyoMeisai As New HtsB06x23MeisaiData

        ' Both input tables are merged into typed datasets so the writers can use typed row
        ' accessors.
        chohyoData.Merge(info.Data.Tables(TableNameHonhyo))
        chohyoMeisai.Merge(info.Data.Tables(TableNameMeisai))

        '最大ページ数（共通項目更新用）
        Dim maxPage As Integer = Convert.ToInt32(Framework.Library.Math.RoundUp(CDec(chohyoMeisai.M_HtsB06x23Meisai.Count) / ColumnsPerPage, 0))

        ' With no detail rows the division yields 0, so one page is still printed to carry the
        ' header figures. For example, 11 rows give 11 / 5 = 2.2, rounded up to 3 pages.
        If maxPage = 0 Then
            maxPage = 1
        End If

        ' Stays empty for kbn2 or any other print kind, so LayerSet then receives an empty string.
        Dim syurui As String = String.Empty

        '出力する様式の設定
        Select Case ReportCommonInfo.Instance.PrintSyurui
            Case PrintSyurui.kbn1

                ' Layer B replaces A when any detail amount is outside the range tested by
                ' IsShukushoLayer; C is included either way.
                If IsShukushoLayer(chohyoMeisai) Then
                    syurui = "B,C"
                Else
                    syurui = "A,C"
                End If

            Case PrintSyurui.kbn2

        End Select

        ' Index of the first detail row for the current page; its value 0 on the first page is
        ' what makes EditDataSet print the header block.
        Dim meisaiGyouBan As Integer = 0

        For pageIndex As Integer = 1 To maxPage
            report.FormOpen(FormID, False)
            ' The Finally pairs every FormOpen with a FormClose, even if a write throws partway
            ' through a page.
            Try

                report.LayerSet(syurui)

                'オフセット調整
                PositionSetting(report, info)

                'ヘッダーフッダー部の編集
                Me.EditDataSet(report, chohyoData, meisaiGyouBan)

                EditDataSetMeisai(report, chohyoMeisai, meisaiGyouBan)

                ' The writers take the index ByVal, so the caller must advance it itself; stepping
                ' by the column count makes page 2 start at row 5.
                meisaiGyouBan += ColumnsPerPage
            Finally
                report.FormClose()
            End Try
        Next

        chohyoData.Dispose()
        chohyoMeisai.Dispose()

    End Sub

    ''' <summary>
    ''' 秘匿対象があるかを返す
    ''' </summary>
    Private Function IsShukushoLayer(ByVal chohyoMeisai As HtsB06x23MeisaiData) As Boolean

        ' Scans the detail rows in order and returns at the first out-of-range amount.
        For i As Integer = 0 To chohyoMeisai.M_HtsB06x23Meisai.Count - 1

            With chohyoMeisai.M_HtsB06x23Meisai(i)
                ' An amount triggers when it is above 9,999,999,999 or below -999,999,999, the
                ' negative bound having one digit fewer. For example, 10,000,000,000 and
                ' -1,000,000,000 both return True, while 9,999,999,999 does not.
                If .Shutokugaku > 9999999999D OrElse
                    .Shutokugaku < -999999999 Then
                    Return True
                End If

                If .AsshukuTsumitatekin > 9999999999D OrElse
                   .AsshukuTsumitatekin < -999999999 Then
                    Return True
                End If
            End With

            ' Same bounds applied to the third amount, written without the With block.
            If chohyoMeisai.M_HtsB06x23Meisai(i).KaiteiShutokuGaku > 9999999999D OrElse
                chohyoMeisai.M_HtsB06x23Meisai(i).KaiteiShutokuGaku < -999999999 Then
                Return True
            End If

        Next

        ' Also reached for an empty detail table, which therefore gets layers "A,C".
        Return False

    End Function

    ''' <summary>
    ''' Writes the fiscal-year dates and company name from UserContext on every page; the table
    ''' figures are written only on the first page.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal chohyoData As HtsB06x23Data, ByVal meisaiGyouBan As Integer)

        '事業年度開始(西暦)
        ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))

        '事業年度終了(西暦)
        ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))

        '法人名
        ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)

        ' Only the first page has index 0, so later pages leave the header amounts blank.
        If meisaiGyouBan = 0 Then

            ' Reads the single header row; an empty header table fails here.
            With chohyoData.M_HtsB06x23(0)

                '(5)⑵　課税総所得金額(別表一～四十(三)の③)に加算する特定税額控除規定の適用額のうち当期分として加算される金額
                ReportText(report, "HojinTokiShutokugakuTotal", HtsReportCommon.NRSetFormat(.NHojinTokiShutokugakuTotal, "#,###,###,###,###", 19, True))
                ' Amount fields all pass through NRSetFormat with the same grouping mask, width 19
                ' and flag True.
                ReportText(report, "HojinTokiTatemonoGaku", HtsReportCommon.NRSetFormat(.NHojinTokiTatemonoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "HojinTokiTatemonoIgaiGaku", HtsReportCommon.NRSetFormat(.NHojinTokiTatemonoIgaiGaku, "#,###,###,###,###", 19, True))

                ReportText(report, "HojinTokuteiChushoKigyosha", HtsReportCommon.NRSetFormat(.NHojinTokuteiChushoKigyosha, "#,###,###,###,###", 19, True))

                '(6)　所得税額の特別控除額の計算に関する明細書の被適用法人の特別控除額の計算
                If NullReplace.NInt(.NHojinTokiKojoLimitBunshi) <> 0 Then
                    ' Written only when NullReplace.NInt of the value is nonzero, using a
                    ' one-digit mask of width 1; otherwise the object keeps its form default.
                    ReportText(report, "HojinTokiKojoLimitBunshi", HtsReportCommon.NRSetFormat(.NHojinTokiKojoLimitBunshi, "#", 1, False))
                End If
                ReportText(report, "HojinTokiKojoLimit", HtsReportCommon.NRSetFormat(.NHojinTokiKojoLimit, "#,###,###,###,###", 19, True))
                ReportText(report, "HojinTokiShotokuHojinzeigaku", HtsReportCommon.NRSetFormat(.NHojinTokiShotokuHojinzeigaku, "#,###,###,###,###", 19, True))
                ReportText(report, "HojinTokiKijungaku", HtsReportCommon.NRSetFormat(.NHojinTokiKijungaku, "#,###,###,###,###", 19, True))
                ReportText(report, "HojinTokizeiKojoKanogaku", HtsReportCommon.NRSetFormat(.NHojinTokizeiKojoKanogaku, "#,###,###,###,###", 19, True))
                ReportText(report, "HojinTokiZeiChokaKoseigaku", HtsReportCommon.NRSetFormat(.NHojinTokiZeiChokaKoseigaku, "#,###,###,###,###", 19, True))
                ReportText(report, "HojinTokiSpecialKojogaku", HtsReportCommon.NRSetFormat(.NHojinTokiSpecialKojogaku, "#,###,###,###,###", 19, True))

                ReportText(report, "HojinZenkiSashihikiKijunzangaku", HtsReportCommon.NRSetFormat(.NHojinZenkiSashihikiKijunzangaku, "#,###,###,###,###", 19, True))
                ReportText(report, "HojinZenkiKurikoshiKojoLimitgaku", HtsReportCommon.NRSetFormat(.NHojinZenkiKurikoshiKojoLimitgaku, "#,###,###,###,###", 19, True))
                ReportText(report, "HojinZenkiTokikurikoshiKojoKanogaku", HtsReportCommon.NRSetFormat(.NHojinZenkiTokikurikoshiKojoKanogaku, "#,###,###,###,###", 19, True))
                ReportText(report, "HojinZenkiZeiChokaKoseigaku", HtsReportCommon.NRSetFormat(.NHojinZenkiZeiChokaKoseigaku, "#,###,###,###,###", 19, True))
                ReportText(report, "HojinZenkiSpecialKojogaku", HtsReportCommon.NRSetFormat(.NHojinZenkiSpecialKojogaku, "#,###,###,###,###", 19, True))

                ReportText(report, "HojinSpecialKojogaku", HtsReportCommon.NRSetFormat(.NHojinSpecialKojogaku, "#,###,###,###,###", 19, True))

                '(7)②　控除上限額が通算体制において生じた通算前控除上限額から当期において特別控除額として控除した額を減額した後の残額
                ReportText(report, "Yokuki1ZenkiKurikoshigaku", HtsReportCommon.NRSetFormat(.NYokuki1ZenkiKurikoshigaku, "#,###,###,###,###", 19, True))
                ReportText(report, "Yokuki1TokiKojoKanogaku", HtsReportCommon.NRSetFormat(.NYokuki1TokiKojoKanogaku, "#,###,###,###,###", 19, True))
                ReportText(report, "Yokuki2ZenkiKurikoshigaku", HtsReportCommon.NRSetFormat(.NYokuki2ZenkiKurikoshigaku, "#,###,###,###,###", 19, True))
                ReportText(report, "Yokuki2TokiKojoKanogaku", HtsReportCommon.NRSetFormat(.NYokuki2TokiKojoKanogaku, "#,###,###,###,###", 19, True))

                ReportText(report, "Yokuki2YokukiKurikoshigakuSoto", HtsReportCommon.NRSetFormat(.NYokuki2YokukiKurikoshigakuSoto, "#,###,###,###,###", 19, True))
                ReportText(report, "Yokuki2YokukiKurikoshigaku", HtsReportCommon.NRSetFormat(.NYokuki2YokukiKurikoshigaku, "#,###,###,###,###", 19, True))

                ReportText(report, "YokukiSubTotalZenkiKurikoshigaku", HtsReportCommon.NRSetFormat(.NYokukiSubTotalZenkiKurikoshigaku, "#,###,###,###,###", 19, True))
                ReportText(report, "YokukiSubTotalTokiKojoKanogaku", HtsReportCommon.NRSetFormat(.NYokukiSubTotalTokiKojoKanogaku, "#,###,###,###,###", 19, True))
                ReportText(report, "YokukiSubTotaYokukiKurikoshigaku", HtsReportCommon.NRSetFormat(.NYokukiSubTotaYokukiKurikoshigaku, "#,###,###,###,###", 19, True))
                ReportText(report, "YokukiTokiZenkiKurikoshigaku", HtsReportCommon.NRSetFormat(.NYokukiTokiZenkiKurikoshigaku, "#,###,###,###,###", 19, True))
                ReportText(report, "YokukiTokiTokiKojoKanogaku", HtsReportCommon.NRSetFormat(.NYokukiTokiTokiKojoKanogaku, "#,###,###,###,###", 19, True))
                ReportText(report, "YokukiTokiYokukiKurikoshigakuSoto", HtsReportCommon.NRSetFormat(.NYokukiTokiYokukiKurikoshigakuSoto, "#,###,###,###,###", 19, True))
                ReportText(report, "YokukiTokiYokukiKurikoshigaku", HtsReportCommon.NRSetFormat(.NYokukiTokiYokukiKurikoshigaku, "#,###,###,###,###", 19, True))
                ReportText(report, "YokukiTotalYokukiKurikoshigaku", HtsReportCommon.NRSetFormat(.NYokukiTotalYokukiKurikoshigaku, "#,###,###,###,###", 19, True))

                '控除上限額が通算体制において生じた事業年度(その適用額を適用前控除上限額とみなした場合の事業年度)
                ReportText(report, "Yokuki1JigyoNendoFrom", HtsReportCommon.CreateDateString(.NYokuki1JigyoNendoFrom, False, False))          ' 開始
                ' Period dates use the same CreateDateString flags as the fiscal-year dates above.
                ReportText(report, "Yokuki1JigyoNendoTo", HtsReportCommon.CreateDateString(.NYokuki1JigyoNendoTo, False, False))            ' 至
                ReportText(report, "Yokuki2JigyoNendoFrom", HtsReportCommon.CreateDateString(.NYokuki2JigyoNendoFrom, False, False))          ' 開始
                ReportText(report, "Yokuki2JigyoNendoTo", HtsReportCommon.CreateDateString(.NYokuki2JigyoNendoTo, False, False))            ' 至

                '設備概要
                ReportText(report, "SetsubiGaiyo", .NSetsubiGaiyo)

            End With
        End If

        ' When the e-Tax flag is set, a fixed literal goes into DEN-TEKIYONENDO on every page,
        ' regardless of the data.
        If ReportCommonInfo.Instance.Etax Then
            ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
        End If
    End Sub

    ''' <summary>
    ''' Fills up to five columns from row meisaiGyouBan onward; the increments below change only
    ''' this local copy of the index.
    ''' </summary>
    Private Sub EditDataSetMeisai(ByVal report As EngineBase, ByVal chohyoMeisai As HtsB06x23MeisaiData, ByVal meisaiGyouBan As Integer)

        ' Returning here also skips the blank-column loop, so with no rows the marker objects keep
        ' the form's default visibility.
        If chohyoMeisai.M_HtsB06x23Meisai.Count = 0 Then
            Exit Sub
        End If

        ' Ends as one past the last column that received a row.
        Dim lastColumn As Integer = 1

        For i As Integer = 1 To ColumnsPerPage

            ' The index stays below Count because the page count is rounded up and the exit test
            ' below stops once rows run out.
            With chohyoMeisai.M_HtsB06x23Meisai(meisaiGyouBan)

                ' For an acquisition date on or after 2025-04-01, the marker matching
                ' SochihoGaitogo "1" or "2" is shown, and any other code hides both. A null date
                ' hides both.
                If IsDBNull(.NShutokuDate) = False AndAlso DateValue("2025/04/01") <= .ShutokuDate Then
                    ReportVisible(report, String.Format("SochihoGaitogo1({0:00})", i), .SochihoGaitogo = "1")
                    ReportVisible(report, String.Format("SochihoGaitogo2({0:00})", i), .SochihoGaitogo = "2")
                Else
                    ReportVisible(report, String.Format("SochihoGaitogo1({0:00})", i), False)
                    ReportVisible(report, String.Format("SochihoGaitogo2({0:00})", i), False)
                End If

                ' This test is the complement of the one above: a null date or one on or before
                ' 2025-03-31 shows both strike lines. A dated row therefore shows either its
                ' marker or the strike lines, never both.
                If IsDBNull(.NShutokuDate) OrElse .ShutokuDate <= DateValue("2025/03/31") Then
                    ReportVisible(report, String.Format("DelLineSochihoGaitogo({0:00})-O", i), True)
                    ReportVisible(report, String.Format("DelLineSochihoGaitogo({0:00})-U", i), True)
                Else
                    ReportVisible(report, String.Format("DelLineSochihoGaitogo({0:00})-O", i), False)
                    ReportVisible(report, String.Format("DelLineSochihoGaitogo({0:00})-U", i), False)
                End If

                '経営強化法
                ReportText(report, String.Format("KeieiKojoGaitoKbnKo({0:00})", i), .NKeieiKojoGaitoKbnKo)
                ReportText(report, String.Format("KeieiKojoGaitoKbnGo({0:00})", i), .NKeieiKojoGaitoKbnGo)

                '事項
                ReportText(report, String.Format("JigyoShumoku({0:00})", i), .NJigyoShumoku)

                '資産の種類(取得価額)
                ReportText(report, String.Format("ShisanShurui({0:00})", i), .NShisanShurui)

                '設備の種類(連続番号)
                ReportText(report, String.Format("SetsubiShurui({0:00})", i), .NSetsubiShurui)

                '細目(構造又は用途、細目及び面積)
                ReportText(report, String.Format("Saimoku({0:00})", i), .NSaimoku)

                '取得日
                ReportText(report, String.Format("ShutokuDate({0:00})", i), HtsReportCommon.CreateDateString(.NShutokuDate, False, False))

                '指定事業の用に供した日
                ReportText(report, String.Format("ShiteiJigyoDate({0:00})", i), HtsReportCommon.CreateDateString(.NShiteiJigyoDate, False, False))

                '取得価額
                ReportText(report, String.Format("ShutokuGaku({0:00})", i), HtsReportCommon.NRSetFormat(.NShutokugaku, "#,###,###,###,###", 19, True))

                '既償却額又は積立金額
                ReportText(report, String.Format("AsshukuTsumitatekin({0:00})", i), HtsReportCommon.NRSetFormat(.NAsshukuTsumitatekin, "#,###,###,###,###", 19, True))

                '損金の額に算入されなかった金額
                ReportText(report, String.Format("KaiteiShutokuGaku({0:00})", i), HtsReportCommon.NRSetFormat(.NKaiteiShutokuGaku, "#,###,###,###,###", 19, True))

                meisaiGyouBan += 1
                lastColumn += 1
            End With

            ' Stops when the rows run out. With 7 rows, page 2 starts at index 5 and fills columns
            ' 1 and 2; the index then reaches 7, equal to Count, so the loop exits with lastColumn
            ' 3.
            If chohyoMeisai.M_HtsB06x23Meisai.Count <= meisaiGyouBan Then
                Exit For
            End If

        Next

        '空の列は罫線を非表示にする
        For i As Integer = lastColumn To ColumnsPerPage
            ' Columns from lastColumn to 5 have no row, so their markers and strike lines are
            ' hidden. On a full page lastColumn is 6 and this loop does not run.
            ReportVisible(report, String.Format("SochihoGaitogo1({0:00})", i), False)
            ReportVisible(report, String.Format("SochihoGaitogo2({0:00})", i), False)
            ReportVisible(report, String.Format("DelLineSochihoGaitogo({0:00})-O", i), False)
            ReportVisible(report, String.Format("DelLineSochihoGaitogo({0:00})-U", i), False)
        Next
    End Sub

    ''' <summary>
    ''' Every text value is written twice, to the named object and to its "-S" counterpart, so both
    ''' copies always match.
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objName As String, ByVal value As Object)
        report.Text(objName, value)
        report.Text(objName & "-S", value)
    End Sub

    ''' <summary>
    ''' Visibility is mirrored onto the "-S" object in the same way as text.
    ''' </summary>
    Private Sub ReportVisible(ByVal report As EngineBase, ByVal objName As String, ByVal setting As Boolean)
        report.Visible(objName, setting)
        report.Visible(objName & "-S", setting)
    End Sub
End Class

End Namespace
