' Backs a form page that has four multi-row detail sheets of dividend entries. Per-sheet
' column-index enums let the helper predicates tell which sheet has a day column, which sheets
' need date validation, and which edited cells need recalculation. Four import routines merge an
' imported amount into the matching dataset table by exact name. On a row with no import flag set
' yet, the first import replaces the stored amount and sets the flag, and later imports add to
' that amount. A name with no matching row gets a new row with only the identifiers, the name and
' the amount filled in.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB08x01
    Inherits frmHtsTreePageBase

#Region "定数"

#End Region

#Region "列インデックス定義"
    ''' <summary>
    ''' Cell indices for the sheet checked against dgdRenketsuMeisai. Name is 0 and Address is 1, so
    ''' the era column is 2 and the year is 3. Month, day and amount are pinned to 5, 7 and 9, which
    ''' leaves indices 4, 6 and 8 without a member.
    ''' </summary>
    Private Enum RenketsuColumnIndex
        ''' <summary>名称</summary>
        Name = 0
        ''' <summary>所在及び法人課税信託の名称</summary>
        Address

        ''' <summary>配当金計算期間</summary>
        HaitoKeisanKikanGengo
        HaitoKeisanKikanYear
        ''' <summary>
        ''' The explicit values skip one index after year, month and day. Any index in those gaps
        ''' matches no member, so IsNeedCalcCall returns False for it.
        ''' </summary>
        HaitoKeisanKikanMonth = 5
        HaitoKeisanKikanDay = 7

        ''' <summary>配当金額</summary>
        HaitoGaku = 9

    End Enum

    ''' <summary>
    ''' Cell indices for the dgdKankeiMeisai sheet. It uses the same 2/3/5/7 date layout as the
    ''' Renketsu sheet, with HoyuRate at 9. The implicit members then run on from 10 (HaitoGaku) to
    ''' 16 (KankeiRishiKojoHaitoGaku).
    ''' </summary>
    Private Enum KankeiColumnIndex
        ''' <summary>名称</summary>
        Name = 0
        ''' <summary>所在及び法人課税信託</summary>
        Address

        ''' <summary>保有期間</summary>
        HoyuKikanGengo
        HoyuKikanYear
        HoyuKikanMonth = 5
        HoyuKikanDay = 7

        ''' <summary>保有割合</summary>
        HoyuRate = 9

        ''' <summary>配当等の額</summary>
        HaitoGaku

        ''' <summary>益金算入額</summary>
        EkiSannyuGaku
        ''' <summary>益金不算入額</summary>
        EkiFusannyuGaku
        ''' <summary>益金不算入額の対象となる配当等の額の次への転記額</summary>
        KankeiEkiFusannyuGakuHigaitoRate
        ''' <summary>益金不算入額の次への転記額</summary>
        KankeiEkiFusannyuGakuRate
        ''' <summary>利子税の額の控除の対象となる所得の金額</summary>
        KankeiRishiSotoGaku
        ''' <summary>利子税の額の控除の対象となる控除対象配当等の額</summary>
        KankeiRishiKojoHaitoGaku
    End Enum

    ''' <summary>
    ''' The dgdOtherMeisai sheet has no date columns, so its members are numbered 0 to 5 with no
    ''' gaps. GetPositionDay and IsNeedValidDate have no branch for this sheet.
    ''' </summary>
    Private Enum OtherColumnIndex
        ''' <summary>名称</summary>
        Name = 0
        ''' <summary>所在及び名称</summary>
        Address

        ''' <summary>保有割合</summary>
        HoyuRate

        ''' <summary>配当等の額</summary>
        HaitoGaku

        ''' <summary>益金算入額</summary>
        EkiSannyuGaku
        ''' <summary>益金不算入額</summary>
        EkiFusannyuGaku

    End Enum

    ''' <summary>
    ''' Cell indices for the dgdHishihaiMeisai sheet. It uses the same 2/3/5/7 date layout, then
    ''' HoyuRate at 9, HaitoGaku at 10, EkiSannyuGaku at 11 and EkiFusannyuGaku at 12.
    ''' </summary>
    Private Enum HishihaiColumnIndex
        ''' <summary>名称</summary>
        Name = 0
        ''' <summary>所在地</summary>
        Address

        ''' <summary>基準日等</summary>
        KijunbiGengo
        KijunbiYear
        KijunbiMonth = 5
        KijunbiDay = 7

        ''' <summary>保有割合</summary>
        HoyuRate = 9

        ''' <summary>配当等の額</summary>
        HaitoGaku

        ''' <summary>益金算入額</summary>
        EkiSannyuGaku
        ''' <summary>益金不算入額</summary>
        EkiFusannyuGaku

    End Enum
