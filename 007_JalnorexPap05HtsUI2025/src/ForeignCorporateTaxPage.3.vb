' Moves values between numeric editor controls, two detail sheets and the rows of the page's data
' tables, and drives the page's calculation. Each control's column name comes from its control
' name with "txt" removed: the Show methods copy DataRow fields into controls and sheets, and the
' Get methods copy them back. SaveData gathers the editors and both sheets into the shared data.
' CalcBeppyo first calls SaveData, then sends the whole input data through a calculation gateway,
' merges the results and calls ShowData. The order matters because the calculation reads only what
' SaveData has already written.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x02
    Inherits frmHtsTreePageBase

#Region "コントロールの宣言"

#End Region


    ''' <summary>
    ''' Column positions used by both detail sheets. Koban (index 1) is never cleared, filled or
    ''' read by ShowMeisaiData or GetMeisaiData.
    ''' </summary>
    Private Enum KasanGensanSheetColumnIndex
        Name = 0
        Koban
        KokugaiShotoku
        HikazeiShotoku
    End Enum

    ''' <summary>
    ''' JalnorexNumericEditorのコントロールにデータをセット
    ''' </summary>
    ''' <param name="targetControls">データセットの対象となるコントロール</param>
    ''' <param name="sourceDataRow">HtsB06x02Dataから１レコード</param>
    Protected Sub ShowDataToJalnorexNumericEditor(ByVal targetControls As JalnorexNumericEditor(), ByVal sourceDataRow As DataRow)
        For Each targetControl As JalnorexNumericEditor In targetControls
            ' Every "txt" in the name is removed, not only a leading one, so control "txtZeigaku"
            ' reads column "Zeigaku". A name with no matching column makes the DataRow indexer
            ' throw.
            HtsCommon.SetNValue(targetControl, sourceDataRow(targetControl.Name.Replace("txt", String.Empty)))
        Next
    End Sub

    ''' <summary>
    ''' JalnorexResultNumericEditorのコントロールにデータをセット
    ''' </summary>
    ''' <param name="targetControls">データセットの対象となるコントロール</param>
    ''' <param name="sourceDataRow">HtsB06x02Dataから１レコード</param>
    Protected Sub ShowDataToJalnorexResultNumericEditor(ByVal targetControls As JalnorexResultNumericEditor(), ByVal sourceDataRow As DataRow)
        Dim fieldName As String = String.Empty

        For Each targetControl As JalnorexResultNumericEditor In targetControls
            fieldName = targetControl.Name.Replace("txt", String.Empty)
            HtsCommon.SetNValue(targetControl, sourceDataRow(fieldName))
            ' Each result field has a companion column holding its overwrite flag, for example
            ' field "Gaku" pairs with "GakuKbn".
            targetControl.IsOverWrite = NullReplace.NBool(sourceDataRow(fieldName + "Kbn"))
        Next
    End Sub

    ''' <summary>
    ''' シートへデータをセットする
    ''' </summary>
    ''' <param name="targetSheet">データの対象となるシート</param>
    ''' <param name="sourceMeisaiTable">明細データテーブル</param>
    Private Sub ShowMeisaiData(ByVal targetSheet As JalnorexSheetEx, ByVal sourceMeisaiTable As DataTable)

        Try
            ' Repainting stays off during the bulk clear and fill, and the Finally block turns it
            ' back on even if a row lookup throws.
            targetSheet.Redraw = False

            targetSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ColumnFirst)

            targetSheet.Clear(New GrapeCity.Win.ElTabelle.Range(KasanGensanSheetColumnIndex.Name, 0, KasanGensanSheetColumnIndex.Name, targetSheet.MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
            ' Clears columns 0 and 2 through 3 and leaves column 1 as it is.
            targetSheet.Clear(New GrapeCity.Win.ElTabelle.Range(KasanGensanSheetColumnIndex.KokugaiShotoku, 0, KasanGensanSheetColumnIndex.HikazeiShotoku, targetSheet.MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
            targetSheet.Controller.InitCell()

            Dim rowMeisai As DataRow = Nothing

            ' The loop is bounded by the sheet's MaxRows, not the table size, so the table must
            ' hold at least MaxRows rows or Rows(r) throws. ClearMeisaiRows keeps the row count
            ' unchanged for this reason.
            For r As Integer = 0 To targetSheet.MaxRows - 1
                rowMeisai = sourceMeisaiTable.Rows(r)

                HtsCommon.SetNValue(targetSheet, New GrapeCity.Win.ElTabelle.Position(KasanGensanSheetColumnIndex.Name, r), rowMeisai("Kbn"))
                HtsCommon.SetNValue(targetSheet, New GrapeCity.Win.ElTabelle.Position(KasanGensanSheetColumnIndex.KokugaiShotoku, r), rowMeisai("ForeignShotoku"))
                HtsCommon.SetNValue(targetSheet, New GrapeCity.Win.ElTabelle.Position(KasanGensanSheetColumnIndex.HikazeiShotoku, r), rowMeisai("HikazeiShotoku"))
            Next
            targetSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ColumnFirst)
        Finally
            targetSheet.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' データを保存する
    ''' </summary>
    Private Sub SaveData()
        ' Returns without writing anything while IsSettingData is true, so no control values are
        ' copied back while that flag is set.
        If IsSettingData Then
            Exit Sub
        End If

        ' 申告書データの取得
        GetDataFromJalnorexNumericEditor(m_numericEditors, MyShinkokushoData(0))

        ' 結果項目の入力データ
        GetDataFromJalnorexResultNumericEditor(m_resultNumericEditors, MyShinkokushoData(0))

        ' 明細欄データ
        '   加算項目
        GetMeisaiData(shtKasan, MyKasanMeisaiData)
        '   減算項目
        GetMeisaiData(shtGensan, MyGenzanMeisaiData)

    End Sub

    ''' <summary>
    ''' JalnorexNumericEditorのコントロールからデータを取得
    ''' </summary>
    ''' <param name="sourceControls">Dataの元になるコントロール</param>
    ''' <param name="targetDataRow">HtsB06x02Dataから１レコード</param>
    Protected Sub GetDataFromJalnorexNumericEditor(ByVal sourceControls As JalnorexNumericEditor(), ByVal targetDataRow As DataRow)
        For Each c As JalnorexNumericEditor In sourceControls
            ' Read-only editors are skipped, so their row values stay as the last load or
            ' calculation left them.
            If c.ReadOnly = False Then
                targetDataRow(c.Name.Replace("txt", String.Empty)) = HtsCommon.GetNValue(c)
            End If
        Next
    End Sub

    ''' <summary>
    ''' JalnorexResultNumericEditorのコントロールからデータを取得
    ''' </summary>
    ''' <param name="sourceControls">Dataの元になるコントロール</param>
    ''' <param name="targetDataRow">HtsB06x02Dataから１レコード</param>
    Protected Sub GetDataFromJalnorexResultNumericEditor(ByVal sourceControls As JalnorexResultNumericEditor(), ByVal targetDataRow As DataRow)
        Dim FieldName As String = String.Empty

        For Each c As JalnorexResultNumericEditor In sourceControls
            FieldName = c.Name.Replace("txt", String.Empty)
            ' Unlike the plain editors, result editors are written whether or not they are
            ' read-only, and their overwrite flag is stored as well.
            targetDataRow(FieldName) = HtsCommon.GetNValue(c)
            targetDataRow(FieldName + "Kbn") = c.IsOverWrite
        Next
    End Sub

    ''' <summary>
    ''' シートからデータを取得する
    ''' </summary>
    ''' <param name="sourceSheet">データを取得するシート</param>
    ''' <param name="targetMeisaiTable">明細データテーブル</param>
    Private Sub GetMeisaiData(ByVal sourceSheet As JalnorexSheetEx, ByVal targetMeisaiTable As DataTable)
        sourceSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ColumnFirst)

        Dim dr As DataRow = Nothing

        ' Table row idx maps to sheet row idx. This loop is bounded by the table's row count,
        ' while ShowMeisaiData uses the sheet's MaxRows.
        For idx As Integer = 0 To targetMeisaiTable.Rows.Count - 1
            dr = targetMeisaiTable.Rows(idx)
            dr("Kbn") = HtsCommon.GetNValue(sourceSheet, New GrapeCity.Win.ElTabelle.Position(KasanGensanSheetColumnIndex.Name, idx))
            dr("ForeignShotoku") = HtsCommon.GetNValue(sourceSheet, New GrapeCity.Win.ElTabelle.Position(KasanGensanSheetColumnIndex.KokugaiShotoku, idx))
            dr("HikazeiShotoku") = HtsCommon.GetNValue(sourceSheet, New GrapeCity.Win.ElTabelle.Position(KasanGensanSheetColumnIndex.HikazeiShotoku, idx))
        Next

    End Sub

    ''' <summary>
    ''' 明細データテーブルの内容を消去し、同じ行数の空行を作成し直します。
    ''' </summary>
    ''' <param name="targetMeisaiTable">DataTable.</param>
    Private Sub ClearMeisaiRows(ByVal targetMeisaiTable As DataTable)
        ' The count must be read before Clear, because Clear empties the rows.
        Dim rowsCount As Integer = targetMeisaiTable.Rows.Count

        Dim dr As DataRow = Nothing

        ' データを消した後に、ＪＩＭＵＳＨＯＩＤ，ＮＡＩＢＵＩＤ，明細ＩＤを入れておく
        targetMeisaiTable.Clear()
        ' Rebuilds the same number of rows, numbering MeisaiID from zero; three old rows give new
        ' IDs 0, 1 and 2.
        For newRowId As Integer = 0 To rowsCount - 1
            dr = targetMeisaiTable.NewRow()
            dr("JimushoID") = UserContext.JimushoID
            dr("NaibuID") = UserContext.Komonsaki.NaibuID
            dr("MeisaiID") = newRowId
            targetMeisaiTable.Rows.Add(dr)
        Next

        ' Marks the rebuilt rows as Unchanged, so they are not reported as added rows.
        targetMeisaiTable.AcceptChanges()
    End Sub

    ''' <summary>
    ''' コントロールブレークに伴う計算処理
    ''' </summary>
    Private Sub CalcControl()

        ' Dataを生成してモジュールを呼び出し
        Using ds As DataSet = CreateCalcClassInstance.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
            '   取得した計算結果を各クラスにセット
            HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        End Using

    End Sub

    ''' <summary>
    ''' 別表計算処理
    ''' </summary>
    Private Sub CalcBeppyo()
        ' Writes the current screen values into the data first, so the calculation sees the latest
        ' edits.
        SaveData()

        ' Dataを生成してモジュールを呼び出し
        Using ds As DataSet = CreateCalcClassInstance.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
            '   取得した計算結果を各クラスにセット
            HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        End Using

        ' Redisplays the data so the merged calculation results appear in the controls.
        ShowData()
    End Sub

    ''' <summary>
    ''' 計算処理インスタンス取得
    ''' </summary>
    Private Function CreateCalcClassInstance() As Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsB06x02CalcLogicGW
        ' A new gateway instance is created on every call, and nothing is cached between
        ' calculations.
        Return New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsB06x02CalcLogicGW
    End Function

    ''' <summary>
    ''' Enabledの制御を行う
    ''' </summary>
    Private Sub SetEnabled()
        ' Five deduction-amount labels are disabled with the normal text state each time this
        ' method runs.
        UIUtil.SetEnable(lblKojoKingaku1, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(lblKojoKingaku2, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(lblKojoKingakuNo, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(lblChihouKoujyoKingaku1, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(lblChihouKoujyoKingakuNo, False, UIUtil.TextState.Normal)

    End Sub

    ''' <summary>
    ''' 入力可能なコントロールかどうか
    ''' </summary>
    ''' <param name="c">判定対象のコントロール</param>
    Private Shared Function IsEditable(ByVal c As JalnorexNumericEditor) As Boolean
        ' This is the same rule GetDataFromJalnorexNumericEditor uses to decide which values to
        ' save.
        Return Not c.ReadOnly
    End Function

End Class
