' Moves the shareholder data between the form's controls and the in-memory HtsB02 data sets, and
' runs calculations on that data through calculation gateways. SetDataB02Meisaix writes the detail
' records into the shtKabushikimMeisai grid, using two sheet rows per record. It grows the grid
' past its 26-row base when there are more than 13 records. GetData reads the header controls into
' the single M_HtsB02 row and rebuilds M_HtsB02Meisai from the grid. The Calc methods send
' ShinkokushoInputData to a gateway and merge the returned DataSet back with
' HtsCommon.SetCalcData.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB02
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Does nothing unless isPageSelect is True. Redraw stays off for the whole rebuild and is
    ''' turned back on only at the end.
    ''' </summary>
    Private Sub SetDataB02Meisaix(ByVal isPageSelect As Boolean)        '20250211メソッド名変更
        If isPageSelect = True Then
            shtKabushikimMeisai.Redraw = False
            ' Cancels any pending cell edit so that an open editor is not committed over the
            ' values written below.
            shtKabushikimMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CancelEdit)

            ' Last record index. It is -1 when there are no records, so the fill loop then does
            ' not run.
            Dim MeisaiCount As Integer = ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.Count - 1

            Dim changerowcountFlg As Boolean = False
            ' Clears only the values in columns 1–11 of rows 0–25. Column 0 keeps the entry
            ' numbers and the cell formatting stays.
            shtKabushikimMeisai.Clear(New GrapeCity.Win.ElTabelle.Range(1, 0, 11, 25), GrapeCity.Win.ElTabelle.DataTransferMode.Values)
            shtKabushikimMeisai.VScrollCount = 2
            ' Shrinks a grid that was enlarged for an earlier, longer record set back to its base
            ' of 26 rows (13 two-row entries). The flag records that the shrink happened.
            If shtKabushikimMeisai.MaxRows > 26 Then
                shtKabushikimMeisai.MaxRows = 26
                shtKabushikimMeisai.Controller.InitCell()
                changerowcountFlg = True
            End If
            Dim irow As Integer
            If ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.Count > 0 Then
                If ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.Count > 13 Then
                    ' Each record needs two rows. For example, 15 records give MeisaiCount 14 and
                    ' MaxRows 30, so the loop runs for irow 26 and 28.
                    shtKabushikimMeisai.MaxRows = (MeisaiCount + 1) * 2
                    For irow = 26 To shtKabushikimMeisai.MaxRows - 2 Step 2
                        ' Copies the template pair (rows 0–1, columns 0–11) with formatting,
                        ' heights and an entry number. Row 26 becomes entry (26/2)+1 = 14, and row
                        ' 28 becomes entry 15.
                        Me.shtKabushikimMeisai.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, 11, 1), New GrapeCity.Win.ElTabelle.Position(0, irow), GrapeCity.Win.ElTabelle.DataTransferMode.All)
                        Me.shtKabushikimMeisai.Rows(irow).Height = Me.shtKabushikimMeisai.Rows(0).Height
                        Me.shtKabushikimMeisai.Rows(irow + 1).Height = Me.shtKabushikimMeisai.Rows(1).Height
                        shtKabushikimMeisai(0, irow).Text = ((irow / 2) + 1).ToString
                    Next
                    shtKabushikimMeisai.Controller.InitCell()
                End If

                Dim jRow As Integer = 0
                Dim i As Integer = 0
                Dim M_B02Meisai As HtsB02MeisaiData.M_HtsB02MeisaiRow
                ' Record i goes to sheet rows 2i and 2i+1. Column 10 is the only one that uses the
                ' second row. Column 5 is neither written here nor read back in GetDataB02Meisaix.
                For i = 0 To MeisaiCount
                    M_B02Meisai = ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.Item(i)

                    HtsCommon.SetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(1, jRow), M_B02Meisai.NJuniKabushikiSu)
                    HtsCommon.SetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(2, jRow), M_B02Meisai.NJuniGiketsukenSu)

                    HtsCommon.SetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(3, jRow), M_B02Meisai.NKabunushiAddress)
                    HtsCommon.SetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(4, jRow), M_B02Meisai.NKabunushiName)
                    HtsCommon.SetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(6, jRow), M_B02Meisai.NKabunushiZokugara)

                    HtsCommon.SetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(7, jRow), M_B02Meisai.NHiShihaiHojinShusshiKingaku)
                    HtsCommon.SetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(8, jRow), M_B02Meisai.NHiShihaiHojinGiketsukenSu)

                    HtsCommon.SetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(9, jRow), M_B02Meisai.NSonotaKabunushiShusshiKingaku)

                    HtsCommon.SetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(10, jRow), M_B02Meisai.NSonotaKabunushiGiketsukenSuSoto)
                    HtsCommon.SetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(10, jRow + 1), M_B02Meisai.NSonotaKabunushiGiketsukenSu)

                    HtsCommon.SetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(11, jRow), M_B02Meisai.NKabunushiCode)

                    jRow = jRow + 2
                Next
            End If
            ' After a shrink, the active cell is moved to column 1 of the first entry.
            If changerowcountFlg = True Then
                shtKabushikimMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 0)
            End If

            shtKabushikimMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CancelEdit)
            shtKabushikimMeisai.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' Returns without touching the data set while IsSettingData is set. The header row is always
    ''' collected before the detail rows.
    ''' </summary>
    Private Sub GetData(ByVal isPageSelect As Boolean)
        If IsSettingData Then
            Exit Sub
        End If

        GetDataB02x()
        GetDataB02Meisaix(isPageSelect)
    End Sub

    Private Sub GetDataB02x()
        Dim M_B02Row As HtsB02Data.M_HtsB02Row
        ' A new header row is created only when the table is empty. It is added to the table at
        ' the end, after all its fields have been filled.
        If ShinkokushoInputData.HtsB02Data.M_HtsB02.Count = 0 Then
            M_B02Row = ShinkokushoInputData.HtsB02Data.M_HtsB02.NewM_HtsB02Row()
            M_B02Row.JimushoID = UserContext.JimushoID
            M_B02Row.NaibuID = UserContext.Komonsaki.NaibuID
        Else
            M_B02Row = ShinkokushoInputData.HtsB02Data.M_HtsB02.Item(0)
        End If

        With M_B02Row
            .NKimatsuKabushikiSuUchi = HtsCommon.GetNValue(txtKimatsuKabushikiSuUchi)
            .NKimatsuKabushikiSu = HtsCommon.GetNValue(txtKimatsuKabushikiSu)
            .NKimatsuKabushikiTani = HtsCommon.GetNValue(cboKimatsuKabushikiTani)

            .NKimatsuGiketsukenSuUchi = HtsCommon.GetNValue(txtKimatuGiketsuSosu1)
            .NKimatsuGiketukenSu = HtsCommon.GetNValue(txtKimatuGiketsuSosu2)

            .NKimatsuShainSuTotal = HtsCommon.GetNValue(txtKimatuShainSosu)

            .NSonotaKabunushiKabusikiSuTani = HtsCommon.GetNValue(txtJoi1JuniKabusikisu2)
            .NKabunushiShusshikinTani = HtsCommon.GetNValue(txtJoi3JuniKabusikisu2)

            .NKabunushiGiketsukenSu = HtsCommon.GetNValue(txtJoi3JuniGiketsusu)
            ' The flag comes from the control's IsOverWrite state, not from its value.
            .KabunushiGiketsukenSuKbn = txtJoi3JuniGiketsusu.IsOverWrite

            .NShainDozokuTotalMax = HtsCommon.GetNValue(txtShain3ninIkaGokeiNinzu)

            ' While grayOutflg is set, these fields are not written, so they keep whatever values
            ' the row already had.
            If Not grayOutflg Then
                .NSonotaKabunushiDozokuTotalMax = HtsCommon.GetNValue(txt21ShainGokeiNinzu)
                ' If the control is in the Text state, only the flag is cleared and the stored
                ' count is left as it is. In any other state, the flag is set and the control's
                ' value is stored.
                If GetResultTextState(txtJoi1JuniGiketsusu) = UIUtil.TextState.Text Then
                    .SonotaKabunushiGiketsukenSuKbn = False
                Else
                    .SonotaKabunushiGiketsukenSuKbn = True
                    .NSonotaKabunushiGiketsukenSu = HtsCommon.GetNValue(txtJoi1JuniGiketsusu)
                End If
            End If
        End With

        If ShinkokushoInputData.HtsB02Data.M_HtsB02.Count = 0 Then
            ShinkokushoInputData.HtsB02Data.M_HtsB02.AddM_HtsB02Row(M_B02Row)
        End If
    End Sub

    Private Sub GetDataB02Meisaix(ByVal isPageSelect As Boolean)
        Dim lastrow As Integer = 0
        lastrow = shtKabushikimMeisai.MaxRows - 1


        ' The detail table is rebuilt from scratch on every call. Rows that exist only in the data
        ' set are lost.
        ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.Clear()
        Dim MeisaiID As Integer = 0
        Dim i As Integer
        Dim M_B02Meisai As HtsB02MeisaiData.M_HtsB02MeisaiRow
        ' Steps over the first row of each two-row entry. With MaxRows 26, lastrow is 25, so i
        ' runs 0, 2, …, 24, which gives 13 entries.
        For i = 0 To lastrow Step 2

            ' Blank entries are dropped only when isPageSelect is True. The Calc paths pass False,
            ' so every entry is sent, blank or not.
            If isPageSelect = True Then
                '2022修正空行は除く対応
                If IsBlankRow(i) Then
                    Continue For
                End If
            End If

            M_B02Meisai = ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.NewM_HtsB02MeisaiRow
            With M_B02Meisai
                .JimushoID = UserContext.JimushoID
                .NaibuID = UserContext.Komonsaki.NaibuID
                ' MeisaiID grows only for rows that are actually added, so IDs stay consecutive
                ' from 0. For example, if entries at rows 0, 2 and 4 exist and row 2 is blank,
                ' they get IDs 0 and 1.
                .MeisaiID = MeisaiID
                .NJuniKabushikiSu = HtsCommon.GetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(1, i))
                .NJuniGiketsukenSu = HtsCommon.GetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(2, i))

                .NKabunushiAddress = HtsCommon.GetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(3, i))
                .NKabunushiName = HtsCommon.GetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(4, i))
                .NKabunushiZokugara = HtsCommon.GetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(6, i))

                .NHiShihaiHojinShusshiKingaku = HtsCommon.GetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(7, i))
                .NHiShihaiHojinGiketsukenSu = HtsCommon.GetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(8, i))

                .NSonotaKabunushiShusshiKingaku = HtsCommon.GetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(9, i))

                .NSonotaKabunushiGiketsukenSuSoto = HtsCommon.GetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(10, i))
                .NSonotaKabunushiGiketsukenSu = HtsCommon.GetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(10, i + 1))

                .NKabunushiCode = HtsCommon.GetNValue(shtKabushikimMeisai, New GrapeCity.Win.ElTabelle.Position(11, i))

                MeisaiID = MeisaiID + 1
                ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.AddM_HtsB02MeisaiRow(M_B02Meisai)
            End With
        Next
    End Sub
    ''' <summary>
    ''' An entry counts as blank based only on column 4. A row with other cells filled but column 4
    ''' empty is treated as blank.
    ''' </summary>
    Private Function IsBlankRow(ByVal row As Integer) As Boolean
        If shtKabushikimMeisai(4, row).Value IsNot Nothing Then
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' Collects the whole form with GetData(False), so blank entries are included. It then sends
    ''' the full input data to the gateway and merges the result into ShinkokushoInputData before
    ''' calling SetData(False).
    ''' </summary>
    Private Sub CalcBeppyoHtsB02()
        Dim gw As HtsB02CalcLogicGW = New HtsB02CalcLogicGW()

        GetData(False)
        Dim result As DataSet = New DataSet()
        result = gw.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(result, ShinkokushoInputData)
        SetData(False)

        ' The result is disposed only after SetCalcData has finished copying it into
        ' ShinkokushoInputData.
        result.Dispose()

        result = Nothing
        gw = Nothing
    End Sub

    ''' <summary>
    ''' Unlike the other Calc methods, it neither reads the controls first nor calls SetData
    ''' afterwards. It works on ShinkokushoInputData as it currently stands, and the merged values
    ''' are not shown on the form here.
    ''' </summary>
    Private Sub CalcControlHtsB02()
        Dim gw As HtsB02CalcLogicGW = New HtsB02CalcLogicGW()

        Dim result As DataSet = New DataSet()
        result = gw.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(result, ShinkokushoInputData)
        result.Dispose()

        result = Nothing
        gw = Nothing
    End Sub
    '2022 Start
    Private Sub CalcBeppyoHtsB03x01()
        ' Follows the same collect, calculate, merge and SetData sequence as CalcBeppyoHtsB02, but
        ' uses the HtsB03x01 gateway.
        Dim gw As HtsB03x01CalcLogicGW = New HtsB03x01CalcLogicGW()

        GetData(False)
        Dim result As DataSet = New DataSet()
        result = gw.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(result, ShinkokushoInputData)
        SetData(False)

        result.Dispose()

        result = Nothing
        gw = Nothing
    End Sub
    '2022 End
End Class