#End Region

    ''' <summary>
    ''' 日付列の位置を返します
    ''' </summary>
    Private Function GetPositionDay(ByVal dgd As Framework.UI.JalnorexMultiRowSheetEx) As Integer

        ' -1 is returned for any sheet without a day column, which covers dgdOtherMeisai and any
        ' other grid passed in. Callers must treat -1 as no day column.
        Dim posDay As Integer = -1

        If dgd Is dgdRenketsuMeisai Then
            ' 連結
            posDay = RenketsuColumnIndex.HaitoKeisanKikanDay

        ElseIf dgd Is dgdKankeiMeisai Then
            ' 関係
            posDay = KankeiColumnIndex.HoyuKikanDay

        ElseIf dgd Is dgdHishihaiMeisai Then
            ' 被支配
            posDay = HishihaiColumnIndex.KijunbiDay

        End If

        ' For example, passing dgdKankeiMeisai returns 7.
        Return posDay

    End Function

    ''' <summary>
    ''' 日付チェックを行う必要がある(備考を入れなければならない)かを返します
    ''' </summary>
    ''' <returns>
    ''' true  : 必要
    ''' false : 不要
    ''' </returns>
    Private Function IsNeedValidDate(ByVal dgd As Framework.UI.JalnorexMultiRowSheetEx) As Boolean

        ' Comparison is by reference (Is), so only the three named sheet instances return True.
        ' dgdOtherMeisai and anything else fall through to False.
        Dim ret As Boolean = False

        If dgd Is dgdRenketsuMeisai Then
            ' 連結
            ret = True
        ElseIf dgd Is dgdKankeiMeisai Then
            ' 関係
            ret = True
        ElseIf dgd Is dgdHishihaiMeisai Then
            ' 被支配
            ret = True
        End If

        Return ret

    End Function

    ''' <summary>
    '''  計算処理が必要なセルかを返します
    ''' </summary>
    Private Function IsNeedCalcCall(ByVal dgd As Framework.UI.JalnorexMultiRowSheetEx, ByVal colIndex As Integer) As Boolean

        ' The sheet is matched by reference and the column by its numeric index. A sheet that
        ' matches none of the four branches always yields False.
        Dim ret As Boolean = False

        If dgd Is dgdRenketsuMeisai Then
            ' 連結
            If colIndex = RenketsuColumnIndex.Name OrElse _
                colIndex = RenketsuColumnIndex.Address OrElse _
                colIndex = RenketsuColumnIndex.HaitoKeisanKikanGengo OrElse _
                colIndex = RenketsuColumnIndex.HaitoKeisanKikanYear OrElse _
                colIndex = RenketsuColumnIndex.HaitoKeisanKikanMonth OrElse _
                colIndex = RenketsuColumnIndex.HaitoKeisanKikanDay OrElse _
                colIndex = RenketsuColumnIndex.HaitoGaku Then

                ' The era, year, month, day, name, address and amount columns of this sheet all
                ' trigger recalculation.
                ret = True
            End If
        ElseIf dgd Is dgdKankeiMeisai Then
            ' 関係
            If colIndex = KankeiColumnIndex.Name OrElse _
                colIndex = KankeiColumnIndex.Address OrElse _
                colIndex = KankeiColumnIndex.HoyuKikanGengo OrElse _
                colIndex = KankeiColumnIndex.HoyuKikanYear OrElse _
                colIndex = KankeiColumnIndex.HoyuKikanMonth OrElse _
                colIndex = KankeiColumnIndex.HoyuKikanDay OrElse _
                colIndex = KankeiColumnIndex.HoyuRate OrElse _
                colIndex = KankeiColumnIndex.HaitoGaku OrElse _
                colIndex = KankeiColumnIndex.EkiSannyuGaku Then

                ' EkiFusannyuGaku (12) and the later columns up to 16 are not listed, so editing
                ' them does not trigger recalculation. Index 11 (EkiSannyuGaku) does.
                ret = True
            End If
        ElseIf dgd Is dgdOtherMeisai Then
            ' その他
            If colIndex = OtherColumnIndex.Name OrElse _
                colIndex = OtherColumnIndex.Address OrElse _
                colIndex = OtherColumnIndex.HoyuRate OrElse _
                colIndex = OtherColumnIndex.HaitoGaku OrElse _
                colIndex = OtherColumnIndex.EkiSannyuGaku Then

                ' Only EkiFusannyuGaku (5) is left out on this sheet. For example, colIndex 4
                ' returns True and colIndex 5 returns False.
                ret = True
            End If
        ElseIf dgd Is dgdHishihaiMeisai Then
            ' 被支配
            If colIndex = HishihaiColumnIndex.Name OrElse _
                colIndex = HishihaiColumnIndex.Address OrElse _
                colIndex = HishihaiColumnIndex.KijunbiGengo OrElse _
                colIndex = HishihaiColumnIndex.KijunbiYear OrElse _
                colIndex = HishihaiColumnIndex.KijunbiMonth OrElse _
                colIndex = HishihaiColumnIndex.KijunbiDay OrElse _
                colIndex = HishihaiColumnIndex.HoyuRate OrElse _
                colIndex = HishihaiColumnIndex.HaitoGaku OrElse _
                colIndex = HishihaiColumnIndex.EkiSannyuGaku Then

                ' As on the Kankei sheet, EkiFusannyuGaku (12) is excluded, and so are the gap
                ' indices 4, 6 and 8.
                ret = True
            End If
        End If

        ' The result depends only on sheet identity and column index, not on the cell's value.
        Return ret

    End Function

    ''' <summary>
    ''' 連結法人より受けた配当等の金額INをセットする
    ''' </summary>
    Private Sub InyoDataRenketsuMeisai(ByVal renketsuData As HtsB08x01RenketsuMeisaiData, _
                                       ByVal meigaraName As String, _
                                       ByVal shunyuKin As Decimal)

        ' The filter compares names with null treated as an empty string. It also requires equal
        ' lengths, so a match needs the same text and the same length. EscapeQ is applied to the
        ' name before it is embedded in the quoted filter literal. The rows come back in the order
        ' given by Sort, and only the first one is updated.
        Dim renketsuRows As HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisaiRow() _
            = renketsuData.M_HtsB08x01RenketsuMeisai.Select( _
                String.Format("IsNull(RenketsuName,'') = '{0}' AND Len(IsNull(RenketsuName,'')) = Len('{0}')", _
                      Strings.EscapeQ(meigaraName, False)), _
                              Sort)

        ' When several rows share the name, only renketsuRows(0) is changed, so the Sort order
        ' decides which row receives the amount.
        If 0 < renketsuRows.Length Then
            ' 合計計算対象列を参照する
            If Not NullReplace.NBool(renketsuRows(0).Item(columnInyoSetKbnRenketsu)) Then
                ' A row not yet flagged through columnInyoSetKbnRenketsu has its amount cleared
                ' before the flag is set. For example, a stored 50000 followed by imports of 1000
                ' and 2000 ends at 3000, not 53000.
                renketsuRows(0).RenketsuHaitoGaku = 0
                renketsuRows(0).Item(columnInyoSetKbnRenketsu) = True
            End If

            ' データが存在する
            renketsuRows(0).RenketsuHaitoGaku += shunyuKin

        Else
            ' データが存在しない
            Dim addRow As HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisaiRow
            addRow = renketsuData.M_HtsB08x01RenketsuMeisai.NewM_HtsB08x01RenketsuMeisaiRow()
            addRow.JimushoID = UserContext.JimushoID
            addRow.NaibuID = UserContext.Komonsaki.NaibuID
            ' MeisaiID is the row count before the add. A table holding 3 rows gives the new row
            ' 3.
            addRow.MeisaiID = renketsuData.M_HtsB08x01RenketsuMeisai.Count
            addRow.RenketsuName = meigaraName
            addRow.SetRenketsuAddressNull()
            ' Only the identifiers, the name and the amount are set on a new row. Address and both
            ' calculation-period bounds are left null for the user to fill in.
            addRow.SetRenketsuHaitoKeisanKikanFromNull()
            addRow.SetRenketsuHaitoKeisanKikanToNull()
            addRow.RenketsuHaitoGaku = shunyuKin

            ' 合計計算対象列を参照する
            addRow.Item(columnInyoSetKbnRenketsu) = True

            ' The new row is added with the flag already True. A later import of the same name
            ' therefore adds to this amount instead of resetting it.
            renketsuData.M_HtsB08x01RenketsuMeisai.AddM_HtsB08x01RenketsuMeisaiRow(addRow)

        End If

    End Sub

    ''' <summary>
    ''' 関係法人より受けた配当等の金額INをセットする
    ''' </summary>
    Private Sub InyoDataKankeiMeisai(ByVal kankeiData As HtsB08x01KankeiMeisaiData, _
                                     ByVal meigaraName As String, _
                                     ByVal shunyuKin As Decimal)

        ' Uses the same exact-name lookup as the Renketsu routine, against KankeiName. Only the
        ' first row in Sort order is used.
        Dim kankeiRows As HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisaiRow() _
            = kankeiData.M_HtsB08x01KankeiMeisai.Select( _
                String.Format("IsNull(KankeiName,'') = '{0}' AND Len(IsNull(KankeiName,'')) = Len('{0}')", _
                      Strings.EscapeQ(meigaraName, False)), _
                              Sort)

        If 0 < kankeiRows.Length Then
            ' 合計計算対象列を参照する
            If Not NullReplace.NBool(kankeiRows(0).Item(columnInyoSetKbnKankei)) Then
                ' The first import into an unflagged row discards the previously stored
                ' KankeiHaitoGaku. After that, amounts accumulate while the flag stays True.
                kankeiRows(0).KankeiHaitoGaku = 0
                kankeiRows(0).Item(columnInyoSetKbnKankei) = True
            End If

            ' データが存在する
            kankeiRows(0).KankeiHaitoGaku += shunyuKin

        Else
            ' データが存在しない
            Dim addRow As HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisaiRow
            addRow = kankeiData.M_HtsB08x01KankeiMeisai.NewM_HtsB08x01KankeiMeisaiRow()
            addRow.JimushoID = UserContext.JimushoID
            addRow.NaibuID = UserContext.Komonsaki.NaibuID
            ' The count before the add becomes MeisaiID, as in the other import routines.
            addRow.MeisaiID = kankeiData.M_HtsB08x01KankeiMeisai.Count
            addRow.KankeiName = meigaraName
            addRow.SetKankeiAddressNull()
            addRow.SetKankeiHoyuKikanFromNull()
            addRow.SetKankeiHoyuKikanToNull()
            ' Besides address and the holding period, a new row also leaves the holding rate and
            ' both income-inclusion amounts null. These are not derived from the imported amount.
            addRow.SetKankeiHoyuRateNull()
            addRow.KankeiHaitoGaku = shunyuKin
            addRow.SetKankeiEkiSannyuGakuNull()
            addRow.SetKankeiEkiFusannyuGakuNull()

            ' 合計計算対象列を参照する
            addRow.Item(columnInyoSetKbnKankei) = True

            kankeiData.M_HtsB08x01KankeiMeisai.AddM_HtsB08x01KankeiMeisaiRow(addRow)

        End If

    End Sub

    ''' <summary>
    ''' その他外国子会社よりの配当の金額INをセットする
    ''' </summary>
    Private Sub InyoDataOtherMeisai(ByVal otherData As HtsB08x01OtherMeisaiData, _
                                     ByVal meigaraName As String, _
                                     ByVal shunyuKin As Decimal)

        ' Uses the same exact-name lookup, against OtherName.
        Dim otherRows As HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisaiRow() _
            = otherData.M_HtsB08x01OtherMeisai.Select( _
                String.Format("IsNull(OtherName,'') = '{0}' AND Len(IsNull(OtherName,'')) = Len('{0}')", _
                      Strings.EscapeQ(meigaraName, False)), _
                              Sort)

        If 0 < otherRows.Length Then
            ' 合計計算対象列を参照する
            If Not NullReplace.NBool(otherRows(0).Item(columnInyoSetKbnOther)) Then
                ' The same replace-on-first-import rule applies, keyed on columnInyoSetKbnOther.
                otherRows(0).OtherHaitoGaku = 0
                otherRows(0).Item(columnInyoSetKbnOther) = True
            End If

            ' データが存在する
            otherRows(0).OtherHaitoGaku += shunyuKin

        Else
            ' データが存在しない
            Dim addRow As HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisaiRow
            addRow = otherData.M_HtsB08x01OtherMeisai.NewM_HtsB08x01OtherMeisaiRow()
            addRow.JimushoID = UserContext.JimushoID
            addRow.NaibuID = UserContext.Komonsaki.NaibuID
            addRow.MeisaiID = otherData.M_HtsB08x01OtherMeisai.Count
            addRow.OtherName = meigaraName
            addRow.SetOtherAddressNull()
            ' This table has no date or rate fields, so only address and the two income-inclusion
            ' amounts are set to null.
            addRow.OtherHaitoGaku = shunyuKin
            addRow.SetOtherEkiSannyuGakuNull()
            addRow.SetOtherEkiFusannyuGakuNull()

            ' 合計計算対象列を参照する
            addRow.Item(columnInyoSetKbnOther) = True

            otherData.M_HtsB08x01OtherMeisai.AddM_HtsB08x01OtherMeisaiRow(addRow)

        End If

    End Sub

    ''' <summary>
    ''' 被支配会社からの配当の金額INをセットする
    ''' </summary>
    Private Sub InyoDataHishihaiMeisai(ByVal hishihaiData As HtsB08x01HishihaiMeisaiData, _
                                     ByVal meigaraName As String, _
                                     ByVal shunyuKin As Decimal)

        ' Uses the same exact-name lookup, against HishihaiName.
        Dim hishihaiRows As HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisaiRow() _
            = hishihaiData.M_HtsB08x01HishihaiMeisai.Select( _
                String.Format("IsNull(HishihaiName,'') = '{0}' AND Len(IsNull(HishihaiName,'')) = Len('{0}')", _
                      Strings.EscapeQ(meigaraName, False)), _
                              Sort)

        If 0 < hishihaiRows.Length Then
            ' 合計計算対象列を参照する
            If Not NullReplace.NBool(hishihaiRows(0).Item(columnInyoSetKbnHishihai)) Then
                ' The same replace-on-first-import rule applies, keyed on
                ' columnInyoSetKbnHishihai.
                hishihaiRows(0).HishihaiHaitoGaku = 0
                hishihaiRows(0).Item(columnInyoSetKbnHishihai) = True
            End If

            ' データが存在する
            hishihaiRows(0).HishihaiHaitoGaku += shunyuKin

        Else
            ' データが存在しない
            Dim addRow As HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisaiRow
            addRow = hishihaiData.M_HtsB08x01HishihaiMeisai.NewM_HtsB08x01HishihaiMeisaiRow()
            addRow.JimushoID = UserContext.JimushoID
            addRow.NaibuID = UserContext.Komonsaki.NaibuID
            addRow.MeisaiID = hishihaiData.M_HtsB08x01HishihaiMeisai.Count
            addRow.HishihaiName = meigaraName
            addRow.SetHishihaiAddressNull()
            ' The record date is a single field here, not a from/to pair. It stays null on new
            ' rows, along with the holding rate and both income-inclusion amounts.
            addRow.SetHishihaiKijunbiNull()
            addRow.SetHishihaiHoyuRateNull()
            addRow.HishihaiHaitoGaku = shunyuKin
            addRow.SetHishihaiEkiSannyuGakuNull()
            addRow.SetHishihaiEkiFusannyuGakuNull()

            ' 合計計算対象列を参照する
            addRow.Item(columnInyoSetKbnHishihai) = True

            hishihaiData.M_HtsB08x01HishihaiMeisai.AddM_HtsB08x01HishihaiMeisaiRow(addRow)

        End If

    End Sub

    ''' <summary>
    ''' Forwards the Click event of btnHtsB06x01Inyo to the parameterless btnHtsB06x01Inyo_Click
    ''' routine, discarding the event arguments.
    ''' </summary>
    Private Sub HandleInyoClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnHtsB06x01Inyo.Click
        btnHtsB06x01Inyo_Click()
    End Sub
End Class
