' Moves what the user entered on this screen into the form's dataset and keeps the detail sheet
' and its scrolling panel in order. GetDataB05x01 copies the text boxes into the first row of
' M_HtsB05x01, creating that row, and an M_HtsB05x02 row, when a table is empty.
' GetDataB05x01Meisai rebuilds the detail table from the spreadsheet. IsBlankRow drives both the
' row skipping in that rebuild and GetBlankRow's search. SetNumberMeisai writes the row numbers
' and column 7 values, and SetMeisaiScroll moves the panel among three scroll positions while
' keeping MeisaiPage, MeisaiTop and MeisaiEnd in step.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Partial Public Class frmHtsB05x01
    Inherits frmHtsTreePageBase

#Region "定数"
#End Region

#Region "フィールド"
#End Region

    '内部リソース管理変数

#Region "新帳票データセットを作成するメソッド"
    ''' <summary>
    ''' 新帳票データセットを作成します
    ''' </summary>
    Private Sub GetDataB05x01()
        ' Only the first row of M_HtsB05x01 is ever used; any later rows are left untouched. A new
        ' row gets only the office ID and NaibuID here and is not in the table until the add at
        ' the end of the method.
        Dim B05x01Data As HtsB05x01Data = ShinkokushoInputData.HtsB05x01Data
        Dim B05x01Row As HtsB05x01Data.M_HtsB05x01Row

        If B05x01Data.M_HtsB05x01.Count = 0 Then
            '１件もない場合、新規レコード作成
            B05x01Row = B05x01Data.M_HtsB05x01.NewM_HtsB05x01Row
            B05x01Row.NJimushoID = UserContext.JimushoID
            B05x01Row.NNaibuID = UserContext.Komonsaki.NaibuID
        Else
            '既存レコードがある場合、先頭のレコードを使用する
            B05x01Row = B05x01Data.M_HtsB05x01.Item(0)
        End If

        ' Same first-row-or-new pattern for B05x02, but this method gives the row nothing beyond
        ' its two IDs, so an existing row is not changed and a new one is added with only those
        ' IDs.
        Dim B05x02Data As HtsB05x02Data = ShinkokushoInputData.HtsB05x02Data
        Dim B05x02Row As HtsB05x02Data.M_HtsB05x02Row

        If B05x02Data.M_HtsB05x02.Count = 0 Then
            '１件もない場合、新規レコード作成
            B05x02Row = B05x02Data.M_HtsB05x02.NewM_HtsB05x02Row
            B05x02Row.NJimushoID = UserContext.JimushoID
            B05x02Row.NNaibuID = UserContext.Komonsaki.NaibuID
        Else
            '既存レコードがある場合、先頭のレコードを使用する
            B05x02Row = B05x02Data.M_HtsB05x02.Item(0)
        End If

        ' Every amount goes through HtsCommon.GetNValue. For the unpaid-tax boxes and
        ' txtShihonShusshikin4, the control's IsOverWrite flag is also stored in the matching Kbn
        ' column.
        With B05x01Row
            '利益準備金
            .NRiekiReserveKishuTsumitate = HtsCommon.GetNValue(txtRiekiJyunbikin1)
            .NRiekiReserveKichuGensho = HtsCommon.GetNValue(txtRiekiJyunbikin2)
            .NRiekiReserveKichuZoka = HtsCommon.GetNValue(txtRiekiJyunbikin3)
            '繰越損益金
            .NKurikoshiKishuTsumitate = HtsCommon.GetNValue(txtKurikoshiSoneki1)
            .NKurikoshiKichuGensho = HtsCommon.GetNValue(txtKurikoshiSoneki2)
            .NKurikoshiKichuZokaUchi = HtsCommon.GetNValue(txtKurikoshiSoneki3Uchi)
            .NKurikoshiKichuZoka = HtsCommon.GetNValue(txtKurikoshiSoneki3)
            '未納法人税等
            '国税
            .NMinoHojinKichuGensho = HtsCommon.GetNValue(txtMinoHojinzei2)
            .NMinoHojinKichuGenshoKbn = txtMinoHojinzei2.IsOverWrite
            .NMinoHojinKichuZokaChukan = HtsCommon.GetNValue(txtMinoHojinChukan)
            .MinoHojinKichuZokaChukanKbn = txtMinoHojinChukan.IsOverWrite
            .NMinoHojinKichuZokaKakutei = HtsCommon.GetNValue(txtMinoHojinKakutei)
            .MinoHojinKichuZokaKakuteiKbn = txtMinoHojinKakutei.IsOverWrite
            '地方税(府県)
            .NMinoDofukenKichuGensho = HtsCommon.GetNValue(txtMinoTodofuken2)
            .NMinoDofukenKichuGenshoKbn = txtMinoTodofuken2.IsOverWrite
            .NMinoDofukenKichuZokaChukan = HtsCommon.GetNValue(txtMinoTodofukenChukan)
            .MinoDofukenKichuZokaChukanKbn = txtMinoTodofukenChukan.IsOverWrite
            .NMinoDofukenKichuZokaKakutei = HtsCommon.GetNValue(txtMinoTodofukenKakutei)
            .MinoDofukenKichuZokaKakuteiKbn = txtMinoTodofukenKakutei.IsOverWrite
            '地方税(市町村)
            .NMinoShichosonKichuGensho = HtsCommon.GetNValue(txtMinoShityoson2)
            .NMinoShichosonKichuGenshoKbn = txtMinoShityoson2.IsOverWrite
            .NMinoShichosonKichuZokaChukan = HtsCommon.GetNValue(txtMinoShityosonChukan)
            .MinoShichosonKichuZokaChukanKbn = txtMinoShityosonChukan.IsOverWrite
            .NMinoShichosonKichuZokaKakutei = HtsCommon.GetNValue(txtMinoShityosonKakutei)
            .MinoShichosonKichuZokaKakuteiKbn = txtMinoShityosonKakutei.IsOverWrite

            '払込資本
            .NShihonShusshiSashihikiTsumitate = HtsCommon.GetNValue(txtShihonShusshikin4)
            .ShihonShusshiSashihikiTsumitateKbn = txtShihonShusshikin4.IsOverWrite

            ' Reads row 0 of the relation table, so that table must hold at least one row before
            ' this runs. When the flag is True, the three opening unpaid-tax balances are not
            ' copied and the row keeps whatever values it already had.
            If ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).RiekiTsumitateMinouZeiKbn = False Then   'チェックがオフの時
                '未納法人税等の期首現在利益積立金額
                .NMinoHojinKishuTsumitate = HtsCommon.GetNValue(txtMinoHojinzei1)
                .NMinoDofukenKishuTsumitate = HtsCommon.GetNValue(txtMinoTodofuken1)
                .NMinoShichosonKishuTsumitate = HtsCommon.GetNValue(txtMinoShityoson1)
            End If

            .NShihonShusshiKishuTsumitate = HtsCommon.GetNValue(txtShihonShusshikin1)
            .NShihonShusshiKichuGensho = HtsCommon.GetNValue(txtShihonShusshikin2)
            .NShihonShusshiKichuZoka = HtsCommon.GetNValue(txtShihonShusshikin3)
            .NShihonReserveKishuTsumitate = HtsCommon.GetNValue(txtShihonJyunbikin1)
            .NShihonReserveKichuGensho = HtsCommon.GetNValue(txtShihonJyunbikin2)
            .NShihonReserveKichuZoka = HtsCommon.GetNValue(txtShihonJyunbikin3)
            ' The two name boxes are read with GetNValue in the same way as the amounts beside
            ' them.
            .NShihonKbnName1 = HtsCommon.GetNValue(txtKbnSpaceName25)
            .NShihonKishuTsumitate1 = HtsCommon.GetNValue(txtKbnSpace25Kin1)
            .NShihonKichuGensho1 = HtsCommon.GetNValue(txtKbnSpace25Kin2)
            .NShihonKichuZoka1 = HtsCommon.GetNValue(txtKbnSpace25Kin3)
            .NShihonKbnName2 = HtsCommon.GetNValue(txtKbnSpaceName26)
            .NShihonKishuTsumitate2 = HtsCommon.GetNValue(txtKbnSpace26Kin1)
            .NShihonKichuGensho2 = HtsCommon.GetNValue(txtKbnSpace26Kin2)
            .NShihonKichuZoka2 = HtsCommon.GetNValue(txtKbnSpace26Kin3)

        End With

        '新規レコードだったら、追加する
        With B05x01Data.M_HtsB05x01
            ' A typed NewRow is not attached to its table, so a count still at zero means the row
            ' was created above. Adding only in that case avoids re-adding an attached row, which
            ' DataTable rejects with an exception.
            If .Count = 0 Then
                .AddM_HtsB05x01Row(B05x01Row)
            End If
        End With

        ' Same rule for the B05x02 row.
        With B05x02Data.M_HtsB05x02
            If .Count = 0 Then
                .AddM_HtsB05x02Row(B05x02Row)
            End If
        End With
    End Sub
#End Region

#Region "新帳票データセットの明細データを作成するメソッド"
    ''' <summary>
    ''' 新帳票データセットの明細データを作成します
    ''' </summary>
    Private Sub GetDataB05x01Meisai(ByVal isPageSelect As Boolean)
        ' 画面描画を中止する
        shtRiekiTsumitateKeisanMeisaisho.Redraw = False

        ' 新帳票データセットの明細データを初期化する
        Dim rowCount As Integer = shtRiekiTsumitateKeisanMeisaisho.Rows.Count - 1
        ' rowCount is the last index, so every sheet row is visited. meisaiNumber counts only the
        ' rows actually stored, so IDs stay consecutive from 0.
        Dim meisaiNumber As Integer
        ' Clearing first means each call rebuilds the detail table from the sheet as it now
        ' stands; rows no longer on the sheet drop out of the data.
        ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Clear()

        ' スプレッドシートの入力内容を新帳票データセットの明細データに設定する
        meisaiNumber = 0
        ' Example: row 0 blank, rows 1 and 2 filled. With isPageSelect True, row 1 gets NMeisaiID
        ' 0 and row 2 gets 1. With isPageSelect False, blank row 0 is stored with ID 0 and the
        ' others get 1 and 2.
        For rowIndex As Integer = 0 To rowCount
            ' ページ選択時は、行が空白の場合は作成しない
            If isPageSelect AndAlso IsBlankRow(rowIndex) Then
                Continue For
            End If

            ' 新しい行を作成し、セット
            Dim newRow As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow
            newRow = ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow()
            With newRow
                .NJimushoID = UserContext.JimushoID
                .NNaibuID = UserContext.Komonsaki.NaibuID
                .NMeisaiID = meisaiNumber
                ' Columns 1, 3, 4 and 5 supply the name and the three amounts; the number that
                ' SetNumberMeisai writes into column 2 is not stored.
                .NKbnName = HtsCommon.GetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(1, rowIndex))
                .NKishuTsumitate = HtsCommon.GetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(3, rowIndex))
                .NKichuGensho = HtsCommon.GetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(4, rowIndex))
                .NKichuZoka = HtsCommon.GetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(5, rowIndex))
            End With
            ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.AddM_HtsB05x01MeisaiRow(newRow)

            meisaiNumber += 1
        Next

        ' 画面描画を再開する
        shtRiekiTsumitateKeisanMeisaisho.Redraw = True
    End Sub
