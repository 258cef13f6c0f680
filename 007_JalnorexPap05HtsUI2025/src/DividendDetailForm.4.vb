' Copies the tax-form data held in ShinkokushoInputData between the data rows and this form's
' controls, in both directions. On load, SetDataHtsB08x01 fills the text boxes and the one-row
' total sheets from the single header row. Each detail loader first calls SetSheetPreSetData,
' which turns drawing off, clears the sheet and resizes it, then writes one sheet row per data row
' and turns drawing back on in a Finally block. On save, GetData does nothing while IsSettingData
' is True; otherwise it writes the header back, creating it if missing, then each detail sheet.
' The detail table shown here is rebuilt from scratch on each save, with UserContext supplying the
' office and client IDs.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB08x01
    Inherits frmHtsTreePageBase

#Region "▼データ設定処理"

    ''' <summary>
    ''' データを画面に設定する
    ''' </summary>
    Private Sub SetDataHtsB08x01()
        ' With no header row there is nothing to show, so the controls keep whatever they already
        ' hold; only row 0 is ever read.
        If 0 = ShinkokushoInputData.HtsB08x01Data.M_HtsB08x01.Count Then
            Return
        End If

        With ShinkokushoInputData.HtsB08x01Data.M_HtsB08x01(0)

            'Ⅰ 1　連結子法人からの受取配当等、個別帰属額及び賦課金の額の計算
            HtsCommon.SetNValue(txtKogaishaHaitoGaku, .NKogaishaHaitoGaku)
            HtsCommon.SetNValue(txtKanrenHojinHaitoGaku, .NKanrenHojinHaitoGaku)
            HtsCommon.SetNValue(txtOtherHaitoGaku, .NOtherHaitoGaku)
            HtsCommon.SetNValue(txtHishihaiHaitoGaku, .NHishihaiHaitoGaku)
            HtsCommon.SetNValue(txtEkikinFusannyuGaku, .NEkikinFusannyuGaku)
            ' The override state of this box comes from the row's flag; GetDataHtsB08x01 later
            ' writes the box's IsOverWrite back to NEkikinFusannyuGakuKbn.
            txtEkikinFusannyuGaku.IsOverWrite = .EkikinFusannyuGakuKbn
            HtsCommon.SetNValue(txtRenketsuHaitoTotal, .NRenketsuHaitoTotal)

            'Ⅱ 1　個別控除額の計算（連結子法人株式等に係る個別控除額）
            HtsCommon.SetNValue(txtTokiShiharaiRishiGaku, .NTokiShiharaiRishiGaku)
            HtsCommon.SetNValue(txtFusaiSonkinSannyuGaku, .NFusaiSonkinSannyuGaku)
            HtsCommon.SetNValue(txtChokaSonkinSannyuGaku, .NChokaSonkinSannyuGaku)
            HtsCommon.SetNValue(txtShiharaiRishiTotal, .NShiharaiRishiTotal)

            'Ⅱ 1　個別控除額の計算（その他株式に係る個別控除額）
            HtsCommon.SetNValue(dgdKankeiMeisaiTotal, New MPosition(0, 10, 0), .NKankeiHaitoTotal)    '剰余金等の分配額等
            ' The total sheets have a single row, so row is always 0 and the columns are literal
            ' numbers rather than the ColumnIndex enums the detail sheets use.
            HtsCommon.SetNValue(dgdKankeiMeisaiTotal, New MPosition(0, 11, 0), .NKankeiEkiSannyuTotal)     '益金算入額
            HtsCommon.SetNValue(dgdKankeiMeisaiTotal, New MPosition(0, 12, 0), .NKankeiEkiFusannyuTotal)     '益金不算入額
            HtsCommon.SetNValue(dgdKankeiMeisaiTotal, New MPosition(0, 13, 0), .NKankeiEkiFusannyuGakuHigaitoRateTotal)
            HtsCommon.SetNValue(dgdKankeiMeisaiTotal, New MPosition(0, 14, 0), .NKankeiEkiFusannyuGakuRateTotal)   '益金不算入割合
            HtsCommon.SetNValue(dgdKankeiMeisaiTotal, New MPosition(0, 15, 0), .NKankeiRishiSotoGakuTotal)
            HtsCommon.SetNValue(dgdKankeiMeisaiTotal, New MPosition(0, 16, 0), .NKankeiRishiKojoHaitoGakuTotal)

            ' The other-shares total sheet has only three total columns, at 3, 4 and 5.
            HtsCommon.SetNValue(dgdOtherMeisaiTotal, New MPosition(0, 3, 0), .NOtherHaitoTotal)
            HtsCommon.SetNValue(dgdOtherMeisaiTotal, New MPosition(0, 4, 0), .NOtherEkiSannyuTotal)
            HtsCommon.SetNValue(dgdOtherMeisaiTotal, New MPosition(0, 5, 0), .NOtherEkiFusannyuTotal)

            'Ⅱ 1　個別控除額の計算（非支配目的株式等に係る個別控除額）
            HtsCommon.SetNValue(dgdHishihaiMeisaiTotal, New MPosition(0, 10, 0), .NHishihaiHaitoTotal)
            HtsCommon.SetNValue(dgdHishihaiMeisaiTotal, New MPosition(0, 11, 0), .NHishihaiEkiSannyuTotal)
            HtsCommon.SetNValue(dgdHishihaiMeisaiTotal, New MPosition(0, 12, 0), .NHishihaiEkiFusannyuTotal)

            ' The label depends on the related-shares excluded total: when it is 0 the label is
            ' blank whatever the flag; otherwise it reads 適用 when RishiKojoGakuCalcKbn is True and
            ' 不適用 when it is False.
            If ShinkokushoInputData.HtsB08x01Data.M_HtsB08x01(0).KankeiEkiFusannyuTotal <> 0 Then   '関係株式合計益金不算入額
                If .RishiKojoGakuCalcKbn = True Then
                    txtRishiKojoGakuCalcKbn.DBValue = "適用"
                Else
                    txtRishiKojoGakuCalcKbn.DBValue = "不適用"
                End If
            Else
                txtRishiKojoGakuCalcKbn.DBValue = String.Empty
            End If

        End With

    End Sub

    ''' <summary>
    ''' 連結子法人からの受取配当等、個別帰属額及び賦課金の額の計算明細
    ''' </summary>
    Private Sub SetDataRenketsuMeisai()
        'グリッドセット時はセル非表示に(日付がおちるバグあるため)
        Try
            'プリセット挿入
            SetSheetPreSetData(dgdRenketsuMeisai, ShinkokushoInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Count)

            ' Data row i is written to sheet row i, so the sheet shows the rows in table order.
            For i As Integer = 0 To ShinkokushoInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Count - 1

                With ShinkokushoInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai(i)

                    Dim row As Integer = i

                    'Ⅰ 1　連結子法人からの受取配当等、個別帰属額及び賦課金の額の計算明細
                    HtsCommon.SetNValue(dgdRenketsuMeisai, New MPosition(row, RenketsuColumnIndex.Name, 0), .NRenketsuName)
                    HtsCommon.SetNValue(dgdRenketsuMeisai, New MPosition(row, RenketsuColumnIndex.Address, 0), .NRenketsuAddress)
                    ' GetDataRenketsuMeisai reads dates back with the same argument set; only the
                    ' last argument differs, 0 for the From date and 1 for the To date.
                    HtsCommon.SetNDateValue(dgdRenketsuMeisai, .NRenketsuHaitoKeisanKikanFrom, row, 2, 3, 5, 7, 0)
                    HtsCommon.SetNDateValue(dgdRenketsuMeisai, .NRenketsuHaitoKeisanKikanTo, row, 2, 3, 5, 7, 1)
                    HtsCommon.SetNValue(dgdRenketsuMeisai, New MPosition(row, RenketsuColumnIndex.HaitoGaku, 0), .NRenketsuHaitoGaku)

                End With

            Next

        Finally
            ' Redraw was turned off inside SetSheetPreSetData; restoring it in Finally keeps the
            ' sheet drawing even if a write in the loop throws.
            dgdRenketsuMeisai.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' 関係株式明細
    ''' </summary>
    Private Sub SetDataKankeiMeisai()
        'グリッドセット時はセル非表示に(日付がおちるバグあるため)
        Try
            'プリセット挿入
            SetSheetPreSetData(dgdKankeiMeisai, ShinkokushoInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Count)

            For i As Integer = 0 To ShinkokushoInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Count - 1

                With ShinkokushoInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai(i)

                    Dim row As Integer = i

                    'Ⅱ 1　個別控除額の計算（その他株式に係る個別控除額）関係株式
                    HtsCommon.SetNValue(dgdKankeiMeisai, New MPosition(row, KankeiColumnIndex.Name, 0), .NKankeiName)
                    HtsCommon.SetNValue(dgdKankeiMeisai, New MPosition(row, KankeiColumnIndex.Address, 0), .NKankeiAddress)
                    HtsCommon.SetNDateValue(dgdKankeiMeisai, .NKankeiHoyuKikanFrom, row, 2, 3, 5, 7, 0)
                    HtsCommon.SetNDateValue(dgdKankeiMeisai, .NKankeiHoyuKikanTo, row, 2, 3, 5, 7, 1)
                    ' Trailing whitespace is removed from the holding rate before it is shown; the
                    ' other-shares and non-controlling sheets do the same with their rates.
                    HtsCommon.SetNValue(dgdKankeiMeisai, New MPosition(row, KankeiColumnIndex.HoyuRate, 0), .KankeiHoyuRate.TrimEnd())
                    HtsCommon.SetNValue(dgdKankeiMeisai, New MPosition(row, KankeiColumnIndex.HaitoGaku, 0), .NKankeiHaitoGaku)
                    HtsCommon.SetNValue(dgdKankeiMeisai, New MPosition(row, KankeiColumnIndex.EkiSannyuGaku, 0), .NKankeiEkiSannyuGaku)
                    HtsCommon.SetNValue(dgdKankeiMeisai, New MPosition(row, KankeiColumnIndex.EkiFusannyuGaku, 0), .NKankeiEkiFusannyuGaku)
                    HtsCommon.SetNValue(dgdKankeiMeisai, New MPosition(row, KankeiColumnIndex.KankeiEkiFusannyuGakuHigaitoRate, 0), .NKankeiEkiFusannyuGakuHigaitoRate)
                    HtsCommon.SetNValue(dgdKankeiMeisai, New MPosition(row, KankeiColumnIndex.KankeiEkiFusannyuGakuRate, 0), .NKankeiEkiFusannyuGakuRate)
                    HtsCommon.SetNValue(dgdKankeiMeisai, New MPosition(row, KankeiColumnIndex.KankeiRishiSotoGaku, 0), .NKankeiRishiSotoGaku)
                    HtsCommon.SetNValue(dgdKankeiMeisai, New MPosition(row, KankeiColumnIndex.KankeiRishiKojoHaitoGaku, 0), .NKankeiRishiKojoHaitoGaku)

                End With

            Next

        Finally
            ' Turns drawing back on after SetSheetPreSetData disabled it, whether or not the loop
            ' finished.
            dgdKankeiMeisai.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' その他株式明細
    ''' </summary>
    Private Sub SetDataOtherMeisai()
        'グリッドセット時はセル非表示に(日付がおちるバグあるため)
        Try
            'プリセット挿入
            SetSheetPreSetData(dgdOtherMeisai, ShinkokushoInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Count)

            ' Same pattern as the related-shares loader, but these rows carry no date columns.
            For i As Integer = 0 To ShinkokushoInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Count - 1

                With ShinkokushoInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai(i)

                    Dim row As Integer = i

                    'Ⅱ 1　個別控除額の計算（その他株式に係る個別控除額）その他株式
                    HtsCommon.SetNValue(dgdOtherMeisai, New MPosition(row, OtherColumnIndex.Name, 0), .NOtherName)
                    HtsCommon.SetNValue(dgdOtherMeisai, New MPosition(row, OtherColumnIndex.Address, 0), .NOtherAddress)
                    HtsCommon.SetNValue(dgdOtherMeisai, New MPosition(row, OtherColumnIndex.HoyuRate, 0), .OtherHoyuRate.TrimEnd())
                    HtsCommon.SetNValue(dgdOtherMeisai, New MPosition(row, OtherColumnIndex.HaitoGaku, 0), .NOtherHaitoGaku)
                    HtsCommon.SetNValue(dgdOtherMeisai, New MPosition(row, OtherColumnIndex.EkiSannyuGaku, 0), .NOtherEkiSannyuGaku)
                    HtsCommon.SetNValue(dgdOtherMeisai, New MPosition(row, OtherColumnIndex.EkiFusannyuGaku, 0), .NOtherEkiFusannyuGaku)

                End With

            Next

        Finally
            ' Turns drawing back on after SetSheetPreSetData disabled it, whether or not the loop
            ' finished.
            dgdOtherMeisai.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 非支配目的株式等明細
    ''' </summary>
    Private Sub SetDataHishihaiMeisai()
        'グリッドセット時はセル非表示に(日付がおちるバグあるため)
        Try
            'プリセット挿入
            SetSheetPreSetData(dgdHishihaiMeisai, ShinkokushoInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Count)

            For i As Integer = 0 To ShinkokushoInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Count - 1

                With ShinkokushoInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai(i)

                    Dim row As Integer = i

                    'Ⅱ 1　個別控除額の計算（非支配目的株式等に係る個別控除額）
                    HtsCommon.SetNValue(dgdHishihaiMeisai, New MPosition(row, HishihaiColumnIndex.Name, 0), .NHishihaiName)
                    HtsCommon.SetNValue(dgdHishihaiMeisai, New MPosition(row, HishihaiColumnIndex.Address, 0), .NHishihaiAddress)
                    ' Rows here have one reference date, passed with the trailing argument 0.
                    HtsCommon.SetNDateValue(dgdHishihaiMeisai, .NHishihaiKijunbi, row, 2, 3, 5, 7, 0)
                    HtsCommon.SetNValue(dgdHishihaiMeisai, New MPosition(row, HishihaiColumnIndex.HoyuRate, 0), .HishihaiHoyuRate.TrimEnd())
                    HtsCommon.SetNValue(dgdHishihaiMeisai, New MPosition(row, HishihaiColumnIndex.HaitoGaku, 0), .NHishihaiHaitoGaku)
                    HtsCommon.SetNValue(dgdHishihaiMeisai, New MPosition(row, HishihaiColumnIndex.EkiSannyuGaku, 0), .NHishihaiEkiSannyuGaku)
                    HtsCommon.SetNValue(dgdHishihaiMeisai, New MPosition(row, HishihaiColumnIndex.EkiFusannyuGaku, 0), .NHishihaiEkiFusannyuGaku)

                End With

            Next

        Finally
            ' Turns drawing back on after SetSheetPreSetData disabled it, whether or not the loop
            ' finished.
            dgdHishihaiMeisai.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' シートにデータを設定する前準備
    ''' </summary>
    ''' <param name="dgd">明細シート</param>
    ''' <param name="setMeisaiCount">設定する明細行数</param>
    Private Sub SetSheetPreSetData(ByVal dgd As JalnorexMultiRowSheetEx, ByVal setMeisaiCount As Integer)

        ' The row count is saved before any change so the method can later tell whether the sheet
        ' was resized.
        Dim beforeMaxMRows As Integer = dgd.MaxMRows

        ' Drawing stays off until the calling loader's Finally block turns it back on.
        dgd.Redraw = False

        ' The active cell is moved one column back unless its editor is a NumberEditor; when the
        ' editor is missing, it is moved as well.
        If dgd.ActiveCell.Editor Is Nothing OrElse _
           TypeOf dgd.ActiveCell.Editor IsNot GrapeCity.Win.ElTabelle.Editors.NumberEditor Then
            dgd.KeyAction(MKeyAction.PrevColumn)
        End If

        ' Clearing empties every cell, so sheet rows beyond the incoming data stay blank.
        dgd.Clear()

        ' The sheet grows only when the data outnumbers MeisaiDefaultCount and the size differs.
        ' For example, with a default of 10, twelve data rows set MaxMRows to 12. Three data rows
        ' leave MaxMRows as it was, so a sheet that was grown earlier keeps its larger size.
        If MeisaiDefaultCount < setMeisaiCount AndAlso
           beforeMaxMRows <> setMeisaiCount Then

            dgd.MaxMRows = setMeisaiCount

        End If
        ' Cell initialization runs only when the row count actually changed.
        If beforeMaxMRows <> dgd.MaxMRows Then
            ' When the sheet has focus, focus moves to btnAffirmation before InitCell and returns
            ' to the sheet afterwards; otherwise InitCell runs with focus left where it is.
            If Me.ActiveControl Is dgd Then
                Me.btnAffirmation.Focus()
                dgd.Controller.InitCell()
                dgd.Select()
            Else
                dgd.Controller.InitCell()
            End If
        End If

    End Sub


