' Prints one report form from three data tables carried in the output info. OutputEdit opens the
' form, sets its layers, runs PositionSetting and then EditData, and its Finally block closes the
' form. EditData copies the tables into typed datasets, writes the header text, the summary row's
' amounts and one set of numbered slots per detail row, then disposes the datasets. CheckComma
' decides once, before any amount is written, whether frames 4 and 5 and the detail rows get the
' comma format. SetMoneyValue and SetDateValue build the form object name from a field name and an
' optional row index, then write the formatted value.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025
<Framework.Library.Attribute.ClassVersion("11.4.3")> _
Public Class HtsC07x02x01Edit
    Inherits EditBase

    '**********************************************
    ' 帳票出力処理
    '**********************************************
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The Finally block closes the form even if layer setup, PositionSetting or EditData
        ' throws, so every exit after FormOpen is paired with FormClose.
        Try

            ' FormOpen must come first, because LayerSet, PositionSetting and every Text call
            ' below act on the open form.
            report.FormOpen("HTC72010", False)

            '印刷種類によるフォーム制御
            Select Case ReportCommonInfo.Instance.PrintSyurui
                ' Only the KESSAN print kind switches layers; for any other kind the form keeps
                ' the layers it opened with.
                Case PrintSyurui.KESSAN
                    report.LayerSet("A,B")
            End Select

            '位置情報取得
            PositionSetting(report, info)

            'データ設定
            EditData(report, info)

        Finally
            ' オブジェクトの破棄をします。(必ず記述)
            report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' 帳票ID：C07x02x01siteiFormatPrint
    ''' 帳票名：別表七（二）　所得税額の控除限度額の計算に関する明細書（相続時精算課税適用者用）
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="info">出力帳票情報</param>
    ''' <remarks></remarks>
    Public Sub EditData(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The three datasets are created before the Try so the Finally block can always dispose
        ' them, even when a Merge fails.
        Dim nenbun As New HtsB06x03MeisaiData
        Dim c072001 As New HtsC07x02x01Data
        Dim c072001meisai As New HtsC07x02x01MeisaiData
        Try
            '明細データは受け入れづらいので、新しくデータセット作る
            nenbun.Merge(info.Data.Tables("M_HtsB06x03Meisai"))
            ' Each Merge copies the named table from info.Data into a typed dataset, so the code
            ' below can read rows through typed columns such as NKojoGendogakuKei.
            c072001.Merge(info.Data.Tables("M_HtsC07x02x01"))
            c072001meisai.Merge(info.Data.Tables("M_HtsC07x02x01Meisai"))

            'e-TAX送信用の帳票か判断し、プレビューでない場合カンマを外し、枠いっぱいまで数値を出力する
            Dim commaFlg As Boolean = False
            ' commaFlg ends up True only when the output is not for e-Tax and no checked amount is
            ' wider than 9 digits. An e-Tax run, or any amount such as 1234567890, leaves it
            ' False, and the comma-less format is used.
            If ReportCommonInfo.Instance.Etax = False AndAlso CheckComma(c072001, c072001meisai) Then
                commaFlg = True
            End If

            '会計期間開始日／終了日の設定(開始の 'yy' と終了の 'yy' が異なることに注意)
            report.Text("FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            report.Text("FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            ' The To-date is split the same way as the From-date above, with each part going to
            ' its own form object.
            report.Text("ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            report.Text("ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            report.Text("KomonsakiName", UserContext.Komonsaki.Name)

            ' Any ReportSyurui not listed below leaves printType empty, so InsatsuYoto is written
            ' as an empty string.
            Dim printType As String = String.Empty
            Select Case info.ReportSyurui
                Case ReportSyurui.JIGYOSHOKANYO
                    printType = "提出用"
                Case ReportSyurui.JIGYOSHOKANYO_UTSU
                    printType = "提出用写"
                Case ReportSyurui.OHIKAE
                    printType = "控用"
                Case ReportSyurui.JIMUSHOHIKAE
                    printType = "事務所控用"
            End Select
            report.Text("InsatsuYoto", printType)

            ' Row 0 of the summary table must exist, because indexing an empty typed table throws
            ' here; the Finally block still disposes the datasets. Frames 1 to 3 and frame 6 omit
            ' commaFlg, so SetMoneyValue's default of True always gives them the comma format.
            With c072001.M_HtsC07x02x01(0)
                ''''枠１
                SetMoneyValue(report, "KojoGendogakuHojinzei", .NKojoGendogakuHojinzei)

                SetMoneyValue(report, "KojoGendogakuChihoHojinzei", .NKojoGendogakuChihoHojinzei)

                SetMoneyValue(report, "KojoGendogakuDofukenZei", .NKojoGendogakuDofukenZei)

                SetMoneyValue(report, "KojoGendogakuShichosonZei", .NKojoGendogakuShichosonZei)

                SetMoneyValue(report, "KojoGendogakuKei", .NKojoGendogakuKei)

                SetMoneyValue(report, "KojoForeignZeigaku", .NKojoForeignZeigaku)

                ''''枠２
                SetMoneyValue(report, "KojoYoyuGakuKokuzei", .NKojoYoyuGakuKokuzei)

                SetMoneyValue(report, "KojoYoyuGakuDofukenZei", .NKojoYoyuGakuDofukenZei)

                SetMoneyValue(report, "KojoYoyuGakuShichosonZei", .NKojoYoyuGakuShichosonZei)

                SetMoneyValue(report, "KojoYoyuGakuKei", .NKojoYoyuGakuKei)

                ''''枠３
                SetMoneyValue(report, "KojoGendogakuOver", .NKojoGendogakuOver)

                ''''枠４①～③
                SetMoneyValue(report, "TotalKokuzeiYoyugakuZenkikurikoshigaku", .NTotalKokuzeiYoyugakuZenkikurikoshigaku, commaFlg)
                ' Frames 4 and 5 pass commaFlg. These are the same summary fields that CheckComma
                ' measures, so a single overflowing value drops the commas from all of them
                ' together.
                SetMoneyValue(report, "TotalKokuzeiYoyugakuTokiKasangaku", .NTotalKokuzeiYoyugakuTokiKasangaku, commaFlg)
                SetMoneyValue(report, "TotalKokuzeiYoyugakuYokukiKurikoshigaku", .NTotalKokuzeiYoyugakuYokukiKurikoshigaku, commaFlg)

                SetMoneyValue(report, "TotalDofukenYoyugakuZenkikurikoshigaku", .NTotalDofukenYoyugakuZenkikurikoshigaku, commaFlg)
                SetMoneyValue(report, "TotalDofukenYoyugakuTokiKasangaku", .NTotalDofukenYoyugakuTokiKasangaku, commaFlg)
                SetMoneyValue(report, "TotalDofukenYoyugakuYokukiKurikoshigaku", .NTotalDofukenYoyugakuYokukiKurikoshigaku, commaFlg)

                SetMoneyValue(report, "TotalShichosonYoyugakuZenkikurikoshigaku", .NTotalShichosonYoyugakuZenkikurikoshigaku, commaFlg)
                SetMoneyValue(report, "TotalShichosonYoyugakuTokiKasangaku", .NTotalShichosonYoyugakuTokiKasangaku, commaFlg)
                SetMoneyValue(report, "TotalShichosonYoyugakuYokukiKurikoshigaku", .NTotalShichosonYoyugakuYokukiKurikoshigaku, commaFlg)

                SetMoneyValue(report, "TotalYoyugakuZenkikurikoshigaku", .NTotalYoyugakuZenkikurikoshigaku, commaFlg)
                SetMoneyValue(report, "TotalYoyugakuTokiMinashigaku", .NTotalYoyugakuTokiMinashigaku, commaFlg)
                SetMoneyValue(report, "TotalYoyugakuYokukiKurikoshigaku", .NTotalYoyugakuYokukiKurikoshigaku, commaFlg)

                ''''枠５①～③
                SetMoneyValue(report, "TokiKokuzeiYoyugakuZenkikurikoshigaku", .NTokiKokuzeiYoyugakuZenkikurikoshigaku, commaFlg)
                SetMoneyValue(report, "TokiKokuzeiYoyugakuTokiKasangaku", .NTokiKokuzeiYoyugakuTokiKasangaku, commaFlg)
                SetMoneyValue(report, "TokiKokuzeiYoyugakuYokukiKurikoshigaku", .NTokiKokuzeiYoyugakuYokukiKurikoshigaku, commaFlg)

                SetMoneyValue(report, "TokiDofukenYoyugakuZenkikurikoshigaku", .NTokiDofukenYoyugakuZenkikurikoshigaku, commaFlg)
                SetMoneyValue(report, "TokiDofukenYoyugakuTokiKasangaku", .NTokiDofukenYoyugakuTokiKasangaku, commaFlg)
                SetMoneyValue(report, "TokiDofukenYoyugakuYokukiKurikoshigaku", .NTokiDofukenYoyugakuYokukiKurikoshigaku, commaFlg)

                SetMoneyValue(report, "TokiShichosonYoyugakuZenkikurikoshigaku", .NTokiShichosonYoyugakuZenkikurikoshigaku, commaFlg)
                SetMoneyValue(report, "TokiShichosonYoyugakuTokiKasangaku", .NTokiShichosonYoyugakuTokiKasangaku, commaFlg)
                SetMoneyValue(report, "TokiShichosonYoyugakuYokukiKurikoshigaku", .NTokiShichosonYoyugakuYokukiKurikoshigaku, commaFlg)

                SetMoneyValue(report, "TokiKojoGendogakuOverZenkikurikoshigaku", .NTokiKojoGendogakuOverZenkikurikoshigaku, commaFlg)
                SetMoneyValue(report, "TokiKojoGendogakuOverTokiMinashigaku", .NTokiKojoGendogakuOverTokiMinashigaku, commaFlg)
                SetMoneyValue(report, "TokiKojoGendogakuOverYokukiKurikoshigaku", .NTokiKojoGendogakuOverYokukiKurikoshigaku, commaFlg)

                ''''枠６
                SetMoneyValue(report, "Zen3nenKojoYoyuGakuKokuzei", .NZen3nenKojoYoyuGakuKokuzei)
                ' Frame 6 again relies on the default comma format, whatever commaFlg is.
                SetMoneyValue(report, "Zen3nenKojoYoyuGakuDofukenZei", .NZen3nenKojoYoyuGakuDofukenZei)
                SetMoneyValue(report, "Zen3nenKojoYoyuGakuShichosonZei", .NZen3nenKojoYoyuGakuShichosonZei)

                SetMoneyValue(report, "Zen3nenKojoGendogakuOverKokuzei", .NZen3nenKojoGendogakuOverKokuzei)
                SetMoneyValue(report, "Zen3nenKojoGendogakuOverDofukenZei", .NZen3nenKojoGendogakuOverDofukenZei)
                SetMoneyValue(report, "Zen3nenKojoGendogakuOverShichosonZei", .NZen3nenKojoGendogakuOverShichosonZei)

                SetMoneyValue(report, "Zen3nenKojoGendogakuOverKei", .NZen3nenKojoGendogakuOverKei)
            End With

            '最大3明細まで
            For i As Integer = 0 To nenbun.M_HtsB06x03Meisai.Rows.Count - 1
                ' Detail row i fills the slots numbered i + 1, so row 0 writes
                ' JigyoNendoFrom-Year(01) and the rest of the 01 set. The loop writes one slot set
                ' for every row it is given.
                With nenbun.M_HtsB06x03Meisai(i)
                    '(01)始まりなので+1
                    SetDateValue(report, "JigyoNendoFrom", .NJigyoNendoFrom, i + 1)
                    ' SetDateValue writes nothing for a DBNull date, so a row without a To-date
                    ' leaves its three slots blank.
                    SetDateValue(report, "JigyoNendoTo", .NJigyoNendoTo, i + 1)
                End With
            Next

            '最大5明細まで
            For i As Integer = 0 To c072001meisai.M_HtsC07x02x01Meisai.Rows.Count - 1
                ' Row i of the detail table maps to slot suffix (i + 1) in the same way, for
                ' example row 2 goes to KokuzeiYoyugakuTokiKasangaku(03).
                With c072001meisai.M_HtsC07x02x01Meisai(i)
                    '(01)始まりなので+1
                    SetMoneyValue(report, "KokuzeiYoyugakuZenkikurikoshigaku", .NKokuzeiYoyugakuZenkikurikoshigaku, commaFlg, i + 1)
                    ' These eight amounts are written for every row, including the first.
                    SetMoneyValue(report, "KokuzeiYoyugakuTokiKasangaku", .NKokuzeiYoyugakuTokiKasangaku, commaFlg, i + 1)
                    SetMoneyValue(report, "DofukenYoyugakuZenkikurikoshigaku", .NDofukenYoyugakuZenkikurikoshigaku, commaFlg, i + 1)
                    SetMoneyValue(report, "DofukenYoyugakuTokiKasangaku", .NDofukenYoyugakuTokiKasangaku, commaFlg, i + 1)
                    SetMoneyValue(report, "ShichosonYoyugakuZenkikurikoshigaku", .NShichosonYoyugakuZenkikurikoshigaku, commaFlg, i + 1)
                    SetMoneyValue(report, "ShichosonYoyugakuTokiKasangaku", .NShichosonYoyugakuTokiKasangaku, commaFlg, i + 1)
                    SetMoneyValue(report, "KojoGendogakuOverZenkikurikoshigaku", .NKojoGendogakuOverZenkikurikoshigaku, commaFlg, i + 1)
                    SetMoneyValue(report, "KojoGendogakuOverTokiMinashigaku", .NKojoGendogakuOverTokiMinashigaku, commaFlg, i + 1)

                    '2行目(以降)は型が違う
                    If i > 0 Then
                        ' The four carry-forward amounts are written only from the second row on,
                        ' so the (01) slots for them are never filled. CheckComma skips the same
                        ' four fields on row 0, which keeps the two methods in step.
                        SetMoneyValue(report, "KokuzeiYoyugakuYokukiKurikoshigaku", .NKokuzeiYoyugakuYokukiKurikoshigaku, commaFlg, i + 1)

                        SetMoneyValue(report, "DofukenYoyugakuYokukiKurikoshigaku", .NDofukenYoyugakuYokukiKurikoshigaku, commaFlg, i + 1)

                        SetMoneyValue(report, "ShichosonYoyugakuYokukiKurikoshigaku", .NShichosonYoyugakuYokukiKurikoshigaku, commaFlg, i + 1)

                        SetMoneyValue(report, "KojoGendogakuOverYokukiKurikoshigaku", .NKojoGendogakuOverYokukiKurikoshigaku, commaFlg, i + 1)
                    End If

                End With
            Next

            ' In an e-Tax run, the start and end dates are also written as a single string of
            ' year, month and day concatenated in that order.
            If ReportCommonInfo.Instance.Etax = True Then
                ' Year is formatted with a four-place pattern, and month and day with the 00
                ' pattern, so a month of 4 becomes 04 before concatenation.
                report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
                report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
            End If

        Finally
            ' Disposal runs in Finally, so the typed datasets are released on both normal and
            ' error exits.
            nenbun.Dispose()
            nenbun = Nothing
            c072001.Dispose()
            c072001 = Nothing
            c072001meisai.Dispose()
            c072001meisai = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' 数値のカンマ付与判定を行います(桁数オーバーしてる場合はカンマつけない)
    ''' </summary>
    ''' <param name="c07x02x01Data"></param>
    ''' <param name="c07x02x01MeisaiData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckComma(ByVal c07x02x01Data As HtsC07x02x01Data, ByVal c07x02x01MeisaiData As HtsC07x02x01MeisaiData) As Boolean

        ' Every detail row is checked, and the first value wider than 9 digits ends the scan. With
        ' no detail rows the loop does nothing and only the summary row decides the result.
        For i As Integer = 0 To c07x02x01MeisaiData.M_HtsC07x02x01Meisai.Rows.Count - 1
            With c07x02x01MeisaiData.M_HtsC07x02x01Meisai(i)
                ' Width is the digit count of the absolute value, so the sign is ignored:
                ' -123456789 has 9 digits and passes, while 1234567890 has 10 and fails.
                If Convert.ToString(Math.Abs(.KokuzeiYoyugakuZenkikurikoshigaku)).Length > 9 _
                    OrElse Convert.ToString(Math.Abs(.KokuzeiYoyugakuTokiKasangaku)).Length > 9 _
                    OrElse Convert.ToString(Math.Abs(.DofukenYoyugakuZenkikurikoshigaku)).Length > 9 _
                    OrElse Convert.ToString(Math.Abs(.DofukenYoyugakuTokiKasangaku)).Length > 9 _
                    OrElse Convert.ToString(Math.Abs(.ShichosonYoyugakuZenkikurikoshigaku)).Length > 9 _
                    OrElse Convert.ToString(Math.Abs(.ShichosonYoyugakuTokiKasangaku)).Length > 9 _
                    OrElse Convert.ToString(Math.Abs(.KojoGendogakuOverZenkikurikoshigaku)).Length > 9 _
                    OrElse Convert.ToString(Math.Abs(.KojoGendogakuOverTokiMinashigaku)).Length > 9 Then

                    ' Returning False here means no commas, for every field that receives
                    ' commaFlg.
                    Return False
                End If

                '2行目以降のみ
                If i > 0 Then
                    ' Only rows after the first are checked for the carry-forward fields, matching
                    ' the i > 0 rule EditData uses when it writes them.
                    If Convert.ToString(Math.Abs(.KokuzeiYoyugakuYokukiKurikoshigaku)).Length > 9 _
                        OrElse Convert.ToString(Math.Abs(.DofukenYoyugakuYokukiKurikoshigaku)).Length > 9 _
                        OrElse Convert.ToString(Math.Abs(.ShichosonYoyugakuYokukiKurikoshigaku)).Length > 9 _
                        OrElse Convert.ToString(Math.Abs(.KojoGendogakuOverYokukiKurikoshigaku)).Length > 9 Then

                        Return False
                    End If
                End If

            End With
        Next

        ' Row 0 of the summary table is read here as well, so this method has the same requirement
        ' as EditData that the row exists.
        With c07x02x01Data.M_HtsC07x02x01(0)
            ' The summary checks cover the frame 4 and frame 5 fields, which are exactly the
            ' summary amounts that EditData writes with commaFlg.
            If Convert.ToString(Math.Abs(.TotalKokuzeiYoyugakuZenkikurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TotalKokuzeiYoyugakuTokiKasangaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TotalKokuzeiYoyugakuYokukiKurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TotalDofukenYoyugakuZenkikurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TotalDofukenYoyugakuTokiKasangaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TotalDofukenYoyugakuYokukiKurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TotalShichosonYoyugakuZenkikurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TotalShichosonYoyugakuTokiKasangaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TotalShichosonYoyugakuYokukiKurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TotalYoyugakuZenkikurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TotalYoyugakuTokiMinashigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TotalYoyugakuYokukiKurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiKokuzeiYoyugakuZenkikurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiKokuzeiYoyugakuTokiKasangaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiKokuzeiYoyugakuYokukiKurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiDofukenYoyugakuZenkikurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiDofukenYoyugakuTokiKasangaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiDofukenYoyugakuYokukiKurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiShichosonYoyugakuZenkikurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiShichosonYoyugakuTokiKasangaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiShichosonYoyugakuYokukiKurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiKojoGendogakuOverZenkikurikoshigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiKojoGendogakuOverTokiMinashigaku)).Length > 9 _
                OrElse Convert.ToString(Math.Abs(.TokiKojoGendogakuOverYokukiKurikoshigaku)).Length > 9 Then

                Return False
            End If
        End With

        ' True is returned only when every checked detail and summary value has 9 digits or fewer.
        Return True
    End Function

    ''' <summary>
    ''' 金額の数値を設定します。
    ''' <br></br>　0が設定された場合は帳票には印字しません。
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="targetObjectName">オブジェクト名</param>
    ''' <param name="targetData">データ項目名</param>        
    ''' <param name="commaFlag">カンマ有無</param>
    ''' <param name="idx"></param>
    ''' <remarks></remarks>
    Private Sub SetMoneyValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal targetData As Object, Optional ByVal commaFlag As Boolean = True, Optional ByVal idx As Integer = -1)

        ' The default idx of -1 writes to the plain object name. Any other idx is appended as two
        ' digits in parentheses, so idx 3 turns KojoGendogakuOverTokiMinashigaku into
        ' KojoGendogakuOverTokiMinashigaku(03).
        If idx <> -1 Then
            targetObjectName = String.Format("{0}({1:00})", targetObjectName, idx)
        End If

        ' The comma pattern and width 19 are the defaults. Callers that omit commaFlag always get
        ' them.
        Dim setFormat As String = "#,###,###,###,###"
        Dim setLen As Integer = 19

        ' Without commas the pattern becomes plain digit placeholders with width 14, so larger
        ' amounts can be printed without separators.
        If commaFlag = False Then
            setFormat = "############"
            setLen = 14
        End If

        ' The formatted string goes to the object name built above. NRSetFormat receives the
        ' chosen pattern, the width and True, whereas the e-Tax date lines in EditData pass False.
        report.Text(targetObjectName, HtsReportCommon.NRSetFormat(targetData, setFormat, setLen, True))

    End Sub

    Private Sub SetDateValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal targetData As Object, ByVal idx As Integer)

        ' A DBNull date skips all three Text calls, so the slot stays empty rather than receiving
        ' a formatted value.
        If targetData IsNot DBNull.Value Then
            ' The names are built as field, part and index, so field JigyoNendoTo with idx 2
            ' writes to JigyoNendoTo-Year(02), JigyoNendoTo-Month(02) and JigyoNendoTo-Day(02).
            report.Text(String.Format("{0}-Year({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "ggy"))
            report.Text(String.Format("{0}-Month({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "m"))
            report.Text(String.Format("{0}-Day({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "d"))
        End If

    End Sub

End Class
End Namespace
