' Fills the form CORHTE60 from two typed datasets: a header table and a detail table. Each page
' carries four detail rows, and the header totals go on the final page. OutputEdit merges the
' incoming tables and then loops: it opens the form, picks a layer once through IsShukushoLayer,
' and calls EditDataSet until that method sets gokeiOutputKbn. outputCount and gokeiOutputKbn are
' instance fields shared by both methods, so the page loop depends on EditDataSet advancing
' outputCount on every call. All text and visibility writes but one pass through ReportText or
' ReportVisible, which mirror them onto a "-S" counterpart object.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
''' <summary>
''' Its fields hold paging state for the whole of an OutputEdit call, and OutputEdit's Finally
''' resets that state when the call ends.
''' </summary>
<ClassVersion("11.4.0")>
Public Class HtsB14x06Edit
    Inherits EditBase

    ''' <summary>
    ''' Header table; only row 0 is read, both by the range check and for the totals row, so that
    ''' row must exist when either runs.
    ''' </summary>
    Private chohyoData As New HtsB14x06Data
    ''' <summary>
    ''' Detail rows, consumed in order, four per page.
    ''' </summary>
    Private chohyoDataMeisai As New HtsB14x06MeisaiData
    ''' <summary>
    ''' Index of the next detail row to print; EditDataSet advances it and compares it with the row
    ''' count to detect the last page.
    ''' </summary>
    Private outputCount As Integer
    ''' <summary>
    ''' OutputEdit's loop exit flag, set once the totals row is written or once a form is closed
    ''' without being filled.
    ''' </summary>
    Private gokeiOutputKbn As Boolean

    ''' <summary>
    ''' Starts at the first detail row with totals not yet printed; OutputEdit's Finally restores
    ''' this same state after each run.
    ''' </summary>
    Public Sub New()
        outputCount = 0
        gokeiOutputKbn = False

    End Sub

    ''' <summary>
    ''' 帳票の編集処理を行います
    ''' </summary>
    ''' <param name="Report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        Dim layerStr As String = Nothing
        Dim formopen As Boolean = False

        Try
            ' Merge adds the incoming rows to the instance datasets, which Finally empties after
            ' every run.
            chohyoData.Merge(info.Data.Tables("M_HtsB14x06"))
            chohyoDataMeisai.Merge(info.Data.Tables("M_HtsB14x06Meisai"))

            ' Example: with 6 detail rows, page 1 prints rows 0–3 (outputCount 4 ≠ 6, so the loop
            ' repeats); page 2 prints rows 4–5 in slots (01) and (02), reaches 6 = 6, prints
            ' totals and ends the loop. With 0 rows, 0 = 0 on the first page, so one page carries
            ' only header fields and totals.
            While gokeiOutputKbn = False

                'フォームオープン
                Report.FormOpen("CORHTE60", False)
                formopen = True

                ' For the submission type the page is filled and closed inside the case; for the
                ' sending type, or any other value, the form stays open but unfilled and is
                ' handled by the check below.
                Select Case (ReportCommonInfo.Instance.PrintSyurui)
                    Case PrintSyurui.ShinkokushoSofu '送付用

                    Case PrintSyurui.ShinkokushoShu '提出用
                        'レイヤー設定
                        If IsNothing(layerStr) Then
                            If IsShukushoLayer() Then
                                layerStr = "B,C"
                            Else
                                layerStr = "A,C"
                            End If
                        End If
                        Report.LayerSet(layerStr)
                        PositionSetting(Report, info)
                        EditDataSet(Report, info)

                        'フォームクローズ
                        Report.FormClose()
                        ' Clearing formopen here stops the check below from closing the form a
                        ' second time and from ending the loop; in this case only EditDataSet ends
                        ' it.
                        formopen = False

                End Select
                ' A form still open here was never filled; closing it and setting gokeiOutputKbn
                ' stops the loop after one blank page, since nothing else would set the flag for
                ' these print types.
                If formopen Then
                    'フォームクローズ
                    Report.FormClose()
                    formopen = False
                    gokeiOutputKbn = True
                End If
            End While
        Catch ex As Exception
            ' Closes a form left open by a failure inside the loop before rethrowing, so the
            ' engine is not left holding an open form.
            If formopen Then
                'フォームクローズ
                Report.FormClose()
            End If
            Throw ex
        Finally
            ' Runs on success and failure alike: it empties and disposes both datasets and resets
            ' outputCount and gokeiOutputKbn, so a later call starts from the first detail row.
            chohyoData.Clear()
            chohyoDataMeisai.Clear()
            DirectCast(chohyoData, System.ComponentModel.IComponent).Dispose()
            DirectCast(chohyoDataMeisai, System.ComponentModel.IComponent).Dispose()
            outputCount = 0
            gokeiOutputKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' 縮小します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsShukushoLayer() As Boolean
        ' Returns True as soon as any amount lies outside sl..sr, that is above 9,999,999,999 or
        ' below -999,999,999; OutputEdit then uses layer "B,C" instead of "A,C". Example:
        ' 12,345,678,901 exceeds sr and -1,000,000,000 is below sl, so either returns True, while
        ' 9,999,999,999 and -999,999,999 themselves pass.
        Dim sr As Decimal = 9999999999D
        Dim sl As Decimal = -999999999

        ' Every detail row is checked, not just those on the first page, because the layer chosen
        ' here applies to all pages.
        For Each ro As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow In chohyoDataMeisai.M_HtsB14x06Meisai
            If (sr < ro.JotoTaikaGaku) OrElse (ro.JotoTaikaGaku < sl) Then
                Return True
            End If
            If (sr < ro.JotoGenkaGaku) OrElse (ro.JotoGenkaGaku < sl) Then
                Return True
            End If
            If (sr < ro.ChoseimaeJotoRiekiGaku) OrElse (ro.ChoseimaeJotoRiekiGaku < sl) Then
                Return True
            End If
            If (sr < ro.AsshukukichoSonkinSannyuGaku) OrElse (ro.AsshukukichoSonkinSannyuGaku < sl) Then
                Return True
            End If
            If (sr < ro.JotoRiekiGaku) OrElse (ro.JotoRiekiGaku < sl) Then
                Return True
            End If
            If (sr < ro.TokiSonkinSannyuGaku) OrElse (ro.TokiSonkinSannyuGaku < sl) Then
                Return True
            End If
            If (sr < ro.JotoSonshitsuGaku) OrElse (ro.JotoSonshitsuGaku < sl) Then
                Return True
            End If
            If (sr < ro.TokiEkikinSannyuGaku) OrElse (ro.TokiEkikinSannyuGaku < sl) Then
                Return True
            End If

            If (sr < ro.RiekiChoseiKishuEkikinFusannyuGaku) OrElse (ro.RiekiChoseiKishuEkikinFusannyuGaku < sl) Then
                Return True
            End If
            If (sr < ro.RiekiChoseiTokiEkikinSannyuGaku) OrElse (ro.RiekiChoseiTokiEkikinSannyuGaku < sl) Then
                Return True
            End If
            If (sr < ro.RiekiChoseiYokukiEkikinSannyuGaku) OrElse (ro.RiekiChoseiYokukiEkikinSannyuGaku < sl) Then
                Return True
            End If
            If (sr < ro.SonshitsuChoseiKishuSonkinFusannyuGaku) OrElse (ro.SonshitsuChoseiKishuSonkinFusannyuGaku < sl) Then
                Return True
            End If
            If (sr < ro.SonshitsuChoseiTokiSonkinSannyuGaku) OrElse (ro.SonshitsuChoseiTokiSonkinSannyuGaku < sl) Then
                Return True
            End If
            If (sr < ro.SonshitsuChoseiYokukiSonkinSannyuGaku) OrElse (ro.SonshitsuChoseiYokukiSonkinSannyuGaku < sl) Then
                Return True
            End If
            If (sr < ro.KambenGenkaTokiEkikinSannyuGaku) OrElse (ro.KambenGenkaTokiEkikinSannyuGaku < sl) Then
                Return True
            End If
            If (sr < ro.KambenGenkaTokiSonkinSannyuGaku) OrElse (ro.KambenGenkaTokiSonkinSannyuGaku < sl) Then
                Return True
            End If
            If (sr < ro.KambenKurinobeTokiEkikinSannyuGaku) OrElse (ro.KambenKurinobeTokiEkikinSannyuGaku < sl) Then
                Return True
            End If
            If (sr < ro.KambenKurinobeTokiSonkinSannyuGaku) OrElse (ro.KambenKurinobeTokiSonkinSannyuGaku < sl) Then
                Return True
            End If
        Next

        ' The header row's eight totals, the same values EditDataSet prints in the (05) row, are
        ' checked after the details; with no detail rows the result rests on these alone.
        If (sr < chohyoData.M_HtsB14x06(0).TokiSonkinSannyuGaku) OrElse (chohyoData.M_HtsB14x06(0).TokiSonkinSannyuGaku < sl) Then
            Return True
        End If
        If (sr < chohyoData.M_HtsB14x06(0).TokiEkikinSannyuGaku) OrElse (chohyoData.M_HtsB14x06(0).TokiEkikinSannyuGaku < sl) Then
            Return True
        End If

        If (sr < chohyoData.M_HtsB14x06(0).RiekiChoseiKishuEkikinFusannyuGaku) OrElse (chohyoData.M_HtsB14x06(0).RiekiChoseiKishuEkikinFusannyuGaku < sl) Then
            Return True
        End If
        If (sr < chohyoData.M_HtsB14x06(0).RiekiChoseiTokiEkikinSannyuGaku) OrElse (chohyoData.M_HtsB14x06(0).RiekiChoseiTokiEkikinSannyuGaku < sl) Then
            Return True
        End If
        If (sr < chohyoData.M_HtsB14x06(0).RiekiChoseiYokukiEkikinSannyuGaku) OrElse (chohyoData.M_HtsB14x06(0).RiekiChoseiYokukiEkikinSannyuGaku < sl) Then
            Return True
        End If
        If (sr < chohyoData.M_HtsB14x06(0).SonshitsuChoseiKishuSonkinFusannyuGaku) OrElse (chohyoData.M_HtsB14x06(0).SonshitsuChoseiKishuSonkinFusannyuGaku < sl) Then
            Return True
        End If
        If (sr < chohyoData.M_HtsB14x06(0).SonshitsuChoseiTokiSonkinSannyuGaku) OrElse (chohyoData.M_HtsB14x06(0).SonshitsuChoseiTokiSonkinSannyuGaku < sl) Then
            Return True
        End If
        If (sr < chohyoData.M_HtsB14x06(0).SonshitsuChoseiYokukiSonkinSannyuGaku) OrElse (chohyoData.M_HtsB14x06(0).SonshitsuChoseiYokukiSonkinSannyuGaku < sl) Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 行項目
    ''' </summary>
    ''' <param name="Report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' Header fields are written on every page because OutputEdit opens the form anew for each
        ' page.
        ReportText(Report, "JigyoNendoFrom", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        ReportText(Report, "JigyoNendoTo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        ReportText(Report, "KomonsakiName", UserContext.Komonsaki.Name)

        Dim objnamePostfix As String
        Dim Index As Integer
        ' VB names are case-insensitive, so Index and index are one variable. Slots (01) to (04)
        ' take the next four rows starting at outputCount; on page 2 of the 6-row example, slot
        ' (01) shows row 4.
        For index = 1 To 4
            ' The {0:00} format pads to two digits, so index 1 gives "(01)", matching object names
            ' such as JotoTaikaGaku(01).
            objnamePostfix = String.Format("({0:00})", index)

            '明細データを表示
            If outputCount < chohyoDataMeisai.M_HtsB14x06Meisai.Count Then
                ' newRow is the existing detail row at outputCount; it is only read, never added
                ' to the table.
                Dim newRow As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow = chohyoDataMeisai.M_HtsB14x06Meisai(outputCount)
                ReportText(Report, "YuzuriukeHojinName" & objnamePostfix, newRow.YuzuriukeHojinName)
                ReportText(Report, "JotoShisanShurui" & objnamePostfix, newRow.JotoShisanShurui)
                ReportText(Report, "JotoDate" & objnamePostfix, HtsReportCommon.CreateDateString(newRow.NJotoDate, False, False))
                ' The ##0 ending keeps at least one digit, so a zero amount still prints as 0.
                ReportText(Report, "JotoTaikaGaku" & objnamePostfix, Strings.RSetFormat(newRow.JotoTaikaGaku, "##,###,###,##0", 16, True))

                ReportText(Report, "JotoGenkaGaku" & objnamePostfix, Strings.RSetFormat(newRow.JotoGenkaGaku, "##,###,###,##0", 16, True))
                ReportText(Report, "ChoseimaeJotoRiekiGaku" & objnamePostfix, Strings.RSetFormat(newRow.ChoseimaeJotoRiekiGaku, "##,###,###,##0", 16, True))
                ReportText(Report, "AsshukukichoSonkinSannyuGaku" & objnamePostfix, Strings.RSetFormat(newRow.AsshukukichoSonkinSannyuGaku, "##,###,###,##0", 16, True))
                ReportText(Report, "JotoRiekiGaku" & objnamePostfix, Strings.RSetFormat(newRow.JotoRiekiGaku, "##,###,###,##0", 16, True))
                ReportText(Report, "TokiSonkinSannyuGaku" & objnamePostfix, Strings.RSetFormat(newRow.TokiSonkinSannyuGaku, "##,###,###,##0", 16, True))

                ReportText(Report, "JotoSonshitsuGaku" & objnamePostfix, Strings.RSetFormat(newRow.JotoSonshitsuGaku, "##,###,###,##0", 16, True))
                ReportText(Report, "TokiEkikinSannyuGaku" & objnamePostfix, Strings.RSetFormat(newRow.TokiEkikinSannyuGaku, "##,###,###,##0", 16, True))
                ' When JotoRiekiGaku is zero, the three profit-adjustment columns switch to the
                ' all-# pattern, which has no mandatory digit, so a zero there need not print as
                ' 0; with a nonzero profit they use ##0.
                If newRow.JotoRiekiGaku = 0 Then
                    ReportText(Report, "RiekiChoseiKishuEkikinFusannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NRiekiChoseiKishuEkikinFusannyuGaku, "##,###,###,###", 16, True))
                Else
                    ReportText(Report, "RiekiChoseiKishuEkikinFusannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NRiekiChoseiKishuEkikinFusannyuGaku, "##,###,###,##0", 16, True))
                End If
                If newRow.JotoRiekiGaku = 0 Then
                    ReportText(Report, "RiekiChoseiTokiEkikinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NRiekiChoseiTokiEkikinSannyuGaku, "##,###,###,###", 16, True))
                Else
                    ReportText(Report, "RiekiChoseiTokiEkikinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NRiekiChoseiTokiEkikinSannyuGaku, "##,###,###,##0", 16, True))
                End If
                If newRow.JotoRiekiGaku = 0 Then
                    ReportText(Report, "RiekiChoseiYokukiEkikinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NRiekiChoseiYokukiEkikinSannyuGaku, "##,###,###,###", 16, True))
                Else
                    ReportText(Report, "RiekiChoseiYokukiEkikinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NRiekiChoseiYokukiEkikinSannyuGaku, "##,###,###,##0", 16, True))
                End If
                ' The same switch applies to the three loss-adjustment columns, keyed on
                ' JotoSonshitsuGaku being zero.
                If newRow.JotoSonshitsuGaku = 0 Then
                    ReportText(Report, "SonshitsuChoseiKishuSonkinFusannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NSonshitsuChoseiKishuSonkinFusannyuGaku, "##,###,###,###", 16, True))
                Else
                    ReportText(Report, "SonshitsuChoseiKishuSonkinFusannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NSonshitsuChoseiKishuSonkinFusannyuGaku, "##,###,###,##0", 16, True))
                End If
                If newRow.JotoSonshitsuGaku = 0 Then
                    ReportText(Report, "SonshitsuChoseiTokiSonkinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NSonshitsuChoseiTokiSonkinSannyuGaku, "##,###,###,###", 16, True))
                Else
                    ReportText(Report, "SonshitsuChoseiTokiSonkinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NSonshitsuChoseiTokiSonkinSannyuGaku, "##,###,###,##0", 16, True))
                End If
                If newRow.JotoSonshitsuGaku = 0 Then
                    ReportText(Report, "SonshitsuChoseiYokukiSonkinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NSonshitsuChoseiYokukiSonkinSannyuGaku, "##,###,###,###", 16, True))
                Else
                    ReportText(Report, "SonshitsuChoseiYokukiSonkinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NSonshitsuChoseiYokukiSonkinSannyuGaku, "##,###,###,##0", 16, True))
                End If

                ' 譲渡 shows the Joto mark and 償却 shows the Shokyaku mark; any other text goes to
                ' the Other field. Both marks are set explicitly either way.
                If newRow.TokiChoseiJiyu.Equals("譲渡") Then
                    ReportVisible(Report, "TokiChoseiJiyuJoto" & objnamePostfix, True)
                Else
                    ReportVisible(Report, "TokiChoseiJiyuJoto" & objnamePostfix, False)
                End If
                If newRow.TokiChoseiJiyu.Equals("償却") Then
                    ReportVisible(Report, "TokiChoseiJiyuShokyaku" & objnamePostfix, True)
                Else
                    ReportVisible(Report, "TokiChoseiJiyuShokyaku" & objnamePostfix, False)
                End If
                If Not newRow.TokiChoseiJiyu.Equals("譲渡") AndAlso Not newRow.TokiChoseiJiyu.Equals("償却") Then
                    ReportText(Report, "TokiChoseiJiyuOther" & objnamePostfix, newRow.TokiChoseiJiyu)
                End If

                '譲渡・償却以外の場合、「3」とする
                If newRow.TokiChoseiJiyu.Equals("譲渡") Then
                    ReportText(Report, "DEN-TokiChoseiJiyuKbn" & objnamePostfix, "1")
                ElseIf newRow.TokiChoseiJiyu.Equals("償却") Then
                    ReportText(Report, "DEN-TokiChoseiJiyuKbn" & objnamePostfix, "2")
                Else
                    ReportText(Report, "DEN-TokiChoseiJiyuKbn" & objnamePostfix, "3")
                End If
                ' Periods and month counts get widths 3 and 2 with all-# patterns, unlike the
                ' 16-wide amount columns.
                ReportText(Report, "KambenGenkaShokyakuKikan" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NKambenGenkaShokyakuKikan, "###", 3, False))
                ReportText(Report, "KambenGenkaTokiTsukisu" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NKambenGenkaTokiTsukisu, "##", 2, False))
                ReportText(Report, "KambenGenkaTokiEkikinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NKambenGenkaTokiEkikinSannyuGaku, "##,###,###,###", 16, True))
                ReportText(Report, "KambenGenkaTokiSonkinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NKambenGenkaTokiSonkinSannyuGaku, "##,###,###,###", 16, True))
                ReportText(Report, "KambenKurinobeShishutsuKikan" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NKambenKurinobeShishutsuKikan, "###", 3, False))

                ReportText(Report, "KambenKurinobeTokiTsukisu" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NKambenKurinobeTokiTsukisu, "##", 2, False))
                ReportText(Report, "KambenKurinobeTokiEkikinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NKambenKurinobeTokiEkikinSannyuGaku, "##,###,###,###", 16, True))
                ReportText(Report, "KambenKurinobeTokiSonkinSannyuGaku" & objnamePostfix, HtsReportCommon.NRSetFormat(newRow.NKambenKurinobeTokiSonkinSannyuGaku, "##,###,###,###", 16, True))


                ' Advanced only when a row was printed, so empty slots leave it unchanged and the
                ' equality test below holds once every row is used.
                outputCount += 1
            Else
                'データがない場合は非表示
                ReportVisible(Report, "TokiChoseiJiyuJoto" & objnamePostfix, False)
                ReportVisible(Report, "TokiChoseiJiyuShokyaku" & objnamePostfix, False)
            End If
        Next

        ' Totals go on the page that prints the last detail row, or on the first page when there
        ' are no rows. The flag guard keeps them from printing twice, and setting it ends
        ' OutputEdit's loop. Example: 4 rows fill page 1 exactly, 4 = 4, so the totals share that
        ' page.
        If (Not gokeiOutputKbn) AndAlso outputCount = chohyoDataMeisai.M_HtsB14x06Meisai.Count Then
            '合計を表示
            ReportText(Report, "TokiSonkinSannyuGaku(05)", Strings.RSetFormat(chohyoData.M_HtsB14x06(0).TokiSonkinSannyuGaku, "##,###,###,##0", 16, True))
            ReportText(Report, "TokiEkikinSannyuGaku(05)", Strings.RSetFormat(chohyoData.M_HtsB14x06(0).TokiEkikinSannyuGaku, "##,###,###,##0", 16, True))
            ReportText(Report, "RiekiChoseiKishuEkikinFusannyuGaku(05)", Strings.RSetFormat(chohyoData.M_HtsB14x06(0).RiekiChoseiKishuEkikinFusannyuGaku, "##,###,###,##0", 16, True))
            ReportText(Report, "RiekiChoseiTokiEkikinSannyuGaku(05)", Strings.RSetFormat(chohyoData.M_HtsB14x06(0).RiekiChoseiTokiEkikinSannyuGaku, "##,###,###,##0", 16, True))
            ReportText(Report, "RiekiChoseiYokukiEkikinSannyuGaku(05)", Strings.RSetFormat(chohyoData.M_HtsB14x06(0).RiekiChoseiYokukiEkikinSannyuGaku, "##,###,###,##0", 16, True))
            ReportText(Report, "SonshitsuChoseiKishuSonkinFusannyuGaku(05)", Strings.RSetFormat(chohyoData.M_HtsB14x06(0).SonshitsuChoseiKishuSonkinFusannyuGaku, "##,###,###,##0", 16, True))
            ReportText(Report, "SonshitsuChoseiTokiSonkinSannyuGaku(05)", Strings.RSetFormat(chohyoData.M_HtsB14x06(0).SonshitsuChoseiTokiSonkinSannyuGaku, "##,###,###,##0", 16, True))
            ReportText(Report, "SonshitsuChoseiYokukiSonkinSannyuGaku(05)", Strings.RSetFormat(chohyoData.M_HtsB14x06(0).SonshitsuChoseiYokukiSonkinSannyuGaku, "##,###,###,##0", 16, True))

            gokeiOutputKbn = True
        End If

        '2026新規
        If ReportCommonInfo.Instance.Etax Then
            ' Written through Report.Text directly, so unlike the other fields no "-S" copy
            ' receives this fixed literal; it is written only when ReportCommonInfo.Instance.Etax
            ' is set.
            Report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If

    End Sub

    ''' <summary>
    ''' Writes each value to the named object and to its "-S" twin, so both copies on the form stay
    ''' in step; callers pass only the base name.
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
        report.Text(objname, value)
        '2022新規
        report.Text(objname & "-S", value)
    End Sub

    ''' <summary>
    ''' Pairs visibility the same way, so showing or hiding a mark affects both objname and
    ''' objname-S.
    ''' </summary>
    Private Sub ReportVisible(ByVal report As EngineBase, ByVal objname As String, ByVal isVisible As Boolean)
        report.Visible(objname, isVisible)
        '2022新規
        report.Visible(objname & "-S", isVisible)
    End Sub

End Class
End Namespace
