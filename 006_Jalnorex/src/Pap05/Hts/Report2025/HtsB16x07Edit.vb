' Prints the deferred-asset expense schedule (form B16-07) over as many pages as its detail rows
' need, with fifteen detail rows per page. OutputEdit copies the header and detail tables out of
' the supplied data set and works out the last page index. CheckDataSet then adds placeholder rows
' to any empty table, and one form is opened per page. For each page a layer set may be chosen
' from that page's amounts, print position is adjusted, and EditDataSet fills the form; the page
' index it returns drives the loop. Header text is repeated on every page, while the grand total
' goes only on the first.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
''' <summary>
''' 繰延資産に属する費用に関する付属資料(様式B16-07)の設定を行う
''' </summary>
<ClassVersionAttribute("11.3.0")> _
Public Class HtsB16x07Edit
    Inherits EditBase

    Private Const ClassName As String = "HtsB16x07Edit"
    '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change Start
    Private Const meisaiColumnCount As Integer = 15 '15個/ページ
    '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change End
    Private pagecnt As Integer = 0

    ''' <summary>
    ''' 出力
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        Dim B16x07 As New Jalnorex.Pap05.Hts.Data2025.HtsB16x07Data
        Dim B16x07Meisai As New Jalnorex.Pap05.Hts.Data2025.HtsB16x07MeisaiData

        ' The rows are merged into typed data sets so that the rest of the class can read them
        ' through typed row properties.
        B16x07.Merge(info.Data.Tables("M_HtsB16x07"))
        B16x07Meisai.Merge(info.Data.Tables("M_HtsB16x07Meisai"))

        Dim pageCount As Integer = 0
        Dim b16x07Meisaitable = B16x07Meisai.M_HtsB16x07Meisai
        '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change Start
        If b16x07Meisaitable.Count <= meisaiColumnCount Then
            pagecnt = 0
        Else
            pagecnt = b16x07Meisaitable.Count \ meisaiColumnCount - 1
            If b16x07Meisaitable.Count Mod meisaiColumnCount <> 0 Then
                pagecnt += 1
            End If
        End If
        '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change End

        CheckDataSet(info.Data, B16x07, B16x07Meisai)

        '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change Start
        While pageCount <= pagecnt
            ' One form is opened per page. pageCount is advanced only by the value EditDataSet
            ' returns, so the loop ends once it passes pagecnt.
            Report.FormOpen("Corhtg70", False)
            Try

                ' Under AutoSelectPage no layer is set here. Under SelectedPage the layer set is
                ' chosen from this page's detail rows only, so different pages can get different
                ' layers.
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case PrintSyurui.AutoSelectPage
                        'データが１つの場合のデータを出力する
                    Case PrintSyurui.SelectedPage
                        If (IsShukushoLayer(info.Data, B16x07, B16x07Meisai, pageCount) = True) Then
                            Report.LayerSet("B,C")
                        Else
                            Report.LayerSet("A,C")
                        End If
                End Select

                '印刷位置調整
                PositionSetting(Report, info)

                pageCount = EditDataSet(Report, info, pageCount, B16x07, B16x07Meisai)

            Finally
                ' Closing in Finally pairs every FormOpen with a FormClose even when filling the
                ' page throws.
                Report.FormClose()
            End Try
        End While

        ' The typed copies are released only after the last page has been filled.
        B16x07.Dispose()
        B16x07Meisai.Dispose()

        B16x07 = Nothing
        B16x07Meisai = Nothing
        '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change End
    End Sub
    ''' <summary>
    ''' 縮小帳票に該当する場合はTrueを返す
    ''' </summary>
    Private Function IsShukushoLayer(ByVal ds As DataSet, ByVal b16x07 As HtsB16x07Data, ByVal b16x07Meisai As HtsB16x07MeisaiData, ByVal pageCount As Integer) As Boolean

        ' An amount is out of range when it is above the maximum or below the minimum. For
        ' example, 10,000,000,000 and -1,000,000,000 are both out of range, and either one makes
        ' SelectedPage use B,C.
        Dim limitMaxVal As Decimal = 9999999999D
        Dim limitMinVal As Decimal = -999999999

        Return IsOutGakuLengthOther(limitMaxVal, _
                              limitMinVal, b16x07, b16x07Meisai, pageCount)
    End Function

    ''' <summary>
    ''' 金額が最大桁数を超える場合は、Trueを返す（縮小レイアウト対応用)
    ''' </summary>
    ''' <param name="limitMaxVal">制限最大値</param>
    ''' <param name="limitMinVal">制限最小値</param>
    Private Function IsOutGakuLengthOther(ByVal limitMaxVal As Decimal, _
                                          ByVal limitMinVal As Decimal, _
                                          ByVal b16x07 As HtsB16x07Data, _
                                          ByVal b16x07Meisai As HtsB16x07MeisaiData, _
                                          ByVal pageCount As Integer) As Boolean

        ' Scans only the rows that belong to pageCount and returns True at the first of the three
        ' raw amounts that IsLimit flags. When none is flagged, the function ends without a Return
        ' and so yields False.
        Dim row As Integer


        With b16x07Meisai
            For i As Integer = 0 To meisaiColumnCount - 1

                ' Maps slot i of the page to a table row; on page 1, slot 0 is row 15. The check
                ' below stops the scan early on a last page that is only partly filled.
                row = i + pageCount * meisaiColumnCount
                If .M_HtsB16x07Meisai.Count <= row Then
                    Exit For
                End If

                Dim dt As HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow = .M_HtsB16x07Meisai(row)

                If IsLimit(dt.ShutokuGaku, limitMaxVal, limitMinVal) Then
                    Return True
                End If

                If IsLimit(dt.AsshukuHikiateGaku, limitMaxVal, limitMinVal) Then
                    Return True
                End If

                If IsLimit(dt.SashihikiShutokuGaku, limitMaxVal, limitMinVal) Then
                    Return True
                End If

                dt = Nothing
            Next
        End With

    End Function

    ''' <summary>
    ''' True when value lies outside the inclusive range limitMinVal to limitMaxVal. Values equal to
    ''' a limit count as in range, and falling through returns False.
    ''' </summary>
    Private Function IsLimit(ByVal value As Decimal, ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal) As Boolean
        If limitMaxVal < value OrElse value < limitMinVal Then
            Return True
        End If
    End Function

    '''<summary>帳票オブジェクトに出力項目を設定する</summary>
    Public Function EditDataSet(ByVal Report As EngineBase, _
                                                               ByVal info As OutputInfoItem, _
                                                               ByVal meisaiId As Integer, _
                                                               ByVal b16x07 As HtsB16x07Data, _
                                                               ByVal b16x07Meisai As HtsB16x07MeisaiData) As Integer

        ' The header fields are written on every page; meisaiId is the zero-based page index.
        EditDataSetB16x07(Report, b16x07, meisaiId)

        ' Only page 0 receives the total from header row 0; later pages get detail rows only.
        If meisaiId = 0 Then
            EditDataSetB16x07Meisai(Report, b16x07, b16x07Meisai, meisaiId)
            EditDataSetB16x07MeisaiGoukei(Report, b16x07, b16x07Meisai, meisaiId)
        Else
            EditDataSetB16x07Meisai(Report, b16x07, b16x07Meisai, meisaiId)
        End If
        ' The returned next page index becomes OutputEdit's loop counter, so without this
        ' increment the page loop would not end.
        meisaiId = meisaiId + 1
        Return meisaiId
    End Function
    ''' <summary>
    ''' ダミーの帳票データセットに設定するユーザーメソッド
    ''' </summary>
    ''' <param name="ds">取得データセット</param>
    ''' <param name="b16x07">帳票データセット</param>
    ''' <param name="b16x07Meisai">帳票・明細データセット</param>
    Private Sub CheckDataSet(ByVal ds As DataSet, ByVal b16x07 As HtsB16x07Data, ByVal b16x07Meisai As HtsB16x07MeisaiData)

        ' Adds a placeholder row to each empty table, stamped with the office and internal IDs
        ' from UserContext. This ensures one page still prints and that
        ' EditDataSetB16x07MeisaiGoukei can read header row 0.
        Dim newRow As DataRow
        If 0 = b16x07.M_HtsB16x07.Count Then
            newRow = b16x07.M_HtsB16x07.NewM_HtsB16x07Row()
            CType(newRow, HtsB16x07Data.M_HtsB16x07Row).JimushoID = UserContext.JimushoID  '帳票ワーク.事務所ID = フレームワークユーザ情報.事務所ID
            CType(newRow, HtsB16x07Data.M_HtsB16x07Row).NaibuID = UserContext.Komonsaki.NaibuID          '帳票ワーク.内部ID = フレームワークユーザ情報.帳票出力内部ID
            b16x07.M_HtsB16x07.AddM_HtsB16x07Row(CType(newRow, HtsB16x07Data.M_HtsB16x07Row))
        End If

        '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change Start
        If 0 = b16x07Meisai.M_HtsB16x07Meisai.Count Then
            Dim newMeisaiRow As HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow = b16x07Meisai.M_HtsB16x07Meisai.NewM_HtsB16x07MeisaiRow()
            newMeisaiRow.JimushoID = UserContext.JimushoID  '帳票ワーク.事務所ID = フレームワークユーザ情報.事務所ID
            newMeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID          '帳票ワーク.内部ID = フレームワークユーザ情報.帳票出力内部ID
            newMeisaiRow.MeisaiID = 0
            b16x07Meisai.M_HtsB16x07Meisai.AddM_HtsB16x07MeisaiRow(newMeisaiRow)
        End If
        '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change End

        '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change Start
        ds.Merge(b16x07.M_HtsB16x07)
        ' Together with the line above, merges both tables, including any placeholder rows, back
        ' into the caller's data set.
        ds.Merge(b16x07Meisai.M_HtsB16x07Meisai)
        '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change End

    End Sub

