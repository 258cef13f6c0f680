' Handles the date columns and the applied-provision guide of the depreciation detail sheet
' shtGenkaShokyaku, where each detail takes a seven-column block starting at column 0, 7 or 14 and
' each row is named by MeisaiRow. The enums fix that layout: the date parts sit at offsets 0, 1, 3
' and 5 of a block, and TotalRow reuses the MeisaiRow numbers for the amount rows only. Date
' reading, validation and error clearing each first map a column to its block start with
' GetMeisaiStartIndex, then pass the four date columns to shared helpers. The guide handler writes
' the chosen provision into the block of the cell that was active when the dialog opened.
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB16x01
    Inherits frmHtsTreePageBase

#Region "列挙体"

    Private Enum InputMethodKbn
        Meisai = 0
        Total = 1
    End Enum

    ''' <summary>
    ''' Row numbers run from 0 in declaration order, so rowShutokuDate is 7 and rowJyogyoDate is 8.
    ''' These are the two rows passed as date rows to ValidDate and DateClearError below.
    ''' </summary>
    Private Enum MeisaiRow
        rowColNumber
        rowInputMethodKbn
        rowTokiSanshutsuGakuRoundKbn
        rowShisanShubetsu
        rowShisanShurui
        rowShisanKouzou
        rowShisanSaimoku
        rowShutokuDate
        rowJyogyoDate
        rowTokiShokyakuTsuki
        rowTaiyoNensu
        rowShutokuGakuSoto
        rowShutokuGaku
        rowAsshukuTsumitateGaku
        rowSashihikiShutokuGakuUchi
        rowSashihikiShutokuGaku
        rowChoboKimatsuChobo
        rowChoboKimatsuTsumitate
        rowChoboTsumitateTorikuzushi
        rowChoboSashihikiChoboSoto
        rowChoboSashihikiChobo
        rowChoboSonkinKeijo
        rowChoboZenkiKurikoshiSoto
        rowChoboZenkiKurikoshi
        rowChoboTotal
        rowZanzonGaku
        rowKyuSashihikiShutoku
        rowKyuShokyakukisogaku
        rowKyuShokyakuRitsu
        rowKyuSanshutsuGaku1
        rowKyuZokaRitsu
        rowKyuZokaGaku
        rowKyuNormalShokyakuLimit
        rowKyuSanshutsuGaku2
        rowShokyakukisogaku
        rowShokyakuRitsuKakko
        rowShokyakuRitsu
        rowSanshutsuGaku
        rowZokaRitsu
        rowZokaGaku
        rowNormalShokyakuLimit
        rowTokiNormalShokyakuLimit
        rowTekiyoJoKoKubunNumber
        rowTekiyoJoKo
        rowTekiyoKbn
        rowTekiyoJoKoShokyakuRitsu
        rowSpecialShokyakuLimitSoto
        rowSpecialShokyakuLimit
        rowZenkiFusokuGakuUchi
        rowZenkiFusokuGaku
        rowTokiAllShokyakuLimitTotal
        rowTokiShokyakuGaku
        rowSashihikiShokyakuGakuFusoku
        rowSashihikiShokyakuGakuChoka
        rowChokaZenkiKurikoshiGakuSoto
        rowChokaZenkiKurikoshiGaku
        rowChokaTokiNinyoFusokuGaku
        rowChokaTokiNinyoTsumitateGaku
        rowChokaYokukiKurikoshiGaku
        rowFusokuYokukiKurikoshiFusokuGaku
        rowFusokuTokiRoundGaku
        rowFusokuYokukiKurikoshiGaku
        rowFusokuYokukiKurikoshiZenkiGaku
        rowFusokuYokukiKurikoshiTokiGaku
        rowMergerSpecialShokyakuFusokuGaku
        rowTekiyo
    End Enum

    ''' <summary>
    ''' Each value equals the MeisaiRow number of the same name, e.g. rowShutokuGakuSoto is 11 in
    ''' both. The rate rows (28, 30, 35, 36, 38), the provision rows 42 to 45, the rows before 11
    ''' and rowTekiyo have no entry here.
    ''' </summary>
    Private Enum TotalRow
        rowShutokuGakuSoto = 11
        rowShutokuGaku = 12
        rowAsshukuTsumitateGaku = 13
        rowSashihikiShutokugakuUchi = 14
        rowSashihikiShutokuGaku = 15
        rowChoboKimatsuChobo = 16
        rowChoboKimatsuTsumitate = 17
        rowChoboTsumitateTorikuzushi = 18
        rowChoboSashihikiChoboSoto = 19
        rowChoboSashihikiChobo = 20
        rowChoboSonkinKeijo = 21
        rowChoboZenkiKurikoshiSoto = 22
        rowChoboZenkiKurikoshi = 23
        rowChoboTotal = 24
        rowZanzonGaku = 25
        rowKyuSashihikiShutoku = 26
        rowKyuShokyakukisogaku = 27
        rowKyuSanshutsuGaku1 = 29
        rowKyuZokaGaku = 31
        rowKyuNormalShokyakuLimit = 32
        rowKyuSanshutsuGaku2 = 33
        rowShokyakukisogaku = 34
        rowSanshutsuGaku = 37
        rowZokaGaku = 39
        rowNormalShokyakuLimit = 40
        rowTokiNormalShokyakuLimit = 41
        rowSpecialShokyakuLimitSoto = 46
        rowSpecialShokyakuLimit = 47
        rowZenkiFusokuGakuUchi = 48
        rowZenkiFusokuGaku = 49
        rowTokiAllShokyakuLimitTotal = 50
        rowTokiShokyakuGaku = 51
        rowSashihikiShokyakuGakuFusoku = 52
        rowSashihikiShokyakuGakuChoka = 53
        rowChokaZenkiKurikoshiGakuSoto = 54
        rowChokaZenkiKurikoshiGaku = 55
        rowChokaTokiNinyoFusokuGaku = 56
        rowChokaTokiNinyoTsumitateGaku = 57
        rowChokaYokukiKurikoshiGaku = 58
        rowFusokuYokukiKurikoshiFusokuGaku = 59
        rowFusokuTokiRoundGaku = 60
        rowFusokuYokukiKurikoshiGaku = 61
        rowFusokuYokukiKurikoshiZenkiGaku = 62
        rowFusokuYokukiKurikoshiTokiGaku = 63
        rowMergerSpecialShokyakuFusokuGaku = 64
    End Enum

    ''' <summary>
    ''' Offsets of the date parts inside a detail block, the same offsets used below as col, col +
    ''' 1, col + 3 and col + 5.
    ''' </summary>
    Private Enum ColumnIndexDate
        Era = 0
        Year = 1
        Month = 3
        Day = 5
    End Enum

    ''' <summary>
    ''' Blocks are seven columns wide, so integer division of a column by Meisai2 gives the block
    ''' number, e.g. column 9 \ 7 = 1.
    ''' </summary>
    Private Enum MeisaiColumnStartIndex
        Meisai1 = 0
        Meisai2 = 7
        Meisai3 = 14
    End Enum

    Private Enum CellState
        Syudo = 0
        RendoUwagaki = 1
        RendoOnly = 2
        GrayOut = 3
    End Enum

#End Region

#Region "メンバー変数"

#End Region

#Region "摘要条項ガイド"

    ''' <summary>
    ''' 摘要条項ガイド呼び出し
    ''' </summary>
    ''' <returns>VK_F1の判定用値</returns>
    ''' <remarks></remarks>
    Private Function CallTekiyogakuJokoGuide() As Boolean
        Dim frm As frmCmmTekiyogakuJokoGuide
        Dim dResult As DialogResult
        Dim posTekiyogakuJoko As Position

        frm = New frmCmmTekiyogakuJokoGuide
        dResult = System.Windows.Forms.DialogResult.Cancel
        ' The active cell is captured before the dialog opens, because its column anchors every
        ' value written back on OK.
        posTekiyogakuJoko = shtGenkaShokyaku.ActivePosition

        frm.CallFormKbn = frmCmmTekiyogakuJokoGuide.CallFormKind.B16
        frm.ShokyakuMethodKbn = frmCmmTekiyogakuJokoGuide.ShokyakuMethodKind.Common
        frm.CmmTekiyogakuJokoGuide = ShinkokushoInputData.CmmTekiyogakuJokoGuideData

        '摘要条項ガイドにはF2キーが何も処理してないため、後処理は意味なしだが体裁として修正
        '逆にここで安易に表示を消した場合、キャンセルした時にF2キーを押した時点の表示に戻ってしまう恐れがある
        '(GrayOut ⇒ RendoOnly ⇒ GrayOut と変わった時)

        dResult = FormController.Instance.ShowDialog(frm, TreeBase, Nothing)
        ' Escape is sent to the sheet after the dialog closes, whatever the dialog result was.
        shtGenkaShokyaku.KeyAction(KeyAction.Escape)

        If dResult = System.Windows.Forms.DialogResult.OK Then

            Dim objTekiyogakuJokoGuide As CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow

            objTekiyogakuJokoGuide = frm.SelectTekiyogakuJokoGuide
            ' The section number goes one column right of the anchor, in the
            ' rowTekiyoJoKoKubunNumber row.
            shtGenkaShokyaku.SetDBValue(New Position(posTekiyogakuJoko.Column + 1, MeisaiRow.rowTekiyoJoKoKubunNumber), objTekiyogakuJokoGuide.NKubunNumber, False, False, "オーバーフローが発生しました。")

            ' The sub number is kept per block, indexed by the active column divided by 7, which
            ' gives 0, 1 or 2; e.g. column 15 gives index 2.
            KubunNumberSub(shtGenkaShokyaku.ActivePosition.Column \ MeisaiColumnStartIndex.Meisai2) = objTekiyogakuJokoGuide.NKubunNumberSub


            ' The article, paragraph and item parts go to columns anchor, anchor + 2 and anchor +
            ' 4 of rowTekiyoJoKo. An empty part writes DBNull, so a value from an earlier choice
            ' does not remain in that cell.
            If Not objTekiyogakuJokoGuide.TekiyojokoJo.Equals(String.Empty) Then
                SetSheetDBValue(posTekiyogakuJoko.Column, MeisaiRow.rowTekiyoJoKo, "第" & objTekiyogakuJokoGuide.TekiyojokoJo)
            Else
                SetSheetDBValue(posTekiyogakuJoko.Column, MeisaiRow.rowTekiyoJoKo, DBNull.Value)
            End If

            If Not objTekiyogakuJokoGuide.TekiyojokoJoKo.Equals(String.Empty) Then
                ' Only the first element returned by StringDivide with arguments 1 and 10 is
                ' written for the paragraph.
                SetSheetDBValue(posTekiyogakuJoko.Column + 2, MeisaiRow.rowTekiyoJoKo, StringDivide(objTekiyogakuJokoGuide.TekiyojokoJoKo, 1, 10)(0))
            Else
                SetSheetDBValue(posTekiyogakuJoko.Column + 2, MeisaiRow.rowTekiyoJoKo, DBNull.Value)
            End If

            If Not objTekiyogakuJokoGuide.TekiyoJokoKo.Equals(String.Empty) Then
                SetSheetDBValue(posTekiyogakuJoko.Column + 4, MeisaiRow.rowTekiyoJoKo, "第" & objTekiyogakuJokoGuide.TekiyoJokoKo)
            Else
                SetSheetDBValue(posTekiyogakuJoko.Column + 4, MeisaiRow.rowTekiyoJoKo, DBNull.Value)
            End If

            shtGenkaShokyaku.Modified = True

            Return True
        Else
            Return False
        End If

    End Function