#End Region

#Region "区分ガイドを表示するメソッド"
    ''' <summary>
    ''' 区分ガイドを表示します
    ''' </summary>
    Private Sub ShowGuidKubun()
        ' ガイドを表示できる状態にする
        EnabledFunctionGuide()

        ' The guide list is built from CmmKomokuGuideData filtered to the KbnB05x01 kind, after
        ' EnabledFunctionGuide has put the screen into a state where the guide can open.
        Dim result As New Framework.Data.GuideResultData
        With shtRiekiTsumitateKeisanMeisaisho
            ' ガイドに表示するデータを設定する
            result.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                    ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KbnB05x01)

            ' ガイドの表示を行う領域をガイドオブジェクトに設定する
            guiKubun.TargetWorkSheet = shtRiekiTsumitateKeisanMeisaisho
            ' The guide is given the sheet and its active cell as its target, tying it to the cell
            ' the user was in when it was opened.
            guiKubun.TargetWorkSheetPosition = .ActivePosition

            ' シートを再描画する
            .Refresh()
        End With

        ' ガイドを表示する
        guiKubunObserver.ShowGuide(result)
    End Sub
#End Region

#Region "行が空白かを返すメソッド"
    ''' <summary>
    ''' 指定された行が空白かを返します
    ''' </summary>
    ''' <param name="rowIndex">判定する行位置</param>
    ''' <returns>行が空白かどうか</returns>
    Private Function IsBlankRow(ByVal rowIndex As Integer) As Boolean
        ' Only column 1 is tested. A row with amounts but nothing in column 1 counts as blank, and
        ' only a value of Nothing makes it blank.
        If shtRiekiTsumitateKeisanMeisaisho(1, rowIndex).Value Is Nothing Then
            Return True
        End If
        ' 空白でない場合
        Return False
    End Function