#Region "各種設定処理"

    Private Sub EditDataSetB16x07(ByVal report As EngineBase, ByVal b16x07 As HtsB16x07Data, ByVal meisaiId As Integer)

        ' Business-year start and end dates and the name all come from UserContext; the B16x07
        ' data set and the page index are not consulted.
        ReportText(report, "WR-B000-000-ZGYO-ZI", CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        ReportText(report, "WR-B000-000-ZGYO-IT", CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

    End Sub
    Private Sub EditDataSetB16x07Meisai(ByVal report As EngineBase, ByVal b16x07 As HtsB16x07Data, ByVal b16x07Meisai As HtsB16x07MeisaiData, ByVal meisaiId As Integer)

        Dim index As Integer = 0
        Dim largeIndex As Integer
        Dim strIndex As String
        ' Row range for this page, clipped to the last row. With 20 rows, page 1 covers rows 15 to
        ' 19 and fills slots 01 to 05.
        Dim start_index As Integer = meisaiId * meisaiColumnCount
        largeIndex = start_index + meisaiColumnCount - 1
        If largeIndex > b16x07Meisai.M_HtsB16x07Meisai.Count - 1 Then
            largeIndex = b16x07Meisai.M_HtsB16x07Meisai.Count - 1
        End If


        '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change Start
        For i As Integer = start_index To largeIndex
            '２０１９年１０月、複数行レイアウト追加　Ver 11.0.0.2  Change End
            Dim dt As HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow = b16x07Meisai.M_HtsB16x07Meisai(i)

            ' Slot numbers restart at 01 on each page and are formatted with two digits to build
            ' names such as ShisanShurui(01).
            index = index + 1
            strIndex = index.ToString("00")
            ReportText(report, "ShisanShurui(" + strIndex + ")", dt.NShisanShurui)
            ReportText(report, "ShisanKozo(" + strIndex + ")", dt.NShisanKozou)
            ReportText(report, "ShisanSaimoku(" + strIndex + ")", dt.NShisanSaimoku)
            ReportText(report, "ShisanNengetsu(" + strIndex + ")", CreateDataStringYearMonth(dt.NShutokuDate))
            ' These amounts come from the N-prefixed properties, whereas the layer check reads the
            ' raw ShutokuGaku, AsshukuHikiateGaku and SashihikiShutokuGaku.
            ReportText(report, "KagakuSeisaku(" + strIndex + ")", NRSetFormat(dt.NShutokuGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KagakuKeijo(" + strIndex + ")", NRSetFormat(dt.NAsshukuHikiateGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KagakuKaitei(" + strIndex + ")", NRSetFormat(dt.NSashihikiShutokuGaku, "#,###,###,###,###", 19, True))
            dt = Nothing
        Next

        'ETAX対応
        If ReportCommonInfo.Instance.Etax Then
            ' In e-Tax mode a fixed text is written to DEN-TEKIYONENDO on every page, after the
            ' detail rows.
            report.Text("DEN-TEKIYONENDO", "令七・四・一")  '適用年度の項目名でレイアウトに変更
        End If

    End Sub

    Private Sub EditDataSetB16x07MeisaiGoukei(ByVal report As EngineBase, ByVal b16x07 As HtsB16x07Data, ByVal b16x07Meisai As HtsB16x07MeisaiData, ByVal meisaiId As Integer)

        ' Reads header row 0, which exists even for empty input because CheckDataSet adds one.
        Dim dt As HtsB16x07Data.M_HtsB16x07Row = b16x07.M_HtsB16x07(0)
        ReportText(report, "Total", NRSetFormat(dt.NTokiShutokuGakuTotal, "#,###,###,###,###", 19, True))
        dt = Nothing

    End Sub

    ''' <summary>
    ''' Every value is written to the named object and to the same name with -S appended, so both
    ''' objects carry identical text.
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
        report.Text(objname, value)
        report.Text(objname + "-S", value)
    End Sub

#End Region

    ''' <summary>
    ''' 省略日付作成処理(8/30規約フォーマット)
    ''' </summary>
    ''' <param name="dt">日付項目</param>
    ''' <returns>表示用文字列</returns>
    Private Function CreateDataStringYearMonth(ByVal dt As Object) As String

        'Object が DBNull 型の時、空白を返す。
        If DBNull.Value Is dt Then
            ' A DBNull date prints as an empty string rather than reaching CDate.
            Return String.Empty
        End If

        Dim date1 As New DateUtil
        Dim wareki As JapaneseEra = Nothing
        Dim retStr As String

        ' The conversion goes through DateUtil, and only the first character of the era name is
        ' kept.
        wareki = date1.ToJapaneseEra(CDate(dt))

        date1 = Nothing

        '省略日付の先頭の和暦を取得
        retStr = wareki.Era.Substring(0, 1)

        ' Era year 1 prints as 元. Other years are right-aligned to width 2 with RSet, so year 5
        ' month 3 gives the era character followed by " 5年 3月", and year 12 month 11 gives
        ' "12年11月".
        If wareki.Year = 1 Then
            retStr = retStr + "元"
        Else
            retStr = retStr + RSet(wareki.Year.ToString("##"), 2)
        End If
        retStr = retStr + "年" + RSet(wareki.Month.ToString("##"), 2) + "月"

        wareki = Nothing
        Return retStr
    End Function

End Class
End Namespace