#End Region

#Region "日付取得・日付check"

    ''' <summary>
    ''' 日付取得の開始列取得
    ''' </summary>
    ''' <param name="col">引数の列</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetMeisaiStartIndex(ByVal col As Integer) As Integer

        ' Maps any column to the first column of its block, e.g. 10 gives 7 and 3 gives 0. A
        ' negative column gives 0, and a column at or beyond MaxColumns matches no case, so the
        ' Integer default 0 is returned.
        Select Case col
            Case Is < MeisaiColumnStartIndex.Meisai2
                Return MeisaiColumnStartIndex.Meisai1
            Case Is < MeisaiColumnStartIndex.Meisai3
                Return MeisaiColumnStartIndex.Meisai2
            Case Is < shtGenkaShokyaku.MaxColumns
                Return MeisaiColumnStartIndex.Meisai3
        End Select

    End Function

    ''' <summary>
    ''' 選択列の出力用日付取得
    ''' </summary>
    ''' <param name="col">引数の列</param>
    ''' <param name="row">引数の行</param>
    ''' <returns>出力用日付</returns>
    ''' <remarks></remarks>
    Private Function GetDateValue(ByVal col As Integer, ByVal row As Integer) As Object

        Dim meisaiStartindex As Integer
        Dim dtmValue As Object

        meisaiStartindex = GetMeisaiStartIndex(col)

        ' Example: column 16 maps to block start 14, so era, year, month and day are read from
        ' columns 14, 15, 17 and 19 of the given row.
        dtmValue = GetNDateValue(shtGenkaShokyaku, row, meisaiStartindex, meisaiStartindex + 1, meisaiStartindex + 3, meisaiStartindex + 5)

        Return dtmValue

    End Function
    ''' <summary>
    ''' 日付チェック
    ''' </summary>
    ''' <returns>VK_F1の判定用値</returns>
    ''' <remarks></remarks>
    Private Function ValidDateBySheet(ByVal isLeaveCell As Boolean, ByVal newPos As Position) As Integer
        Dim iRet As New Integer
        Dim col As Integer
        ' -2 is returned unchanged when isFunctionShoriKbn is True, in which case no validation
        ' runs.
        iRet = -2

        ' The block comes from the active cell, not from newPos; newPos is only passed on to
        ' ValidDate.
        col = GetMeisaiStartIndex(shtGenkaShokyaku.ActivePosition.Column)

        If isFunctionShoriKbn = False Then
            ' Rows 7 and 8 are MeisaiRow.rowShutokuDate and rowJyogyoDate. MPosition takes the row
            ' before the column, with 0 as its third argument.
            iRet = ValidDate(shtGenkaShokyaku, col, col + 1, col + 3, col + 5, New Integer() {7, 8}, shtGenkaShokyaku.MaxColumns, isLeaveCell, New MPosition(newPos.Row, newPos.Column, 0))
        End If
        Return iRet
    End Function

    ''' <summary>日付エラークリア</summary>
    ''' <param name="isPageSelect"></param>
    ''' <param name="pos"></param>
    ''' <remarks></remarks>
    Private Sub DateClearErrorBySheet(ByVal isPageSelect As Boolean, ByVal pos As Position)

        Dim col As Integer

        col = GetMeisaiStartIndex(pos.Column)

        ' Uses the same block columns and date rows as ValidDateBySheet, but takes the block from
        ' pos rather than from the active cell.
        DateClearError(shtGenkaShokyaku, col, col + 1, col + 3, col + 5, New Integer() {7, 8}, shtGenkaShokyaku.MaxColumns, isPageSelect, New MPosition(pos.Row, pos.Column, 0))

    End Sub

#End Region

End Class
