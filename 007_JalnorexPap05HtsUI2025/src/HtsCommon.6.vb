' Shared helpers for the HTS input screens: they handle Japanese-era date cells in grid sheets,
' check fiscal-year from/to editors, read guide settings and compare tax-rate datasets. AdjustDate
' and DateClearError take either a JalnorexSheetEx or a JalnorexMultiRowSheetEx as Object, branch
' on its type, and address the era, year, month and day cells by column index within one row.
' AdjustDate clamps year, then month, then day, and each range is built from the values already
' clamped. The HasDifference functions share one pattern: compare row counts, then look up each
' row of the first dataset in the second and compare a fixed column list, stopping at the first
' difference.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Imports System.Linq
Imports Microsoft.Office.Interop.Excel
Imports Jalnorex.Pap05.Hts.UI2025.ServiceGateway

''' <summary>
''' HtsCommonクラス(一部)
''' </summary>
Partial Public Class HtsCommon

    ''' <summary>
    ''' 日本年号欄の横に入力された年を調整します。
    ''' </summary>
    ''' <param name="obj">入力範囲のSheet</param>
    ''' <param name="posEra">年号欄のカラムインデックス</param>
    ''' <param name="posYear">年欄のカラムインデックス</param>
    ''' <param name="posMonth">月欄のカラムインデックス</param>
    ''' <param name="posDay">日欄のカラムインデックス</param>
    Friend Shared Sub AdjustDate(ByVal obj As Object, ByVal posEra As Integer, ByVal posYear As Integer, ByVal posMonth As Integer, ByVal posDay As Integer)

        ' Set only when the era text matches a name in DateUtil's era collection; it decides
        ' whether clamping goes ahead.
        Dim exec As Boolean
        Dim era As String
        Dim year As String
        Dim month As String
        Dim day As String
        Dim util As New DateUtil
        Dim r As Integer

        ' Ends any cell edit in progress before the cells are read, so the values read below
        ' include the text being typed.
        If TypeOf obj Is JalnorexSheetEx Then
            CType(obj, Sheet).KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)
        ElseIf TypeOf obj Is JalnorexMultiRowSheetEx Then
            CType(obj, MultiRowSheet).KeyAction(MKeyAction.EndEdit)
        End If

        exec = False

        ' All four date cells are read from the active row; the other rows of the sheet are never
        ' touched.
        r = GetActivePosition(obj).MRow

        ' The era text is passed through ConvertAbbreviation before the lookup, while the cell
        ' keeps what the user typed.
        era = ConvertAbbreviation(SheetText(obj, 1, posEra, r), DateUtil.ERA_FULL_NAME)
        year = SheetText(obj, 1, posYear, r)
        month = SheetText(obj, 1, posMonth, r)
        day = SheetText(obj, 1, posDay, r)

        ' An empty era stops the method with nothing changed; the same early exit follows for
        ' year, month and day, so a partly filled date is clamped only up to its first empty
        ' field.
        If era.Equals(String.Empty) Then
            Exit Sub
        End If

        For i As Integer = 0 To util.JapaneseEraInfoCollectionCount - 1
            If era.Equals(util.JapaneseEraInfoCollectionInfo(i).Name) Then
                exec = True
                Exit For
            End If
        Next i

        ' An unknown era clears only the era cell; year, month and day are left as entered.
        If exec = False Then    '存在しない年号を入力した場合
            SheetText(obj, 1, posEra, r) = String.Empty
            Exit Sub
        End If

        If year.Equals(String.Empty) Then
            Exit Sub
        End If

        Dim rangeY As DateUtil.ValueRange

        ' CInt assumes the year cell holds numeric text. A value above the era's range is replaced
        ' by Max and one below by Min: with Min 1 and Max 31, an entry of 45 becomes "31".
        rangeY = util.GetYearRange(era)
        If rangeY.Max < CInt(year) Then
            SheetText(obj, 1, posYear, r) = rangeY.Max.ToString
        ElseIf CInt(year) < rangeY.Min Then
            SheetText(obj, 1, posYear, r) = rangeY.Min.ToString
        End If

        If month.Equals(String.Empty) Then
            Exit Sub
        End If

        Dim rangeM As DateUtil.ValueRange

        ' The month range is looked up with the year read back from the cell, so a clamped year
        ' drives it. For example, a year of 45 clamped to 31 gives the month range of year 31.
        rangeM = util.GetMonthRange(era, CInt(SheetText(obj, 1, posYear, r)))
        If rangeM.Max < CInt(month) Then
            SheetText(obj, 1, posMonth, r) = rangeM.Max.ToString
        ElseIf CInt(month) < rangeM.Min Then
            SheetText(obj, 1, posMonth, r) = rangeM.Min.ToString
        End If

        If day.Equals(String.Empty) Then
            Exit Sub
        End If

        Dim rangeD As DateUtil.ValueRange

        ' The day range uses the clamped year and the clamped month, so the days-in-month limit
        ' follows the corrected date.
        rangeD = util.GetDayRange(era, CInt(SheetText(obj, 1, posYear, r)), CInt(SheetText(obj, 1, posMonth, r)))

        If rangeD.Max < CInt(day) Then
            SheetText(obj, 1, posDay, r) = rangeD.Max.ToString
        ElseIf CInt(day) < rangeD.Min Then
            SheetText(obj, 1, posDay, r) = rangeD.Min.ToString
        End If

        '日付欄を修正した場合
        If era.Equals(SheetText(obj, 1, posEra, r)) Then
            If year.Equals(SheetText(obj, 1, posYear, r)) AndAlso
            month.Equals(SheetText(obj, 1, posMonth, r)) AndAlso
            day.Equals(SheetText(obj, 1, posDay, r)) Then
                Exit Sub
            End If
        End If

        If TypeOf obj Is JalnorexSheetEx Then
            CType(obj, Sheet).KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)
        ElseIf TypeOf obj Is JalnorexMultiRowSheetEx Then
            CType(obj, MultiRowSheet).KeyAction(MKeyAction.EndEdit)
        End If

    End Sub

    ''' <summary>
    ''' 日付入力時にエラーメッセージが表示された場合、セルの状態をエラーから解除します。
    ''' </summary>
    ''' <param name="obj">対象のSheetもしくはMultiRowSheet</param>
    ''' <param name="colEra">年号欄のカラムインデックス</param>
    ''' <param name="colYear">年欄のカラムインデックス</param>
    ''' <param name="colMonth">月欄のカラムインデックス</param>
    ''' <param name="colDay">日欄のカラムインデックス</param>
    ''' <param name="checkRow">対象行(Nothingの場合は全行)</param>
    ''' <param name="isPageSelect">ページ読み込み時ならTure</param>
    ''' <param name="pos">ActiveCell情報</param>
    Friend Shared Sub DateClearError(ByVal obj As Object, ByVal colEra As Integer, ByVal colYear As Integer, _
                                      ByVal colMonth As Integer, ByVal colDay As Integer, ByVal checkRow() As Integer, ByVal columnCount As Integer, ByVal isPageSelect As Boolean, ByVal pos As MPosition)

        ' Stays 0 if obj is neither sheet type; then any non-negative defaultCol ends the method
        ' at the column check.
        Dim MAX_COL As Integer
        Dim row As Integer
        Dim defaultCol As Integer
        Dim era As Integer
        Dim year As Integer
        Dim month As Integer
        Dim day As Integer

        row = pos.MRow
        ' Rounds the active column down to the start of its date group; columnCount must be above
        ' zero or Mod raises. Example: columnCount 4, pos.Column 9 gives defaultCol 8, so the
        ' colEra offset 0 maps to column 8 and the colDay offset 3 maps to column 11.
        defaultCol = pos.Column - (pos.Column Mod columnCount)

        era = defaultCol + colEra
        year = defaultCol + colYear
        month = defaultCol + colMonth
        day = defaultCol + colDay

        '最終列より先の列の場合は処理を行わない
        If TypeOf obj Is JalnorexSheetEx Then
            MAX_COL = CType(obj, Sheet).MaxColumns
        ElseIf TypeOf obj Is JalnorexMultiRowSheetEx Then
            MAX_COL = CType(obj, MultiRowSheet).MaxColumns
        End If

        If defaultCol >= MAX_COL Then
            Exit Sub
        End If

        ' With checkRow Nothing every row qualifies; otherwise the active row must appear in the
        ' array.
        If checkRow IsNot Nothing AndAlso Array.IndexOf(checkRow, row) < 0 Then
            Exit Sub
        End If

        Dim TargetSheet As JalnorexSheetEx
        Dim TargetMultiRowSheet As JalnorexMultiRowSheetEx


        If TypeOf obj Is JalnorexSheetEx Then
            TargetSheet = CType(obj, JalnorexSheetEx)
            ' Nothing is cleared unless at least one of the four cells is marked as an error.
            If Not TargetSheet.Controller.IsCellError(New Position(era, row)) AndAlso
            Not TargetSheet.Controller.IsCellError(New Position(year, row)) AndAlso
            Not TargetSheet.Controller.IsCellError(New Position(month, row)) AndAlso
           Not TargetSheet.Controller.IsCellError(New Position(day, row)) Then
                Exit Sub
            End If

            ' All four cells are cleared together, even the ones that were not in error.
            TargetSheet.Controller.ClearCellError(New Position(era, row))
            TargetSheet.Controller.ClearCellError(New Position(year, row))
            TargetSheet.Controller.ClearCellError(New Position(month, row))
            TargetSheet.Controller.ClearCellError(New Position(day, row))

            ' While a page is loading, the four date cells get DBNull through SetNDateValue, and
            ' Modified is then reset to False so the write does not show as an unsaved change.
            If isPageSelect = True Then
                SetNDateValue(TargetSheet, DBNull.Value, row, era, year, month, day)
                TargetSheet.Modified = False
            End If

        ElseIf TypeOf obj Is JalnorexMultiRowSheetEx Then
            TargetMultiRowSheet = CType(obj, JalnorexMultiRowSheetEx)
            ' The multi-row form addresses each cell by the record row, the computed column and
            ' the sub-row taken from pos.Row.
            If Not TargetMultiRowSheet.Controller.IsCellError(New MPosition(row, era, pos.Row)) AndAlso
            Not TargetMultiRowSheet.Controller.IsCellError(New MPosition(row, year, pos.Row)) AndAlso
            Not TargetMultiRowSheet.Controller.IsCellError(New MPosition(row, month, pos.Row)) AndAlso
            Not TargetMultiRowSheet.Controller.IsCellError(New MPosition(row, day, pos.Row)) Then
                Exit Sub
            End If
            TargetMultiRowSheet.Controller.ClearCellError(New MPosition(row, era, pos.Row))
            TargetMultiRowSheet.Controller.ClearCellError(New MPosition(row, year, pos.Row))
            TargetMultiRowSheet.Controller.ClearCellError(New MPosition(row, month, pos.Row))
            TargetMultiRowSheet.Controller.ClearCellError(New MPosition(row, day, pos.Row))

            If isPageSelect = True Then
                SetNDateValue(TargetMultiRowSheet, DBNull.Value, row, era, year, month, day, pos.Row)
                TargetMultiRowSheet.Modified = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' 年度と事業年度の大小チェックを行います。
    ''' </summary>
    ''' <param name="usercontext">ユーザコンテキスト</param>
    ''' <param name="jigyoNendoFrom">年度・AD From</param>
    ''' <param name="jigyoNendoTo">年度・AD To</param>
    ''' <returns>エラー時、TRUE</returns>
    Friend Shared Function DateCheck(ByVal usercontext As UserContextData, ByVal jigyoNendoFrom() As JalnorexDateTimeEditor3, ByVal jigyoNendoTo() As JalnorexDateTimeEditor3) As Boolean
        '事業年度のエラークリア
        For i = 0 To jigyoNendoFrom.Length - 1
            ' Errors on every pair are cleared before any check runs, so each call starts clean.
            ' jigyoNendoTo must be at least as long as jigyoNendoFrom.
            jigyoNendoFrom(i).ClearError()
            jigyoNendoTo(i).ClearError()
        Next

        '入力チェック
        For ndx As Integer = 0 To jigyoNendoFrom.Length - 1

            ' Xor is true when exactly one of the pair is empty. The empty editor is marked, the
            ' message is shown, focus moves to that editor and True is returned at once.
            If jigyoNendoFrom(ndx).DBValue Is DBNull.Value Xor jigyoNendoTo(ndx).DBValue Is DBNull.Value _
            Then
                If jigyoNendoFrom(ndx).DBValue Is DBNull.Value Then
                    jigyoNendoFrom(ndx).SetError()
                    UIUtil.ShowMessage(usercontext, "Hts_Err_Date", "", "", "", "", "", "")
                    jigyoNendoFrom(ndx).Focus()
                    Return True
                Else
                    jigyoNendoTo(ndx).SetError()
                    UIUtil.ShowMessage(usercontext, "Hts_Err_Date", "", "", "", "", "", "")
                    jigyoNendoTo(ndx).Focus()
                    Return True
                End If
            End If

            ' Past the Xor check, both editors are either filled or empty, so this OrElse passes
            ' only when both hold values. Two empty editors count as valid.
            If jigyoNendoFrom(ndx).DBValue IsNot DBNull.Value OrElse jigyoNendoTo(ndx).DBValue IsNot DBNull.Value Then
                '事業年度 大小チェック
                If jigyoNendoTo(ndx).Value < jigyoNendoFrom(ndx).Value Then
                    jigyoNendoFrom(ndx).SetError()
                    jigyoNendoTo(ndx).SetError()
                    UIUtil.ShowMessage(usercontext, "Hts_Err_Date", "", "", "", "", "", "")
                    jigyoNendoFrom(ndx).Focus()
                    Return True
                End If
            End If
        Next

        ' Reached only when every pair is either both empty or ordered From <= To.
        Return False

    End Function

    ''' <summary>
    ''' デフォルト年号を取得します。
    ''' </summary>
    ''' <returns>デフォルト年号</returns>
    ''' <remarks>
    ''' 起動時年号表示に利用します。
    ''' </remarks>
    Public Shared Function GetDefaultEra(ByVal userContext As UserContextData) As String

        Dim util As New DateUtil

        ' Converts the client's FromJigyoNendo to a Japanese-era date and returns only its era
        ' part.
        Return util.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo).Era

    End Function

    ''' <summary>
    ''' 法人税スラブの地域再生支援法を取得します。
    ''' </summary>
    ''' <param name="shinkokushoData">申告書データ</param>
    ''' <returns>地域再生支援法設定がある場合、値、無い場合、DBNullを返します。</returns>
    Friend Shared Function GetChiikiSaiseiShikobi(ByVal shinkokushoData As HtsShinkokushoInputData) As Object

        Dim guideRow() As HtsKomokuGuideData.M_HtsKomokuGuideRow
        ' DataTable.Select with a fixed filter. This overload gives the same result as calling the
        ' two-argument overload with komokuGuideNumber 2 and guideNumber 1.
        guideRow = CType(shinkokushoData.HtsKomokuGuide.M_HtsKomokuGuide.Select("KomokuGuideNumber = 2 AND GuideNumber = 1"), HtsKomokuGuideData.M_HtsKomokuGuideRow())

        '該当設定なし
        If 0 = guideRow.Length Then
            Return DBNull.Value
        End If

        ' When several rows match, only the first row returned by Select supplies NGuideItem.
        Return guideRow(0).NGuideItem

    End Function

    ''' <summary>
    ''' 法人税スラブの地域再生支援法を取得します。
    ''' </summary>
    ''' <param name="shinkokushoData">申告書データ</param>
    ''' <param name="komokuGuideNumber">目次番号</param>
    ''' <param name="guideNumber">ガイダンス番号</param>
    ''' <returns>地域再生支援法設定がある場合、値、無い場合、DBNullを返します。</returns>
    Friend Shared Function GetChiikiSaiseiShikobi(ByVal shinkokushoData As HtsShinkokushoInputData, ByVal komokuGuideNumber As Integer, ByVal guideNumber As Integer) As Object

        Dim query As String
        ' Builds the filter from the two integers, so guide numbers 5 and 3 give
        ' "KomokuGuideNumber = 5 AND GuideNumber = 3".
        query = String.Format("KomokuGuideNumber = {0} AND GuideNumber = {1}", komokuGuideNumber, guideNumber)

        Dim guideRow() As HtsKomokuGuideData.M_HtsKomokuGuideRow

        '目次番号とガイダンス番号から検索
        guideRow = CType(shinkokushoData.HtsKomokuGuide.M_HtsKomokuGuide.Select(query), HtsKomokuGuideData.M_HtsKomokuGuideRow())

        '該当設定なし
        If 0 = guideRow.Length Then
            Return DBNull.Value
        End If

        ' Returns NGuideItem as stored; callers must handle DBNull both when no row matches and
        ' when the column itself holds DBNull.
        Return guideRow(0).NGuideItem

    End Function

    ''' <summary>
    ''' HtsC06Dataの差異を比較する
    ''' </summary>
    Friend Shared Function HasDifferenceHtsC06(ByVal ds1 As HtsC06Data, ByVal ds2 As HtsC06Data) As Boolean

        ' A difference in row count is reported at once. Rows are then matched only from ds1
        ' into ds2, by the prefecture code (the table's key within one client).
        If ds1.M_HtsC06.Count <> ds2.M_HtsC06.Count Then
            Return True
        End If

        ' Set by either a missing match or a differing column; once set, the outer loop stops, so
        ' the function reports only whether a difference exists.
        Dim result = False

        For Each row1 As HtsC06Data.M_HtsC06Row In ds1.M_HtsC06
            ' Of the ds2 rows with that prefecture code, only the first is compared.
            Dim row2 As HtsC06Data.M_HtsC06Row = (
                From row In ds2.M_HtsC06
                Where row.TodofukenCode = row1.TodofukenCode
                Select row).FirstOrDefault

            If row2 Is Nothing Then
                result = True
                Exit For
            End If

            '同じ法人税課税区分に対する税率レコードの配列を保持する特異性がある
            Dim targetColumns As String() = New String() {"HojinZeiwariRitsu", "KintowariNenGaku", "TokyoSpecialKazeiRitsu", _
                    "TokyoshichosonlKazeiRitsu", "Shotokuwari400UnderZeiRitsu", "Shotokuwari800UnderZeiRitsu", _
                    "Shotokuwari800OverZeiRitsu", "ShotokuwariKeigenZeiRitsu", "FukakachiZeiRitsu", "ShihonZeiRitsu"}

            For Each columnName In targetColumns
                ' Object.Equals compares the boxed column values, so two DBNull values count as
                ' equal and a DBNull against any number counts as a difference.
                If Not Object.Equals(row1(columnName), row2(columnName)) Then
                    result = True
                    Exit For
                End If
            Next

            If result = True Then
                Exit For
            End If
        Next

        Return result

    End Function

    ''' <summary>
    ''' HtsC06Sono2Dataの差異を比較する
    ''' </summary>
    Friend Shared Function HasDifferenceHtsC06Sono2(ByVal ds1 As HtsC06Sono2Data, ByVal ds2 As HtsC06Sono2Data) As Boolean

        ' Equal counts are required before any row lookup, so an extra or missing row is found
        ' without comparing columns.
        If ds1.M_HtsC06Sono2.Count <> ds2.M_HtsC06Sono2.Count Then
            Return True
        End If

        Dim result = False

        For Each row1 As HtsC06Sono2Data.M_HtsC06Sono2Row In ds1.M_HtsC06Sono2
            ' Matches on the same key as HasDifferenceHtsC06, but compares the
            ' column set of this table.
            Dim row2 As HtsC06Sono2Data.M_HtsC06Sono2Row = (
                From row In ds2.M_HtsC06Sono2
                Where row.TodofukenCode = row1.TodofukenCode
                Select row).FirstOrDefault

            If row2 Is Nothing Then
                result = True
                Exit For
            End If

            '同じ法人税課税区分に対する税率レコードの配列を保持する特異性がある
            Dim targetColumns As String() = New String() {"HojinZeiwariRitsu", "KintowariNenGaku", "TokyoSpecialKazeiRitsu", _
                    "TokyoshichosonlKazeiRitsu", "D1Shotokuwari400UnderZeiRitsu", "D1Shotokuwari800UnderZeiRitsu", _
                    "D1Shotokuwari800OverZeiRitsu", "D1ShotokuwariKeigenZeiRitsu", "D1FukakachiZeiRitsu", _
                    "D1ShihonZeiRitsu", "D3ShotokuwariZeiRitsu", "D3FukakachiZeiRitsu", "D3ShihonZeiRitsu", _
                    "D3ShunyuZeiRitsu"}

            For Each columnName In targetColumns
                ' Same comparison as in HasDifferenceHtsC06: boxed values through Object.Equals,
                ' DBNull equal to DBNull.
                If Not Object.Equals(row1(columnName), row2(columnName)) Then
                    result = True
                    Exit For
                End If
            Next

            If result = True Then
                Exit For
            End If
        Next

        Return result

    End Function

    ''' <summary>
    ''' HtsC06x04x03Dataの差異を比較する
    ''' </summary>
    Friend Shared Function HasDifferenceHtsC06x04x03(ByVal ds1 As HtsC06x04x03Data, ByVal ds2 As HtsC06x04x03Data) As Boolean

        ' Differing row counts mean a difference even when every shared NaibuID row is identical.
        If ds1.M_HtsC06x04x03.Count <> ds2.M_HtsC06x04x03.Count Then
            Return True
        End If

        Dim result = False

        For Each row1 As HtsC06x04x03Data.M_HtsC06x04x03Row In ds1.M_HtsC06x04x03
            ' One row per client: matches on NaibuID, comparing only the annual amount and
            ' calculation columns listed below.
            Dim row2 As HtsC06x04x03Data.M_HtsC06x04x03Row = (
                From row In ds2.M_HtsC06x04x03
                Where row.NaibuID = row1.NaibuID
                Select row).FirstOrDefault

            If row2 Is Nothing Then
                result = True
                Exit For
            End If

            Dim targetColumns As String() = New String() {
                "SpecialShuOverNengaku", _
                "SpecialShuOverCalcUp", _
                "SpecialShuOverCalcDown", _
                "SpecialShuUnderNengaku", _
                "SpecialShuUnderCalcUp", _
                "SpecialShuUnderCalcDown", _
                "SpecialJuOverNengaku", _
                "SpecialJuOverCalcUp", _
                "SpecialJuOverCalcDown", _
                "SpecialJuUnderNengaku", _
                "SpecialJuUnderCalcUp", _
                "SpecialJuUnderCalcDown", _
                "OtherDofukenNengaku", _
                "OtherDofukenCalc", _
                "OtherSpecialOverNengaku", _
                "OtherSpecialOverCalcUp", _
                "OtherSpecialOverCalcDown", _
                "OtherSpecialUnderNengaku", _
                "OtherSpecialUnderCalcUp", _
                "OtherSpecialUnderCalcDown"}

            For Each columnName In targetColumns
                ' A difference in any one of the twenty listed columns is enough; columns not
                ' listed are ignored.
                If Not Object.Equals(row1(columnName), row2(columnName)) Then
                    result = True
                    Exit For
                End If
            Next

            If result = True Then
                Exit For
            End If
        Next

        Return result

    End Function


    ''' <summary>
    ''' HtsC20Dataの差異を比較する
    ''' </summary>
    Friend Shared Function HasDifferenceHtsC20(ByVal dsMeisai1 As HtsC20MeisaiData, ByVal dsJigyoshoMeisai1 As HtsC20JigyoshoMeisaiData, _
                                                ByVal dsMeisai2 As HtsC20MeisaiData, ByVal dsJigyoshoMeisai2 As HtsC20JigyoshoMeisaiData) As Boolean

        ' Checks the detail data first and returns True without comparing the office detail data
        ' once a difference is found.
        If HasDifferenceHtsC20Meisai(dsMeisai1, dsMeisai2) Then
            Return True
        End If

        ' If neither comparison finds a difference, the function ends without a Return statement
        ' and gives the Boolean default, False.
        If HasDifferenceHtsC20JigyoshoMeisai(dsJigyoshoMeisai1, dsJigyoshoMeisai2) Then
            Return True
        End If

    End Function


End Class
