' Fills the B14x02 schedule form for the report engine from typed datasets held in the caller's
' DataSet. OutputEdit opens the form and runs CheckDataSet, which adds a row 0 to any source table
' that is empty. It then picks a layer set with IsShukushoLayer, depending on whether any amount
' falls outside a twelve-character range, and hands off to EditDataSet. EditDataSet loads the
' tables, keeps the B05x01 data in a field for EditDataSetB14x02, and calls the summary, detail
' and footer editors in that order. Values go through ReportText, which sets both a control and
' its "-S" counterpart, while GetFormatStyle or a per-field condition decides whether a zero
' amount prints. The detail editor splits rows by MeisaiKbn and prints at most three slots per
' group, folding any extra rows into one subtotal slot.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' B14x02別表十四（二）寄附金の損金算入に関する明細書
    ''' </summary>
    <ClassVersionAttribute("11.4.0")> _
    Public Class HtsB14x02Edit
        Inherits EditBase

        Private Const ClassName As String = "HtsB14x02Edit"
        ''' <summary>
        ''' Holds the B05x01 table for the life of this instance. EditDataSet merges it from the
        ''' input data, and EditDataSetB14x02 reads its row 0 without receiving it as an argument.
        ''' EditDataSet must therefore fill it before the summary editor runs.
        ''' </summary>
        Private b05x01 As New HtsB05x01Data

        ''' <summary>
        ''' 出力処理
        ''' </summary>
        ''' <param name="Report">EngineBase</param>
        ''' <param name="info">出力情報クラス</param>
        Public Overrides Sub OutputEdit(ByVal Report As Pap05.Framework.Report.Engine.EngineBase, ByVal info As Pap05.Framework.Report.Engine.OutputInfoItem)

            ' When the print kind is nyuryokuyoushi, nothing is drawn and the form is never
            ' opened, so there is no FormClose to balance either.
            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.nyuryokuyoushi Then
                Return
            End If

            ' The form must be open before any layer, visibility or text call. The Try that
            ' follows makes FormClose run even when a data step throws.
            Report.FormOpen("Corhte20", False)
            Try

                ' Must come before IsShukushoLayer and EditDataSet. Both index row 0 of several
                ' tables, and CheckDataSet merges a placeholder row into info.Data for each table
                ' that has none.
                CheckDataSet(info.Data)

                ' True means at least one amount falls outside the range checked in
                ' IsShukushoLayer, so layer B is shown in place of A. Layers C and D are shown in
                ' both cases.
                If IsShukushoLayer(info.Data) Then
                    ' Wide-value case: at least one amount lies above 999,999,999,999 or below
                    ' -99,999,999,999.
                    Report.LayerSet("B,C,D")
                Else
                    ' Normal case: every checked amount fits the twelve-character range.
                    Report.LayerSet("A,C,D")
                End If

                '位置調整
                PositionSetting(Report, info)
                ' Writes every value after the layer is fixed. ReportText fills both the plain and
                ' the "-S" control of each field, so the same text is present regardless of which
                ' layer was chosen above.
                EditDataSet(Report, info)

            Finally
                ' Runs on normal exit and on exceptions alike, so the form opened above is closed
                ' on every path that opened it.
                Report.FormClose()
            End Try
        End Sub


        ''' <summary>
        ''' Chooses the layer by range-checking the B14x02 amounts in row 0. When HojinKbn is "1"
        ''' and KoekiHojinIppanShadanKbn is False, only the Koeki amounts are checked; any other
        ''' combination checks only the Other amounts. Relies on CheckDataSet having already
        ''' guaranteed a row 0 in both tables.
        ''' </summary>
        Private Function IsShukushoLayer(ByVal ds As DataSet) As Boolean

            ' The upper bound is twelve nines and the lower bound is minus eleven nines, so each
            ' allowed value spans at most twelve characters including the sign. For example,
            ' 1,000,000,000,000 or -100,000,000,000 would make the check return True.
            Const strLimitMaxValKifuGaku As Decimal = 999999999999D
            Const strLimitMinValKifuGaku As Decimal = -99999999999D

            Dim tableHtsBasicInfo As New HtsBasicInfoData
            Dim tableHtsB14x02 As New HtsB14x02Data
            Dim blnKoekiHojinIppanShadanKbn As Boolean

            ' Merge copies the input tables into typed datasets, so the rows below can be read
            ' through typed properties.
            tableHtsBasicInfo.Merge(ds.Tables("M_HtsBasicInfo"))
            tableHtsB14x02.Merge(ds.Tables("M_HtsB14x02"))

            ' Row 0 exists here because OutputEdit ran CheckDataSet first.
            blnKoekiHojinIppanShadanKbn = tableHtsBasicInfo.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn
            ' Example: HojinKbn "1" with the flag False goes to IsOutKoekiGakuLength. HojinKbn "1"
            ' with the flag True, or any other HojinKbn, goes to IsOutGakuLengthOther.
            If tableHtsBasicInfo.M_HtsBasicInfo(0).HojinKbn.Equals("1") = True _
            AndAlso blnKoekiHojinIppanShadanKbn = False Then
                Return IsOutKoekiGakuLength(strLimitMaxValKifuGaku, strLimitMinValKifuGaku, tableHtsB14x02.M_HtsB14x02(0))
            Else
                Return IsOutGakuLengthOther(strLimitMaxValKifuGaku, strLimitMinValKifuGaku, tableHtsB14x02.M_HtsB14x02(0))
            End If

        End Function


        ''' <summary>
        ''' その他の場合は文字数オーバーしているか
        ''' </summary>
        ''' <param name="limitMaxVal">制限値（最大値）</param>
        ''' <param name="limitMinVal">制限値（最小値）</param>
        ''' <param name="rowHtsB14">B14x02Row</param>
        Private Function IsOutGakuLengthOther(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, _
                                         ByVal rowHtsB14 As HtsB14x02Data.M_HtsB14x02Row) As Boolean

            ' Checks the twenty-four Other* amounts in turn and returns True at the first one
            ' above limitMaxVal or below limitMinVal; later fields are not inspected. Returns
            ' False only when all of them fit.
            With rowHtsB14

                ' Both comparisons are strict, so a value equal to either bound passes. Example:
                ' 999,999,999,999 passes, while 1,000,000,000,000 returns True.
                If limitMaxVal < .OtherShiteiKifuGaku1 OrElse _
                      .OtherShiteiKifuGaku1 < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherTokuteiHojinKifuGaku OrElse _
                   .OtherTokuteiHojinKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherOtherKifuGaku OrElse _
                    .OtherOtherKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherKifuGakuSubTotal OrElse _
                 .OtherKifuGakuSubTotal < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherRenketsuHojinKifuGaku OrElse _
                    .OtherRenketsuHojinKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherKifuGakuTotal OrElse _
                    .OtherKifuGakuTotal < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherShotokuKariTotal OrElse _
                    .OtherShotokuKariTotal < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherShishutsumaeShotokuGaku OrElse _
                    .OtherShishutsumaeShotokuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherShishutsumaeShotokuPercentGaku OrElse _
                   .OtherShishutsumaeShotokuPercentGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherShihonGaku OrElse _
                   .OtherShihonGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherShihonTukiAmbunGaku OrElse _
                   .OtherShihonTukiAmbunGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherShihonTukiAmbunGakuSub OrElse _
                   .OtherShihonTukiAmbunGakuSub < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherSonkinSannyuLimitGaku OrElse _
                   .OtherSonkinSannyuLimitGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherShishutsumaeShotokuGakuSub OrElse _
                   .OtherShishutsumaeShotokuGakuSub < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherShihonTsukiAmbunGakuSub1 OrElse _
                   .OtherShihonTsukiAmbunGakuSub1 < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherSpecialSonkinSannyuGaku OrElse _
                   .OtherSpecialSonkinSannyuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherSonkinSannyuGaku OrElse _
                   .OtherSonkinSannyuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherShiteiKifuGaku2 OrElse _
                   .OtherShiteiKifuGaku2 < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherKokugaiKifuGaku OrElse _
                    .OtherKokugaiKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherKokugaiIgaiKifuGaku OrElse _
                    .OtherKokugaiIgaiKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherSonkinFusannyuGaku OrElse _
                   .OtherSonkinFusannyuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherSonkinFusannyuKokugaiKifuGaku OrElse _
                   .OtherSonkinFusannyuKokugaiKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherSonkinFusannyuRenketsuHojinKifuGaku OrElse _
                   .OtherSonkinFusannyuRenketsuHojinKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .OtherSonkinFusannyuSashihikiTotal OrElse _
                   .OtherSonkinFusannyuSashihikiTotal < limitMinVal Then
                    Return True
                End If

            End With

            ' Reached only when no Other* field tripped a bound, which keeps layer A in
            ' OutputEdit.
            Return False

        End Function


        ''' <summary>
        ''' 公益の場合は文字数オーバーしているか
        ''' </summary>
        ''' <param name="limitMaxVal">制限値（最大値）</param>
        ''' <param name="limitMinVal">制限値（最小値）</param>
        ''' <param name="rowHtsB14">B14x02Row</param>
        Private Function IsOutKoekiGakuLength(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, _
                                         ByVal rowHtsB14 As HtsB14x02Data.M_HtsB14x02Row) As Boolean

            ' Uses the same early-return scan as IsOutGakuLengthOther, over the sixteen Koeki*
            ' amounts. On this path the Other* values do not affect the result, however large they
            ' are.
            With rowHtsB14
                If limitMaxVal < .KoekiRishiKuriireGaku OrElse _
                .KoekiRishiKuriireGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiMinashiKifuGaku OrElse _
                   .KoekiMinashiKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiOtherKifuGaku OrElse _
                   .KoekiOtherKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiKifuGakuTotal OrElse _
                   .KoekiKifuGakuTotal < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiShotokuKariTotal OrElse _
                   .KoekiShotokuKariTotal < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiShishutsumaeShotokuGaku OrElse _
                   .KoekiShishutsumaeShotokuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiShishutsumaeShotokuPercentGaku OrElse _
                   .KoekiShishutsumaeShotokuPercentGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiSpecialGendoGaku OrElse _
                   .KoekiSpecialGendoGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiYushiGaku OrElse _
               .KoekiYushiGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiSonkinSannyuLimitGaku OrElse _
                  .KoekiSonkinSannyuLimitGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiShiteiKifuGaku2 OrElse _
                   .KoekiShiteiKifuGaku2 < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiKokugaiKifuGaku OrElse _
                    .KoekiKokugaiKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiKokugaiIgaiKifuGaku OrElse _
                   .KoekiKokugaiIgaiKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiSonkinFusannyuGaku OrElse _
                    .KoekiSonkinFusannyuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiSonkinFusannyuKokugaiKifuGaku OrElse _
                    .KoekiSonkinFusannyuKokugaiKifuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .KoekiSonkinFusannyuSashihikiTotal OrElse _
                    .KoekiSonkinFusannyuSashihikiTotal < limitMinVal Then
                    Return True
                End If

            End With

            ' False here keeps layer A on the Koeki path.
            Return False

        End Function

        ''' <summary>
        ''' 帳票出力処理（データセット）
        ''' </summary>
        ''' <param name="Report">EngineBase</param>
        ''' <param name="info">出力情報クラス</param>
        Public Sub EditDataSet(ByVal Report As Pap05.Framework.Report.Engine.EngineBase, ByVal info As Pap05.Framework.Report.Engine.OutputInfoItem)
            ' Local typed datasets receive the input tables through Merge and are disposed at the
            ' end. The B05x01 data goes into the b05x01 field instead, because EditDataSetB14x02
            ' reads it from there.
            Dim tableCmmKomonsakiInfo As New CmmKomonsakiInfoData
            Dim tableHtsBasicInfo As New HtsBasicInfoData
            Dim tableHtsB14 As New HtsB14x02Data
            Dim tableHtsB14Meisai As New HtsB14x02MeisaiData


            tableCmmKomonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            tableHtsBasicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            tableHtsB14.Merge(info.Data.Tables("M_HtsB14x02"))
            tableHtsB14Meisai.Merge(info.Data.Tables("M_HtsB14x02Meisai"))
            ' Must come before EditDataSetB14x02, which reads b05x01 row 0 inside its summary
            ' block.
            b05x01.Merge(info.Data.Tables("M_HtsB05x01"))
            'B14x02
            EditDataSetB14x02(Report, _
                              tableCmmKomonsakiInfo, _
                              tableHtsBasicInfo, _
                              tableHtsB14)
            ' 明細
            EditDataSetB14x02Meisai(Report, _
                                    tableHtsB14, _
                                    tableHtsB14Meisai)


            ' フッダー
            EditDataSetB14x02Footer(Report, tableHtsBasicInfo, tableHtsB14)

            ' Disposed only after all three editors have returned, since they read these tables.
            tableCmmKomonsakiInfo.Dispose()
            tableHtsBasicInfo.Dispose()
            tableHtsB14.Dispose()
            tableHtsB14Meisai.Dispose()

        End Sub

        ''' <summary>
        ''' データセットチェック
        ''' </summary>
        ''' <param name="ds">データセット</param>
        Private Sub CheckDataSet(ByVal ds As DataSet)
            ' Gives each of the five source tables at least one row, so later code can index row 0
            ' without checking. A table that already has rows passes through unchanged. An empty
            ' table gets one new row keyed by UserContext.JimushoID and
            ' UserContext.Komonsaki.NaibuID, and its other columns are not set here.
            Dim tableCmmKomonsakiInfo As New CmmKomonsakiInfoData
            Dim tableHtsBasicInfo As New HtsBasicInfoData
            Dim tableHtsB14 As New HtsB14x02Data
            Dim tableHtsB14Meisai As New HtsB14x02MeisaiData
            Dim tableHtsB05 As New HtsB05x01Data


            tableCmmKomonsakiInfo.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            tableHtsBasicInfo.Merge(ds.Tables("M_HtsBasicInfo"))
            tableHtsB14.Merge(ds.Tables("M_HtsB14x02"))
            tableHtsB14Meisai.Merge(ds.Tables("M_HtsB14x02Meisai"))
            tableHtsB05.Merge(ds.Tables("M_HtsB05x01"))

            ' A row is added only when the count is zero, so a table that already has data never
            ' gains an extra row.
            If tableCmmKomonsakiInfo.M_CmmKomonsakiInfo.Count = 0 Then
                Dim row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                row = tableCmmKomonsakiInfo.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                ' The placeholder takes its keys from the current user context, not from any row
                ' of the input.
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                tableCmmKomonsakiInfo.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
            End If

            If tableHtsBasicInfo.M_HtsBasicInfo.Count = 0 Then
                Dim row As HtsBasicInfoData.M_HtsBasicInfoRow
                row = tableHtsBasicInfo.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                tableHtsBasicInfo.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
            End If

            If tableHtsB14.M_HtsB14x02.Count = 0 Then
                Dim row As HtsB14x02Data.M_HtsB14x02Row
                row = tableHtsB14.M_HtsB14x02.NewM_HtsB14x02Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                tableHtsB14.M_HtsB14x02.AddM_HtsB14x02Row(row)
            End If

            If tableHtsB14Meisai.M_HtsB14x02Meisai.Count = 0 Then
                Dim row As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow
                row = tableHtsB14Meisai.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                ' The placeholder detail row also gets MeisaiID 0. Its MeisaiKbn is not set here,
                ' so which detail group it joins, if any, depends on that column's value after
                ' creation.
                row.MeisaiID = 0

                tableHtsB14Meisai.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(row)
            End If

            If tableHtsB05.M_HtsB05x01.Count = 0 Then
                Dim row As HtsB05x01Data.M_HtsB05x01Row
                row = tableHtsB05.M_HtsB05x01.NewM_HtsB05x01Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                tableHtsB05.M_HtsB05x01.AddM_HtsB05x01Row(row)
            End If

            ' Merging the typed tables back writes the placeholder rows into the caller's DataSet,
            ' which is how they reach IsShukushoLayer and EditDataSet. Without this step those
            ' methods would still see empty tables.
            ds.Merge(tableCmmKomonsakiInfo.M_CmmKomonsakiInfo)
            ds.Merge(tableHtsBasicInfo.M_HtsBasicInfo)
            ds.Merge(tableHtsB14.M_HtsB14x02)
            ds.Merge(tableHtsB14Meisai.M_HtsB14x02Meisai)
            ds.Merge(tableHtsB05.M_HtsB05x01)

            ' The local datasets are no longer read once their rows have been merged into ds.
            tableCmmKomonsakiInfo.Dispose()
            tableHtsBasicInfo.Dispose()
            tableHtsB14.Dispose()
            tableHtsB14Meisai.Dispose()
            tableHtsB05.Dispose()

        End Sub

        ''' <summary>
        ''' 指定寄附金明細 データ作成
        ''' </summary>
        ''' <param name="meisai">全ての明細データ</param>
        Private Function CreateShiteiKihuMeisai(ByVal meisai As HtsB14x02MeisaiData) As HtsB14x02MeisaiData
            ' Builds a new dataset holding only the detail rows whose MeisaiKbn is "0". It
            ' renumbers MeisaiID from 1 in source order and copies the N-prefixed columns.
            ' Example: source kinds "0", "1", "0" give two rows with MeisaiID 1 and 2. An input
            ' with no such rows returns an empty dataset.
            Dim dataMeisai As New HtsB14x02MeisaiData
            Dim rowMeisai As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow
            ' Kept apart from the loop index so the new IDs have no gaps where rows of other kinds
            ' were skipped.
            Dim intCnt As Integer = 0

            For intCount As Integer = 0 To meisai.M_HtsB14x02Meisai.Count - 1

                If meisai.M_HtsB14x02Meisai(intCount).MeisaiKbn = "0" Then
                    intCnt += 1
                    '明細作成
                    rowMeisai = dataMeisai.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow

                    ' JimushoID and NaibuID come from UserContext, not from the source row.
                    rowMeisai.JimushoID = UserContext.JimushoID
                    rowMeisai.NaibuID = UserContext.Komonsaki.NaibuID
                    rowMeisai.MeisaiID = intCnt
                    rowMeisai.MeisaiKbn = meisai.M_HtsB14x02Meisai(intCount).MeisaiKbn
                    rowMeisai.NShiteiKifuOrShishutsuDate = meisai.M_HtsB14x02Meisai(intCount).NShiteiKifuOrShishutsuDate
                    rowMeisai.NShiteiKifusakiOrJutakushaName = meisai.M_HtsB14x02Meisai(intCount).NShiteiKifusakiOrJutakushaName
                    rowMeisai.NShiteiAddress = meisai.M_HtsB14x02Meisai(intCount).NShiteiAddress
                    rowMeisai.NShiteiShitoOrShintakuName = meisai.M_HtsB14x02Meisai(intCount).NShiteiShitoOrShintakuName
                    rowMeisai.NKifuGaku = meisai.M_HtsB14x02Meisai(intCount).NKifuGaku


                    dataMeisai.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(rowMeisai)
                Else
                    '処理なし
                End If
            Next

            Return dataMeisai
        End Function

        ''' <summary>
        ''' 特定寄附金 データ作成
        ''' </summary>
        ''' <param name="meisai">全ての明細データ</param>
        Private Function CreateTokuteiKihuMeisai(ByVal meisai As HtsB14x02MeisaiData) As HtsB14x02MeisaiData
            ' Same filtering and renumbering as CreateShiteiKihuMeisai, but for MeisaiKbn "1".
            Dim dataMeisai As New HtsB14x02MeisaiData
            Dim rowMeisai As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow
            Dim intCnt As Integer = 0


            For intCount As Integer = 0 To meisai.M_HtsB14x02Meisai.Count - 1

                If meisai.M_HtsB14x02Meisai(intCount).MeisaiKbn = "1" Then
                    intCnt += 1

                    '明細作成
                    rowMeisai = dataMeisai.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow

                    rowMeisai.JimushoID = UserContext.JimushoID
                    rowMeisai.NaibuID = UserContext.Komonsaki.NaibuID
                    rowMeisai.MeisaiID = intCnt
                    rowMeisai.MeisaiKbn = meisai.M_HtsB14x02Meisai(intCount).MeisaiKbn
                    rowMeisai.NShiteiKifuOrShishutsuDate = meisai.M_HtsB14x02Meisai(intCount).NShiteiKifuOrShishutsuDate
                    rowMeisai.NShiteiKifusakiOrJutakushaName = meisai.M_HtsB14x02Meisai(intCount).NShiteiKifusakiOrJutakushaName
                    rowMeisai.NShiteiAddress = meisai.M_HtsB14x02Meisai(intCount).NShiteiAddress
                    rowMeisai.NShiteiShitoOrShintakuName = meisai.M_HtsB14x02Meisai(intCount).NShiteiShitoOrShintakuName
                    rowMeisai.NKifuGaku = meisai.M_HtsB14x02Meisai(intCount).NKifuGaku

                    dataMeisai.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(rowMeisai)

                Else
                    '処理なし
                End If
            Next

            Return dataMeisai
        End Function

        ''' <summary>
        ''' その他指定寄附金 データ作成
        ''' </summary>
        ''' <param name="meisai">全ての明細データ</param>
        Private Function CreateOtherKihuMeisai(ByVal meisai As HtsB14x02MeisaiData) As HtsB14x02MeisaiData
            ' Same again for MeisaiKbn "2". A row whose kind is none of "0", "1" or "2" is dropped
            ' by all three builders and never printed.
            Dim dataMeisai As New HtsB14x02MeisaiData
            Dim rowMeisai As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow
            Dim intCnt As Integer = 0

            For intCount As Integer = 0 To meisai.M_HtsB14x02Meisai.Count - 1

                If meisai.M_HtsB14x02Meisai(intCount).MeisaiKbn = "2" Then
                    intCnt += 1

                    '明細作成
                    rowMeisai = dataMeisai.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow

                    rowMeisai.JimushoID = UserContext.JimushoID
                    rowMeisai.NaibuID = UserContext.Komonsaki.NaibuID
                    rowMeisai.MeisaiID = intCnt
                    rowMeisai.MeisaiKbn = meisai.M_HtsB14x02Meisai(intCount).MeisaiKbn
                    rowMeisai.NShiteiKifuOrShishutsuDate = meisai.M_HtsB14x02Meisai(intCount).NShiteiKifuOrShishutsuDate
                    rowMeisai.NShiteiKifusakiOrJutakushaName = meisai.M_HtsB14x02Meisai(intCount).NShiteiKifusakiOrJutakushaName
                    rowMeisai.NShiteiAddress = meisai.M_HtsB14x02Meisai(intCount).NShiteiAddress
                    rowMeisai.NShiteiShitoOrShintakuName = meisai.M_HtsB14x02Meisai(intCount).NShiteiShitoOrShintakuName
                    rowMeisai.NKifuGaku = meisai.M_HtsB14x02Meisai(intCount).NKifuGaku


                    dataMeisai.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(rowMeisai)
                Else
                    '処理なし
                End If
            Next

            Return dataMeisai
        End Function


        ''' <summary>
        ''' B14x02出力処理
        ''' </summary>
        ''' <param name="report">Engineクラス</param>
        ''' <param name="common">共通情報データセット</param>
        ''' <param name="htsBasic">HTS基本情報データセット</param>
        ''' <param name="B14x02">B14x02データセット</param>
        Private Sub EditDataSetB14x02(ByVal report As EngineBase, _
                                      ByVal common As CmmKomonsakiInfoData, _
                                      ByVal htsBasic As HtsBasicInfoData, _
                                      ByVal B14x02 As HtsB14x02Data)

            ' Writes the header and the summary amounts from row 0 of B14x02. Many Other fields
            ' take their format from GetFormatStyle keyed on blnShihonKinGotyu. Other fields use a
            ' fixed format, or pick a "##0" ending from their own condition, and that choice
            ' decides whether a zero amount prints or is left blank.
            Dim strShihonkinUmu As Boolean
            Dim blnShihonKinGotyu As Boolean
            Dim blnShihonSashihikiZero As Boolean

            ' The fiscal start and end dates and the name come from UserContext.Komonsaki, not
            ' from the datasets passed in.
            Me.ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            Me.ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            Me.ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)


            ' Every amount below is read from this single row, which exists because of
            ' CheckDataSet.
            With B14x02.M_HtsB14x02(0)

                '既控除の金額等その他
                Me.ReportText(report, "WA-B140-020-01", HtsReportCommon.NRSetFormat(.NOtherShiteiKifuGaku1, "#,###,###,###,###", 19, True))
                ' Fields -01 to -06 use a fixed all-"#" format with no GetFormatStyle, so their
                ' display does not depend on the subtotal flag set below.
                Me.ReportText(report, "WA-B140-020-02", HtsReportCommon.NRSetFormat(.NOtherTokuteiHojinKifuGaku, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-B140-020-03", HtsReportCommon.NRSetFormat(.NOtherOtherKifuGaku, "#,###,###,###,###", 19, False))
                Me.ReportText(report, "WA-B140-020-04", HtsReportCommon.NRSetFormat(.NOtherKifuGakuSubTotal, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-B140-020-05", HtsReportCommon.NRSetFormat(.NOtherRenketsuHojinKifuGaku, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-B140-020-06", HtsReportCommon.NRSetFormat(.NOtherKifuGakuTotal, "#,###,###,###,###", 19, True))

                strShihonkinUmu = 0 < common.M_CmmKomonsakiInfo(0).Shihonkin
                ' When OtherKifuGakuSubTotal is positive, GetFormatStyle turns the final "#" into
                ' "0" for the fields that use it. Example: a subtotal of 500 gives
                ' "#,###,###,###,##0", while a subtotal of 0 or less keeps "#,###,###,###,###".
                blnShihonKinGotyu = 0 < .OtherKifuGakuSubTotal
                Me.ReportText(report, "WA-B140-020-07", HtsReportCommon.NRSetFormat(.NOtherShotokuKariTotal, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                Me.ReportText(report, "WA-B140-020-08", HtsReportCommon.NRSetFormat(.NOtherShishutsumaeShotokuGaku, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                Me.ReportText(report, "WA-B140-020-09", HtsReportCommon.NRSetFormat(.NOtherShishutsumaeShotokuPercentGaku, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                ' Strike-line visibility comes straight from the row's DelLineKbn flags. The -O
                ' and -U control of each pair take the same flag.
                report.Visible("OtherShishutsumaeShotokuPercentGakuDelLineLeft-O", .OtherShishutsumaeShotokuPercentGakuDelLineKbn1)
                report.Visible("OtherShishutsumaeShotokuPercentGakuDelLineLeft-U", .OtherShishutsumaeShotokuPercentGakuDelLineKbn1)
                report.Visible("OtherShishutsumaeShotokuPercentGakuDelLineRight-O", .OtherShishutsumaeShotokuPercentGakuDelLineKbn2)
                report.Visible("OtherShishutsumaeShotokuPercentGakuDelLineRight-U", .OtherShishutsumaeShotokuPercentGakuDelLineKbn2)

                ' Starts as False, so only an all-zero result below can suppress fields -10 to
                ' -12.
                blnShihonSashihikiZero = False
                ' Row 0 of b05x01 exists here: CheckDataSet adds a placeholder row when
                ' M_HtsB05x01 has none.
                With b05x01.M_HtsB05x01(0)
                    ' All four B05x01 amounts must be exactly zero. Any single non-zero value
                    ' keeps fields -10 to -12 printed.
                    If .ShihonShusshiSashihikiTsumitate = 0 _
                    AndAlso .ShihonReserveSashihikiTsumitate = 0 _
                    AndAlso .ShihonSashihikiTsumitate1 = 0 _
                    AndAlso .ShihonSashihikiTsumitate2 = 0 Then
                        blnShihonSashihikiZero = True
                    End If
                End With

                ' The Then branch is empty: when the flag is True, field -10 is simply not written
                ' and stays blank on the form.
                If blnShihonSashihikiZero Then
                Else
                    Me.ReportText(report, "WA-B140-020-10", HtsReportCommon.NRSetFormat(.NOtherShihonGaku, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                End If
                'PDF用纏め抑止線
                '20220401をもって廃止
                If DateValue("2022/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                    ' Fiscal years starting on or after the cutoff show the left pair of
                    ' OtherShihonGaku strike lines and hide the right pair.
                    report.Visible("OtherShihonGakuDelLineLeft-O", True)
                    report.Visible("OtherShihonGakuDelLineLeft-U", True)
                    report.Visible("OtherShihonGakuDelLineRight-O", False)
                    report.Visible("OtherShihonGakuDelLineRight-U", False)
                Else
                    ' Earlier fiscal years get the reverse: the right pair is shown and the left
                    ' pair hidden.
                    report.Visible("OtherShihonGakuDelLineLeft-O", False)
                    report.Visible("OtherShihonGakuDelLineLeft-U", False)
                    report.Visible("OtherShihonGakuDelLineRight-O", True)
                    report.Visible("OtherShihonGakuDelLineRight-U", True)
                End If
                ' Applies the same suppression as field -10 to fields -11 and -12.
                If blnShihonSashihikiZero Then
                Else
                    Me.ReportText(report, "WA-B140-020-11", HtsReportCommon.NRSetFormat(.NOtherShihonTukiAmbunGaku, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                    Me.ReportText(report, "WA-B140-020-12", HtsReportCommon.NRSetFormat(.NOtherShihonTukiAmbunGakuSub, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                End If
                ' The month count uses a two-character "##" format without GetFormatStyle, so a
                ' zero month prints blank.
                Me.ReportText(report, "WA-B000-000-TUKI-2", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).NJigyoNendoTsukiRoundDown, "##", 2, False))
                Me.ReportText(report, "WA-B140-020-13", HtsReportCommon.NRSetFormat(.NOtherSonkinSannyuLimitGaku, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))

                ' When the fiscal year starts on or before this cutoff, fields -14 to -16 are not
                ' written at all. Later years fill them in the Else branch.
                If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2008/3/31") Then

                    '20080401以降適用の場合、
                    'B140-020-14～16は、出力対象外ROW

                Else

                    ' A positive OtherTokuteiHojinKifuGaku passes a "##0" base. GetFormatStyle
                    ' rewrites the final character of whichever base it receives, so in both
                    ' branches the printed zero follows blnShihonKinGotyu.
                    If 0 < .OtherTokuteiHojinKifuGaku Then
                        Me.ReportText(report, "WA-B140-020-14", HtsReportCommon.NRSetFormat(.OtherShishutsumaeShotokuGakuSub, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,##0"), 19, True))
                        Me.ReportText(report, "WA-B140-020-15", HtsReportCommon.NRSetFormat(.OtherShihonTsukiAmbunGakuSub1, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,##0"), 19, True))
                        Me.ReportText(report, "WA-B140-020-16", HtsReportCommon.NRSetFormat(.OtherSpecialSonkinSannyuGaku, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,##0"), 19, True))
                    Else
                        Me.ReportText(report, "WA-B140-020-14", HtsReportCommon.NRSetFormat(.OtherShishutsumaeShotokuGakuSub, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                        Me.ReportText(report, "WA-B140-020-15", HtsReportCommon.NRSetFormat(.OtherShihonTsukiAmbunGakuSub1, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                        Me.ReportText(report, "WA-B140-020-16", HtsReportCommon.NRSetFormat(.OtherSpecialSonkinSannyuGaku, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                    End If

                End If

                ' Field -17 makes the same base choice as above and goes through the same
                ' GetFormatStyle rewrite.
                If 0 < .OtherTokuteiHojinKifuGaku Then
                    Me.ReportText(report, "WA-B140-020-17", HtsReportCommon.NRSetFormat(.NOtherSonkinSannyuGaku, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,##0"), 19, True))
                Else
                    Me.ReportText(report, "WA-B140-020-17", HtsReportCommon.NRSetFormat(.NOtherSonkinSannyuGaku, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                End If

                ' Field -18 chooses its base by whether OtherShiteiKifuGaku1 is positive, again
                ' followed by the GetFormatStyle rewrite.
                If 0 < .OtherShiteiKifuGaku1 Then
                    Me.ReportText(report, "WA-B140-020-18", HtsReportCommon.NRSetFormat(.NOtherShiteiKifuGaku2, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,##0"), 19, True))
                Else
                    Me.ReportText(report, "WA-B140-020-18", HtsReportCommon.NRSetFormat(.NOtherShiteiKifuGaku2, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                End If

                ' Field -19 uses a fixed format and passes False as the last argument, so it does
                ' not depend on the subtotal flag.
                Me.ReportText(report, "WA-B140-020-19", HtsReportCommon.NRSetFormat(.NOtherKokugaiKifuGaku, "#,###,###,###,###", 19, False))
                Me.ReportText(report, "WA-B140-020-20", HtsReportCommon.NRSetFormat(.NOtherKokugaiIgaiKifuGaku, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))
                Me.ReportText(report, "WA-B140-020-21", HtsReportCommon.NRSetFormat(.NOtherSonkinFusannyuGaku, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))

                ' No GetFormatStyle here: a positive OtherKokugaiKifuGaku directly selects the
                ' "##0" format, so field -22 prints a zero as 0 only in that case.
                If 0 < .OtherKokugaiKifuGaku Then
                    Me.ReportText(report, "WA-B140-020-22", HtsReportCommon.NRSetFormat(.NOtherSonkinFusannyuKokugaiKifuGaku, "#,###,###,###,##0", 19, True))
                Else
                    Me.ReportText(report, "WA-B140-020-22", HtsReportCommon.NRSetFormat(.NOtherSonkinFusannyuKokugaiKifuGaku, "#,###,###,###,###", 19, True))
                End If


                ' Field -23 always uses the all-"#" format, so a zero there prints blank.
                Me.ReportText(report, "WA-B140-020-23", HtsReportCommon.NRSetFormat(.NOtherSonkinFusannyuRenketsuHojinKifuGaku, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-B140-020-24", HtsReportCommon.NRSetFormat(.NOtherSonkinFusannyuSashihikiTotal, GetFormatStyle(blnShihonKinGotyu, "#,###,###,###,###"), 19, True))

                '既控除の金額等 公益法人
                Me.ReportText(report, "KoekiRishiKuriireGaku", HtsReportCommon.NRSetFormat(.NKoekiRishiKuriireGaku, "#,###,###,###,###", 19, False))
                ' The Koeki fields from here on use fixed formats and ignore blnShihonKinGotyu.
                ' They are written whichever path IsShukushoLayer took.
                Me.ReportText(report, "KoekiMinashiKifuGaku", HtsReportCommon.NRSetFormat(.NKoekiMinashiKifuGaku, "#,###,###,###,###", 19, False))

                Me.ReportText(report, "WA-B140-020-27", HtsReportCommon.NRSetFormat(.NKoekiOtherKifuGaku, "#,###,###,###,###", 19, False))
                Me.ReportText(report, "WA-B140-020-28", HtsReportCommon.NRSetFormat(.NKoekiKifuGakuTotal, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-B140-020-29", HtsReportCommon.NRSetFormat(.NKoekiShotokuKariTotal, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-B140-020-30", HtsReportCommon.NRSetFormat(.NKoekiShishutsumaeShotokuGaku, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-B140-020-31", HtsReportCommon.NRSetFormat(.NKoekiShishutsumaeShotokuPercentGaku, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-B140-020-32", HtsReportCommon.NRSetFormat(.NKoekiSpecialGendoGaku, "#,###,###,###,###", 19, False))
                Me.ReportText(report, "WA-B140-020-33", HtsReportCommon.NRSetFormat(.NKoekiYushiGaku, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-B140-020-34", HtsReportCommon.NRSetFormat(.NKoekiSonkinSannyuLimitGaku, "#,###,###,###,###", 19, True))

                ' Field -35 prints zero as 0 only when the HojinKbn and KoekiHojinIppanShadanKbn
                ' test used in IsShukushoLayer holds and ShiteiKifuTotal is positive. Example:
                ' HojinKbn "1", flag False and a total of 1,000 select "##0", while a total of 0
                ' selects the all-"#" format.
                If "1".Equals(htsBasic.M_HtsBasicInfo(0).HojinKbn) = True _
                AndAlso htsBasic.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn = False _
                AndAlso 0 < .ShiteiKifuTotal Then
                    Me.ReportText(report, "WA-B140-020-35", HtsReportCommon.NRSetFormat(.NKoekiShiteiKifuGaku2, "#,###,###,###,##0", 19, True))
                Else
                    Me.ReportText(report, "WA-B140-020-35", HtsReportCommon.NRSetFormat(.NKoekiShiteiKifuGaku2, "#,###,###,###,###", 19, True))
                End If

                Me.ReportText(report, "WA-B140-020-36", HtsReportCommon.NRSetFormat(.NKoekiKokugaiKifuGaku, "#,###,###,###,###", 19, False))
                Me.ReportText(report, "WA-B140-020-37", HtsReportCommon.NRSetFormat(.NKoekiKokugaiIgaiKifuGaku, "#,###,###,###,###", 19, True))

                ' Field -38 switches to "##0" when KoekiKifuGakuTotal is positive. Field -40 below
                ' uses the same condition.
                If 0 < .KoekiKifuGakuTotal Then
                    Me.ReportText(report, "WA-B140-020-38", HtsReportCommon.NRSetFormat(.NKoekiSonkinFusannyuGaku, "#,###,###,###,##0", 19, True))
                Else
                    Me.ReportText(report, "WA-B140-020-38", HtsReportCommon.NRSetFormat(.NKoekiSonkinFusannyuGaku, "#,###,###,###,###", 19, True))
                End If

                ' Field -39 chooses by KoekiKokugaiKifuGaku instead of the total.
                If 0 < .KoekiKokugaiKifuGaku Then
                    Me.ReportText(report, "WA-B140-020-39", HtsReportCommon.NRSetFormat(.NKoekiSonkinFusannyuKokugaiKifuGaku, "#,###,###,###,##0", 19, True))
                Else
                    Me.ReportText(report, "WA-B140-020-39", HtsReportCommon.NRSetFormat(.NKoekiSonkinFusannyuKokugaiKifuGaku, "#,###,###,###,###", 19, True))
                End If

                If 0 < .KoekiKifuGakuTotal Then
                    Me.ReportText(report, "WA-B140-020-40", HtsReportCommon.NRSetFormat(.NKoekiSonkinFusannyuSashihikiTotal, "#,###,###,###,##0", 19, True))
                Else
                    Me.ReportText(report, "WA-B140-020-40", HtsReportCommon.NRSetFormat(.NKoekiSonkinFusannyuSashihikiTotal, "#,###,###,###,###", 19, True))
                End If

            End With

            ' When ReportCommonInfo.Instance.Etax is True, a fixed text goes to DEN-TEKIYONENDO
            ' through report.Text directly, so no "-S" copy is written. Otherwise that control is
            ' left untouched.
            If Pap05.Framework.Report.Engine.ReportCommonInfo.Instance.Etax = True Then
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If

        End Sub

        ''' <summary>
        ''' B14x02明細出力処理
        ''' </summary>
        ''' <param name="report">ReportEngine</param>
        ''' <param name="b14x02">B14x02データセット</param>
        ''' <param name="b14x02Meisai">B14x02Meisaiデータセット</param>
        Private Sub EditDataSetB14x02Meisai(ByVal report As EngineBase, ByVal b14x02 As HtsB14x02Data, ByVal b14x02Meisai As HtsB14x02MeisaiData)

            ' Prints the three detail groups (MeisaiKbn "0", "1" and "2") into slots 01 to 03
            ' each. With three or fewer rows, one row prints per slot. With four or more, slots 01
            ' and 02 show the first two rows and slot 03 shows "別紙小計" with the sum of KifuGaku
            ' from the third row on. The first two groups also print a total taken from B14x02 row
            ' 0, not summed from the detail rows.
            Dim dataShiteiKihu As HtsB14x02MeisaiData
            Dim dataTokuteiKihu As HtsB14x02MeisaiData
            Dim dataOtherKihu As HtsB14x02MeisaiData

            dataShiteiKihu = New HtsB14x02MeisaiData
            ' Merge copies the filtered rows into dataShiteiKihu. The dataset returned by
            ' CreateShiteiKihuMeisai is not kept afterwards.
            dataShiteiKihu.Merge(CreateShiteiKihuMeisai(b14x02Meisai))

            Dim count As Integer = 0
            ' Shared by all three groups and reset to 0 before each subtotal is summed.
            Dim sum As Decimal
            ' Stops after three slots or at the end of the rows, whichever comes first. An empty
            ' group prints nothing and leaves its slots untouched.
            While (count <= dataShiteiKihu.M_HtsB14x02Meisai.Count - 1) AndAlso (count <= 2)
                ' Only the third slot can become a subtotal, and only when more than three rows
                ' exist. Example: exactly three rows print normally. Five rows of 10, 20, 30, 40
                ' and 50 print 10 and 20, then 120 (30+40+50) in slot 03.
                If count = 2 AndAlso 3 < dataShiteiKihu.M_HtsB14x02Meisai.Count Then

                    sum = 0
                    ' Sums from index 2 through the last row. Once the subtotal is written, count
                    ' becomes 3 and the loop ends.
                    For intCount As Integer = count To dataShiteiKihu.M_HtsB14x02Meisai.Count - 1
                        sum += dataShiteiKihu.M_HtsB14x02Meisai(intCount).KifuGaku
                    Next

                    '別紙小計記載
                    Me.ReportText(report, "WR-B140-020-S-GYMD(03)", "")
                    ' Slot 03 gets the fixed label in its name control. The date control above and
                    ' the two controls after it receive empty text, so only the label and the sum
                    ' show.
                    Me.ReportText(report, "WA-B140-020-S-KIFUSAKI(03)", "別紙小計")
                    Me.ReportText(report, "WA-B140-020-S-KOKUZI(03)", "")
                    Me.ReportText(report, "WA-B140-020-S-SHITO(03)", "")
                    Me.ReportText(report, "WA-B140-020-41(03)", HtsReportCommon.NRSetFormat(sum, "#,###,###,###,###", 19, False))
                Else

                    '日付、寄付先又は受託者の名称又は氏名、所在地、名称又は寄付金に係る公益事業を行う人の名称、金額
                    Me.ReportText(report, "WR-B140-020-S-GYMD(" & (count + 1).ToString("00") & ")", HtsReportCommon.CreateDateString(dataShiteiKihu.M_HtsB14x02Meisai(count).NShiteiKifuOrShishutsuDate, False, False))
                    ' The slot suffix is count+1 formatted "00", so count 0 targets the controls
                    ' ending "(01)" and count 2 those ending "(03)".
                    Me.ReportText(report, "WA-B140-020-S-KIFUSAKI(" & (count + 1).ToString("00") & ")", dataShiteiKihu.M_HtsB14x02Meisai(count).ShiteiKifusakiOrJutakushaName)
                    Me.ReportText(report, "WA-B140-020-S-KOKUZI(" & (count + 1).ToString("00") & ")", dataShiteiKihu.M_HtsB14x02Meisai(count).ShiteiAddress)
                    Me.ReportText(report, "WA-B140-020-S-SHITO(" & (count + 1).ToString("00") & ")", dataShiteiKihu.M_HtsB14x02Meisai(count).ShiteiShitoOrShintakuName)
                    Me.ReportText(report, "WA-B140-020-41(" & (count + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(dataShiteiKihu.M_HtsB14x02Meisai(count).NKifuGaku, "#,###,###,###,###", 19, False))
                End If
                ' Moving count past 2 ends the loop at the next check, even when rows remain.
                count += 1
            End While

            '合計行記載
            Me.ReportText(report, "WA-B140-020-41-GOKEI", HtsReportCommon.NRSetFormat(b14x02.M_HtsB14x02(0).NShiteiKifuTotal, "#,###,###,###,###", 19, True))

            ' Released before the next group reuses count and sum.
            dataShiteiKihu.Dispose()
            dataShiteiKihu = Nothing


            dataTokuteiKihu = New HtsB14x02MeisaiData
            ' Holds only the MeisaiKbn "1" rows, renumbered from 1.
            dataTokuteiKihu.Merge(CreateTokuteiKihuMeisai(b14x02Meisai))

            ' count is reset here. sum is reset only inside the subtotal branch.
            count = 0
            ' Follows the same three-slot rule as the first group, using the T- control names.
            Do While (count <= dataTokuteiKihu.M_HtsB14x02Meisai.Count - 1) AndAlso (count <= 2)
                If count = 2 AndAlso 3 < dataTokuteiKihu.M_HtsB14x02Meisai.Count Then
                    sum = 0
                    For intCount As Integer = count To dataTokuteiKihu.M_HtsB14x02Meisai.Count - 1
                        sum += dataTokuteiKihu.M_HtsB14x02Meisai(intCount).KifuGaku
                    Next

                    '別紙小計記載
                    Me.ReportText(report, "WR-B140-020-T-GYMD(03)", "")
                    Me.ReportText(report, "WA-B140-020-T-KIFUSAKI(03)", "別紙小計")
                    Me.ReportText(report, "WA-B140-020-T-SYOZAI(03)", "")
                    Me.ReportText(report, "WA-B140-020-T-SHITO(03)", "")
                    ' The subtotal amount goes to slot 03 of field -42.
                    Me.ReportText(report, "WA-B140-020-42(03)", HtsReportCommon.NRSetFormat(sum, "#,###,###,###,###", 19, False))
                Else
                    '日付、寄付先又は受託者の名称又は氏名、所在地、名称又は寄付金に係る公益事業を行う人の名称、金額
                    Me.ReportText(report, "WR-B140-020-T-GYMD(" & (count + 1).ToString("00") & ")", HtsReportCommon.CreateDateString(dataTokuteiKihu.M_HtsB14x02Meisai(count).NShiteiKifuOrShishutsuDate, False, False))
                    Me.ReportText(report, "WA-B140-020-T-KIFUSAKI(" & (count + 1).ToString("00") & ")", dataTokuteiKihu.M_HtsB14x02Meisai(count).ShiteiKifusakiOrJutakushaName)
                    Me.ReportText(report, "WA-B140-020-T-SYOZAI(" & (count + 1).ToString("00") & ")", dataTokuteiKihu.M_HtsB14x02Meisai(count).ShiteiAddress)
                    Me.ReportText(report, "WA-B140-020-T-SHITO(" & (count + 1).ToString("00") & ")", dataTokuteiKihu.M_HtsB14x02Meisai(count).ShiteiShitoOrShintakuName)
                    Me.ReportText(report, "WA-B140-020-42(" & (count + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(dataTokuteiKihu.M_HtsB14x02Meisai(count).NKifuGaku, "#,###,###,###,###", 19, False))

                End If
                count += 1
            Loop


            '合計行記載
            Me.ReportText(report, "WA-B140-020-42-GOKEI", HtsReportCommon.NRSetFormat(b14x02.M_HtsB14x02(0).NTokuteiKifuTotal, "#,###,###,###,###", 19, True))


            dataTokuteiKihu.Dispose()
            ' Released before the third group is built.
            dataTokuteiKihu = Nothing

            dataOtherKihu = New HtsB14x02MeisaiData
            ' Holds only the MeisaiKbn "2" rows, renumbered from 1.
            dataOtherKihu.Merge(CreateOtherKihuMeisai(b14x02Meisai))
            count = 0

            ' Follows the same three-slot rule, with E- controls whose names differ from the first
            ' two groups.
            Do While (count <= dataOtherKihu.M_HtsB14x02Meisai.Count - 1) AndAlso (count <= 2)
                If count = 2 AndAlso 3 < dataOtherKihu.M_HtsB14x02Meisai.Count Then
                    sum = 0
                    For intCount As Integer = count To dataOtherKihu.M_HtsB14x02Meisai.Count - 1
                        sum += dataOtherKihu.M_HtsB14x02Meisai(intCount).KifuGaku
                    Next

                    '別紙小計記載
                    Me.ReportText(report, "WR-B140-020-E-GYMD(03)", "")
                    Me.ReportText(report, "WA-B140-020-E-ZYUTAKU(03)", "別紙小計")
                    Me.ReportText(report, "WA-B140-020-E-SYOZAI(03)", "")
                    Me.ReportText(report, "WA-B140-020-E-MEISYO(03)", "")
                    ' The subtotal for this group goes to the SHISYUTU control of slot 03.
                    Me.ReportText(report, "WA-B140-020-E-SHISYUTU(03)", HtsReportCommon.NRSetFormat(sum, "#,###,###,###,###", 19, False))
                Else
                    '日付、寄付先又は受託者の名称又は氏名、所在地、名称又は寄付金に係る公益事業を行う人の名称、金額
                    Me.ReportText(report, "WR-B140-020-E-GYMD(" & (count + 1).ToString("00") & ")", HtsReportCommon.CreateDateString(dataOtherKihu.M_HtsB14x02Meisai(count).NShiteiKifuOrShishutsuDate, False, False))
                    Me.ReportText(report, "WA-B140-020-E-ZYUTAKU(" & (count + 1).ToString("00") & ")", dataOtherKihu.M_HtsB14x02Meisai(count).ShiteiKifusakiOrJutakushaName)
                    Me.ReportText(report, "WA-B140-020-E-SYOZAI(" & (count + 1).ToString("00") & ")", dataOtherKihu.M_HtsB14x02Meisai(count).ShiteiAddress)
                    Me.ReportText(report, "WA-B140-020-E-MEISYO(" & (count + 1).ToString("00") & ")", dataOtherKihu.M_HtsB14x02Meisai(count).ShiteiShitoOrShintakuName)
                    Me.ReportText(report, "WA-B140-020-E-SHISYUTU(" & (count + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(dataOtherKihu.M_HtsB14x02Meisai(count).NKifuGaku, "#,###,###,###,###", 19, False))

                End If
                count += 1
            Loop


            ' Nothing after this loop reads the detail rows of this group.
            dataOtherKihu.Dispose()
            dataOtherKihu = Nothing

        End Sub


        ''' <summary>
        ''' B14x02フッダー出力処理
        ''' </summary>
        ''' <param name="report">Engineクラス</param>
        ''' <param name="htsBasic">HTS基本情報データセット</param>
        ''' <param name="b14x02">B14x02データセット</param>
        Private Sub EditDataSetB14x02Footer(ByVal report As EngineBase, ByVal htsBasic As HtsBasicInfoData, ByVal b14x02 As HtsB14x02Data)

            ' Shows or hides the two Koeki strike-line pairs from the row's Left and Right flags.
            ' The -O and -U controls of a pair follow the same flag.
            report.Visible("WA-Line-31-1-O", b14x02.M_HtsB14x02(0).KoekiPrintDelLineKbnLeft)
            report.Visible("WA-Line-31-1-U", b14x02.M_HtsB14x02(0).KoekiPrintDelLineKbnLeft)
            report.Visible("WA-Line-31-2-O", b14x02.M_HtsB14x02(0).KoekiPrintDelLineKbnRight)
            report.Visible("WA-Line-31-2-U", b14x02.M_HtsB14x02(0).KoekiPrintDelLineKbnRight)

        End Sub

        ''' <summary>
        ''' データ出力
        ''' </summary>
        ''' <param name="report">ReportEngine</param>
        ''' <param name="objname">コントロール名</param>
        ''' <param name="value">値</param>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            ' 縮小用項目の設定
            report.Text(objname, value)
            ' Writes the same value to the "-S" control, so the plain and "-S" variants of each
            ' field carry identical text whichever layer is visible.
            report.Text(objname & "-S", value)
        End Sub

        ''' <summary>
        ''' フォーマットスタイルを返す
        ''' </summary>
        ''' <param name="isZeroVisible">0を表示するかどうか。True=0を表示、False=0を非表示</param>
        ''' <param name="formatstring">フォーマット文字列</param>
        Private Function GetFormatStyle(ByVal isZeroVisible As Boolean, ByVal formatstring As String) As String
            ' Replaces only the last character of formatstring: True ends it with "0" and False
            ' with "#". Example: "#,###,###,###,##0" with False becomes "#,###,###,###,###", and
            ' the all-"#" string with True becomes "#,###,###,###,##0". formatstring must be
            ' non-empty, since Substring with a length of -1 throws.
            If isZeroVisible Then
                Return formatstring.Substring(0, formatstring.Length - 1) & "0"
            Else
                Return formatstring.Substring(0, formatstring.Length - 1) & "#"
            End If
        End Function

    End Class
End Namespace
