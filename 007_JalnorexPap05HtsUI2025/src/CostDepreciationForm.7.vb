' Copies what the user entered on the B16x02 screen back into the shared input data. GetDataB16x02
' fills the single header row. It creates that row, with its amounts nulled, when the table is
' empty. GetDataB16x02Meisai reads the three detail blocks shown on the current page of
' shtGenkaShokyaku into the detail rows starting at dataIndex, and on a page switch it also drops
' blank details and renumbers the rest from 0. DeleteDataB16x02Meisai removes one detail and
' closes the gap in MeisaiID, and both it and the renumbering move MaxMeisaiID together with the
' IDs.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB16x02
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' B16x02の行データを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB16x02()
        ' Only the first header row is used: it is reused when present, and otherwise a new row is
        ' built here and added to the table only after its fields are set.
        Dim dtTempM_HtsB16x02 As Data2025.HtsB16x02Data.M_HtsB16x02Row
        If ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02.Count = 0 Then
            dtTempM_HtsB16x02 = ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02.NewM_HtsB16x02Row
            ' A new row is tagged with the current office and client IDs from UserContext, and the
            ' amounts below start as DBNull so that fields never entered stay null.
            dtTempM_HtsB16x02.JimushoID = UserContext.JimushoID
            dtTempM_HtsB16x02.NaibuID = UserContext.Komonsaki.NaibuID
            dtTempM_HtsB16x02.SetShutokuGakuSotoNull()
            dtTempM_HtsB16x02.SetShutokuGakuNull()
            dtTempM_HtsB16x02.SetAsshukuTsumitateGakuNull()
            dtTempM_HtsB16x02.SetSashihikiShutokuGakuNull()
            dtTempM_HtsB16x02.SetKisoKimatsuKisoNull()
            dtTempM_HtsB16x02.SetKisoKimatsuTsumitateNull()
            dtTempM_HtsB16x02.SetKisoTsumitateTorikuzushiNull()
            dtTempM_HtsB16x02.SetKisoSashihikiKisoSotoNull()
            dtTempM_HtsB16x02.SetKisoSashihikiKisoNull()
            dtTempM_HtsB16x02.SetKisoSonkinKeijoNull()
            dtTempM_HtsB16x02.SetKisoZenkiKurikoshiSotoNull()
            dtTempM_HtsB16x02.SetKisoZenkiKurikoshiNull()
            dtTempM_HtsB16x02.SetKisoTotalNull()
            dtTempM_HtsB16x02.SetKisoZenkiKurikoshiSpecialUchiNull()
            dtTempM_HtsB16x02.SetKisoZenkiKurikoshiSpecialNull()
            dtTempM_HtsB16x02.SetKisoShokyakuGakuKisoNull()
            dtTempM_HtsB16x02.SetKyuSashihikiShutokuNull()
            dtTempM_HtsB16x02.SetKyuSanshutsuGaku1Null()
            dtTempM_HtsB16x02.SetKyuZokaGakuNull()
            dtTempM_HtsB16x02.SetKyuNormalShokyakuLimitNull()
            ' The two print flags are set to False instead of being nulled like the amounts around
            ' them.
            dtTempM_HtsB16x02.KyuNormalPrintDelLineKbnLeft = False
            dtTempM_HtsB16x02.KyuNormalPrintDelLineKbnRight = False
            dtTempM_HtsB16x02.SetKyuSanshutsuGaku2Null()
            dtTempM_HtsB16x02.SetChoseimaeShokyakuGakuKakkoNull()
            dtTempM_HtsB16x02.SetChoseimaeShokyakuGakuNull()
            dtTempM_HtsB16x02.SetShokyakuHoshoRitsuNull()
            dtTempM_HtsB16x02.SetKaiteiShutokuGakuNull()
            dtTempM_HtsB16x02.SetKaiteiShokyakuGakuNull()
            dtTempM_HtsB16x02.SetZokaGakuNull()
            dtTempM_HtsB16x02.SetNormalShokyakuLimitNull()
            dtTempM_HtsB16x02.SetTokiNormalShokyakuLimitNull()
            dtTempM_HtsB16x02.SetSpecialShokyakuLimitSotoNull()
            dtTempM_HtsB16x02.SetSpecialShokyakuLimitNull()
            dtTempM_HtsB16x02.SetZenkiFusokuGakuUchiNull()
            dtTempM_HtsB16x02.SetZenkiFusokuGakuNull()
            dtTempM_HtsB16x02.SetTokiAllShokyakuLimitTotalNull()
            dtTempM_HtsB16x02.SetTokiShokyakuGakuNull()
            dtTempM_HtsB16x02.SetSashihikiShokyakuGakuFusokuNull()
            dtTempM_HtsB16x02.SetSashihikiShokyakuGakuChokaNull()
            dtTempM_HtsB16x02.SetChokaZenkiKurikoshiGakuSotoNull()
            dtTempM_HtsB16x02.SetChokaZenkiKurikoshiGakuNull()
            dtTempM_HtsB16x02.SetChokaTokiNinyoFusokuGakuNull()
            dtTempM_HtsB16x02.SetChokaTokiNinyoTsumitateGakuNull()
            dtTempM_HtsB16x02.SetChokaYokukiKurikoshiGakuNull()
            dtTempM_HtsB16x02.SetFusokuYokukiKurikoshiFusokuGakuNull()
            dtTempM_HtsB16x02.SetFusokuTokiRoundGakuNull()
            dtTempM_HtsB16x02.SetFusokuYokukiKurikoshiGakuNull()
            dtTempM_HtsB16x02.SetFusokuYokukiKurikoshiZenkiGakuNull()
            dtTempM_HtsB16x02.SetFusokuYokukiKurikoshiTokiGakuNull()
            dtTempM_HtsB16x02.SetMergerSpecialShokyakuFusokuGakuNull()
            dtTempM_HtsB16x02.SetTekiyoNull()
        Else
            dtTempM_HtsB16x02 = ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02(0)
        End If
        ' Only the remarks text is taken from the screen here, through HtsCommon.GetNValue, and it
        ' is written to the new row and the existing row alike.
        dtTempM_HtsB16x02.NTekiyo = HtsCommon.GetNValue(txtBiko)
        ' Count is still 0 only when the row was created above, so this second test adds the new
        ' row once and never adds the existing first row again.
        If ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02.Count = 0 Then
            ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02.AddM_HtsB16x02Row(dtTempM_HtsB16x02)
        End If

        dtTempM_HtsB16x02 = Nothing
    End Sub

    ''' <summary>
    ''' B16x02の現在のページ（項目）からデータを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB16x02Meisai(ByVal isPageSelect As Boolean)
        ' Moves the sheet's active cell with the LastCell key action before any cell value is
        ' read.
        shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LastCell)

        ' Scratch dataset that receives the renumbered detail rows when blank details are removed
        ' during a page switch.
        Dim tmpHtsB16x02MeisaiData As New Data2025.HtsB16x02MeisaiData
        Dim i As Integer
        Dim startIndex As Integer
        Dim endIndex As Integer
        ' Set when at least one blank detail is removed, which is what triggers the renumbering
        ' further down.
        Dim isDeletedBlankMeisai As Boolean = False

        i = 0
        ' Each page shows three details: data rows dataIndex to dataIndex + 2 map to sheet blocks
        ' starting at sheet rows 0, 7 and 14. For example, dataIndex 3 reads rows 3, 4 and 5 from
        ' sheet rows 0, 7 and 14, and reads at i + 1, i + 2 or i + 4 pick sub-rows inside a block.
        For rowIndex As Integer = dataIndex To dataIndex + 2
            With B16x02MeisaiData.M_HtsB16x02Meisai(rowIndex)
                ' The input method code from column 1 is stored first, and GetInputMethodKbn on
                ' the same sheet row then decides which group of columns is read below.
                .NInputMethodKbn = GetSheetDBValue(i, 1)
                ' In Meisai mode the structure, dates, months, rates and base amounts are read.
                ' Otherwise only columns 19, 57, 58, 63 and 64 are read, and the Meisai-only
                ' fields keep whatever the row already held.
                If GetInputMethodKbn(i) = InputMethodKbn.Meisai Then
                    .NShisanKouzou = GetSheetDBValue(i + 1, 4)
                    .NShisanSaimoku = GetSheetDBValue(i, 5)
                    .NShutokuDate = GetDateValue(i, 6)
                    .NJyogyoDate = GetDateValue(i, 7)
                    .NTokiShokyakuTsuki = GetSheetDBValue(i, 8)
                    .NKisoKimatsuKiso = GetSheetDBValue(i, 15)
                    .NKisoKimatsuTsumitate = GetSheetDBValue(i, 16)
                    .NKisoTsumitateTorikuzushi = GetSheetDBValue(i, 17)
                    .NKisoSonkinKeijo = GetSheetDBValue(i, 20)
                    .NKisoZenkiKurikoshiSoto = GetSheetDBValue(i, 21)
                    .NKisoZenkiKurikoshi = GetSheetDBValue(i, 22)
                    .NKisoZenkiKurikoshiSpecialUchi = GetSheetDBValue(i, 24)
                    .NKisoZenkiKurikoshiSpecial = GetSheetDBValue(i, 25)
                    .NKyuSashihikiShutoku = GetSheetDBValue(i, 27)
                    ' Each Kbn flag records whether the cell at the same position is write-only on
                    ' the sheet, stored next to the value read from that cell.
                    .KyuSashihikiShutokuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 27))
                    .NKyuShokyakuRitsu = GetSheetDBValue(i, 28)
                    .NKyuZokaRitsu = GetSheetDBValue(i, 30)
                    .NShokyakuRitsuKakko = GetSheetDBValue(i, 34)
                    .NShokyakuRitsu = GetSheetDBValue(i, 35)
                    .NHoshoRitsu = GetSheetDBValue(i, 38)
                    .NKaiteiShokyakuRitsu = GetSheetDBValue(i, 41)
                    .NZokaRitsu = GetSheetDBValue(i, 43)
                    .NFusokuYokukiKurikoshiTokiGaku = GetSheetDBValue(i, 68)
                    .FusokuYokukiKurikoshiTokiGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 68))

                Else
                    .NKisoSashihikiKiso = GetSheetDBValue(i, 19)

                    .NSashihikiShokyakuGakuFusoku = GetSheetDBValue(i, 57)
                    .NSashihikiShokyakuGakuChoka = GetSheetDBValue(i, 58)

                    .NChokaYokukiKurikoshiGaku = GetSheetDBValue(i, 63)
                    .NFusokuYokukiKurikoshiFusokuGaku = GetSheetDBValue(i, 64)

                End If

                ' Every column from here to the end of the With block is read in both input modes.
                .NTokiSanshutsuGakuRoundKbn = GetSheetDBValue(i, 2)
                .NShisanShurui = GetSheetDBValue(i + 1, 3)
                .NTaiyoNensu = GetSheetDBValue(i, 9)
                .NShutokuGakuSoto = GetSheetDBValue(i, 10)
                .NShutokuGaku = GetSheetDBValue(i, 11)
                .NAsshukuTsumitateGaku = GetSheetDBValue(i, 12)
                .NSashihikiShutokuGakuUchi = GetSheetDBValue(i, 13)
                .NKisoSashihikiKisoSoto = GetSheetDBValue(i, 18)
                .NKisoTotal = GetSheetDBValue(i, 23)
                .KisoTotalKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 23))

                .NKisoShokyakuGakuKiso = GetSheetDBValue(i, 26)
                .KisoShokyakuGakuKisoKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 26))

                .NKyuSanshutsuGaku1 = GetSheetDBValue(i, 29)
                .KyuSanshutsuGaku1Kbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 29))

                .NKyuNormalShokyakuLimit = GetSheetDBValue(i, 32)
                .KyuNormalShokyakuLimitKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 32))
                .NKyuSanshutsuGaku2 = GetSheetDBValue(i, 33)
                .KyuSanshutsuGaku2Kbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 33))

                .NKaiteiShutokuGaku = GetSheetDBValue(i, 40)
                .NKaiteiShokyakuGaku = GetSheetDBValue(i, 42)
                .KaiteiShokyakuGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 42))

                .NKubunNumber = GetSheetDBValue(i + 1, 47)
                ' The sub-number comes from the form's KubunNumberSub array, indexed by the block
                ' offset i divided by MeisaiColumnCount with integer division.
                .NKubunNumberSub = KubunNumberSub(i \ MeisaiColumnCount)

                ' Column 48 supplies three remark values per block, taken from sub-rows i, i + 2
                ' and i + 4.
                .NTekiyoJo = GetSheetDBValue(i, 48)
                .NTekiyoJo2 = GetSheetDBValue(i + 2, 48)
                .NTekiyoKo = GetSheetDBValue(i + 4, 48)
                .NTekiyoKbn = GetSheetDBValue(i, 49)
                .NTekiyoJoKoShokyakuRitsu = GetSheetDBValue(i, 50)
                .NSpecialShokyakuLimitSoto = GetSheetDBValue(i, 51)
                .NSpecialShokyakuLimit = GetSheetDBValue(i, 52)
                .NZenkiFusokuGakuUchi = GetSheetDBValue(i, 53)
                .NZenkiFusokuGaku = GetSheetDBValue(i, 54)
                .NChokaZenkiKurikoshiGakuSoto = GetSheetDBValue(i, 59)
                .NChokaZenkiKurikoshiGaku = GetSheetDBValue(i, 60)
                .NChokaTokiNinyoFusokuGaku = GetSheetDBValue(i, 61)
                .NChokaTokiNinyoTsumitateGaku = GetSheetDBValue(i, 62)
                .NFusokuTokiRoundGaku = GetSheetDBValue(i, 65)
                .NFusokuYokukiKurikoshiZenkiGaku = GetSheetDBValue(i, 67)
                .NMergerSpecialShokyakuFusokuGaku = GetSheetDBValue(i, 69)
                .NTekiyo = GetSheetDBValue(i, 70)

                .NKyuZokaGaku = GetSheetDBValue(i, 31)

                .NChoseimaeShokyakuGakuKakko = GetSheetDBValue(i, 36)
                .NChoseimaeShokyakuGaku = GetSheetDBValue(i, 37)
                .NShokyakuHoshoRitsu = GetSheetDBValue(i, 39)
                .NZokaGaku = GetSheetDBValue(i, 44)
                .NNormalShokyakuLimit = GetSheetDBValue(i, 45)
                .NTokiNormalShokyakuLimit = GetSheetDBValue(i, 46)

                .NTokiAllShokyakuLimitTotal = GetSheetDBValue(i, 55)
                .NTokiShokyakuGaku = GetSheetDBValue(i, 56)


                .TokiShokyakuTsukiKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 8))
                .KyuZokaGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 31))
                .ChoseimaeShokyakuGakuKakkoKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 36))
                .ChoseimaeShokyakuGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 37))
                .ShokyakuHoshoRitsuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 39))
                .ZokaGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 44))
                .NormalShokyakuLimitKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 45))
                .TokiNormalShokyakuLimitKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 46))
                .TokiAllShokyakuLimitTotalKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 55))
                .TokiShokyakuGakuKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 56))
            End With

            ' Steps the block offset 0 to 7 to 14. After the third pass i stays at 14 and the loop
            ' ends, so each call reads exactly three details.
            Select Case i
                Case 0
                    i = 7
                Case 7
                    i = 14
            End Select
        Next
        ' A page switch first keeps a copy of the input detail dataset and of MaxMeisaiID in
        ' tempB16x02MeisaiData and tempMaxMeisaiID, before any blank detail is dropped.
        If isPageSelect Then
            tempB16x02MeisaiData = ShinkokushoInputData.HtsB16x02MeisaiData.Copy
            tempMaxMeisaiID = MaxMeisaiID
            ' The loop runs backwards so that removing a row does not shift the indexes of the
            ' rows still to be checked.
            For rowIndex As Integer = B16x02MeisaiData.M_HtsB16x02Meisai.Count - 1 To 0 Step -1
                With B16x02MeisaiData.M_HtsB16x02Meisai(rowIndex)
                    ' IsBlankMeisai is called with False as its second argument, and every row it
                    ' reports as blank is removed from B16x02MeisaiData.
                    If IsBlankMeisai(B16x02MeisaiData.M_HtsB16x02Meisai(rowIndex), False) Then
                        B16x02MeisaiData.M_HtsB16x02Meisai.RemoveM_HtsB16x02MeisaiRow(B16x02MeisaiData.M_HtsB16x02Meisai(rowIndex))
                        ' Any removal, in the middle or at the end, has the rows renumbered below:
                        ' a middle one leaves a gap, and the rows the page pads the list with take
                        ' IDs from MaxMeisaiID + 1, so the first of them may start above 0.
                        isDeletedBlankMeisai = True
                    End If
                End With
            Next

            ' 途中の明細がない場合
            If isDeletedBlankMeisai Then
                ' Renumbering starts at -1 so that the first copied row gets MeisaiID 0. Example:
                ' rows with IDs 0, 1, 2, 3 lose row 1, so the copies of 0, 2 and 3 become 0, 1 and
                ' 2, and MaxMeisaiID ends at 2. If every row was blank, MaxMeisaiID stays -1.
                MaxMeisaiID = -1
                Dim newRow As Data2025.HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow
                For Each dr As Data2025.HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow In B16x02MeisaiData.M_HtsB16x02Meisai
                    newRow = tmpHtsB16x02MeisaiData.M_HtsB16x02Meisai.NewM_HtsB16x02MeisaiRow
                    ' ItemArray carries every column value over to the row in the new dataset, and
                    ' only MeisaiID is then overwritten.
                    newRow.ItemArray = dr.ItemArray
                    newRow.MeisaiID = MaxMeisaiID + 1
                    tmpHtsB16x02MeisaiData.M_HtsB16x02Meisai.AddM_HtsB16x02MeisaiRow(newRow)
                    MaxMeisaiID = newRow.MeisaiID
                Next
                ' The renumbered dataset replaces ShinkokushoInputData.HtsB16x02MeisaiData as a
                ' whole, rather than being merged into it.
                ShinkokushoInputData.HtsB16x02MeisaiData = tmpHtsB16x02MeisaiData
            End If
        End If
    End Sub

    ''' <summary>
    ''' B16x02の現在のページ（項目）からデータを削除する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteDataB16x02Meisai(ByVal deleteIndex As Integer)
        Dim i As Integer = 0
        Dim deleteRow As Data2025.HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow
        ' deleteIndex is a position in the table, not a MeisaiID. An index outside 0 to Count - 1
        ' makes the indexer throw before anything is removed.
        deleteRow = B16x02MeisaiData.M_HtsB16x02Meisai(deleteIndex)
        B16x02MeisaiData.M_HtsB16x02Meisai.RemoveM_HtsB16x02MeisaiRow(deleteRow)

        ' 削除した明細以降のIDを前に詰める
        For i = deleteIndex To B16x02MeisaiData.M_HtsB16x02Meisai.Count - 1
            ' After the removal, later rows have moved down one position, so the loop starts at
            ' deleteIndex itself. Example: with IDs 0 to 4, deleting index 2 puts former IDs 3 and
            ' 4 at indexes 2 and 3, and they become 2 and 3.
            With B16x02MeisaiData.M_HtsB16x02Meisai(i)
                .MeisaiID = .MeisaiID - 1
            End With
        Next

        ' MaxMeisaiID drops by one to match, from 4 to 3 in that example, so it stays equal to the
        ' highest remaining ID when the IDs were contiguous before the delete.
        MaxMeisaiID = MaxMeisaiID - 1
    End Sub

End Class
