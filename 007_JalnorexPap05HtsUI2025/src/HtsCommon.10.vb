' These helpers let a user enter a date in four grid cells (era, year, month, day) on either a
' single-row or a multi-row sheet. SetNDateValue splits a stored date into Japanese-era parts and
' writes them to the cells, and GetNDateValue joins the four cell texts back into a
' Western-calendar date. For input, SheetEraComboBoxEditor and SheetEraKeyPress fill the era cell,
' and the three TextChanged handlers check each keystroke for year, month and day through
' DateInvalidRange. ValidDate then checks the whole group when the user leaves it. The sheet
' object is the only shared state, and each call creates its own DateUtil.
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports System.Windows.Forms

Namespace Global.Jalnorex.Pap05.Hts.UI2025
    Partial Public Class HtsCommon

#Region "入力補助(NDate)"
        ''' <summary>
        ''' 日付を和暦へ変換してセルへ設定(Sheet用)
        ''' </summary>
        ''' <param name="sht">シート</param>
        ''' <param name="obj">日付</param>
        ''' <param name="row">行</param>
        ''' <param name="posEra">元号セル位置</param>
        ''' <param name="posYear">年セル位置</param>
        ''' <param name="posMonth">月セル位置</param>
        ''' <param name="posDay">日セル位置</param>
        ''' <remarks>日付をセルへ設定します。</remarks>
        Friend Shared Sub SetNDateValue(ByVal sht As JalnorexSheetEx _
                                      , ByVal obj As Object _
                                      , ByVal row As Integer _
                                      , ByVal posEra As Integer _
                                      , ByVal posYear As Integer _
                                      , ByVal posMonth As Integer _
                                      , ByVal posDay As Integer)
            ' Writes a value into four cells of one row. DBNull clears all four cells. Any other
            ' value goes through CDate, and the era, year, month and day that ToJapaneseEra
            ' returns are each written to their own column with SetDBValue.
            Dim era As JapaneseEra
            If obj Is DBNull.Value Then
                sht.Controller.SetDBValue(New Position(posEra, row), Nothing)
                sht.Controller.SetDBValue(New Position(posYear, row), Nothing)
                sht.Controller.SetDBValue(New Position(posMonth, row), Nothing)
                sht.Controller.SetDBValue(New Position(posDay, row), Nothing)
            Else
                ' 和暦へ変換
                era = New DateUtil().ToJapaneseEra(CDate(obj))
                sht.Controller.SetDBValue(New Position(posEra, row), era.Abbreviation)
                sht.Controller.SetDBValue(New Position(posYear, row), era.Year)
                sht.Controller.SetDBValue(New Position(posMonth, row), era.Month)
                sht.Controller.SetDBValue(New Position(posDay, row), era.Day)
            End If
        End Sub

        ''' <summary>
        ''' 日付を和暦へ変換してセルへ設定(MultiSheet用)
        ''' </summary>
        ''' <param name="sht">シート</param>
        ''' <param name="obj">日付</param>
        ''' <param name="mRow">明細行</param>
        ''' <param name="posEra">元号セル位置</param>
        ''' <param name="posYear">年セル位置</param>
        ''' <param name="posMonth">月セル位置</param>
        ''' <param name="posDay">日セル位置</param>
        ''' <param name="row">行</param>
        ''' <remarks>日付をセルへ設定します。</remarks>
        Friend Shared Sub SetNDateValue(ByVal sht As JalnorexMultiRowSheetEx _
                                      , ByVal obj As Object _
                                      , ByVal mRow As Integer _
                                      , ByVal posEra As Integer _
                                      , ByVal posYear As Integer _
                                      , ByVal posMonth As Integer _
                                      , ByVal posDay As Integer _
                                      , ByVal row As Integer)
            ' Same as the single-sheet overload, but every cell is addressed by an MPosition of
            ' detail row mRow, column and sub-row row. The era, year, month and day columns must
            ' all lie in that same sub-row.
            Dim era As JapaneseEra
            If obj Is DBNull.Value Then
                sht.Controller.SetDBValue(New MPosition(mRow, posEra, row), Nothing)
                sht.Controller.SetDBValue(New MPosition(mRow, posYear, row), Nothing)
                sht.Controller.SetDBValue(New MPosition(mRow, posMonth, row), Nothing)
                sht.Controller.SetDBValue(New MPosition(mRow, posDay, row), Nothing)
            Else
                ' 和暦へ変換
                era = New DateUtil().ToJapaneseEra(CDate(obj))
                sht.Controller.SetDBValue(New MPosition(mRow, posEra, row), era.Abbreviation)
                sht.Controller.SetDBValue(New MPosition(mRow, posYear, row), era.Year)
                sht.Controller.SetDBValue(New MPosition(mRow, posMonth, row), era.Month)
                sht.Controller.SetDBValue(New MPosition(mRow, posDay, row), era.Day)
            End If
        End Sub

        ''' <summary>
        ''' 日付を和暦へ変換してセルへ設定(デフォルト元号あり)(Sheet用)
        ''' </summary>
        ''' <param name="sht">シート</param>
        ''' <param name="obj">日付</param>
        ''' <param name="row">行</param>
        ''' <param name="posEra">元号セル位置</param>
        ''' <param name="posYear">年セル位置</param>
        ''' <param name="posMonth">月セル位置</param>
        ''' <param name="posDay">日セル位置</param>
        ''' <param name="defaultEra">デフォルト元号</param>
        ''' <remarks>日付をセルへ設定します。</remarks>
        Friend Shared Sub SetNDateValue(ByVal sht As JalnorexSheetEx _
                                      , ByVal obj As Object _
                                      , ByVal row As Integer _
                                      , ByVal posEra As Integer _
                                      , ByVal posYear As Integer _
                                      , ByVal posMonth As Integer _
                                      , ByVal posDay As Integer _
                                      , ByVal defaultEra As String)
            ' Differs from the first overload only on DBNull: the era cell gets defaultEra instead
            ' of being cleared. An empty date then still shows an era, so the user only has to
            ' type year, month and day.
            Dim era As JapaneseEra
            If obj Is DBNull.Value Then
                sht.Controller.SetDBValue(New Position(posEra, row), defaultEra)
                sht.Controller.SetDBValue(New Position(posYear, row), Nothing)
                sht.Controller.SetDBValue(New Position(posMonth, row), Nothing)
                sht.Controller.SetDBValue(New Position(posDay, row), Nothing)
            Else
                ' 和暦へ変換
                era = New DateUtil().ToJapaneseEra(CDate(obj))
                sht.Controller.SetDBValue(New Position(posEra, row), era.Abbreviation)
                sht.Controller.SetDBValue(New Position(posYear, row), era.Year)
                sht.Controller.SetDBValue(New Position(posMonth, row), era.Month)
                sht.Controller.SetDBValue(New Position(posDay, row), era.Day)
            End If
        End Sub

        ''' <summary>
        ''' 日付を和暦へ変換してセルへ設定(デフォルト元号あり)(MultiSheet用)
        ''' </summary>
        ''' <param name="sht">シート</param>
        ''' <param name="obj">日付</param>
        ''' <param name="mRow">行</param>
        ''' <param name="posEra">元号セル位置</param>
        ''' <param name="posYear">年セル位置</param>
        ''' <param name="posMonth">月セル位置</param>
        ''' <param name="posDay">日セル位置</param>
        ''' <param name="defaultEra">デフォルト元号</param>
        ''' <param name="row">行</param>
        ''' <remarks>日付をセルへ設定します。</remarks>
        Friend Shared Sub SetNDateValue(ByVal sht As JalnorexMultiRowSheetEx _
                                      , ByVal obj As Object _
                                      , ByVal mRow As Integer _
                                      , ByVal posEra As Integer _
                                      , ByVal posYear As Integer _
                                      , ByVal posMonth As Integer _
                                      , ByVal posDay As Integer _
                                      , ByVal row As Integer _
                                      , ByVal defaultEra As String)
            ' This is the multi-row form of the default-era overload. Note that row comes before
            ' defaultEra in its parameter list, while the single-sheet form ends at defaultEra.
            Dim era As JapaneseEra
            If obj Is DBNull.Value Then
                sht.Controller.SetDBValue(New MPosition(mRow, posEra, row), defaultEra)
                sht.Controller.SetDBValue(New MPosition(mRow, posYear, row), Nothing)
                sht.Controller.SetDBValue(New MPosition(mRow, posMonth, row), Nothing)
                sht.Controller.SetDBValue(New MPosition(mRow, posDay, row), Nothing)
            Else
                ' 和暦へ変換
                era = New DateUtil().ToJapaneseEra(CDate(obj))
                sht.Controller.SetDBValue(New MPosition(mRow, posEra, row), era.Abbreviation)
                sht.Controller.SetDBValue(New MPosition(mRow, posYear, row), era.Year)
                sht.Controller.SetDBValue(New MPosition(mRow, posMonth, row), era.Month)
                sht.Controller.SetDBValue(New MPosition(mRow, posDay, row), era.Day)
            End If
        End Sub

        ''' <summary>
        ''' 年月日セルより日付を取得(Sheet用)
        ''' </summary>
        ''' <param name="sht">シート</param>
        ''' <param name="row">行</param>
        ''' <param name="posEra">元号セル位置</param>
        ''' <param name="posYear">年セル位置</param>
        ''' <param name="posMonth">月セル位置</param>
        ''' <param name="posDay">日セル位置</param>
        ''' <returns>日付</returns>
        ''' <remarks>年月日セルより日付を取得を取得します</remarks>
        Friend Shared Function GetNDateValue(ByVal sht As JalnorexSheetEx _
                                           , ByVal row As Integer _
                                           , ByVal posEra As Integer _
                                           , ByVal posYear As Integer _
                                           , ByVal posMonth As Integer _
                                           , ByVal posDay As Integer) As Object
            ' A date is built only when all four cell texts are non-empty. If even one is blank,
            ' the whole value is treated as no date.
            If Not sht(posEra, row).Text.Equals(String.Empty) AndAlso _
               Not sht(posYear, row).Text.Equals(String.Empty) AndAlso _
               Not sht(posMonth, row).Text.Equals(String.Empty) AndAlso _
               Not sht(posDay, row).Text.Equals(String.Empty) Then

                ' The era text goes through ConvertAbbreviation in mode 1, and its result must
                ' convert with CInt. The year, month and day texts must also be numeric, because
                ' CInt is applied to each before ToChristianEra assembles the date.
                Return New DateUtil().ToChristianEra(CInt(ConvertAbbreviation(sht(posEra, row).Text, 1)),
                                                     CInt(sht(posYear, row).Text),
                                                     CInt(sht(posMonth, row).Text),
                                                     CInt(sht(posDay, row).Text))
            Else
                ' Returning DBNull rather than Nothing lets the result be stored straight into a
                ' database field and fed back into SetNDateValue.
                Return DBNull.Value
            End If
        End Function

        ''' <summary>
        ''' 年月日セルより日付を取得(MultiSheet用)
        ''' </summary>
        ''' <param name="sht">シート</param>
        ''' <param name="mRow">明細行</param>
        ''' <param name="posEra">元号セル位置</param>
        ''' <param name="posYear">年セル位置</param>
        ''' <param name="posMonth">月セル位置</param>
        ''' <param name="posDay">日セル位置</param>
        ''' <param name="row">行</param>
        ''' <returns>日付</returns>
        ''' <remarks>年月日セルより日付を取得を取得します</remarks>
        Friend Shared Function GetNDateValue(ByVal sht As JalnorexMultiRowSheetEx _
                                           , ByVal mRow As Integer _
                                           , ByVal posEra As Integer _
                                           , ByVal posYear As Integer _
                                           , ByVal posMonth As Integer _
                                           , ByVal posDay As Integer _
                                           , ByVal row As Integer) As Object
            ' This is the multi-row version of the same all-four-non-empty rule, reading cells
            ' through the sheet's three-part indexer (mRow, column, row).
            If Not sht(mRow, posEra, row).Text.Equals(String.Empty) AndAlso _
               Not sht(mRow, posYear, row).Text.Equals(String.Empty) AndAlso _
               Not sht(mRow, posMonth, row).Text.Equals(String.Empty) AndAlso _
               Not sht(mRow, posDay, row).Text.Equals(String.Empty) Then

                Return New DateUtil().ToChristianEra(CInt(ConvertAbbreviation(sht(mRow, posEra, row).Text, 1)),
                                                     CInt(sht(mRow, posYear, row).Text),
                                                     CInt(sht(mRow, posMonth, row).Text),
                                                     CInt(sht(mRow, posDay, row).Text))
            Else
                Return DBNull.Value
            End If
        End Function

        ''' <summary>
        ''' 元号コンボボックス作成
        ''' </summary>
        ''' <param name="width">幅</param>
        ''' <returns>元号コンボボックス</returns>
        ''' <remarks>元号コンボボックスを作成します</remarks>
        Friend Shared Function SheetEraComboBoxEditor(ByVal width As Integer) As SuperiorComboEditor

            ' The list is rebuilt from DateUtil on every call, so each grid that uses this editor
            ' gets its own combo instance.
            Dim date1 = New DateUtil()
            Dim eraCombo As New SuperiorComboEditor
            For i = 0 To date1.JapaneseEraInfoCollectionCount - 1
                ' Each item carries the era's abbreviation as its text, its name as the
                ' description, and its era number as the value, in the order of DateUtil's era
                ' collection.
                eraCombo.Items.Add(New ComboItem(0, Nothing, date1.JapaneseEraInfoCollectionInfo(i).Abbreviation, date1.JapaneseEraInfoCollectionInfo(i).Name, date1.JapaneseEraInfoCollectionInfo(i).EraNumber))
            Next
            eraCombo.ItemHeight = 16
            ' With Editable off, the era cell can only hold one of the listed abbreviations, which
            ' ConvertAbbreviation later maps back to an era.
            eraCombo.Editable = False
            eraCombo.DropDownItemsStyle = GrapeCity.Win.ElTabelle.Editors.DropDownItemsStyle.DescriptionRight
            eraCombo.ImageWidth = 0
            eraCombo.DescriptionWidth = width
            Return eraCombo

        End Function

        ''' <summary>
        ''' キー入力を制御します(Sheet用)
        ''' </summary>
        ''' <param name="obj">シート</param>
        ''' <param name="e">キー情報</param>
        ''' <remarks>入力されたキーと元号数字と一致した場合、選択項目をセットします。</remarks>
        Friend Shared Function SheetEraKeyPress(ByVal obj As Object, ByVal e As KeyPressEventArgs) As Boolean
            ' Returns True when the pressed key picked an era, and False when no era matched so
            ' the key was left alone.
            Dim blnRet As Boolean = False
            Dim date1 = New DateUtil()
            For i = 0 To date1.JapaneseEraInfoCollectionCount - 1
                With date1.JapaneseEraInfoCollectionInfo(i)
                    ' A key matches when it equals the era number's digit text, or its symbol
                    ' ignoring case. Eras are tested in collection order and the first match wins,
                    ' so the typed key "2" selects whichever era reports EraNumber 2.
                    If CStr(e.KeyChar) = CStr(.EraNumber) Or _
                       Char.ToUpper(e.KeyChar) = Char.ToUpper(.Symbol) Then
                        ' Sets the chosen abbreviation in the active cell, then tabs out, so the
                        ' cursor moves on to the year cell without a separate key press. Objects
                        ' of any other type are not changed, but the method still returns True.
                        If TypeOf obj Is JalnorexSheetEx Then
                            CType(obj, JalnorexSheetEx).ActiveCell.Value = .Abbreviation
                            CType(obj, JalnorexSheetEx).KeyAction(KeyAction.TabOut)
                        ElseIf TypeOf obj Is JalnorexMultiRowSheetEx Then
                            CType(obj, JalnorexMultiRowSheetEx).ActiveCell.Value = .Abbreviation
                            CType(obj, JalnorexMultiRowSheetEx).KeyAction(MKeyAction.TabOut)
                        End If
                        ' Exit For stops at the first matching era, so at most one era is ever set
                        ' per keystroke.
                        blnRet = True
                        Exit For
                    End If
                End With
            Next

            Return blnRet

        End Function

        ''' <summary>
        ''' 年テキスト変更(Sheet用)
        ''' </summary>
        ''' <param name="obj">シート</param>
        ''' <param name="posEra">元号セル位置</param>
        ''' <remarks>年の入力可能な範囲の外の値が入力された時、年が入力可能な最大までとし、セルにセットします。</remarks>
        Friend Shared Sub SheetYearTextChanged(ByVal obj As Object, ByVal posEra As Integer)
            ' The era is read from the active detail row. Before checking the typed year,
            ' ConvertAbbreviation in mode 0 turns that era text into the key that DateUtil's range
            ' methods take.
            Dim era As String
            Dim mRow As Integer = GetActivePosition(obj).MRow
            era = ConvertAbbreviation(SheetText(obj, 1, posEra, mRow), 0)
            ' With no era there is no valid year range, so the text being typed is wiped rather
            ' than accepted.
            If era.Equals(String.Empty) Then
                SheetText(obj, 0, 0, 0) = String.Empty
            Else
                ' 年数の範囲を取得
                DateInvalidRange(obj, New DateUtil().GetYearRange(era))
            End If
        End Sub

        ''' <summary>
        ''' 月テキスト変更(Sheet用)
        ''' </summary>
        ''' <param name="obj">シート</param>
        ''' <param name="posEra">元号セル位置</param>
        ''' <param name="posYear">年セル位置</param>
        ''' <remarks>月の入力可能な範囲の外の値が入力された時、月が入力可能な最大までとし、セルにセットします。</remarks>
        Friend Shared Sub SheetMonthTextChanged(ByVal obj As Object, ByVal posEra As Integer, ByVal posYear As Integer)
            ' The month range depends on both era and year, so both cells of the active row must
            ' be filled before any month digit is kept.
            Dim era As String
            Dim mRow As Integer = GetActivePosition(obj).MRow
            era = ConvertAbbreviation(SheetText(obj, 1, posEra, mRow), 0)
            Dim year As String = SheetText(obj, 1, posYear, mRow)
            ' A blank era or year clears the typed month. This also keeps CInt(year) from ever
            ' being called on empty text.
            If era.Equals(String.Empty) OrElse year.Equals(String.Empty) Then
                SheetText(obj, 0, 0, 0) = String.Empty
            Else
                ' 月数の範囲を取得
                DateInvalidRange(obj, New DateUtil().GetMonthRange(era, CInt(year)))
            End If
        End Sub

        ''' <summary>
        ''' 日テキスト変更(Sheet用)
        ''' </summary>
        ''' <param name="obj">シート</param>
        ''' <param name="posEra">元号セル位置</param>
        ''' <param name="posYear">年セル位置</param>
        ''' <param name="posMonth">月セル位置</param>
        ''' <remarks>日の入力可能な範囲の外の値が入力された時、日が入力可能な最大までとし、セルにセットします。</remarks>
        Friend Shared Sub SheetDayTextChanged(ByVal obj As Object, ByVal posEra As Integer, ByVal posYear As Integer, ByVal posMonth As Integer)
            ' A day can only be checked once era, year and month are all known, because
            ' GetDayRange needs all three to find the last day.
            Dim era, month As String
            Dim mRow As Integer = GetActivePosition(obj).MRow
            era = ConvertAbbreviation(SheetText(obj, 1, posEra, mRow), 0)
            Dim year As String = SheetText(obj, 1, posYear, mRow)
            month = SheetText(obj, 1, posMonth, mRow)

            ' If any one of the three earlier cells is blank, the typed day text is discarded.
            If era.Equals(String.Empty) OrElse year.Equals(String.Empty) OrElse month.Equals(String.Empty) Then
                SheetText(obj, 0, 0, 0) = String.Empty
            Else
                ' 日付の範囲を取得
                DateInvalidRange(obj, New DateUtil().GetDayRange(era, CInt(year), CInt(month)))
            End If
        End Sub

        ''' <summary>
        ''' 入力中の項目をステータス設定
        ''' </summary>
        ''' <param name="obj">シート</param>
        ''' <param name="valRange">３項目の範囲</param>
        Friend Shared Sub DateInvalidRange(ByVal obj As Object, ByVal valRange As DateUtil.ValueRange)
            ' Decides keystroke by keystroke whether the text being typed in SheetText(obj, 0, 0,
            ' 0) can still become a value inside valRange. If it can, the text is copied into the
            ' active cell. If it cannot, the text is put back to what the cell already holds.
            Dim col As Integer
            Dim statusSet As Boolean
            Dim pos As MPosition = GetActivePosition(obj)
            col = pos.Column
            Dim mRow As Integer = pos.MRow
            statusSet = True
            ' For example, with a month range of 1 to 12, typed "1" matches at 1 and is kept,
            ' while typed "13" matches nothing and the earlier "1" is put back. Empty text matches
            ' the first value, so clearing the field is always kept. If Min is greater than Max
            ' the loop never runs and the text is always reverted.
            For i_val = valRange.Min To valRange.Max
                ' The check is a prefix test on decimal text, not a numeric one. This lets a
                ' partly typed number, such as "3" on the way to "31", survive until the next key.
                If CStr(i_val).StartsWith(SheetText(obj, 0, 0, 0)) Then
                    statusSet = False
                    SheetText(obj, 1, col, mRow) = SheetText(obj, 0, 0, 0)
                    Exit For
                End If
            Next
            ' No value in the range starts with the typed text, so the last accepted cell value is
            ' copied back over it.
            If statusSet Then
                SheetText(obj, 0, 0, 0) = SheetText(obj, 1, col, mRow)
            End If
        End Sub

#End Region

#Region "その他"
        ''' <summary>
        ''' nullチェック等を行います。
        ''' </summary>
        ''' <param name="obj">対象シート</param>
        ''' <param name="colEra">元号の列</param>
        ''' <param name="colYear">何年の列</param>
        ''' <param name="colMonth">何月の列</param>
        ''' <param name="colDay">何日の列</param>
        ''' <param name="checkRow">チェック対象行</param>
        ''' <param name="columnCount">列数</param>
        ''' <param name="isLeaveCell">セルを離れた場合チェックを行うか？</param>
        ''' <param name="newPos">離れるセルの位置</param>
        ''' <remarks>nullチェック等を行います。入力チェックは行いません。何かしらの値が入っている場合チェックを行います。</remarks>
        ''' <returns>エラー位置</returns>
        Friend Shared Function ValidDate(ByVal obj As Object, ByVal colEra As Integer, ByVal colYear As Integer, ByVal colMonth As Integer,
                                         ByVal colDay As Integer, ByVal checkRow As Integer(), ByVal columnCount As Integer, ByVal isLeaveCell As Boolean, ByVal newPos As MPosition) As Integer

            ' Returns -2 when the active cell is not one of the date cells, or when the check was
            ' skipped. It returns -1 when the group was checked and is valid, and otherwise the
            ' column of the first cell in error.
            Dim pos = GetActivePosition(obj)
            Dim mRow = pos.MRow                                   'アクティブ行
            Dim col = -2                                          'アクティブ列
            ' Several date groups may be laid side by side in blocks columnCount wide, and each
            ' col parameter is an offset inside a block. For example, with columnCount 5 and the
            ' active column 12, the block starts at 10, cntEraRow is 2, and colYear 1 means column
            ' 11.
            Dim cntCol = pos.Column - pos.Column Mod columnCount  '先頭列
            Dim cntLeaveColumn = newPos.Column Mod columnCount

            Dim colEraPos = cntCol + colEra                       '元号セル列位置
            Dim colYearPos = cntCol + colYear                     '何年セル列位置
            Dim colMonthPos = cntCol + colMonth                   '何月セル列位置
            Dim colDayPos = cntCol + colDay                       '何日セル列位置

            ' This is the block index of the active cell and of the cell being moved to. Equal
            ' indexes mean the move stays inside the same date group.
            Dim cntEraRow = pos.Column \ columnCount              '元号セル行位置

            Dim newEraRow = newPos.Column \ columnCount           '元号セル行位置

            ' 列位置が対象項目ならば
            If pos.Column = colEraPos OrElse
               pos.Column = colYearPos OrElse
               pos.Column = colMonthPos OrElse
               pos.Column = colDayPos Then
                ' 対象行ならば
                If (checkRow Is Nothing OrElse -1 < Array.IndexOf(checkRow, mRow)) Then

                    '配置時調整を行う
                    AdjustDate(obj, colEraPos, colYearPos, colMonthPos, colDayPos)

                    ' When checking on leave, moving to another date cell of the same group (same
                    ' detail row, block and sub-row) skips the check. That way a half-typed date
                    ' is not flagged while the user is still filling it in.
                    If Not isLeaveCell OrElse Not (newPos.MRow = mRow AndAlso cntEraRow = newEraRow AndAlso pos.Row = newPos.Row AndAlso
                                                   (cntLeaveColumn = colEra OrElse cntLeaveColumn = colYear OrElse
                                                    cntLeaveColumn = colMonth OrElse cntLeaveColumn = colDay)) Then
                        ' Marks the group as checked. It stays -1 unless one of the range tests
                        ' below finds a bad cell.
                        col = -1

                        Dim DtUtil = New DateUtil()
                        Dim era = ConvertAbbreviation(SheetText(obj, 1, colEraPos, mRow), 0)
                        Dim year = NullReplace.NInt(SheetText(obj, 1, colYearPos, mRow))
                        Dim month = NullReplace.NInt(SheetText(obj, 1, colMonthPos, mRow))
                        Dim day = NullReplace.NInt(SheetText(obj, 1, colDayPos, mRow))
                        ' エラーチェック前にエラーを初期化
                        If TypeOf obj Is JalnorexSheetEx Then
                            ' Errors on all four cells are cleared first, so a mark from an
                            ' earlier check cannot remain once the date has been fixed.
                            CType(obj, JalnorexSheetEx).Controller.ClearCellError(New Position(colEraPos, mRow))
                            CType(obj, JalnorexSheetEx).Controller.ClearCellError(New Position(colYearPos, mRow))
                            CType(obj, JalnorexSheetEx).Controller.ClearCellError(New Position(colMonthPos, mRow))
                            CType(obj, JalnorexSheetEx).Controller.ClearCellError(New Position(colDayPos, mRow))
                        ElseIf TypeOf obj Is JalnorexMultiRowSheetEx Then
                            CType(obj, JalnorexMultiRowSheetEx).Controller.ClearCellError(New MPosition(mRow, colEraPos, pos.Row))
                            CType(obj, JalnorexMultiRowSheetEx).Controller.ClearCellError(New MPosition(mRow, colYearPos, pos.Row))
                            CType(obj, JalnorexMultiRowSheetEx).Controller.ClearCellError(New MPosition(mRow, colMonthPos, pos.Row))
                            CType(obj, JalnorexMultiRowSheetEx).Controller.ClearCellError(New MPosition(mRow, colDayPos, pos.Row))
                        End If

                        ' When year, month and day are all zero, the group counts as empty and no
                        ' error is raised even if an era is set. Otherwise the tests run in order:
                        ' era, year, month, day. ElseIf makes each later range lookup run only
                        ' after the earlier parts are valid, and only the first bad cell is
                        ' reported.
                        If year <> 0 OrElse month <> 0 OrElse day <> 0 Then
                            ' 元号がnullならば
                            If era.Equals(String.Empty) Then
                                col = colEraPos
                            ElseIf year < DtUtil.GetYearRange(era).Min OrElse year > DtUtil.GetYearRange(era).Max Then
                                col = colYearPos
                            ElseIf month < DtUtil.GetMonthRange(era, year).Min OrElse month > DtUtil.GetMonthRange(era, year).Max Then
                                col = colMonthPos
                            ElseIf day < DtUtil.GetDayRange(era, year, month).Min OrElse day > DtUtil.GetDayRange(era, year, month).Max Then
                                col = colDayPos
                            End If

                            ' The first bad cell gets the error mark and becomes the active cell,
                            ' so focus is sent back to the part that needs fixing. The same
                            ' message text is used whichever part failed.
                            If col <> -1 Then
                                If TypeOf (obj) Is JalnorexSheetEx Then
                                    CType(obj, JalnorexSheetEx).Controller.SetCellError(New Position(col, mRow), "日付入力エラー", "未入力の項目があります。")
                                    CType(obj, JalnorexSheetEx).ActivePosition = New Position(col, mRow)
                                ElseIf TypeOf (obj) Is JalnorexMultiRowSheetEx Then
                                    CType(obj, JalnorexMultiRowSheetEx).Controller.SetCellError(New MPosition(mRow, col, pos.Row), "日付入力エラー", "未入力の項目があります。")
                                    CType(obj, JalnorexMultiRowSheetEx).ActivePosition = New MPosition(mRow, col, pos.Row)
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Callers tell the three outcomes apart by this value: -2 means not checked, -1 means
            ' valid, and 0 or more is the column to correct.
            Return col

        End Function
#End Region

    End Class
End Namespace
