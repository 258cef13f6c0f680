' Maintains the detail rows behind the grid controls shtGenkaShokyaku and dgdGenkaShokyakuGokei,
' and decides how each item of a record may be edited. Inserting and deleting rows keeps MeisaiID
' consecutive by shifting the IDs of later rows, and moves MaxMeisaiID in step.
' SetScrollBarMaximum sizes hsbGenkaShokyaku from the row count, and MoveScrollEvent runs its
' scroll handler directly. SheetRedrawChange uses the shared redrawChangeCount so that nested
' callers suspend and resume drawing of both controls only once. GetCellState and
' CheckUsuallyField map a record and an item number to an editing state, and CheckData reports
' whether every detail row of a given input set is still blank.
Option Strict On
Option Explicit On
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library


Partial Public Class frmHtsB16x01
    Inherits frmHtsTreePageBase

#Region "メンバー変数"
#End Region

#Region "メソッド"

#Region "シートコントロール用メソッド"

#Region "行追加・削除用メソッド"

    ''' <summary>
    ''' Works as a nesting counter over redrawChangeCount. A False call increments it, and only the
    ''' first one (at count 0) turns Redraw off on both controls. A True call decrements it, and
    ''' only the call that finds the count at 1 turns Redraw back on. Calls must come in False/True
    ''' pairs: False, False, True, True moves the count through 1, 2, 1, 0, so drawing stops at the
    ''' first call and resumes at the last. An unmatched False leaves both controls undrawn.
    ''' </summary>
    Private Sub SheetRedrawChange(ByVal redrawKbn As Boolean)

        '再描画制御
        If redrawKbn = False Then
            If redrawChangeCount = 0 Then
                shtGenkaShokyaku.Redraw = False
                dgdGenkaShokyakuGokei.Redraw = False
            End If
            redrawChangeCount += 1
        Else
            ' The test is against 1, not 0, because the decrement comes after it, so the call that
            ' brings the count back to zero is the outermost one.
            If redrawChangeCount = 1 Then
                shtGenkaShokyaku.Redraw = True
                dgdGenkaShokyakuGokei.Redraw = True
            End If
            redrawChangeCount -= 1
        End If

    End Sub

    ''' <summary>
    ''' スクロールバーの設定（データ読込時）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetScrollBarMaximum()

        ' Maximum is the number of rows beyond MaxDisplayCount. With 12 rows and a MaxDisplayCount
        ' of 5 it is 7, so the bar ranges over 0 to 7. With 5 or fewer rows the difference is zero
        ' or negative, and the else branch applies.
        Dim scrbarMax As Integer = B16x01MeisaiData.M_HtsB16x01Meisai.Count - MaxDisplayCount
        If scrbarMax > 0 Then
            hsbGenkaShokyaku.Maximum = scrbarMax
            hsbGenkaShokyaku.Enabled = True
        Else
            ' Maximum is set to 0 rather than left at a negative difference, and the bar is
            ' disabled because the row count does not exceed MaxDisplayCount.
            hsbGenkaShokyaku.Maximum = 0
            hsbGenkaShokyaku.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' スクロールイベントを発生させます。
    ''' </summary>
    ''' <param name="type">スクロールイベントの種類</param>
    ''' <param name="newValue">新しいスクロールバーの値</param>
    '''<remarks></remarks>
    Private Sub MoveScrollEvent(ByVal type As System.Windows.Forms.ScrollEventType, ByVal newValue As Integer)
        ' The handler is called directly with hand-built event args, so its logic runs with
        ' newValue as if the user had scrolled. The bar's own Value is not set here.
        Dim histScroll As New System.Windows.Forms.ScrollEventArgs(type, newValue)

        hsbGenkaShokyaku_Scroll(hsbGenkaShokyaku, histScroll)

    End Sub

    ''' <summary>
    ''' HtsB16x01Meisaiに行を挿入します。
    ''' </summary>
    ''' <param name="newIndex">挿入行インデックス</param>
    ''' <remarks></remarks>
    Private Sub CreateNewHtsB16x01MeisaiRow(ByVal newIndex As Integer, ByVal meisaiID As Integer)

        ' NewM_HtsB16x01MeisaiRow only creates a row with the table's schema. The row is not part
        ' of the table until it is added or inserted below.
        Dim newRow As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow = Me.B16x01MeisaiData.M_HtsB16x01Meisai.NewM_HtsB16x01MeisaiRow

        'キー項目セット
        newRow.JimushoID = UserContext.JimushoID
        newRow.NaibuID = UserContext.Komonsaki.NaibuID
        newRow.MeisaiID = meisaiID

        ' Only a newIndex greater than Count appends without renumbering. When newIndex equals
        ' Count, the else branch runs instead: the loop does nothing and InsertAt places the row
        ' at the end.
        If Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count < newIndex Then
            Me.B16x01MeisaiData.M_HtsB16x01Meisai.AddM_HtsB16x01MeisaiRow(newRow)
        Else
            ' Rows from the end down to newIndex each get MeisaiID plus one, which frees the ID
            ' for the new row. Example: IDs 1, 2, 3 sit at indexes 0 to 2, and a row is inserted
            ' at index 1 with meisaiID 2. The rows at indexes 2 and 1 become 4 and 3, then the new
            ' row lands at index 1, giving 1, 2, 3, 4. Going downward means that, with consecutive
            ' IDs, each row moves into a value the row above it has already left.
            For index As Integer = Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count - 1 To newIndex Step -1

                Me.B16x01MeisaiData.M_HtsB16x01Meisai.Item(index).MeisaiID += 1

            Next

            ' InsertAt puts the row at that position in Rows, so the positional Item(index) used
            ' by GetCellState and DeleteHtsB16x01MeisaiRow finds it at newIndex.
            Me.B16x01MeisaiData.M_HtsB16x01Meisai.Rows.InsertAt(newRow, newIndex)

        End If

        ' MaxMeisaiID grows by one in both branches. The meisaiID passed in is not checked against
        ' it, so the caller must choose an ID that fits the insert position.
        Me.MaxMeisaiID += 1

    End Sub

    ''' <summary>
    ''' HtsB16x01Meisaiから行を削除します。
    ''' </summary>
    ''' <param name="deleteIndex">削除行インデックス</param>
    ''' <remarks></remarks>
    Private Sub DeleteHtsB16x01MeisaiRow(ByVal deleteIndex As Integer)

        ' The row is taken by position, so deleteIndex must be a valid index into the table's
        ' rows.
        Dim row As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow = Me.B16x01MeisaiData.M_HtsB16x01Meisai.Item(deleteIndex)

        ' Removing the row takes it out of Rows rather than marking it deleted. Every later row
        ' therefore moves up one position, and Count drops by one.
        Me.B16x01MeisaiData.M_HtsB16x01Meisai.RemoveM_HtsB16x01MeisaiRow(row)

        ' Because of that shift, starting at deleteIndex reaches exactly the rows that followed
        ' the removed one, and each takes the next lower ID. Example: with IDs 1, 2, 3, 4,
        ' deleting index 1 leaves 1, 3, 4, which become 1, 2, 3. Deleting the last row leaves the
        ' loop with nothing to do.
        For index As Integer = deleteIndex To Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count - 1

            Me.B16x01MeisaiData.M_HtsB16x01Meisai.Item(index).MeisaiID -= 1

        Next

        ' Keeps MaxMeisaiID in step with CreateNewHtsB16x01MeisaiRow, which raises it by one per
        ' insert.
        Me.MaxMeisaiID -= 1

    End Sub

#End Region

#Region "セル状態制御"

    ''' <summary>
    ''' 行の各項目の常時編集可否をチェックします。
    ''' </summary>
    ''' <param name="rowNumber">行番号。</param>
    ''' <returns>常時編集可の場合はTrue、それ以外はFalse。</returns>
    ''' <remarks></remarks>
    Private Function CheckUsuallyField(ByVal rowNumber As Integer) As Boolean

        ' Row numbers in neither list match no Case: 6, 17, 21, 43, 52, 59, anything below 1 and
        ' anything above 65. For these the function returns Boolean's default, False, the same
        ' result as the second list.
        Select Case rowNumber
            Case 1, 3, 4, 10, 11, 12, 13, 14, 15, 19,
                 41, 45, 48, 49, 50, 54, 55, 56, 57, 65

                Return True

            Case 2, 5, 7, 8, 9, 16, 18, 20, 22, 23, 24, 25, 26, 27, 28, 29,
                 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 42, 44, 46, 47, 51,
                 53, 58, 60, 61, 62, 63, 64

                Return False

        End Select

    End Function

    ''' <summary>
    ''' セルの状態を取得します。
    ''' </summary>
    ''' <param name="targetIndex">対象インデックス。</param>
    ''' <param name="rowNumber">行番号。</param>
    ''' <returns>セルの状態。</returns>
    ''' <remarks></remarks>
    Private Function GetCellState(ByVal targetIndex As Integer, ByVal rowNumber As Integer) As CellState

        ' targetIndex picks the data row whose InputMethodKbn, JyogyoDate and TekiyoKbn decide the
        ' state, and rowNumber is the item within that record. Every branch returns directly. A
        ' number that no inner Case covers (below 1 or above 65) falls through to the default
        ' CellState value.
        Dim row As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow = Me.B16x01MeisaiData.M_HtsB16x01Meisai.Item(targetIndex)

        ' The items are split into three bands: up to 24, 25 to 40, and 41 upward. Within each
        ' band, InputMethodKbn False and True use different tables.
        Select Case rowNumber
            Case Is <= 24

                ' With InputMethodKbn False, no item from 1 to 24 is grayed: 20 is RendoOnly, 9,
                ' 15 and 24 are RendoUwagaki, and the rest are Syudo.
                If row.InputMethodKbn = False Then

                    Select Case rowNumber
                        Case 1, 2, 3, 4, 5, 6, 7, 8, 10, 11, 12, 13, 14, 16, 17, 18, 19, 21, 22, 23
                            Return CellState.Syudo
                        Case 20
                            Return CellState.RendoOnly
                        Case 9, 15, 24
                            Return CellState.RendoUwagaki
                    End Select

                Else

                    ' With InputMethodKbn True, most of the band is grayed. Only 1, 3, 4, 10 to
                    ' 14, 19, 20 and 24 stay Syudo, and 15 stays RendoUwagaki. So item 20 changes
                    ' from RendoOnly to Syudo, and item 24 from RendoUwagaki to Syudo.
                    Select Case rowNumber
                        Case 1, 3, 4, 10, 11, 12, 13, 14, 19, 20, 24
                            Return CellState.Syudo
                        Case 15
                            Return CellState.RendoUwagaki
                        Case 2, 5, 6, 7, 8, 9, 16, 17, 18, 21, 22, 23
                            Return CellState.GrayOut
                    End Select

                End If

            Case 25 To 40

                ' For InputMethodKbn False, JyogyoDate chooses between two sub-blocks. A null
                ' date, or one on or before the fixed cutoff, enables 25 to 33 and grays 34 to 40;
                ' a later date does the reverse. Null is tested first with OrElse, so JyogyoDate
                ' is read only when present. Example: item 30 is Syudo with no date but GrayOut
                ' with a date after the cutoff.
                If row.InputMethodKbn = False Then
                    '一連算定入力方式のとき

                    If row.IsJyogyoDateNull OrElse _
                       row.JyogyoDate <= DateValue("2007/3/31") Then
                        '上記以外
                        Select Case rowNumber
                            Case 25, 28, 30
                                Return CellState.Syudo
                            Case 26, 27, 29, 31, 32, 33
                                Return CellState.RendoUwagaki
                            Case 34, 35, 36, 37, 38, 39, 40
                                Return CellState.GrayOut
                        End Select

                    Else

                        ' After the cutoff, 35, 36 and 38 are Syudo and 34, 37, 39 and 40 are
                        ' RendoUwagaki, while the whole 25 to 33 block is grayed.
                        Select Case rowNumber
                            Case 35, 36, 38
                                Return CellState.Syudo
                            Case 34, 37, 39, 40
                                Return CellState.RendoUwagaki
                            Case 25, 26, 27, 28, 29, 30, 31, 32, 33
                                Return CellState.GrayOut
                        End Select

                    End If
                    '金額入力方式のとき
                Else

                    ' With InputMethodKbn True the date is ignored. Items 27, 29, 31 to 34, 37, 39
                    ' and 40 are Syudo, and the rest of 25 to 40 is grayed, so item 30 is GrayOut
                    ' here whatever its date.
                    Select Case rowNumber
                        Case 27, 29, 31, 32, 33, 34, 37, 39, 40
                            Return CellState.Syudo

                        Case 25, 26, 28, 30, 35, 36, 38
                            Return CellState.GrayOut

                    End Select

                End If


            Case Is >= 41

                '一連入力方式
                If row.InputMethodKbn = False Then

                    ' For InputMethodKbn False, TekiyoKbn matters only for 43, 46, 47 and 59 to
                    ' 64. When it is True those items are grayed; otherwise each falls back to
                    ' Syudo, RendoUwagaki or RendoOnly depending on the item.
                    Select Case rowNumber
                        Case 42, 45, 48, 49, 54, 55, 56, 57, 65
                            Return CellState.Syudo

                        Case 52, 53, 58
                            Return CellState.RendoOnly

                        Case 41, 50, 51
                            Return CellState.RendoUwagaki

                        Case 44
                            Return CellState.GrayOut

                        Case 43, 46, 47, 60, 64
                            If row.TekiyoKbn Then
                                Return CellState.GrayOut
                            Else
                                Return CellState.Syudo
                            End If

                        Case 63
                            If row.TekiyoKbn Then
                                Return CellState.GrayOut
                            Else
                                Return CellState.RendoUwagaki
                            End If

                        Case 59, 61, 62
                            If row.TekiyoKbn Then
                                Return CellState.GrayOut
                            Else
                                Return CellState.RendoOnly
                            End If

                    End Select
                    '金額入力方式
                Else

                    ' With InputMethodKbn True, 51, 52, 53 and 58 become Syudo, 62 and 63 are
                    ' grayed regardless of TekiyoKbn, and 59 joins the TekiyoKbn-dependent Syudo
                    ' group. Example: item 63 with TekiyoKbn False is RendoUwagaki under
                    ' InputMethodKbn False but GrayOut here.
                    Select Case rowNumber
                        Case 42, 45, 48, 49, 51, 52, 53, 54, 55, 56, 57, 58, 65
                            Return CellState.Syudo

                        Case 61
                            If row.TekiyoKbn Then
                                Return CellState.GrayOut
                            Else
                                Return CellState.RendoOnly
                            End If

                        Case 41, 50
                            Return CellState.RendoUwagaki

                        Case 44, 62, 63
                            Return CellState.GrayOut

                        Case 43, 46, 47, 59, 60, 64
                            If row.TekiyoKbn Then
                                Return CellState.GrayOut
                            Else
                                Return CellState.Syudo
                            End If

                    End Select

                End If

        End Select

    End Function

    ''' <summary>
    ''' 入力チェックを行います
    ''' </summary>
    ''' <param name="data">チェック対象のデータ</param>
    ''' <returns>成否</returns>
    ''' <remarks></remarks>
    Private Function CheckData(ByVal data As HtsShinkokushoInputData) As Boolean

        Dim i As Integer

        ' Walks every detail row of the passed data, not the form's own B16x01MeisaiData, and
        ' returns False at the first item that holds a value.
        For i = 0 To data.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Count - 1
            ' Flag, date and Kbn items count as filled as soon as they are non-null, whatever
            ' their value. An InputMethodKbn set to False therefore already makes the check fail.
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsInputMethodKbnNull Then
                Return False
            End If
            ' Text items count as filled only when non-null and not empty, so a row whose strings
            ' are all empty still passes.
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsTokiSanshutsuGakuRoundKbnNull AndAlso Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).TokiSanshutsuGakuRoundKbn.Equals("") Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsShisanShubetsuNull AndAlso Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ShisanShubetsu.Equals("") Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsShisanShuruiNull AndAlso Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ShisanShurui.Equals("") Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsShisanKouzouNull AndAlso Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ShisanKouzou.Equals("") Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsShisanSaimokuNull AndAlso Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ShisanSaimoku.Equals("") Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsShutokuDateNull Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsJyogyoDateNull Then
                Return False
            End If
            ' Numeric items go through NullReplace and count as filled when the result is not
            ' zero. NInt is used for TaiyoNensu, KyuZokaRitsu, SanshutsuGaku, ZokaRitsu and
            ' TekiyoJoKoShokyakuRitsu, and NDec for the rest. Example: a ShutokuGaku of 0 passes,
            ' while 1000 returns False.
            If NullReplace.NInt(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).TaiyoNensu) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ShutokuGakuSoto) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ShutokuGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).AsshukuTsumitateGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).SashihikiShutokuGakuUchi) <> 0 Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsSashihikiShutokuGakuKbnNull Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).SashihikiShutokuGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChoboKimatsuChobo) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChoboKimatsuTsumitate) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChoboTsumitateTorikuzushi) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChoboSashihikiChoboSoto) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChoboSashihikiChobo) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChoboSonkinKeijo) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChoboZenkiKurikoshi) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChoboTotal) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ZanzonGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).KyuSashihikiShutoku) <> 0 Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsKyuSashihikiShutokuKbnNull Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).KyuShokyakukisogaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).KyuShokyakuRitsu) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).KyuSanshutsuGaku1) <> 0 Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsKyuSanshutsuGaku1KbnNull Then
                Return False
            End If
            If NullReplace.NInt(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).KyuZokaRitsu) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).KyuZokaGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).KyuNormalShokyakuLimit) <> 0 Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsKyuNormalShokyakuLimitKbnNull Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).KyuSanshutsuGaku2) <> 0 Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsKyuSanshutsuGaku2KbnNull Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).Shokyakukisogaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ShokyakuRitsuKakko) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ShokyakuRitsu) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).SanshutsuGakuKakko) <> 0 Then
                Return False
            End If
            If NullReplace.NInt(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).SanshutsuGaku) <> 0 Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsSanshutsuGakuKbnNull Then
                Return False
            End If
            If NullReplace.NInt(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ZokaRitsu) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ZokaGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).NormalShokyakuLimit) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).TokiNormalShokyakuLimit) <> 0 Then
                Return False
            End If
            ' KubunNumber and the TekiyoJo, TekiyoJo2 and TekiyoKo texts follow the same non-null,
            ' non-empty rule as the earlier text items.
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsKubunNumberNull AndAlso Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).KubunNumber.Equals("") Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsTekiyoJoNull AndAlso Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).TekiyoJo.Equals("") Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsTekiyoJo2Null AndAlso Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).TekiyoJo2.Equals("") Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsTekiyoKoNull AndAlso Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).TekiyoKo.Equals("") Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsTekiyoKbnNull Then
                Return False
            End If
            If NullReplace.NInt(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).TekiyoJoKoShokyakuRitsu) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).SpecialShokyakuLimitSoto) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).SpecialShokyakuLimit) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ZenkiFusokuGakuUchi) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ZenkiFusokuGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).TokiAllShokyakuLimitTotal) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).TokiShokyakuGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).SashihikiShokyakuGakuFusoku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).SashihikiShokyakuGakuChoka) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChokaZenkiKurikoshiGakuSoto) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChokaZenkiKurikoshiGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChokaTokiNinyoFusokuGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChokaTokiNinyoTsumitateGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).ChokaYokukiKurikoshiGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).FusokuYokukiKurikoshiFusokuGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).FusokuTokiRoundGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).FusokuYokukiKurikoshiGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).FusokuYokukiKurikoshiZenkiGaku) <> 0 Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).FusokuYokukiKurikoshiTokiGaku) <> 0 Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsFusokuYokukiKurikoshiTokiGakuKbnNull Then
                Return False
            End If
            If NullReplace.NDec(data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).MergerSpecialShokyakuFusokuGaku) <> 0 Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsTekiyoNull AndAlso Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).Tekiyo.Equals("") Then
                Return False
            End If
            ' The remaining Kbn items are checked only for null, like the earlier Kbn items, so a
            ' stored value of any kind counts as input.
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsKyuShokyakukisogakuKbnNull Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsKyuZokaGakuKbnNull Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsShokyakukisogakuKbnNull Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsZokaGakuKbnNull Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsNormalShokyakuLimitKbnNull Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsTokiNormalShokyakuLimitKbnNull Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsTokiAllShokyakuLimitTotalKbnNull Then
                Return False
            End If
            If Not data.HtsB16x01MeisaiData.M_HtsB16x01Meisai(i).IsTokiShokyakuGakuKbnNull Then
                Return False
            End If

        Next

        ' Reached only when no row had any filled item, which includes a table with no rows at
        ' all.
        Return True

    End Function

#End Region

#End Region
#End Region

End Class
