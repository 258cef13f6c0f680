' Fills the screen's two grid sheets from the loaded form data. A single summary record goes into
' row 0 of the total sheet, and up to three detail records per page go into shtGenkaShokyaku as
' blocks starting at rows 0, 7 and 14. When a page is selected, the detail list is first padded
' with new rows up to MaxDisplayCount. dataIndex, MaxMeisaiID and KubunNumberSub are shared with
' the rest of the class. JoinJoko builds a "条/項" reference text from two values, and SplitJo and
' SplitKo turn that text back into numbers. GetData runs GetDataB16x02 and then
' GetDataB16x02Meisai, unless IsSettingData is set.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB16x02
    Inherits frmHtsTreePageBase

#Region "フィールド"

#End Region

#Region "画面設定系"


#Region "取得"

    ''' <summary>
    ''' Copies the first summary record, field by field, into row 0 of the total sheet, then copies
    ''' its NTekiyo into txtBiko. Columns 28, 30, 34, 35, 38, 41, 43 and 47 to 50 are not written
    ''' here, so those cells keep whatever they held before.
    ''' </summary>
    Private Sub SetDataB16x02()

        ' With an empty list nothing is written at all, and txtBiko is left unchanged too; only
        ' index 0 is ever read.
        If ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02.Count > 0 Then

            With ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02(0)

                ' The column numbers match the detail sheet's columns for the same fields (for
                ' example, NShutokuGaku is column 11 in both), so a total lines up under its
                ' detail column.
                SetTotalSheetDBValue(0, 10, .NShutokuGakuSoto)
                SetTotalSheetDBValue(0, 11, .NShutokuGaku)
                SetTotalSheetDBValue(0, 12, .NAsshukuTsumitateGaku)
                SetTotalSheetDBValue(0, 13, .NSashihikiShutokuGakuUchi)
                SetTotalSheetDBValue(0, 14, .NSashihikiShutokuGaku)
                SetTotalSheetDBValue(0, 15, .NKisoKimatsuKiso)
                SetTotalSheetDBValue(0, 16, .NKisoKimatsuTsumitate)
                SetTotalSheetDBValue(0, 17, .NKisoTsumitateTorikuzushi)
                SetTotalSheetDBValue(0, 18, .NKisoSashihikiKisoSoto)
                SetTotalSheetDBValue(0, 19, .NKisoSashihikiKiso)
                SetTotalSheetDBValue(0, 20, .NKisoSonkinKeijo)
                SetTotalSheetDBValue(0, 21, .NKisoZenkiKurikoshiSoto)
                SetTotalSheetDBValue(0, 22, .NKisoZenkiKurikoshi)
                SetTotalSheetDBValue(0, 23, .NKisoTotal)
                SetTotalSheetDBValue(0, 24, .NKisoZenkiKurikoshiSpecialUchi)
                SetTotalSheetDBValue(0, 25, .NKisoZenkiKurikoshiSpecial)
                SetTotalSheetDBValue(0, 26, .NKisoShokyakuGakuKiso)
                SetTotalSheetDBValue(0, 27, .NKyuSashihikiShutoku)
                SetTotalSheetDBValue(0, 29, .NKyuSanshutsuGaku1)
                SetTotalSheetDBValue(0, 31, .NKyuZokaGaku)
                SetTotalSheetDBValue(0, 32, .NKyuNormalShokyakuLimit)
                SetTotalSheetDBValue(0, 33, .NKyuSanshutsuGaku2)
                SetTotalSheetDBValue(0, 36, .NChoseimaeShokyakuGakuKakko)
                SetTotalSheetDBValue(0, 37, .NChoseimaeShokyakuGaku)
                SetTotalSheetDBValue(0, 39, .NShokyakuHoshoRitsu)
                SetTotalSheetDBValue(0, 40, .NKaiteiShutokuGaku)
                SetTotalSheetDBValue(0, 42, .NKaiteiShokyakuGaku)
                SetTotalSheetDBValue(0, 44, .NZokaGaku)
                SetTotalSheetDBValue(0, 45, .NNormalShokyakuLimit)
                SetTotalSheetDBValue(0, 46, .NTokiNormalShokyakuLimit)
                SetTotalSheetDBValue(0, 51, .NSpecialShokyakuLimitSoto)
                SetTotalSheetDBValue(0, 52, .NSpecialShokyakuLimit)
                SetTotalSheetDBValue(0, 53, .NZenkiFusokuGakuUchi)
                SetTotalSheetDBValue(0, 54, .NZenkiFusokuGaku)
                SetTotalSheetDBValue(0, 55, .NTokiAllShokyakuLimitTotal)
                SetTotalSheetDBValue(0, 56, .NTokiShokyakuGaku)
                SetTotalSheetDBValue(0, 57, .NSashihikiShokyakuGakuFusoku)
                SetTotalSheetDBValue(0, 58, .NSashihikiShokyakuGakuChoka)
                SetTotalSheetDBValue(0, 59, .NChokaZenkiKurikoshiGakuSoto)
                SetTotalSheetDBValue(0, 60, .NChokaZenkiKurikoshiGaku)
                SetTotalSheetDBValue(0, 61, .NChokaTokiNinyoFusokuGaku)
                SetTotalSheetDBValue(0, 62, .NChokaTokiNinyoTsumitateGaku)
                SetTotalSheetDBValue(0, 63, .NChokaYokukiKurikoshiGaku)
                SetTotalSheetDBValue(0, 64, .NFusokuYokukiKurikoshiFusokuGaku)
                SetTotalSheetDBValue(0, 65, .NFusokuTokiRoundGaku)
                SetTotalSheetDBValue(0, 66, .NFusokuYokukiKurikoshiGaku)
                SetTotalSheetDBValue(0, 67, .NFusokuYokukiKurikoshiZenkiGaku)
                SetTotalSheetDBValue(0, 68, .NFusokuYokukiKurikoshiTokiGaku)
                SetTotalSheetDBValue(0, 69, .NMergerSpecialShokyakuFusokuGaku)

                ' The remark box takes its value from the summary record's NTekiyo, not from any
                ' detail row.
                txtBiko.DBValue = .NTekiyo

            End With

        End If

    End Sub

    ''' <summary>
    ''' Redraws the three detail blocks of the current page, from dataIndex to dataIndex + 2, on
    ''' shtGenkaShokyaku. When isPageSelect is true, it also resets the sheet and pads the detail
    ''' list before drawing.
    ''' </summary>
    Private Sub SetDataB16x02Meisai(ByVal isPageSelect As Boolean)
        ' Redraw is switched off for the whole refill and switched back on at the end, so the many
        ' cell writes below are painted once.
        SheetRedrawChange(False)
        ' The same key action is run again after redraw is restored, so it happens both before and
        ' after the cells are rewritten.
        shtGenkaShokyaku.KeyAction(KeyAction.ActiveCellNextTab)

        ' Only a fresh page selection resets dataIndex and pads the list; other calls redraw
        ' whatever page dataIndex already points at.
        If isPageSelect Then

            InitshtGenkaShokyaku()

            ' Setting dataIndex to 0 makes the loop below start with the first detail record.
            dataIndex = 0
            '現在の減価償却資産内番号
            If B16x02MeisaiData.M_HtsB16x02Meisai.Count > 0 Then
                ' MaxMeisaiID is taken from the last element in the list, not from a search over
                ' all elements, so it is the largest ID only if the list is kept in ID order.
                MaxMeisaiID = B16x02MeisaiData.M_HtsB16x02Meisai(B16x02MeisaiData.M_HtsB16x02Meisai.Count - 1).MeisaiID
            End If

            ' Padding happens only when there are fewer records than MaxDisplayCount. For example,
            ' with 1 record and MaxDisplayCount 3, rows are created for i = 1 and 2.
            If B16x02MeisaiData.M_HtsB16x02Meisai.Count < MaxDisplayCount Then
                ' Each created row receives MaxMeisaiID + 1 as its ID argument; with an empty list
                ' MaxMeisaiID keeps its previous value.
                For i As Integer = B16x02MeisaiData.M_HtsB16x02Meisai.Count To MaxDisplayCount - 1
                    '最終行作成
                    CreateNewHtsB16x02MeisaiRow(i, MaxMeisaiID + 1)
                Next
            End If
        End If

        ' The range covers every column and row of the sheet, so both values and formats are wiped
        ' before the three blocks are rewritten. Any block with no record ends up blank except for
        ' its number.
        Dim currentRange As New Range(0, 0, shtGenkaShokyaku.MaxColumns - 1, shtGenkaShokyaku.MaxRows - 1)
        shtGenkaShokyaku.Clear(currentRange, DataTransferMode.ValuesAndFormats)

        ' r is the first sheet row of the current block; the Select Case at the end of the loop
        ' steps it from 0 to 7 to 14.
        Dim r As Integer = 0
        ' Exactly three iterations run, one per block. For example, with dataIndex 3 the records
        ' at indexes 3, 4 and 5 are shown, and the blocks are numbered 4, 5 and 6.
        For i As Integer = dataIndex To dataIndex + 2
            ' The block number in column 0 is written even when no record exists at index i.
            SetSheetDBValue(r, 0, i + 1)

            ' Indexes past the end of the list are skipped, which leaves that block blank apart
            ' from its number.
            If i < B16x02MeisaiData.M_HtsB16x02Meisai.Count Then

                ' The five cells under the 算出 comment receive the opposite flag from the two cells
                ' under 手入力, so for any one record the two groups are always formatted in opposite
                ' ways, depending on InputMethodKbn.
                With B16x02MeisaiData.M_HtsB16x02Meisai(i)

                    '算出
                    SetKingakuFormat(shtGenkaShokyaku, New Position(r, 19), Not .InputMethodKbn)
                    SetKingakuFormat(shtGenkaShokyaku, New Position(r, 57), Not .InputMethodKbn)
                    SetKingakuFormat(shtGenkaShokyaku, New Position(r, 58), Not .InputMethodKbn)
                    SetKingakuFormat(shtGenkaShokyaku, New Position(r, 63), Not .InputMethodKbn)
                    SetKingakuFormat(shtGenkaShokyaku, New Position(r, 64), Not .InputMethodKbn)

                    '手入力
                    SetKingakuFormat(shtGenkaShokyaku, New Position(r, 46), .InputMethodKbn)
                    SetKingakuFormat(shtGenkaShokyaku, New Position(r, 55), .InputMethodKbn)

                    SetSheetDBValue(r, 1, .NInputMethodKbn)
                    SetSheetDBValue(r, 2, .NTokiSanshutsuGakuRoundKbn)
                    ' Some fields are written to rows below r (r + 1, r + 2, r + 4) because a
                    ' block spans several sheet rows and those cells sit lower within it.
                    SetSheetDBValue(r + 1, 3, .NShisanShurui)
                    SetSheetDBValue(r + 1, 4, .NShisanKouzou)
                    SetSheetDBValue(r, 5, .NShisanSaimoku)
                    ' Each date is spread over several sub-rows of its column (r, r + 1, r + 3 and
                    ' r + 5), with the split done by HtsCommon.SetNDateValue.
                    HtsCommon.SetNDateValue(shtGenkaShokyaku, .NShutokuDate, 6, r, r + 1, r + 3, r + 5)
                    HtsCommon.SetNDateValue(shtGenkaShokyaku, .NJyogyoDate, 7, r, r + 1, r + 3, r + 5)
                    SetSheetDBValue(r, 8, .NTokiShokyakuTsuki)
                    SetSheetDBValue(r, 9, .NTaiyoNensu)
                    SetSheetDBValue(r, 10, .NShutokuGakuSoto)
                    SetSheetDBValue(r, 11, .NShutokuGaku)
                    SetSheetDBValue(r, 12, .NAsshukuTsumitateGaku)
                    SetSheetDBValue(r, 13, .NSashihikiShutokuGakuUchi)
                    SetSheetDBValue(r, 14, .NSashihikiShutokuGaku)
                    SetSheetDBValue(r, 15, .NKisoKimatsuKiso)
                    SetSheetDBValue(r, 16, .NKisoKimatsuTsumitate)
                    SetSheetDBValue(r, 17, .NKisoTsumitateTorikuzushi)
                    SetSheetDBValue(r, 18, .NKisoSashihikiKisoSoto)
                    SetSheetDBValue(r, 19, .NKisoSashihikiKiso)
                    SetSheetDBValue(r, 20, .NKisoSonkinKeijo)
                    SetSheetDBValue(r, 21, .NKisoZenkiKurikoshiSoto)
                    SetSheetDBValue(r, 22, .NKisoZenkiKurikoshi)
                    SetSheetDBValue(r, 23, .NKisoTotal)
                    SetSheetDBValue(r, 24, .NKisoZenkiKurikoshiSpecialUchi)
                    SetSheetDBValue(r, 25, .NKisoZenkiKurikoshiSpecial)
                    SetSheetDBValue(r, 26, .NKisoShokyakuGakuKiso)
                    SetSheetDBValue(r, 27, .NKyuSashihikiShutoku)
                    SetSheetDBValue(r, 28, .NKyuShokyakuRitsu)
                    SetSheetDBValue(r, 29, .NKyuSanshutsuGaku1)
                    SetSheetDBValue(r, 30, .NKyuZokaRitsu)
                    SetSheetDBValue(r, 31, .NKyuZokaGaku)
                    SetSheetDBValue(r, 32, .NKyuNormalShokyakuLimit)
                    SetSheetDBValue(r, 33, .NKyuSanshutsuGaku2)
                    SetSheetDBValue(r, 34, .NShokyakuRitsuKakko)
                    SetSheetDBValue(r, 35, .NShokyakuRitsu)
                    SetSheetDBValue(r, 36, .NChoseimaeShokyakuGakuKakko)
                    SetSheetDBValue(r, 37, .NChoseimaeShokyakuGaku)
                    SetSheetDBValue(r, 38, .NHoshoRitsu)
                    SetSheetDBValue(r, 39, .NShokyakuHoshoRitsu)
                    SetSheetDBValue(r, 40, .NKaiteiShutokuGaku)
                    SetSheetDBValue(r, 41, .NKaiteiShokyakuRitsu)
                    SetSheetDBValue(r, 42, .NKaiteiShokyakuGaku)
                    SetSheetDBValue(r, 43, .NZokaRitsu)
                    SetSheetDBValue(r, 44, .NZokaGaku)
                    SetSheetDBValue(r, 45, .NNormalShokyakuLimit)
                    SetSheetDBValue(r, 46, .NTokiNormalShokyakuLimit)
                    SetSheetDBValue(r + 1, 47, .NKubunNumber)
                    ' NKubunNumberSub is not shown on the sheet; it is stored in KubunNumberSub at
                    ' the slot r \ MeisaiColumnCount, so the slot is derived from the block's
                    ' starting row.
                    KubunNumberSub(r \ MeisaiColumnCount) = .NKubunNumberSub
                    SetSheetDBValue(r, 48, .NTekiyoJo)
                    ' The three reference values share column 48 but sit on rows r, r + 2 and r +
                    ' 4 of the block.
                    SetSheetDBValue(r + 2, 48, .NTekiyoJo2)
                    SetSheetDBValue(r + 4, 48, .NTekiyoKo)
                    SetSheetDBValue(r, 49, .NTekiyoKbn)
                    SetSheetDBValue(r, 50, .NTekiyoJoKoShokyakuRitsu)
                    SetSheetDBValue(r, 51, .NSpecialShokyakuLimitSoto)
                    SetSheetDBValue(r, 52, .NSpecialShokyakuLimit)
                    SetSheetDBValue(r, 53, .NZenkiFusokuGakuUchi)
                    SetSheetDBValue(r, 54, .NZenkiFusokuGaku)
                    SetSheetDBValue(r, 55, .NTokiAllShokyakuLimitTotal)
                    SetSheetDBValue(r, 56, .NTokiShokyakuGaku)
                    SetSheetDBValue(r, 57, .NSashihikiShokyakuGakuFusoku)
                    SetSheetDBValue(r, 58, .NSashihikiShokyakuGakuChoka)
                    SetSheetDBValue(r, 59, .NChokaZenkiKurikoshiGakuSoto)
                    SetSheetDBValue(r, 60, .NChokaZenkiKurikoshiGaku)
                    SetSheetDBValue(r, 61, .NChokaTokiNinyoFusokuGaku)
                    SetSheetDBValue(r, 62, .NChokaTokiNinyoTsumitateGaku)
                    SetSheetDBValue(r, 63, .NChokaYokukiKurikoshiGaku)
                    SetSheetDBValue(r, 64, .NFusokuYokukiKurikoshiFusokuGaku)
                    SetSheetDBValue(r, 65, .NFusokuTokiRoundGaku)
                    SetSheetDBValue(r, 66, .NFusokuYokukiKurikoshiGaku)
                    SetSheetDBValue(r, 67, .NFusokuYokukiKurikoshiZenkiGaku)
                    SetSheetDBValue(r, 68, .NFusokuYokukiKurikoshiTokiGaku)
                    SetSheetDBValue(r, 69, .NMergerSpecialShokyakuFusokuGaku)
                    SetSheetDBValue(r, 70, .NTekiyo)

                    ' This runs after every value of the block has been written, and it uses the
                    ' record's NInputMethodKbn to adjust the block's settings.
                    ChangeMeisaiSetting(r, .NInputMethodKbn)

                    ' Each call pairs a cell with its record flag; the cells listed here are the
                    ' ones that take a per-record overwrite flag.
                    SetOverWriteCell(r, 8, .TokiShokyakuTsukiKbn)
                    SetOverWriteCell(r, 23, .KisoTotalKbn)
                    SetOverWriteCell(r, 26, .KisoShokyakuGakuKisoKbn)
                    SetOverWriteCell(r, 27, .KyuSashihikiShutokuKbn)
                    SetOverWriteCell(r, 29, .KyuSanshutsuGaku1Kbn)
                    SetOverWriteCell(r, 32, .KyuNormalShokyakuLimitKbn)
                    SetOverWriteCell(r, 33, .KyuSanshutsuGaku2Kbn)
                    SetOverWriteCell(r, 42, .KaiteiShokyakuGakuKbn)
                    SetOverWriteCell(r, 68, .FusokuYokukiKurikoshiTokiGakuKbn)
                    SetOverWriteCell(r, 31, .KyuZokaGakuKbn)
                    SetOverWriteCell(r, 36, .ChoseimaeShokyakuGakuKakkoKbn)
                    SetOverWriteCell(r, 37, .ChoseimaeShokyakuGakuKbn)
                    SetOverWriteCell(r, 39, .ShokyakuHoshoRitsuKbn)
                    SetOverWriteCell(r, 44, .ZokaGakuKbn)
                    SetOverWriteCell(r, 45, .NormalShokyakuLimitKbn)
                    SetOverWriteCell(r, 46, .TokiNormalShokyakuLimitKbn)
                    SetOverWriteCell(r, 55, .TokiAllShokyakuLimitTotalKbn)
                    SetOverWriteCell(r, 56, .TokiShokyakuGakuKbn)

                End With
            End If

            ' Only blocks starting at 0 and 7 move forward; after the block at 14 the loop ends,
            ' so r needs no further step.
            Select Case r
                Case 0
                    r = 7
                Case 7
                    r = 14
            End Select

        Next

        ' Redraw is turned back on only after all three blocks and their formats are in place.
        SheetRedrawChange(True)
        shtGenkaShokyaku.KeyAction(KeyAction.ActiveCellNextTab)
    End Sub

    ''' <summary>
    ''' 条・項の文字列生成
    ''' </summary>
    ''' <param name="jo">条</param>
    ''' <param name="ko">項</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function JoinJoko(ByVal jo As Object, ByVal ko As Object) As String
        ' Builds fixed-width text: 条 is padded to 3 characters and 項 to 2, with underscores. For
        ' example, jo = 42 and ko = 1 give "_42条_1項". DBNull gives all underscores, and longer
        ' values are kept whole, since PadLeft never truncates.
        Dim joStr As String

        If TypeOf jo Is DBNull Then
            joStr = "___"
        Else
            joStr = jo.ToString.PadLeft(3, "_"c)
        End If

        Dim koStr As String

        If TypeOf ko Is DBNull Then
            koStr = "__"
        Else
            koStr = ko.ToString.PadLeft(2, "_"c)
        End If

        ' This output is the form that SplitJo and SplitKo read back, with the underscores dropped
        ' and the digits on each side of the markers parsed.
        Return joStr & "条" & koStr & "項"
    End Function

    ''' <summary>
    ''' 条・項から条を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SplitJo(ByVal joko As String) As Object
        ' InStr is 1-based, so joIndex - 1 is the number of characters before 条.
        Dim joIndex As Integer = InStr(joko, "条")
        If 0 < joIndex Then
            ' Example: "_42条_1項" has 条 at position 4, so Substring(0, 3) gives "_42", which
            ' becomes "42" once the underscores are removed.
            Dim joStr As String = joko.Substring(0, joIndex - 1).Replace("_", "")
            If 0 < joStr.Length Then
                ' If anything other than digits and underscores comes before 条, Int32.Parse
                ' throws; text with no 条, or only underscores before it, returns DBNull instead.
                Return Int32.Parse(joStr)
            Else
                Return DBNull.Value
            End If
        Else
            Return DBNull.Value
        End If
    End Function

    ''' <summary>
    ''' 条・項から項を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SplitKo(ByVal joko As String) As Object
        ' Both markers must be present; if either is missing, DBNull is returned.
        Dim joIndex As Integer = InStr(joko, "条")
        Dim koIndex As Integer = InStr(joko, "項")
        If 0 < joIndex AndAlso 0 < koIndex Then
            ' The 1-based joIndex is also the 0-based start of the first character after 条. For
            ' "_42条_1項", joIndex is 4 and koIndex is 7, so Substring(4, 2) gives "_1", which
            ' parses to 1.
            Dim koStr As String = joko.Substring(joIndex, koIndex - joIndex - 1).Replace("_", "")
            If 0 < koStr.Length Then
                Return Int32.Parse(koStr)
            Else
                Return DBNull.Value
            End If
        Else
            Return DBNull.Value
        End If
    End Function

#End Region

#Region "設定"

    Private Sub GetData(ByVal isPageSelect As Boolean)
        ' While IsSettingData is true the whole call is skipped, so neither of the two routines
        ' below runs.
        If IsSettingData Then
            Exit Sub
        End If

        ' The summary record is handled first, then the detail rows, and isPageSelect is passed
        ' only to the detail step.
        GetDataB16x02()
        GetDataB16x02Meisai(isPageSelect)
    End Sub

#End Region

#End Region

#Region "登録処理"

#End Region

#Region "確定取消処理"


#End Region

End Class
