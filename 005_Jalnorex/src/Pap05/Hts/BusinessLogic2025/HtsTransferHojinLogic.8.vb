' Clears the calculated amounts in several tax-form tables held in HtsTransferHojinLogicResultData
' and resets their month counts and detail rows. Each ClearHts method works on one table: it sets
' amount columns to null, sets their paired Kbn flags to False, and leaves input-style columns
' alone. The month count for the per-capita levy comes from a 12-month period built from
' Komon.ToJigyoNendo. KbnTransferShijiHojin and the SeisanHojinKbn of the first basic-info row can
' replace that count with the full count or with 6. The C06x02x05 detail rows are rolled as a
' ten-slot history through the shared helpers MoveC06x02x05MeisaiRow, CopyC06x02x05MeisaiRow and
' ClearC06x02x05MeisaiRow.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
    Partial Public Class HtsTransferHojinLogic

        ''' <summary>
        ''' Clears every computed tax, deduction, payment and refund amount in each C06 Sono2 row,
        ''' and recomputes the number of months used for the per-capita levy.
        ''' </summary>
        Private Sub ClearHtsC06Sono2(ByVal transData As HtsTransferHojinLogicResultData)

            ' With no rows there is nothing to reset, and the basic-info lookup below is skipped
            ' as well.
            If (transData.HtsC06Sono2Data.M_HtsC06Sono2.Count = 0) Then
                Exit Sub
            End If

            ' The period passed to TsukisuCalcDown is the 12-month span built from
            ' Komon.ToJigyoNendo, so intTsuki is the month count of that span and not of the raw
            ' Komon range.
            Dim fromJigyoNendo As DateTime = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).FromJigyoNendo
            Dim toJigyoNendo As DateTime = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).ToJigyoNendo
            Dim intTsuki As Integer = TsukisuUtil.TsukisuCalcDown(fromJigyoNendo, toJigyoNendo)

            ' Read once, before the loop, from the first basic-info row, so at least one such row
            ' must exist whenever the table has rows.
            Dim subHojinKbn As String = transData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn
            ' Columns are grouped by the form sections named in the Japanese comments, and each
            ' group is nulled so it can be calculated again.
            For Each row As HtsC06Sono2Data.M_HtsC06Sono2Row In transData.HtsC06Sono2Data.M_HtsC06Sono2

                '法人課税
                row.SetKazeiHojinZeiNull()
                row.SetBunkatsuKazeiGakuNull()
                row.SetHojinZeiwariGakuNull()
                '所得・法人税額の控除
                row.SetTokuteiKifuKojoGakuNull()
                row.SetForeignShotokuKojoGakuNull()
                row.SetForeignHojinKojoGakuNull()
                ' Kbn columns are Boolean flags stored beside an amount; they are set to False
                ' rather than null, so the amount is treated as not manually fixed.
                row.ForeignHojinKojoGakuKbn = False
                row.SetKasoKeiriHojinZeiwariKojoGakuNull()
                row.SetSashihikiHojinZeiwariGakuNull()
                row.SetKakuteiToukiHojinZeiwariGakuNull()
                row.SetKakuteiToukiHojinZeiwariChukanGakuNull()
                row.SetSozeiHojinZeiwariKojoGakuNull()
                row.SetNofuHojinZeiwariGakuNull()

                '均等割額を課税する月数
                If KbnTransferShijiHojin = False Then
                    ' With no KbnTransferShijiHojin the month count is always the full count of
                    ' the computed period.
                    row.KintowariJimushoTsuki = intTsuki
                Else
                    ' Under KbnTransferShijiHojin, the dissolution and liquidation kinds keep the
                    ' full month count. If SeisanHojinKbn matches none of the three constants, the
                    ' row's existing month count is kept unchanged.
                    If _
                        subHojinKbn.Equals(SeisanKbnKaisan) _
                        OrElse subHojinKbn.Equals(SeisanKbnSeisan) _
                        Then
                        row.KintowariJimushoTsuki = intTsuki
                    ElseIf subHojinKbn.Equals(SeisanKbnNashi) Then
                        ' The SeisanKbnNashi kind is fixed at 6 months whatever intTsuki is; for
                        ' example, a computed count of 12 still gives 6 here.
                        row.KintowariJimushoTsuki = 6
                    End If
                End If
                ' Both per-capita flags are reset together with the annual and determined
                ' per-capita amounts, so the levy is fully recalculated from the new month count.
                row.KintowariNenGakuKbn = False
                row.SetKintowariNenKintowariGakuNull()
                row.KintowariNenKintowariGakuKbn = False
                row.SetKintowariKakuteiKintowariGakuNull()
                row.SetKintowariKakuteiKintowariChukanGakuNull()
                row.SetKintowariNofuKintowariGakuNull()
                '道府県民税額
                row.SetNofuDofukenminZeiNull()
                row.NofuDofukenminZeiKbn = False
                row.SetMikomiNofuZeiNull()
                row.SetSashihikiDofukenminZeiNull()
                '東京都特別区分の控除後税額
                row.SetTokyoSpecialKazeiGakuNull()
                row.SetTokyoSpecialKazeiZeiNull()
                row.SetTokyoshichosonKazeiGakuNull()
                row.SetTokyoshichosonlKazeiZeiNull()
                '※（１）軽減税率の対象　所得割
                row.SetD1Shotokuwari400UnderKazeiGakuNull()
                row.SetD1Shotokuwari400UnderZeiGakuNull()
                row.SetD1Shotokuwari800UnderKazeiGakuNull()
                row.SetD1Shotokuwari800UnderZeiGakuNull()
                row.SetD1Shotokuwari800OverKazeiGakuNull()
                row.SetD1Shotokuwari800OverZeiGakuNull()
                row.SetD1ShotokuwariKazeiTotalGakuNull()
                row.SetD1ShotokuwariZeiTotalNull()
                row.SetD1ShotokuwariKeigenKazeiGakuNull()
                row.SetD1ShotokuwariKeigenZeiGakuNull()
                row.SetD1FukakachiSogakuNull()
                row.SetD1FukakachiKazeiGakuNull()
                row.SetD1FukakachiZeiGakuNull()
                '※（３）課税標準額等
                row.SetD1ShihonSogakuNull()
                row.SetD1ShihonKazeiGakuNull()
                row.SetD1ShihonZeiGakuNull()
                '※（４）課税標準額等
                row.SetD3FukakachiSogakuNull()
                row.SetD3FukakachiKazeiGakuNull()
                row.SetD3FukakachiZeiGakuNull()
                '※（５）課税標準額等
                row.SetD3ShihonSogakuNull()
                row.SetD3ShihonKazeiGakuNull()
                row.SetD3ShihonZeiGakuNull()
                '事業税額
                row.SetJigyoZeiTotalNull()
                '事業税の所得控除額
                row.SetJigyoTokuteiKifuKojoGakuNull()
                row.SetKasoKeiriJigyoZeiKojoGakuNull()
                row.SetKakuteiToukiJigyoZeiGakuNull()
                row.KakuteiToukiJigyoZeiGakuKbn = False
                row.SetKakuteiToukiJigyoZeiChukanGakuNull()
                '事業税
                row.SetD1ChukanShotokuwariGakuNull()
                row.SetD1ChukanFukakachiGakuNull()
                row.SetD1ChukanShihonGakuNull()
                row.SetD3ChukanShotokuwariGakuNull()
                row.SetD3ChukanFukakachiGakuNull()
                row.SetD3ChukanShihonGakuNull()
                row.SetD3ChukanShunyuGakuNull()
                '事業税額
                row.SetSozeiJigyoZeiKojoGakuNull()
                row.SetNofuJigyoZeiGakuNull()
                row.SetD1NofuJigyoZeiShotokuwariGakuNull()
                ' Each business-tax payment amount and its own Kbn flag are cleared as a pair, so
                ' no flag stays True for a nulled amount.
                row.D1NofuJigyoZeiShotokuwariGakuKbn = False
                row.SetD1NofuJigyoZeiFukakachiGakuNull()
                row.D1NofuJigyoZeiFukakachiGakuKbn = False
                row.SetD1NofuJigyoZeiShihonGakuNull()
                row.D1NofuJigyoZeiShihonGakuKbn = False
                row.SetD3NofuJigyoZeiShotokuwariGakuNull()
                row.D3NofuJigyoZeiShotokuwariGakuKbn = False
                row.SetD3NofuJigyoZeiFukakachiGakuNull()
                row.D3NofuJigyoZeiFukakachiGakuKbn = False
                row.SetD3NofuJigyoZeiShihonGakuNull()
                row.D3NofuJigyoZeiShihonGakuKbn = False
                row.SetD3NofuJigyoZeiShunyuGakuNull()
                row.D3NofuJigyoZeiShunyuGakuKbn = False
                '納付すべき事業税額
                row.SetNofuJigyoZeiMikomiGakuNull()
                row.SetSashihikiJigyoZeiNull()
                row.SetKasokeiriKojogakuNull()
                row.SetTokiChihohojinUpNull()
                row.SetTokiChihohojinNull()
                row.SetSozeiJoyakuKojogakuNull()
                row.SetNofusubekiTokubetsuzeigakuNull()
                row.SetMikomiNofuGakuNull()
                row.SetSashihikiNull()
                row.SetChoshuYuyoZeiGakuNull()
                row.SetKanpuchukanNofuGakuNull()
                row.KanpuchukanNofuGakuKbn = False
                ' This flag is reset along with the amounts, so whether an interim return is
                ' needed next period is decided again.
                row.YokukiChukanShinkokuYouhiKbn = False
                ''納付すべき法人税額
                row.SetNofudofuHojinzeiNull()
                row.NofudofuHojinzeiKbn = False
                ''納付すべき均等割額
                row.SetNofudofuKintowariNull()
                row.NofudofuKintowariKbn = False
                row.SetNofudofuEntaikinNull()
                row.SetNofudofuTotalNull()
                row.SetNofuJigyoShotokuwariNull()
                row.NofuJigyoShotokuwariKbn = False
                row.SetNofuJigyoFukakatiwariNull()
                row.NofuJigyoFukakatiwariKbn = False
                row.SetNofuJigyoShihonwariNull()
                row.NofuJigyoShihonwariKbn = False
                row.SetNofuJigyoShunyuwariNull()
                row.NofuJigyoShunyuwariKbn = False
                row.SetNofuJigyoChihohojintokubetsuNull()
                row.NofuJigyoChihohojintokubetsuKbn = False
                row.SetNofuJigyoEntaikinNull()
                row.SetNofuJigyoKashoshinkokuKasanNull()
                row.SetNofuJigyoFushinkokuKasanNull()
                row.SetNofuJigyoJukasanNull()
                row.SetNofuJigyoTotalNull()
                ' The grand total is nulled last, after every amount it is built from.
                row.SetTotalNull()
            Next
        End Sub

        ''' <summary>
        ''' Rolls the ten detail rows (MeisaiID 0 to 9) of the C06x02x05 carry-forward table by one
        ''' year. The steps are: fold the current-year deduction into the prior amount, drop rows
        ''' that are too old, move the oldest surviving year into slot 0, close the first gap, and
        ''' put the current Komon period into slot 9.
        ''' </summary>
        Private Sub ClearHtsC06x02x05Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
            Dim fromJigyoNendominus10 As DateTime
            Dim toJigyoNendominus10 As DateTime
            Dim fromJigyoNendominus9 As DateTime
            Dim toJigyoNendominus9 As DateTime

            Dim meisai0 As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow
            Dim intIndex As Integer
            Dim blnFind As Boolean
            Dim zokuIndex As Integer
            Dim dMeisai As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow
            Dim htsC06x02x05Row As Data2025.HtsC06x02x05Data.M_HtsC06x02x05Row

            Dim fromJigyoNendo As DateTime = Komon.FromJigyoNendo
            Dim toJigyoNendo As DateTime = Komon.ToJigyoNendo
            Dim fromKijunNendo As DateTime
            Dim toKijunNendo As DateTime

            ' The base period is the 12-month span built from Komon.ToJigyoNendo; the minus10 and
            ' minus9 windows are that span shifted back ten and nine years.
            fromKijunNendo = TsukisuUtil.JigyoNendoCalc(toJigyoNendo, 12).FromJigyoNendo
            toKijunNendo = TsukisuUtil.JigyoNendoCalc(toJigyoNendo, 12).ToJigyoNendo
            fromJigyoNendominus10 = fromKijunNendo.AddYears(-10)
            toJigyoNendominus10 = toKijunNendo.AddYears(-10)
            fromJigyoNendominus9 = fromKijunNendo.AddYears(-9)
            toJigyoNendominus9 = toKijunNendo.AddYears(-9)

            ' Adds the current-year deduction to the prior total, then nulls it. For example,
            ' KiKojoGaku 100 with TokiKojoGaku 30 gives 130, and a null KiKojoGaku with 30 gives
            ' 30.
            For Each dMeisai In transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai
                If Not dMeisai.IsTokiKojoGakuNull Then
                    If dMeisai.IsKiKojoGakuNull Then
                        dMeisai.KiKojoGaku = dMeisai.TokiKojoGaku
                    Else
                        dMeisai.KiKojoGaku += dMeisai.TokiKojoGaku
                    End If
                End If
                dMeisai.SetTokiKojoGakuNull()
            Next
            ' Slot 0 is emptied first so that it can receive the row chosen further down; this
            ' lookup is the only one checked for Nothing.
            dMeisai = transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, Me.NewNaibuID, 0)
            If (Not dMeisai Is Nothing) Then
                ClearC06x02x05MeisaiRow(dMeisai)
            End If

            ' The passes from here on use the found rows 1 to 9 without a Nothing check, so all of
            ' them must exist for this JimushoID and NewNaibuID.
            For intIndex = 1 To 9
                dMeisai = transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, intIndex)
                ' OrElse short-circuits, so JigyoNendoFrom is only read when JigyoNendoTo is set.
                ' Rows starting before the minus-ten window are dropped.
                If dMeisai.IsJigyoNendoToNull OrElse CutTime(dMeisai.JigyoNendoFrom) < fromJigyoNendominus10 Then
                    ClearC06x02x05MeisaiRow(dMeisai)
                End If
            Next

            ' AndAlso binds tighter than OrElse, so a row is cleared when its start is null, or
            ' when it both ends before HANTEI_KIJUNBI2 and starts before the minus-nine window.
            For intIndex = 1 To 9
                dMeisai = transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, intIndex)
                If dMeisai.IsJigyoNendoFromNull _
                    OrElse _
                    CutTime(dMeisai.JigyoNendoTo) < Me.HANTEI_KIJUNBI2 _
                    AndAlso _
                    CutTime(dMeisai.JigyoNendoFrom) < fromJigyoNendominus9 Then
                    ClearC06x02x05MeisaiRow(dMeisai)
                End If
            Next

            ' Slot 0 receives a row from slots 1 to 9 whose start lies inside the minus-ten
            ' window.
            meisai0 = transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, 0)
            blnFind = False
            For intIndex = 1 To 9
                dMeisai = transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, intIndex)
                If (Not dMeisai.IsJigyoNendoFromNull) _
                    AndAlso fromJigyoNendominus10 <= CutTime(dMeisai.JigyoNendoFrom) _
                    AndAlso CutTime(dMeisai.JigyoNendoFrom) <= toJigyoNendominus10 Then
                    ' If several rows match, each move overwrites slot 0, so the last matching
                    ' slot wins. The moved source slot is left empty.
                    MoveC06x02x05MeisaiRow(dMeisai, meisai0)
                    blnFind = True
                End If
            Next
            ' Only when nothing fell in the minus-ten window is a row from the minus-nine window
            ' taken, and only if it ends before HANTEI_KIJUNBI2.
            If Not blnFind Then
                For intIndex = 1 To 9
                    dMeisai = transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, intIndex)
                    If (Not dMeisai.IsJigyoNendoFromNull) _
                        AndAlso fromJigyoNendominus9 <= CutTime(dMeisai.JigyoNendoFrom) _
                        AndAlso CutTime(dMeisai.JigyoNendoFrom) <= toJigyoNendominus9 _
                        AndAlso CutTime(dMeisai.JigyoNendoTo) < Me.HANTEI_KIJUNBI2 Then
                        MoveC06x02x05MeisaiRow(dMeisai, meisai0)
                    End If
                Next
            End If

            '２行目詰め処理
            For intIndex = 2 To 9
                ' Looks for the first slot from 1 upward whose dates are both null and whose next
                ' slot has both dates set.
                meisai0 = transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, intIndex - 1)
                dMeisai = transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, intIndex)
                If meisai0.IsJigyoNendoFromNull AndAlso meisai0.IsJigyoNendoToNull _
                    AndAlso _
                    (Not dMeisai.IsJigyoNendoFromNull) AndAlso (Not dMeisai.IsJigyoNendoToNull) Then
                    ' Shifts every slot from the gap downward up by one. For example, an empty
                    ' slot 3 gets slot 4, slot 4 gets slot 5, and so on, and slot 9 ends up
                    ' cleared by its own move.
                    For zokuIndex = intIndex To 9
                        meisai0 = transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, zokuIndex - 1)
                        dMeisai = transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, zokuIndex)
                        MoveC06x02x05MeisaiRow(dMeisai, meisai0)
                    Next
                    ' Only the first such gap is closed; any later gap stays in place.
                    Exit For
                End If
            Next

            '最後の行には、トップページにある年度を計上
            meisai0 = transdata.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, 9)
            ' Slot 9 takes the raw Komon period, not the 12-month base period used for the windows
            ' above.
            meisai0.JigyoNendoFrom = fromJigyoNendo
            meisai0.JigyoNendoTo = toJigyoNendo

            ' The summary table must hold at least one row; its current-year refund figure becomes
            ' slot 9's amount.
            htsC06x02x05Row = transdata.HtsC06x02x05Data.M_HtsC06x02x05(0)
            meisai0.NKojoKampuHojinZei = htsC06x02x05Row.NTokiKojoKampuHojinZei
        End Sub


        ''' <summary>
        ''' Moves one detail row into another by copying the seven carried fields and then clearing
        ''' the source.
        ''' </summary>
        Private Sub MoveC06x02x05MeisaiRow(ByVal row As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow, _
        ByVal rowdest As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow)

            ' Copy must come before clear, or the source values would already be null when they
            ' are read.
            CopyC06x02x05MeisaiRow(row, rowdest)
            ClearC06x02x05MeisaiRow(row)
        End Sub

        ''' <summary>
        ''' Nulls the same seven fields that CopyC06x02x05MeisaiRow transfers, so a moved-out slot
        ''' counts as empty in the gap test.
        ''' </summary>
        Private Sub ClearC06x02x05MeisaiRow(ByVal row As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow)
            row.SetJigyoNendoFromNull()
            row.SetJigyoNendoToNull()
            row.SetKojoKampuHojinZeiNull()
            row.SetKiKojoGakuNull()
            row.SetKojoMisaiGakuNull()
            row.SetTokiKojoGakuNull()
            row.SetYokukiKurikoshiGakuNull()
        End Sub


        ''' <summary>
        ''' Copies through the N-prefixed properties, so a null in the source is carried over as
        ''' null instead of being read as a value.
        ''' </summary>
        Private Sub CopyC06x02x05MeisaiRow(ByVal srcrow As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow, ByVal destrow As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow)
            destrow.NJigyoNendoFrom = srcrow.NJigyoNendoFrom
            destrow.NJigyoNendoTo = srcrow.NJigyoNendoTo
            destrow.NKojoKampuHojinZei = srcrow.NKojoKampuHojinZei
            destrow.NKiKojoGaku = srcrow.NKiKojoGaku
            destrow.NKojoMisaiGaku = srcrow.NKojoMisaiGaku
            destrow.NTokiKojoGaku = srcrow.NTokiKojoGaku
            destrow.NYokukiKurikoshiGaku = srcrow.NYokukiKurikoshiGaku
        End Sub


        ''' <summary>
        ''' Clears the current-year refund fields and their flag on the single summary row of the
        ''' C06x02x05 table; the prior-year columns stay as they are.
        ''' </summary>
        Private Sub ClearHtsC06x02x05(ByVal transdata As HtsTransferHojinLogicResultData)
            Dim row As HtsC06x02x05Data.M_HtsC06x02x05Row

            ' An empty summary table is left untouched.
            If 0 = transdata.HtsC06x02x05Data.M_HtsC06x02x05.Count Then
                Exit Sub
            End If

            row = transdata.HtsC06x02x05Data.M_HtsC06x02x05(0)
            row.SetTokiKojoKampuHojinZeiNull()
            row.TokiKojoKampuHojinZeiKbn = False
            row.SetTotalKojoKampuHojinZeiDojoNull()
            row.SetTotalTokiKojoGakuDojoNull()

        End Sub
        ''' <summary>
        ''' Does the same kind of reset for each C20 municipal-tax row. Computed amounts are nulled,
        ''' Kbn flags are set to False, and KintoJimushoShoyuTsuki is recomputed with the same month
        ''' rule as the C06 Sono2 table.
        ''' </summary>
        Private Sub ClearHtsC20Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
            Dim fromJigyoNendo As DateTime = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).FromJigyoNendo
            Dim toJigyoNendo As DateTime = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).ToJigyoNendo
            Dim intTsuki As Integer = TsukisuUtil.TsukisuCalcDown(fromJigyoNendo, toJigyoNendo)

            Dim intTsukiMoto As Integer = 0
            Dim subHojinKbn As String = transdata.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn
            ' There is no empty-table guard here, but the first basic-info row is still read
            ' above, so it must exist.
            For Each row As HtsC20MeisaiData.M_HtsC20MeisaiRow In transdata.HtsC20MeisaiData.M_HtsC20Meisai
                row.SetKazeiStandardHojinZeiwariGakuNull()
                row.SetKazeiStandardHojinZeiMultiNull()
                row.SetKazeiStandardHojinZeiwariGakuMultiNull()
                row.KazeiStandardHojinZeiwariGakuMultiKbn = False
                '所得・法人税額の控除
                row.SetShichosonTokuteiKifuKojoGakuNull()
                row.SetForeignShotokuKojoGakuNull()
                row.SetForeignHojinKojoGakuNull()
                row.ForeignHojinKojoGakuKbn = False
                row.SetKasoKeiriHojinZeiwariKojoGakuNull()
                row.SetSashihikiHojinZeiwariGakuNull()
                row.SetKakuteiToukiHojinZeiwariGakuUchiNull()
                row.SetKakuteiToukiHojinZeiwariGakuNull()
                row.SetSozeiJoyakuHojinKojoGakuNull()
                row.SetNofuHojinZeiwariGakuNull()

                '均等割額を課する月数
                If row.IsKintoJimushoShoyuTsukiNull() = False Then
                    intTsukiMoto = row.KintoJimushoShoyuTsuki
                End If
                ' Same rule as for C06 Sono2: the full month count normally, 6 for SeisanKbnNashi
                ' under KbnTransferShijiHojin, and unchanged for any unmatched kind.
                If KbnTransferShijiHojin = False Then
                    row.KintoJimushoShoyuTsuki = intTsuki
                Else
                    If _
                        subHojinKbn.Equals(SeisanKbnKaisan) _
                        OrElse subHojinKbn.Equals(SeisanKbnSeisan) _
                        Then
                        row.KintoJimushoShoyuTsuki = intTsuki
                    ElseIf subHojinKbn.Equals(SeisanKbnNashi) Then
                        row.KintoJimushoShoyuTsuki = 6
                    End If
                End If
                ' The per-capita flags are reset together with the monthly and determined amounts
                ' that depend on the month count just set.
                row.KintoGakuKbn = False
                row.SetKintoTsukiwariGakuNull()
                row.KintoTsukiwariGakuKbn = False
                row.SetKintoKakuteiToukiHojinZeiwariGakuUchiNull()
                row.SetKintoKakuteiToukiHojinZeiwariGakuNull()
                row.SetKintoNofuHojinZeiwariGakuNull()
                row.SetNofuShichosonZeiNull()
                row.SetNofuShichosonMikomiZeiNull()
                row.SetSashihikiiShichosonZeiNull()
                row.YokukiChukanShinkokuYouhiKbn = False
                row.SetKampuSeikyuZeiNull()
                row.SetChoshuYuyoZeiNull()

                ''納付すべき法人税額
                row.SetNofuHojinzeiNull()
                row.NofuHojinzeiKbn = False
                ''納付すべき均等割額
                row.SetNofuKintowariNull()
                row.NofuKintowariKbn = False
                row.SetNofuChienkinNull()
                row.SetNofuKingakuNull()
                row.NofuShichosonZeiKbn = False
                row.KampuSeikyuZeiKbn = False
            Next
        End Sub
        ''' <summary>
        ''' Recomputes the month count of each C20 establishment row and resets its per-capita flag
        ''' on every row.
        ''' </summary>
        Private Sub ClearHtsC20JigyoshoMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
            Dim fromJigyoNendo As DateTime = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).FromJigyoNendo
            Dim toJigyoNendo As DateTime = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).ToJigyoNendo
            Dim intTsuki As Integer = TsukisuUtil.TsukisuCalcDown(fromJigyoNendo, toJigyoNendo)

            Dim subHojinKbn As String = transdata.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn
            For Each row As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow In transdata.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai
                If KbnTransferShijiHojin = False Then
                    ' Rows with a blank KuName or a month count of 0 keep their value, so an
                    ' establishment recorded with 0 months stays at 0.
                    If row.KuName.Trim.Equals(String.Empty) = False AndAlso row.Tsuki <> 0 Then
                        row.Tsuki = intTsuki
                    End If
                Else
                    If _
                        row.KuName.Trim.Equals(String.Empty) = False _
                        AndAlso _
                        row.Tsuki <> 0 _
                    Then
                        If _
                            subHojinKbn.Equals(SeisanKbnKaisan) _
                            OrElse subHojinKbn.Equals(SeisanKbnSeisan) _
                            Then
                            row.Tsuki = intTsuki
                        ElseIf subHojinKbn.Equals(SeisanKbnNashi) Then
                            ' Under KbnTransferShijiHojin an active SeisanKbnNashi row gets 6
                            ' months; any other kind leaves Tsuki as it was.
                            row.Tsuki = 6
                        End If
                    End If
                End If
                ' This flag is reset even on rows whose month count was not changed.
                row.KintowariGakuKbn = False
            Next
        End Sub

    End Class
End Namespace
