' Fills a paginated report form from the dataset in an OutputInfoItem, with a header block of
' totals and up to five detail rows on each form. OutputEdit opens and closes one form per page.
' On the first page it fills empty tables with placeholder rows through CheckDataSet and picks the
' print layer, which later pages reuse. Each page calls the public EditDataSet with a running
' detail offset; that method re-reads the tables from info.Data and writes the fixed items and up
' to five detail rows. Apart from the E-Tax text, every value goes through ReportText, which
' writes it to a field and to that field's "-S" twin.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025
    <ClassVersionAttribute("11.4.0")>
    Public Class HtsB06x15Edit
        Inherits EditBase

#Region " 定数 "
        ''' <summary>クラス名</summary>
        Private Const ClassName As String = "HtsB06x15Edit"
        ''' <summary>フォームID</summary>
        Private Const FormID As String = "CORHT06x15"

#End Region

        ''' <summary>
        ''' データ出力編集
        ''' </summary>
        ''' <param name="Report"></param>
        ''' <param name="info"></param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            ' These local typed copies are filled before CheckDataSet runs, so the detail count
            ' below reflects only the rows actually supplied, never the placeholder row.
            Dim komonsaki As New CmmKomonsakiInfoData
            Dim meisai As New HtsB06x15MeisaiData
            komonsaki.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            meisai.Merge(info.Data.Tables("M_HtsB06x15Meisai"))

            '明細の行数を取得
            Dim meisaiCount As Integer
            ' The count is held as a Decimal so the division by 5 keeps its fraction for RoundUp;
            ' an integer division would lose the partial last page.
            Dim dMeisaiCount As Decimal
            Dim meisaiGyouBan As Integer = 0
            dMeisaiCount = meisai.M_HtsB06x15Meisai.Count
            meisaiCount = CInt(dMeisaiCount)
            ' Five detail rows fit on one form. For example, 7 rows give 7/5 = 1.4, which rounds
            ' up to 2 pages, and 5 rows give exactly 1.
            Dim intPageCount As Integer = CInt(Framework.Library.Math.RoundUp(dMeisaiCount / 5, 0))
            ' With 0 rows the page count would be 0. Forcing 1 page means CheckDataSet still runs
            ' and adds a placeholder detail row, and EditDataSetMeisai prints that row: index 0 is
            ' written, the offset becomes 1, and 1 >= 0 ends the loop.
            If intPageCount = 0 Then intPageCount = 1 'データ等が無い場合でも１枚出す

            ' This stays empty for PrintSyurui.Nofu and any other unlisted kind. It is set only on
            ' page 1 and then kept for every later page.
            Dim layer As String = String.Empty
            'フォームオープンの単位で編集する
            For pageCount As Integer = 1 To intPageCount
                ' Every iteration opens a fresh form, so the layer, positions and field values
                ' must all be set again on each page.
                report.FormOpen(FormID, False)
                Try
                    ' CheckDataSet must run before IsShukushoLayer, because IsShukushoLayer reads
                    ' row 0 of M_HtsB06x15, and that row exists only after a placeholder has been
                    ' added to an empty table.
                    If pageCount = 1 Then 'フォーム内で１回だけレイヤ設定
                        CheckDataSet(info.Data)

                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case PrintSyurui.Nofu
                            Case PrintSyurui.Mainfo
                                ' The shrink layer B replaces A when any detail amount falls
                                ' outside the range checked in IsOutGakuLength. Layer C is used in
                                ' both cases.
                                If Me.IsShukushoLayer(info.Data) Then
                                    layer = "B,C"
                                Else
                                    layer = "A,C"
                                End If
                        End Select
                    End If
                    ' This runs on every page because each FormOpen starts a new form; later pages
                    ' reuse the layer string chosen on page 1.
                    report.LayerSet(layer)

                    '項目位置の設定
                    Me.PositionSetting(report, info)

                    'データセットから取得した値を項目位置に反映（最大5件）
                    Me.EditDataSet(report, info, _
                                     meisaiGyouBan, meisaiCount)
                    ' EditDataSetMeisai receives the offset ByVal, so its own increments are lost.
                    ' The caller therefore advances by a full page of 5 here.
                    meisaiGyouBan += 5

                Finally
                    ' Closing in Finally keeps each FormOpen paired with a FormClose even when
                    ' editing a page throws.
                    report.FormClose()
                End Try
            Next

        End Sub

        ''' <summary>
        ''' 縮小レイヤのフラグを判定する
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsShukushoLayer(ByVal ds As DataSet) As Boolean
            '縮小レイヤの判定項目となる数値を取得しておく
            'ボタンや文字サイズの制御を行うための判定項目
            Const BORDER_VALUE_MAX As Decimal = 9999999999D
            ' The lower bound is negative because a calculated amount can come out as a reduction.
            ' Any detail amount above 9,999,999,999 or below -999,999,999 selects the shrink
            ' layer.
            Const BORDER_VALUE_MIN As Decimal = -999999999 '計算結果が減額になるケースとして存在するので

            ' The tables are re-read from the dataset so that the placeholder rows added by
            ' CheckDataSet are included.
            Dim chohyo As New HtsB06x15Data
            Dim meisai As New HtsB06x15MeisaiData
            chohyo.Merge(ds.Tables("M_HtsB06x15"))
            meisai.Merge(ds.Tables("M_HtsB06x15Meisai"))
            '数値項目の最大・最小チェックを行う
            Return IsOutGakuLength(BORDER_VALUE_MAX, BORDER_VALUE_MIN, chohyo.M_HtsB06x15(0), meisai)

        End Function

        ''' <summary>
        ''' Returns True as soon as any detail row has one of its three amounts outside
        ''' [limitMinVal, limitMaxVal], and False only when every row passes. For example, a
        ''' ShutokuGaku of 12,000,000,000 exceeds the max of 9,999,999,999 and returns True at once.
        ''' </summary>
        Private Function IsOutGakuLength(limitMaxVal As Decimal _
                                         , limitMinVal As Decimal _
                                         , chohyoData As HtsB06x15Data.M_HtsB06x15Row _
                                         , chohyoMeisai As HtsB06x15MeisaiData _
                                         ) As Boolean

            '数値項目の最大・最小チェック
            For i As Integer = 0 To chohyoMeisai.M_HtsB06x15Meisai.Count - 1
                With chohyoMeisai.M_HtsB06x15Meisai(i)
                    If limitMaxVal < .ShutokuGaku _
                        OrElse .ShutokuGaku < limitMinVal Then
                        Return True
                    End If
                    If limitMaxVal < .AsshukuHikiateKin _
                        OrElse .AsshukuHikiateKin < limitMinVal Then
                        Return True
                    End If
                    If limitMaxVal < .KaiteiShutokuGaku _
                        OrElse .KaiteiShutokuGaku < limitMinVal Then
                        Return True
                    End If
                End With
            Next

            Return False

        End Function

        ''' <summary>
        ''' 空のデータがあった場合に１行データを追加する
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <remarks></remarks>
        Private Sub CheckDataSet(ByVal ds As DataSet)

            ' Each table is copied into its typed dataset so that typed NewRow and AddRow can
            ' build a placeholder row when that table is empty.
            Dim komonsaki As New CmmKomonsakiInfoData
            Dim chohyo As New HtsB06x15Data
            Dim meisai As New HtsB06x15MeisaiData
            komonsaki.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            chohyo.Merge(ds.Tables("M_HtsB06x15"))
            meisai.Merge(ds.Tables("M_HtsB06x15Meisai"))

            'データセットの調整
            If komonsaki.M_CmmKomonsakiInfo.Count = 0 Then
                'DBデータ無し
                Dim row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                ' The placeholder carries only the office and internal IDs from UserContext. Its
                ' amount columns stay null, which later steps use to recognise an empty form.
                row = komonsaki.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                komonsaki.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
            End If

            If chohyo.M_HtsB06x15.Count = 0 Then
                'DBデータ無し
                Dim row As HtsB06x15Data.M_HtsB06x15Row
                row = chohyo.M_HtsB06x15.NewM_HtsB06x15Row()
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                chohyo.M_HtsB06x15.AddM_HtsB06x15Row(row)
            End If

            If meisai.M_HtsB06x15Meisai.Count = 0 Then
                'DBデータ無し
                Dim row As HtsB06x15MeisaiData.M_HtsB06x15MeisaiRow
                row = meisai.M_HtsB06x15Meisai.NewM_HtsB06x15MeisaiRow()
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                ' The detail placeholder also gets MeisaiID 0. Its ShutokuGaku stays null, which
                ' is what the isNoMeisai checks look for.
                row.MeisaiID = 0
                meisai.M_HtsB06x15Meisai.AddM_HtsB06x15MeisaiRow(row)
            End If

            ' Merging back into the caller's dataset is what makes the placeholder rows visible to
            ' every later read from info.Data, both on this page and on later pages.
            ds.Merge(komonsaki.M_CmmKomonsakiInfo)
            ds.Merge(chohyo.M_HtsB06x15)
            ds.Merge(meisai.M_HtsB06x15Meisai)

            ' The local copies are no longer needed once their rows have been merged into ds.
            komonsaki.Dispose()
            chohyo.Dispose()
            meisai.Dispose()

        End Sub

        ''' <summary>
        ''' データセットの内容を編集する
        ''' </summary>
        ''' <param name="Report"></param>
        ''' <param name="info"></param>
        ''' <remarks></remarks>
        Public Overloads Sub EditDataSet(ByVal Report As EngineBase _
                                       , ByVal info As OutputInfoItem _
                                       , ByVal meisaiGyouBan As Integer _
                                       , ByVal meisaiCount As Integer)

            ' The tables are re-read from info.Data on every page, so this sees any placeholder
            ' rows that CheckDataSet added on page 1.
            Dim komonsaki As New CmmKomonsakiInfoData
            Dim chohyo As New HtsB06x15Data
            Dim meisai As New HtsB06x15MeisaiData
            komonsaki.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            chohyo.Merge(info.Data.Tables("M_HtsB06x15"))
            meisai.Merge(info.Data.Tables("M_HtsB06x15Meisai"))

            '可変行のメイン部分を編集する
            EditDataSet(Report, komonsaki, chohyo, meisai, meisaiGyouBan)

            '可変行の明細部分を編集する
            EditDataSetMeisai(Report, meisai, meisaiGyouBan, meisaiCount)

            ' The typed copies are disposed after both overloads have written their values, and a
            ' new set is built on the next page.
            komonsaki.Dispose()
            chohyo.Dispose()
            meisai.Dispose()

        End Sub

        ''' <summary>
        ''' 固定項目の編集を行う
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="chohyoData"></param>
        ''' <remarks></remarks>
        Private Overloads Sub EditDataSet(ByVal report As EngineBase _
                                 , ByVal common As CmmKomonsakiInfoData _
                                 , ByVal chohyoData As HtsB06x15Data _
                                 , ByVal chohyoMeisai As HtsB06x15MeisaiData _
                                 , ByVal meisaiGyouBan As Integer _
                                 )

            '明細行が１行の時に空行の取得処理か判断する
            Dim isNoMeisai As Boolean = False
            ' A single detail row with a null ShutokuGaku is treated as the placeholder from
            ' CheckDataSet, meaning there is no real data. In that case null dates are left blank
            ' instead of getting the empty date frame.
            If chohyoMeisai.M_HtsB06x15Meisai.Count = 1 AndAlso chohyoMeisai.M_HtsB06x15Meisai(0).IsShutokuGakuNull() Then
                isNoMeisai = True
            End If

            '事業年度の表示
            ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)

            ' The header amounts and carry-over dates are printed only on the first page, where
            ' the detail offset is still 0. Later pages repeat only the year and name.
            If meisaiGyouBan = 0 Then
                With chohyoData.M_HtsB06x15(0)

                    ' Every amount here uses the same NRSetFormat call, with a thousands-grouped
                    ' pattern, width 19 and True. A new amount field should follow the same form.
                    ReportText(report, "ShutokuGakuTotal", _
                               HtsReportCommon.NRSetFormat(.NShutokuGakuTotal, "#,###,###,###,###", 19, True))

                    ReportText(report, "ShutokuKojoLimit", _
                               HtsReportCommon.NRSetFormat(.NShutokuKojoLimit, "#,###,###,###,###", 19, True))

                    ReportText(report, "ShutokuToukiShotokuHojinZei", _
                               HtsReportCommon.NRSetFormat(.NShutokuToukiShotokuHojinZei, "#,###,###,###,###", 19, True))

                    ReportText(report, "ShutokuToukiZeiKijunGaku", _
                               HtsReportCommon.NRSetFormat(.NShutokuToukiZeiKijunGaku, "#,###,###,###,###", 19, True))

                    ReportText(report, "TokiZeiKojoKanoGaku", _
                               HtsReportCommon.NRSetFormat(.NTokiZeiKojoKanoGaku, "#,###,###,###,###", 19, True))

                    ReportText(report, "TokiZeiChokaKoseiGaku", _
                               HtsReportCommon.NRSetFormat(.NTokiZeiChokaKoseiGaku, "#,###,###,###,###", 19, True))

                    ReportText(report, "ShutokuToukiSpecialKojoGaku", _
                               HtsReportCommon.NRSetFormat(.NShutokuToukiSpecialKojoGaku, "#,###,###,###,###", 19, True))

                    ReportText(report, "ZenkiKijunZanGaku", _
                               HtsReportCommon.NRSetFormat(.NZenkiKijunZanGaku, "#,###,###,###,###", 19, True))

                    ReportText(report, "ZenkiLimitChokaGaku", _
                               HtsReportCommon.NRSetFormat(.NZenkiLimitChokaGaku, "#,###,###,###,###", 19, True))

                    ReportText(report, "ZenkiKojoKanoGaku", _
                               HtsReportCommon.NRSetFormat(.NZenkiKojoKanoGaku, "#,###,###,###,###", 19, True))

                    ReportText(report, "ZenkiZeiChokaKoseiGaku", _
                               HtsReportCommon.NRSetFormat(.NZenkiZeiChokaKoseiGaku, "#,###,###,###,###", 19, True))

                    ReportText(report, "ZenkiLimitChokaToukiKojoGaku", _
                               HtsReportCommon.NRSetFormat(.NZenkiLimitChokaToukiKojoGaku, "#,###,###,###,###", 19, True))

                    ReportText(report, "HojinZeiSpacialKojoGaku", _
                               HtsReportCommon.NRSetFormat(.NHojinZeiSpacialKojoGaku, "#,###,###,###,###", 19, True))

                    ' When a period date is null, the blank date frame is printed instead, unless
                    ' the form holds only the placeholder row, in which case the field is left
                    ' untouched.
                    If .NYokukiChoka1JigyoNendoFrom Is DBNull.Value Then
                        If Not isNoMeisai Then ReportText(report, "YokukiChoka1JigyoNendoFrom", CreateNDateString())
                    Else
                        ReportText(report, "YokukiChoka1JigyoNendoFrom", HtsReportCommon.CreateDateString(.NYokukiChoka1JigyoNendoFrom, False, False))
                    End If

                    If .NYokukiChoka1JigyoNendoTo Is DBNull.Value Then
                        If Not isNoMeisai Then ReportText(report, "YokukiChoka1JigyoNendoTo", CreateNDateString())
                    Else
                        ReportText(report, "YokukiChoka1JigyoNendoTo", HtsReportCommon.CreateDateString(.NYokukiChoka1JigyoNendoTo, False, False))
                    End If

                    If .NYokukiChoka2JigyoNendoFrom Is DBNull.Value Then
                        If Not isNoMeisai Then ReportText(report, "YokukiChoka2JigyoNendoFrom", CreateNDateString())
                    Else
                        ReportText(report, "YokukiChoka2JigyoNendoFrom", HtsReportCommon.CreateDateString(.NYokukiChoka2JigyoNendoFrom, False, False))
                    End If

                    If .NYokukiChoka2JigyoNendoTo Is DBNull.Value Then
                        If Not isNoMeisai Then ReportText(report, "YokukiChoka2JigyoNendoTo", CreateNDateString())
                    Else
                        ReportText(report, "YokukiChoka2JigyoNendoTo", HtsReportCommon.CreateDateString(.NYokukiChoka2JigyoNendoTo, False, False))
                    End If

                    ReportText(report, "YokukiChoka1ZenkiKurikoshiGedan", _
                               HtsReportCommon.NRSetFormat(.NYokukiChoka1ZenkiKurikoshiGedan, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChoka1ToukiKojo", _
                               HtsReportCommon.NRSetFormat(.NYokukiChoka1ToukiKojo, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChoka2ZenkiKurikoshi", _
                               HtsReportCommon.NRSetFormat(.NYokukiChoka2ZenkiKurikoshi, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChoka2ToukiKojo", _
                               HtsReportCommon.NRSetFormat(.NYokukiChoka2ToukiKojo, "#,###,###,###,###", 19, True))
                    ReportText(report, "YokukiChoka2YokukiKurikoshi", _
                               HtsReportCommon.NRSetFormat(.NYokukiChoka2YokukiKurikoshi, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChoka2YokukiKurikoshiSoto", _
                               HtsReportCommon.NRSetFormat(.NYokukiChoka2YokukiKurikoshiSoto, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChokaSubTotalZenkiKurikoshi", _
                               HtsReportCommon.NRSetFormat(.NYokukiChokaSubTotalZenkiKurikoshi, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChokaSubTotalToukiKojo", _
                               HtsReportCommon.NRSetFormat(.NYokukiChokaSubTotalToukiKojo, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChokaSubTotalYokukiKurikoshi", _
                               HtsReportCommon.NRSetFormat(.NYokukiChokaSubTotalYokukiKurikoshi, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChokaToukiZenkiKurikoshi", _
                               HtsReportCommon.NRSetFormat(.NYokukiChokaToukiShutokuZenkiKurikoshi, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChokaToukiToukiKojo", _
                               HtsReportCommon.NRSetFormat(.NYokukiChokaToukiShutokuToukiKojo, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChokaToukiYokukiKurikoshi", _
                               HtsReportCommon.NRSetFormat(.NYokukiChokaToukiShutokuYokukiKurikoshi, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChokaToukiYokukiKurikoshiSoto", _
                               HtsReportCommon.NRSetFormat(.NYokukiChokaToukiShutokuYokukiKurikoshiSoto, "#,###,###,###,###", 19, True))

                    ReportText(report, "YokukiChokaTotalYokukiKurikoshi", _
                               HtsReportCommon.NRSetFormat(.NYokukiChokaTotalYokukiKurikoshi, "#,###,###,###,###", 19, True))


                    ' This text is printed as it is, without the numeric formatting used for the
                    ' amounts above.
                    ReportText(report, "MachineGaiyo", .NMachineGaiyo)


                End With
            End If


        End Sub

        ''' <summary>
        ''' 可変項目の明細部分の編集を行う
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="chohyoMeisai"></param>
        ''' <remarks></remarks>
        Private Sub EditDataSetMeisai(ByVal report As EngineBase _
                                         , ByVal chohyoMeisai As HtsB06x15MeisaiData _
                                         , ByVal meisaiGyouBan As Integer _
                                         , ByVal meisaiCount As Integer)

            '明細行が１行の時に空行の取得処理か判断する
            Dim isNoMeisai As Boolean = False
            ' This repeats the placeholder test from the fixed-item overload, so both parts treat
            ' null dates the same way on an empty form.
            If chohyoMeisai.M_HtsB06x15Meisai.Count = 1 AndAlso chohyoMeisai.M_HtsB06x15Meisai(0).IsShutokuGakuNull() Then
                isNoMeisai = True
            End If

            ' i is the slot number on the form, written as "01" to "05" in the field name.
            ' meisaiGyouBan is the row index into the detail table.
            For i As Integer = 1 To 5
                ' The detail table must hold at least meisaiGyouBan + 1 rows. OutputEdit's page
                ' count and the early exit below keep the index within the table.
                With chohyoMeisai.M_HtsB06x15Meisai(meisaiGyouBan)

                    ReportText(report, "JigyoShumoku(" + i.ToString("00") + ")", _
                               .NJigyoShumoku)

                    ReportText(report, "ShisanShurui(" + i.ToString("00") + ")", _
                               .NShisanShurui)

                    ReportText(report, "MachineName(" + i.ToString("00") + ")", _
                               .NMachineName)

                    ReportText(report, "Saimoku(" + i.ToString("00") + ")", _
                               .NSaimoku)

                    ' The null test uses the N-accessor, and the typed ShutokuDate is read only in
                    ' the non-null branch.
                    If .NShutokuDate Is DBNull.Value Then
                        If Not isNoMeisai Then ReportText(report, "ShutokuDate(" + i.ToString("00") + ")", CreateNDateString())
                    Else
                        ReportText(report, "ShutokuDate(" + i.ToString("00") + ")", HtsReportCommon.CreateDateString(.ShutokuDate, False, False))
                    End If

                    If .NJigyoDate Is DBNull.Value Then
                        If Not isNoMeisai Then ReportText(report, "JigyoDate(" + i.ToString("00") + ")", CreateNDateString())
                    Else
                        ReportText(report, "JigyoDate(" + i.ToString("00") + ")", HtsReportCommon.CreateDateString(.JigyoDate, False, False))
                    End If

                    ReportText(report, "ShutokuGaku(" + i.ToString("00") + ")", _
                               HtsReportCommon.NRSetFormat(.NShutokuGaku, "#,###,###,###,###", 19, True))

                    ReportText(report, "AsshukuHikiateKin(" + i.ToString("00") + ")", _
                               HtsReportCommon.NRSetFormat(.NAsshukuHikiateKin, "#,###,###,###,###", 19, True))

                    ReportText(report, "KaiteiShutokuGaku(" + i.ToString("00") + ")", _
                               HtsReportCommon.NRSetFormat(.NKaiteiShutokuGaku, "#,###,###,###,###", 19, True))
                    ' For example, with 7 rows, page 2 starts at index 5 and fills slots 01 and
                    ' 02. The index then reaches 7 >= 7 and the loop exits, so slots 03 to 05 get
                    ' no values.
                    meisaiGyouBan += 1
                    If meisaiGyouBan >= meisaiCount Then
                        Exit For
                    End If
                End With
            Next

            'E-Tax枠線印字
            If ReportCommonInfo.Instance.Etax Then
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If

        End Sub

        ''' <summary>
        ''' 年月日入力枠を作成する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function CreateNDateString() As String
            ' Returns a fixed blank date frame made of a full-width space, spaces and two dots. It
            ' is printed in place of a missing date.
            Return "　  .  ."
        End Function

        ''' <summary>
        ''' 帳票印字
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="objname"></param>
        ''' <param name="value"></param>
        ''' <remarks></remarks>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)

            ' Each form field has a twin named with an "-S" suffix, and both always receive the
            ' same value.
            report.Text(objname, value)
            report.Text(objname & "-S", value)

        End Sub
    End Class
End Namespace