#End Region

#Region "▼データ取得処理"

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    Private Sub GetData(ByVal isPageSelect As Boolean)

        ' While IsSettingData is True, nothing is read back from the screen.
        If IsSettingData = True Then Return

        ' The header row is written first, then the four detail sheets, each told whether this is
        ' a page selection.
        Call GetDataHtsB08x01()

        Call GetDataRenketsuMeisai(isPageSelect)
        Call GetDataKankeiMeisai(isPageSelect) '関係株式明細データ
        Call GetDataOtherMeisai(isPageSelect)
        Call GetDataHishihaiMeisai(isPageSelect)

    End Sub

    ''' <summary>
    ''' Writes the header controls into the first M_HtsB08x01 row, creating it if the table is
    ''' empty. The total boxes and the calc-type label are not read back.
    ''' </summary>
    Private Sub GetDataHtsB08x01()
        Dim isNew As Boolean = False

        Dim r As HtsB08x01Data.M_HtsB08x01Row

        '登録されているデータが取得できない場合は新規行を追加

        If 0 = ShinkokushoInputData.HtsB08x01Data.M_HtsB08x01.Count Then
            isNew = True
            ' A new row gets its office and client IDs from UserContext so it belongs to the
            ' current client.
            r = ShinkokushoInputData.HtsB08x01Data.M_HtsB08x01.NewM_HtsB08x01Row()
            r.JimushoID = UserContext.JimushoID
            r.NaibuID = UserContext.Komonsaki.NaibuID
        Else
            r = ShinkokushoInputData.HtsB08x01Data.M_HtsB08x01(0)
        End If

        With r
            'Ⅰ 1　連結子法人からの受取配当等、個別帰属額及び賦課金の額の計算
            .NKogaishaHaitoGaku = HtsCommon.GetNValue(txtKogaishaHaitoGaku)
            .NKanrenHojinHaitoGaku = HtsCommon.GetNValue(txtKanrenHojinHaitoGaku)
            .NOtherHaitoGaku = HtsCommon.GetNValue(txtOtherHaitoGaku)
            .NHishihaiHaitoGaku = HtsCommon.GetNValue(txtHishihaiHaitoGaku)
            .NEkikinFusannyuGaku = HtsCommon.GetNValue(txtEkikinFusannyuGaku)
            .NEkikinFusannyuGakuKbn = txtEkikinFusannyuGaku.IsOverWrite
            'Ⅱ 1　個別控除額の計算（連結子法人株式等に係る個別控除額
            .NTokiShiharaiRishiGaku = txtTokiShiharaiRishiGaku.DBValue     '当期の支払利子額の合計額
            .NFusaiSonkinSannyuGaku = txtFusaiSonkinSannyuGaku.DBValue      '非適格合併等に係る株主等の所有株式等に対応する部分の金額を加算した金額
            .NChokaSonkinSannyuGaku = txtChokaSonkinSannyuGaku.DBValue      '長期保有割合が 1/2 以下である自己保有株式等に対する支払利子額を加算した金額
        End With

        ' A new row is added to the table only after its fields are filled; an existing row is
        ' edited in place and needs no add.
        If isNew = True Then
            ShinkokushoInputData.HtsB08x01Data.M_HtsB08x01.AddM_HtsB08x01Row(r)
        End If

    End Sub

    ''' <summary>
    ''' 連結子法人からの受取配当等、個別帰属額及び賦課金の額の計算
    ''' </summary>
    Private Sub GetDataRenketsuMeisai(ByVal isPageSelect As Boolean)
        ' The active cell is moved unconditionally before reading, unlike SetSheetPreSetData,
        ' which skips the move for number editors.
        dgdRenketsuMeisai.KeyAction(MKeyAction.PrevColumn)
        ' The table is emptied and rebuilt from the sheet, so every detail row is replaced on each
        ' save.
        ShinkokushoInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Clear()

        Dim index As Integer = 0

        For i As Integer = 0 To dgdRenketsuMeisai.MaxMRows - 1
            ' Blank rows are dropped only on a page selection; otherwise every sheet row up to
            ' MaxMRows is saved, including empty ones.
            If isPageSelect AndAlso IsBlankRowRenketsu(i) Then Continue For

            Dim r As HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisaiRow
            r = ShinkokushoInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.NewM_HtsB08x01RenketsuMeisaiRow()
            r.JimushoID = UserContext.JimushoID
            r.NaibuID = UserContext.Komonsaki.NaibuID
            ' MeisaiID counts only the rows kept, so IDs stay consecutive. For example, if sheet
            ' rows 0 and 2 are filled, row 1 is blank and isPageSelect is True, the saved rows get
            ' IDs 0 and 1.
            r.MeisaiID = index

            With r
                'Ⅰ 1　連結子法人からの受取配当等、個別帰属額及び賦課金の額の計算明細
                .NRenketsuName = HtsCommon.GetNValue(dgdRenketsuMeisai, New MPosition(i, RenketsuColumnIndex.Name, 0))
                .NRenketsuAddress = HtsCommon.GetNValue(dgdRenketsuMeisai, New MPosition(i, RenketsuColumnIndex.Address, 0))
                .NRenketsuHaitoKeisanKikanFrom = HtsCommon.GetNDateValue(dgdRenketsuMeisai, i, 2, 3, 5, 7, 0)
                .NRenketsuHaitoKeisanKikanTo = HtsCommon.GetNDateValue(dgdRenketsuMeisai, i, 2, 3, 5, 7, 1)
                .NRenketsuHaitoGaku = HtsCommon.GetNValue(dgdRenketsuMeisai, New MPosition(i, RenketsuColumnIndex.HaitoGaku, 0))
            End With

            ' Each row is added once its fields are filled, and the next kept row gets the
            ' following ID.
            ShinkokushoInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.AddM_HtsB08x01RenketsuMeisaiRow(r)
            index += 1
        Next

    End Sub

#End Region

End Class