#End Region

#Region "空白行を返すメソッド"
    ''' <summary>
    ''' 空白行を返します（空行がない場合は-1）
    ''' </summary>
    ''' <returns>行位置</returns>
    Private Function GetBlankRow() As Integer
        ' 行数分の回数ループを行う
        With shtRiekiTsumitateKeisanMeisaisho
            ' This scans up to MaxRows, whereas GetDataB05x01Meisai uses Rows.Count. The first
            ' blank row wins, so -1 means every scanned row has a column 1 value.
            Dim rowCount As Integer = .MaxRows - 1
            For rowIndex As Integer = 0 To rowCount
                If IsBlankRow(rowIndex) Then
                    ' 空白行が１行でもあれば、そこの行位置を返す
                    Return rowIndex
                End If
            Next
        End With
        Return -1
    End Function
#End Region

#Region "明細No.を設定するメソッド"
    ''' <summary>
    ''' 明細No.を設定します
    ''' </summary>
    Private Sub SetNumberMeisai()
        Dim rowIndex As Integer
        Dim rowCount As Integer
        With shtRiekiTsumitateKeisanMeisaisho
            .Redraw = False
            ' Rows 0 to 22 get the numbers 2 to 24 in column 2 (row 0 shows 2, row 22 shows 24),
            ' and row 23 is left unnumbered. The sheet therefore needs at least 24 rows.
            For rowIndex = 0 To 23
                If rowIndex = 23 Then
                    .Item(2, rowIndex).Value = Nothing
                Else
                    .Item(2, rowIndex).Value = rowIndex + 2
                End If
                ' Column 7 gets 0 on row 0 only and 1 on every other row.
                If rowIndex = 0 Then
                    .Item(7, rowIndex).Value = 0
                Else
                    .Item(7, rowIndex).Value = 1
                End If

            Next
            rowCount = .Rows.Count
            ' Runs only when the sheet has more than MeisaiMaxNumber rows. It clears column 2 and
            ' sets column 7 to 1 from that index to the last row, overriding the loop above for
            ' any row both ranges cover.
            If rowCount > MeisaiMaxNumber Then
                rowCount = rowCount - 1
                For rowIndex = MeisaiMaxNumber To rowCount
                    .Item(2, rowIndex).Value = Nothing
                    .Item(7, rowIndex).Value = 1
                Next
            End If
            .Redraw = True
        End With
    End Sub

#End Region

#Region "明細データのスクロールをするメソッド"
    ''' <summary>
    ''' 明細データのスクロールを行います
    ''' </summary>
    ''' <param name="currentRow">スクロール基準行</param>
    Private Sub SetMeisaiScroll(ByVal currentRow As Integer)
        ' Only Y is reassigned in each branch; X is carried over from the panel's current
        ' AutoScrollPosition.
        Dim scrollPosition As New System.Drawing.Point
        With pnlHtsHojinTsumitate1
            scrollPosition = .AutoScrollPosition
            ' The Top and End offsets are exact inverses between pages, and the two steps 1→2→3
            ' add up to the direct jump 1→3 (Top +8+12 = +20, End +12+4 = +16). Whichever path is
            ' taken, MeisaiTop and MeisaiEnd therefore always match the page shown.
            If MeisaiPage = 1 Then '現在1ページ目を表示している場合

                ' The bigger jump is tested first; otherwise any row past MeisaiEnd would stop at
                ' page 2. Example: with MeisaiEnd at 10, row 23 goes to page 3, while row 15 goes
                ' to page 2.
                If currentRow > MeisaiEnd + 12 Then 'カーソル行が最終行よりも一画面(12行)より後ろにある場合
                    .AutoScrollMargin = New Drawing.Size(0, 0)
                    scrollPosition.Y = Scroll3rdValue
                    pnlHtsHojinTsumitate1.AutoScrollPosition = scrollPosition
                    MeisaiPage = 3 '3ページ目の表示に切り替える
                    MeisaiTop = MeisaiTop + 20
                    MeisaiEnd = MeisaiEnd + 16
                ElseIf currentRow > MeisaiEnd Then  'カーソル行が最終行よりも後ろにある場合
                    .AutoScrollMargin = New Drawing.Size(0, 0)
                    scrollPosition.Y = Scroll2ndValue
                    pnlHtsHojinTsumitate1.AutoScrollPosition = scrollPosition
                    MeisaiPage = 2 '2ページ目の表示に切り替える
                    MeisaiTop = MeisaiTop + 8
                    MeisaiEnd = MeisaiEnd + 12
                Else
                    ' Staying on page 1 restores the ScrollBaseValue bottom margin and scrolls to
                    ' the top. Pages 2 and 3 always use a zero margin.
                    .AutoScrollMargin = New Drawing.Size(0, ScrollBaseValue)
                    scrollPosition.Y = 0
                    pnlHtsHojinTsumitate1.AutoScrollPosition = scrollPosition
                End If

            ElseIf MeisaiPage = 2 Then '現在2ページ目を表示している場合
                ' On page 2 a row above MeisaiTop returns to page 1, and a row below MeisaiEnd
                ' moves on to page 3. Any other row re-applies the page 2 position.
                If currentRow < MeisaiTop Then 'カーソル行が最上行よりも前にある場合
                    .AutoScrollMargin = New Drawing.Size(0, ScrollBaseValue)
                    scrollPosition.Y = 0
                    pnlHtsHojinTsumitate1.AutoScrollPosition = scrollPosition
                    MeisaiPage = 1
                    MeisaiTop = MeisaiTop - 8
                    MeisaiEnd = MeisaiEnd - 12
                ElseIf currentRow > MeisaiEnd Then 'カーソル行が最終行よりも後ろにある場合
                    .AutoScrollMargin = New Drawing.Size(0, 0)
                    scrollPosition.Y = Scroll3rdValue
                    pnlHtsHojinTsumitate1.AutoScrollPosition = scrollPosition
                    MeisaiPage = 3
                    MeisaiTop = MeisaiTop + 12
                    MeisaiEnd = MeisaiEnd + 4
                Else
                    .AutoScrollMargin = New Drawing.Size(0, 0)
                    scrollPosition.Y = Scroll2ndValue
                    pnlHtsHojinTsumitate1.AutoScrollPosition = scrollPosition
                End If

            Else                 '現在3ページ目を表示している場合
                ' This Else branch handles any MeisaiPage value other than 1 or 2 as page 3. A row
                ' more than 12 rows above MeisaiTop goes straight back to page 1, so that test
                ' comes before the plain "above MeisaiTop" one.
                If currentRow < MeisaiTop - 12 Then 'カーソル行が最上行よりも一画面(12行)より前にある場合
                    .AutoScrollMargin = New Drawing.Size(0, ScrollBaseValue)
                    scrollPosition.Y = 0
                    pnlHtsHojinTsumitate1.AutoScrollPosition = scrollPosition
                    MeisaiPage = 1
                    MeisaiTop = MeisaiTop - 20
                    MeisaiEnd = MeisaiEnd - 16
                ElseIf currentRow < MeisaiTop Then 'カーソル行が最上行よりも前にある場合
                    .AutoScrollMargin = New Drawing.Size(0, 0)
                    scrollPosition.Y = Scroll2ndValue
                    pnlHtsHojinTsumitate1.AutoScrollPosition = scrollPosition
                    MeisaiPage = 2
                    MeisaiTop = MeisaiTop - 12
                    MeisaiEnd = MeisaiEnd - 4
                Else
                    .AutoScrollMargin = New Drawing.Size(0, 0)
                    scrollPosition.Y = Scroll3rdValue
                    pnlHtsHojinTsumitate1.AutoScrollPosition = scrollPosition
                End If
            End If
        End With
    End Sub
#End Region

#Region "項目制御を行うためのメソッド"
    ''' <summary>
    ''' 項目制御を行います
    ''' </summary>
    Private Sub SetEnabled()
        '　未払通算税効果額の項目を使用不可にする
        SetEnable(lblMibaraiTsusanZeiNo, False, TextState.Normal)
        ' Each of the six controls for the unpaid consolidated-tax effect item is set with False
        ' and TextState.Normal, so all of them are turned off in the same way.
        SetEnable(lblMiBaraiTsusanZei1, False, TextState.Normal)
        SetEnable(lblMiBaraiTsusanZei2, False, TextState.Normal)
        SetEnable(lblMiBaraiTsusanZei3, False, TextState.Normal)
        SetEnable(lblMiBaraiTsusanChukan, False, TextState.Normal)
        SetEnable(lblMiBaraiTsusanKakutei, False, TextState.Normal)
    End Sub
#End Region

End Class
