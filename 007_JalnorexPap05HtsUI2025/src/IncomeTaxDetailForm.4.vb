' Moves income-tax detail figures between this form's grids and text boxes and the
' ShinkokushoInputData dataset. SetDataKobetsuMeisai and SetDataOtherMeisai read detail rows
' sorted by MeisaiID and write each record into a pair of grid rows, at row i*2. GetDataBeppyo
' copies the statement text boxes into row 0 of M_HtsB06x01, and GetDataKambenMeisai rebuilds the
' Kamben detail table from its grid. A cell's write-only state stands for a hand-entered value:
' the Set methods apply it from the row's Kbn flags, and GetDataKambenMeisai turns it back into
' flags. Every Get method returns at once while IsSettingData is true.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB06x01_2
    Inherits frmHtsTreePageBase

#Region "Const"
#End Region

#Region "メンバー"
#End Region

#Region "神戸変更項目"
    '************************************************************************
    ' ■画面項目
    '************************************************************************

    '************************************************************************
    ' ■Methods
    '************************************************************************

    '************************************************************************
    ' ■個別法データセット (IkkatsuKobetsu)
    '************************************************************************
    ''' <summary>
    ''' 個別法データセット (IkkatsuKobetsu)
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択処理フラグ</param>
    ''' <remarks></remarks>
    Private Sub SetDataKobetsuMeisai(ByVal isPageSelect As Boolean)
        ' An empty filter returns every row, and the sort string orders them by MeisaiID
        ' ascending, so grid order follows MeisaiID and not insertion order.
        Dim dataMesai As DataRow() =
           ShinkokushoInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Select("", "MeisaiID")

        ' With no detail rows the grid is left exactly as it is: it is not cleared, and no dummy
        ' cells are set.
        If 0 < dataMesai.Length Then
            Try
                ' Redraw is turned off so the many cell writes below do not repaint one by one;
                ' the Finally block always turns it back on.
                shtKobetsuHo1.Redraw = False
                ' KeyAction is called with KambenDefultRows both here and again in Finally, so the
                ' grid gets the same call before and after filling, even if filling throws.
                shtKobetsuHo1.KeyAction(KambenDefultRows)

                ' 集計値のクリア
                shtKobetsuHo1.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, shtKobetsuHo1.MaxColumns - 1, shtKobetsuHo1.MaxRows - 1))

                ' 個数調整
                If isPageSelect AndAlso shtKobetsuHo1.MaxRows < (dataMesai.Length * 2) Then
                    ' 明細行を追加する ※二行１データの為データ数２倍
                    shtKobetsuHo1.MaxRows = dataMesai.Length * 2

                    ' 合計行
                    For i As Integer = KobetsuSonotaDefultRows To shtKobetsuHo1.MaxRows - 2 Step 2
                        ' Copies the first row pair (all columns, rows 0 to 1) onto each added
                        ' pair, starting at KobetsuSonotaDefultRows. New rows take the cells of
                        ' the first pair; the grid only grows here and never shrinks.
                        shtKobetsuHo1.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtKobetsuHo1.MaxColumns - 1, 1), New GrapeCity.Win.ElTabelle.Position(0, i), GrapeCity.Win.ElTabelle.DataTransferMode.Cells)
                    Next

                    ' Called only after rows were added, so the controller sets up the cells of
                    ' the copied pairs.
                    shtKobetsuHo1.Controller.InitCell()
                End If

                ' Record i fills the upper row of its pair. For example, three records land on
                ' rows 0, 2 and 4 of a six-row grid, and rows 1, 3 and 5 are not written.
                For i As Integer = 0 To dataMesai.Length - 1
                    Dim data As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow = DirectCast(dataMesai(i), HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow)
                    With data
                        ' データセット
                        HtsCommon.SetNValue(shtKobetsuHo1, New GrapeCity.Win.ElTabelle.Position(0, (i * 2)), .NShotokuKbn)
                        ' Columns 0 to 8 of the upper row take the record's fields in order;
                        ' column 7 is the deduction amount whose result and write-only state are
                        ' set below.
                        HtsCommon.SetNValue(shtKobetsuHo1, New GrapeCity.Win.ElTabelle.Position(1, (i * 2)), .NMeigaraName)
                        HtsCommon.SetNValue(shtKobetsuHo1, New GrapeCity.Win.ElTabelle.Position(2, (i * 2)), .NShunyuKin)
                        HtsCommon.SetNValue(shtKobetsuHo1, New GrapeCity.Win.ElTabelle.Position(3, (i * 2)), .NKazeiShotokuZei)
                        HtsCommon.SetNValue(shtKobetsuHo1, New GrapeCity.Win.ElTabelle.Position(4, (i * 2)), .NCalcBasicTsuki)
                        HtsCommon.SetNValue(shtKobetsuHo1, New GrapeCity.Win.ElTabelle.Position(5, (i * 2)), .NGamponShoyuTsuki)
                        HtsCommon.SetNValue(shtKobetsuHo1, New GrapeCity.Win.ElTabelle.Position(6, (i * 2)), .NShoyuKikanRate)
                        HtsCommon.SetNValue(shtKobetsuHo1, New GrapeCity.Win.ElTabelle.Position(7, (i * 2)), .NKojoShotokuZei)
                        HtsCommon.SetNValue(shtKobetsuHo1, New GrapeCity.Win.ElTabelle.Position(8, (i * 2)), .NInyoKbn)

                        ' 初期化 or 手入力
                        If isPageSelect Then
                            ' The check keeps SetResultCell from being called again on a cell that
                            ' is already marked as a result cell.
                            If Not shtKobetsuHo1.Controller.IsResultCell(New GrapeCity.Win.ElTabelle.Position(7, (i * 2))) Then
                                shtKobetsuHo1.Controller.SetResultCell(New GrapeCity.Win.ElTabelle.Position(7, (i * 2)), True)
                            End If
                            ' The write-only state mirrors KojoShotokuZeiKbn, the same
                            ' cell-state-to-flag link that GetDataKambenMeisai reads back with
                            ' IsCellWriteOnly.
                            shtKobetsuHo1.Controller.SetCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(7, (i * 2)), .KojoShotokuZeiKbn)
                        End If

                    End With
                Next

                ' 旧様式の場合は格安ソフト データ取込みを使用するときの為にダミーセル出力
                Dim KAKUYASU_NumOfRecord As Integer = 4
                ' Dummy cells are only prepared during page selection, and only when fewer than
                ' four records exist.
                If isPageSelect Then
                    If dataMesai.Length < KAKUYASU_NumOfRecord Then
                        ' Pads up to four record slots. For example, with one record, i runs 1 to
                        ' 3, so column 7 of rows 2, 4 and 6 becomes a result cell that is not
                        ' write-only.
                        For i As Integer = dataMesai.Length To KAKUYASU_NumOfRecord - 1
                            If Not shtKobetsuHo1.Controller.IsResultCell(New GrapeCity.Win.ElTabelle.Position(7, (i * 2))) Then
                                shtKobetsuHo1.Controller.SetResultCell(New GrapeCity.Win.ElTabelle.Position(7, (i * 2)), True)
                            End If
                            shtKobetsuHo1.Controller.SetCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(7, (i * 2)), False)
                        Next
                    End If
                End If

            Finally
                ' Runs whether or not filling succeeded, so the grid is never left with redraw
                ' switched off.
                shtKobetsuHo1.Redraw = True
                shtKobetsuHo1.KeyAction(KambenDefultRows)
            End Try
        End If
    End Sub

    '************************************************************************
    ' ■内訳書のその他の控除の金額の内訳書
    '************************************************************************
    ''' <summary>
    ''' 内訳書のその他の控除の金額の内訳書
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択処理フラグ</param>
    ''' <remarks></remarks>
    Private Sub SetDataOtherMeisai(ByVal isPageSelect As Boolean)
        ' Same read as the Kobetsu method: all rows of the other-deduction table, sorted by
        ' MeisaiID.
        Dim dataMesai As DataRow() = _
           ShinkokushoInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Select("", "MeisaiID")

        ' With no rows the grid is not cleared, but the Else branch still applies the default era.
        If 0 < dataMesai.Length Then
            Try
                ' Redraw is suspended during the fill and always restored in Finally.
                shtSonota1.Redraw = False
                shtSonota1.KeyAction(KambenDefultRows)

                ' 集計値のクリア
                shtSonota1.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, shtSonota1.MaxColumns - 1, shtSonota1.MaxRows - 1))

                ' 個数調整
                If isPageSelect AndAlso shtSonota1.MaxRows < (dataMesai.Length * 2) Then
                    ' 明細行を追加する ※二行１データの為データ数２倍
                    shtSonota1.MaxRows = dataMesai.Length * 2

                    ' 合計行
                    For i As Integer = KobetsuSonotaDefultRows To shtSonota1.MaxRows - 2 Step 2
                        ' Row pairs from KobetsuSonotaDefultRows onward get a copy of the cells in
                        ' rows 0 to 1, across all columns.
                        shtSonota1.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtSonota1.MaxColumns - 1, 1), New GrapeCity.Win.ElTabelle.Position(0, i), GrapeCity.Win.ElTabelle.DataTransferMode.Cells)
                    Next

                    ' Initialises the controller's cell state after the grid has grown.
                    shtSonota1.Controller.InitCell()
                End If

                ' Unlike the Kobetsu grid, no result-cell or write-only state is set here, and
                ' there is no padding to a minimum record count.
                For i As Integer = 0 To dataMesai.Length - 1
                    Dim data As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow = _
                       DirectCast(dataMesai(i), HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow)
                    With data
                        ' データセット
                        HtsCommon.SetNValue(shtSonota1, New GrapeCity.Win.ElTabelle.Position(0, (i * 2)), .NHojinName)
                        HtsCommon.SetNValue(shtSonota1, New GrapeCity.Win.ElTabelle.Position(1, (i * 2)), .NAddress)
                        ' The payment date is split over several cells of row i*2: columns 2, 3, 5
                        ' and 7 take its parts, and m_DefaultEra is passed along as the era.
                        ' Because of this, the amounts after it start at column 9.
                        HtsCommon.SetNDateValue(shtSonota1, .NShiharaiDate, (i * 2), 2, 3, 5, 7, m_DefaultEra)
                        HtsCommon.SetNValue(shtSonota1, New GrapeCity.Win.ElTabelle.Position(9, (i * 2)), .NShunyuKin)
                        HtsCommon.SetNValue(shtSonota1, New GrapeCity.Win.ElTabelle.Position(10, (i * 2)), .NKojoShotokuZei)
                        ' Columns 9 to 11 take the income amount, the deducted tax and the remarks
                        ' field.
                        HtsCommon.SetNValue(shtSonota1, New GrapeCity.Win.ElTabelle.Position(11, (i * 2)), .NSanko)
                    End With
                Next

                ' デフォルト元号の設定
                SetDefaultEra(shtSonota1, -1)

            Finally
                ' Restores repainting and repeats the KeyAction call from before the fill, even if
                ' filling failed.
                shtSonota1.Redraw = True
                shtSonota1.KeyAction(KambenDefultRows)
            End Try
        Else
            ' デフォルト元号の設定
            SetDefaultEra(shtSonota1, -1)
        End If
    End Sub

    ''' <summary>
    ''' 内訳書（明細）の金額情報をクライアントデータオブジェクトに格納します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        '保守モード時はここで抜ける
        If IsSettingData Then
            ' Returning here leaves the dataset unchanged, so values loaded during setting mode
            ' are not overwritten by the controls.
            Return
        End If

        ' Getdata
        GetDataBeppyo()
    End Sub

    ''' <summary>
    ''' 様式計算書部分の情報をクライアントデータオブジェクトに格納します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataBeppyo()
        '保守モード時はここで抜ける
        If IsSettingData Then
            ' GetDataBeppyo checks the flag itself, so the guard also holds when the method is
            ' called directly and not through GetData.
            Return
        End If


        'クライアントデータオブジェクト更新情報設定
        With ShinkokushoInputData.HtsB06x01Data.M_HtsB06x01(0)
            '公社債・預貯金　収入金額
            .NKoshasaiYochokinShunyuKin1 = HtsCommon.GetNValue(txtKoshasaiYochokinShunyuKin1)
            '公社債・預貯金　所得税額
            .NKoshasaiYochokinKazeiShotokuZei1 = HtsCommon.GetNValue(txtKoshasaiYochokinKazeiShotokuZei1)
            ' View値を認容額にセットする
            .NReikiHaitoShunyu1 = HtsCommon.GetNValue(txtReikiHaitoShunyu1)
            '手入力区分　令喜配当収入金額
            .ReikiHaitoShunyu1Kbn = txtReikiHaitoShunyu1.IsOverWrite
            ' View値を認容額にセットする
            .NReikiHaitoKazeiShotoku1 = HtsCommon.GetNValue(txtReikiHaitoKazeiShotoku1)
            '手入力区分　令喜配当所得
            .ReikiHaitoKazeiShotoku1Kbn = txtReikiHaitoKazeiShotoku1.IsOverWrite
            ' View値を認容額にセットする
            .NReikiHaitoKojoShotoku1 = HtsCommon.GetNValue(txtReikiHaitoKojoShotoku1)
            '手入力区分　令喜配当控除後所得
            .ReikiHaitoKojoShotoku1Kbn = txtReikiHaitoKojoShotoku1.IsOverWrite
            '信託収益の収入金額（内書）
            .NShintakuShuekiShunyuUchi1 = HtsCommon.GetNValue(txtShintakuShuekiShunyuUchi1)
            '信託収益の所得（内書）
            .NShintakuShuekiKazeiShotokuUchi1 = HtsCommon.GetNValue(txtShintakuShuekiKazeiShotokuUchi1)
            '信託収益の控除後所得（内書）
            .NShintakuShuekiKojoShotokuUchi1 = HtsCommon.GetNValue(txtShintakuShuekiKojoShotokuUchi1)
            ' View値を認容額にセットする
            .NShintakuShuekiShunyu1 = HtsCommon.GetNValue(txtShintakuShuekiShunyu1)
            '手入力区分　信託収益の収入金額
            .ShintakuShuekiShunyu1Kbn = txtShintakuShuekiShunyu1.IsOverWrite
            ' View値を認容額にセットする
            .NShintakuShuekiKazeiShotoku1 = HtsCommon.GetNValue(txtShintakuShuekiKazeiShotoku1)
            '手入力区分　信託収益の所得
            .ShintakuShuekiKazeiShotoku1Kbn = txtShintakuShuekiKazeiShotoku1.IsOverWrite
            ' View値を認容額にセットする
            .NShintakuShuekiKojoShotoku1 = HtsCommon.GetNValue(txtShintakuShuekiKojoShotoku1)
            '手入力区分　信託収益の控除後所得
            .ShintakuShuekiKojoShotoku1Kbn = txtShintakuShuekiKojoShotoku1.IsOverWrite
            ' View値を認容額にセットする
            .NWaribikisaiShunyu1 = HtsCommon.GetNValue(txtWaribikisaiShunyu1)
            '手入力区分　割引債の収入金額
            .WaribikisaiShunyu1Kbn = txtWaribikisaiShunyu1.IsOverWrite
            ' View値を認容額にセットする
            .NWaribikisaiKazeiShotoku1 = HtsCommon.GetNValue(txtWaribikisaiKazeiShotoku1)
            '手入力区分　割引債の所得
            .WaribikisaiKazeiShotoku1Kbn = txtWaribikisaiKazeiShotoku1.IsOverWrite
            ' View値を認容額にセットする
            .NWaribikisaiKojoShotoku1 = HtsCommon.GetNValue(txtWaribikisaiKojoShotoku1)
            '手入力区分　割引債の控除後所得
            .WaribikisaiKojoShotoku1Kbn = txtWaribikisaiKojoShotoku1.IsOverWrite
            ' 控除所得計（内書）
            .NKojoShotokuTotal1Uchi = HtsCommon.GetNValue(txtKojoShotokuTotal1Uchi)
        End With
    End Sub


    '************************************************************************
    ' ■Methods
    '************************************************************************
    ''' <summary>
    ''' 内訳書（明細）の金額情報をクライアントデータオブジェクトに格納します。
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択処理フラグ</param>
    ''' <remarks></remarks>
    Private Sub GetMeisaiData(ByVal isPageSelect As Boolean)
        '保守モード時はここで抜ける
        If IsSettingData Then
            ' Skips all three detail rebuilds, so the detail tables keep their current rows.
            Return
        End If

        ' 簡便法
        GetDataKambenMeisai(isPageSelect)

        ' 個別法
        GetDataKobetsuMeisai(isPageSelect)

        ' その他
        GetDataOtherMeisai(isPageSelect)
    End Sub

    ''' <summary>
    ''' 内訳書（簡便法）の金額情報をクライアントデータオブジェクトに格納します。
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択処理フラグ</param>
    ''' <remarks></remarks>
    Private Sub GetDataKambenMeisai(ByVal isPageSelect As Boolean)
        'クライアントデータオブジェクト更新情報設定
        '簡便法の明細データを全件削除
        ShinkokushoInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Clear()

        ' MeisaiID is renumbered from 0 for each saved record, so skipped blank pairs leave no
        ' gaps. For example, if pairs at rows 0 and 4 are filled and row 2 is blank, they save as
        ' MeisaiID 0 and 1.
        Dim MeisaiID As Integer = 0
        ' Steps through the upper row of each pair. With 6 rows, i is 0, 2 and 4; with 7 rows, i
        ' is still 0, 2 and 4, and the last unpaired row is not read.
        For i As Integer = 0 To shtKanbenHo1.Rows.Count - 2 Step 2
            ' Blank pairs are dropped only during page selection; otherwise every pair is saved,
            ' blank ones included.
            If Not isPageSelect OrElse Not IsBlankRow(shtKanbenHo1, i) Then
                '簡便法の明細データを１件追加
                Dim data As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow = ShinkokushoInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.NewM_HtsB06x01KambenMeisaiRow()
                With data
                    ' Each row is tagged with the current office and client IDs taken from
                    ' UserContext.
                    .JimushoID = UserContext.JimushoID
                    .NaibuID = UserContext.Komonsaki.NaibuID
                    .MeisaiID = MeisaiID

                    ' 所得区分
                    .NShotokuKbn = HtsCommon.GetNValue(shtKanbenHo1, New GrapeCity.Win.ElTabelle.Position(0, i))
                    ' 銘柄の名称
                    .NMeigaraName = HtsCommon.GetNValue(shtKanbenHo1, New GrapeCity.Win.ElTabelle.Position(1, i))
                    ' 収入金額
                    .NShunyuKin = HtsCommon.GetNValue(shtKanbenHo1, New GrapeCity.Win.ElTabelle.Position(2, i))
                    ' 所得税及び復興特別所得税の額
                    .NKazeiShotokuZei = HtsCommon.GetNValue(shtKanbenHo1, New GrapeCity.Win.ElTabelle.Position(3, i))
                    ' 期末の元本数
                    .NKimatsuGamponSu = HtsCommon.GetNValue(shtKanbenHo1, New GrapeCity.Win.ElTabelle.Position(4, i))
                    ' 期首の元本数
                    .NKishuGamponSu = HtsCommon.GetNValue(shtKanbenHo1, New GrapeCity.Win.ElTabelle.Position(5, i))
                    ' 月割り区分
                    .NTsukiwariKbn = HtsCommon.GetNValue(shtKanbenHo1, New GrapeCity.Win.ElTabelle.Position(6, i))
                    ' 差引元本月割り額
                    .NSashihikiGamponTsukiwari = HtsCommon.GetNValue(shtKanbenHo1, New GrapeCity.Win.ElTabelle.Position(7, i))
                    ' 控除を受ける所得税額
                    .NKojoShotokuZei = HtsCommon.GetNValue(shtKanbenHo1, New GrapeCity.Win.ElTabelle.Position(9, i))
                    ' 認容区分
                    .NInyoKbn = HtsCommon.GetNValue(shtKanbenHo1, New GrapeCity.Win.ElTabelle.Position(10, i))

                    ' 差引元本月割り額 手入力区分
                    If shtKanbenHo1.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(7, i)) Then
                        ' A write-only cell is recorded as a hand-entered amount; column 8 is not
                        ' read into the row at all.
                        .SashihikiGamponTsukiwariKbn = True
                    Else
                        .SashihikiGamponTsukiwariKbn = False
                    End If
                    ' 控除を受ける所得税額 手入力区分
                    If shtKanbenHo1.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(9, i)) Then
                        ' Same rule for column 9. Together these flags let SetData methods restore
                        ' the write-only state on the next load.
                        .KojoShotokuZeiKbn = True
                    Else
                        .KojoShotokuZeiKbn = False
                    End If

                End With
                ' The row is added only after all its fields are set, and the table was emptied at
                ' the start, so the table ends up holding just the pairs read on this call.
                ShinkokushoInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.AddM_HtsB06x01KambenMeisaiRow(data)

                MeisaiID += 1
            End If
        Next

    End Sub

#End Region
End Class
