' Fills a report form with business-period dates, the company name, a usage label, itemized income
' and deduction lines with their totals, and, when electronic output is on, compact period dates.
' OutputEdit is the entry point. It opens one of two form layouts, picked by comparing the period
' start with a fixed cutoff date. It may then set layers, calls PositionSetting and then
' EditDataSet, and closes the form in a Finally block. EditDataSet merges four tables from the
' OutputInfoItem data into typed datasets, reads the period and name from UserContext.Komonsaki,
' and writes each value to a named field through Report.Text.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
''' <summary>
''' HtsC06x06EditForm の帳票制御担当クラス
''' </summary>
Public Class HtsC06x06Edit
    Inherits Framework.Report.Engine.EditBase
    Private ClassName As String = "HtsC06x06Edit"
#Region "  データセットの編集  "

    ''' <summary>
    ''' レポートの個別項目に内容を設定します.
    ''' </summary>
    Sub EditDataSet(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        '共通情報を取得
        Dim komonsaki As New CmmKomonsakiInfoData
        '帳票作成時に変動する値を取得
        Dim c06x06Data As New HtsC06x06Data
        Dim shunyuMeisaiData As New HtsC06x06ShunyuMeisaiData
        Dim KojoMeisaiData As New HtsC06x06KojoMeisaiData

        '活性中のレポートのデータセットを作る
        komonsaki.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        ' The table names passed to Tables must match those in info.Data, or the typed dataset
        ' receives no rows for that table.
        c06x06Data.Merge(info.Data.Tables("M_HtsC06x06"))
        shunyuMeisaiData.Merge(info.Data.Tables("M_HtsC06x06ShunyuMeisai"))
        KojoMeisaiData.Merge(info.Data.Tables("M_HtsC06x06KojoMeisai"))

        '事業開始(設立)年度
        Report.Text("JigyoFromGengo", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
        ' Each date is split into era, year, month and day fields by passing a format letter to
        ' CreateDateStringYmd, one call per field.
        Report.Text("JigyoFromYear", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
        Report.Text("JigyoFromMonth", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
        Report.Text("JigyoFromDay", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
        '事業終了(設立)年度
        Report.Text("JigyoToGengo", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
        Report.Text("JigyoToYear", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
        Report.Text("JigyoToMonth", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
        Report.Text("JigyoToDay", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

        '法人名
        Report.Text("HojinName", UserContext.Komonsaki.Name)

        '印刷用途
        '事業所控用
        Select Case info.ReportSyurui
            ' Any report kind not listed here leaves the InsatsuYoto field unset.
            Case Jalnorex.Pap05.Framework.Report.Engine.ReportSyurui.ShimonJimushoYo
                Report.Text("InsatsuYoto", "控用")
                '控用＝税務署提出用（控）
            Case Jalnorex.Pap05.Framework.Report.Engine.ReportSyurui.ShimonJimushoKou
                Report.Text("InsatsuYoto", "事務所控用")
            Case Jalnorex.Pap05.Framework.Report.Engine.ReportSyurui.ShimonTeisyutsuYotoKou
                Report.Text("InsatsuYoto", "提出用")
            Case Jalnorex.Pap05.Framework.Report.Engine.ReportSyurui.Nyuryoku
                Report.Text("InsatsuYoto", "提出用写")
        End Select

        '【第6号様式明細】

        '収入金額の内訳(ダイレクトコードの内容を書く)
        For index As Integer = 1 To shunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Count

            '入力用に１行を取得する
            Dim Meisai As HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow = _
             shunyuMeisaiData.M_HtsC06x06ShunyuMeisai(index - 1)
            ' Field names carry a two-digit row number, so index 1 writes ShunyuTekiyo-01 and
            ' ShunyuKingaku-01, while the row itself is read at zero-based position index - 1. An
            ' empty table writes no line fields.
            Report.Text("ShunyuTekiyo-" & index.ToString("00"), Meisai.Tekiyo)
            ' Every amount on this form uses the same grouping pattern and width 19, so the
            ' columns stay aligned.
            Report.Text("ShunyuKingaku-" & index.ToString("00"), _
            HtsReportCommon.NRSetFormat(Meisai.Kingaku, "#,###,###,###,###", 19, True))

            'メモリの解放
            Meisai = Nothing
        Next
        '収入小計
        With c06x06Data.M_HtsC06x06(0)
            ' Subtotals are read from the first row of M_HtsC06x06, not summed from the detail
            ' rows. That table must hold at least one row.
            Report.Text("ShunyuSubTotal", HtsReportCommon.NRSetFormat(.ShunyuSubTotal, "#,###,###,###,###", 19, True))
        End With

        '控除金額の内訳

        For index As Integer = 1 To KojoMeisaiData.M_HtsC06x06KojoMeisai.Count

            '入力用に１行を取得する
            Dim Meisai As HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow = _
             KojoMeisaiData.M_HtsC06x06KojoMeisai(index - 1)
            ' This loop uses the same two-digit field numbering as the income loop, under the
            ' Kojogaku prefixes.
            Report.Text("KojogakuTekiyo-" & index.ToString("00"), Meisai.Tekiyo)
            Report.Text("KojogakuKingaku-" & index.ToString("00"), _
            HtsReportCommon.NRSetFormat(Meisai.Kingaku, "#,###,###,###,###", 19, True))

            'メモリの解放
            Meisai = Nothing
        Next
        '控除小計
        With c06x06Data.M_HtsC06x06(0)
            ' This block reads the same first row as the income subtotal, so it needs the same
            ' single row.
            Report.Text("KojoSubTotal", HtsReportCommon.NRSetFormat(.KojoSubTotal, "#,###,###,###,###", 19, True))

            ' The difference and the individual deduction amounts below are taken as stored and
            ' written in the same numeric format. None of them is calculated here.
            Report.Text("SashihikiTotal", HtsReportCommon.NRSetFormat(.SashihikiTotal, "#,###,###,###,###", 19, True))
            Report.Text("Fusoku9Jo8KoKojogaku", HtsReportCommon.NRSetFormat(.Fusoku9Jo8KoKojogaku, "#,###,###,###,###", 19, True))
            Report.Text("Fusoku9Jo8KoKojogakuShunyuKingakuOnly", HtsReportCommon.NRSetFormat(.Fusoku9Jo8KoKojogakuShunyuKingakuOnly, "#,###,###,###,###", 19, True))
            Report.Text("Fusoku9Jo10KoKojogaku", HtsReportCommon.NRSetFormat(.Fusoku9Jo10KoKojogaku, "#,###,###,###,###", 19, True))
            Report.Text("Fusoku9Jo19KoKojogaku", HtsReportCommon.NRSetFormat(.Fusoku9Jo19KoKojogaku, "#,###,###,###,###", 19, True))
            Report.Text("Fusoku9Jo20KoKojogaku", HtsReportCommon.NRSetFormat(.Fusoku9Jo20KoKojogaku, "#,###,###,###,###", 19, True))
            Report.Text("Fusoku9Jo21KoKojogaku", HtsReportCommon.NRSetFormat(.Fusoku9Jo21KoKojogaku, "#,###,###,###,###", 19, True))
            Report.Text("Fusoku9Jo22KoKojogaku", HtsReportCommon.NRSetFormat(.Fusoku9Jo22KoKojogaku, "#,###,###,###,###", 19, True))
            Report.Text("Fusoku9Jo24KoKojogaku", HtsReportCommon.NRSetFormat(.Fusoku9Jo24KoKojogaku, "#,###,###,###,###", 19, True))
            Report.Text("KojoTotal", HtsReportCommon.NRSetFormat(.KojoTotal, "#,###,###,###,###", 19, True))
        End With

        '電子用（西暦年に変換して印字）
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax Then
            ' For electronic output, the period start is built as a four-digit year followed by a
            ' two-digit month and a two-digit day. The result is an eight-character string with no
            ' separators.
            Report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & _
                                            HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & _
                                            HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
            ' The period end uses the same eight-character layout as the start.
            Report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & _
                                            HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & _
                                            HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
        End If

        'メモリの開放
        komonsaki.Dispose()
        ' Each dataset is disposed only after the last Report.Text call, because the row objects
        ' read above come from them.
        c06x06Data.Dispose()
        shunyuMeisaiData.Dispose()
        KojoMeisaiData.Dispose()
    End Sub

#End Region


#Region "  帳票出力(閲覧/Excel出力)"
    ''' <summary>
    ''' 編集情報をもとにレポートを出力します
    ''' </summary>
    ''' <remarks>帳票出力(閲覧/Excel出力)は本メソッドから始まります</remarks>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' Finally runs FormClose even when PositionSetting or EditDataSet throws, so an opened
        ' form is always closed.
        Try
            '開始年が2025年(令和７年度)以降は"HTC66000_2"を、それより前は"HTC66000"を選択
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                ' Periods starting on or after the cutoff get the second form layout. Earlier
                ' periods get the original one.
                report.FormOpen("HTC66000_2", False)
            Else
                report.FormOpen("HTC66000", False)
            End If

            '2重化処理(用紙種類を合わせ、になっているか)
            Select Case ReportCommonInfo.Instance.PrintSyurui
                ' The Ippan print kind needs no layer setting and keeps the form default.
                Case PrintSyurui.Ippan
                Case PrintSyurui.Rera
                    ' Only the Rera print kind turns on both layers A and B, before any positions
                    ' or values are set.
                    report.LayerSet("A,B")
            End Select

            'レイアウト設定処理を呼ぶ
            PositionSetting(report, info)

            'データセット設定処理を呼ぶ
            EditDataSet(report, info)
        Finally
            ' FormClose runs after EditDataSet has written every field, so all values are in place
            ' when the form is closed.
            report.FormClose()
        End Try
    End Sub


#End Region


End Class

End Namespace
