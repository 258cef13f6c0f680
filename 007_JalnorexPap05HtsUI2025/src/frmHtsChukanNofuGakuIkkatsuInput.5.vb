' Handles the interim-payment amounts entered in per-prefecture and per-municipality grid sheets
' on a partial form class. It copies grid values back into the 別表六（十一）の２ data rows, runs a
' server-side calculation round trip through a calculation gateway, and rebuilds the tax-category
' totals shown in text boxes. Two flags pick one of four prefecture sheet layouts:
' isSelectetHtsC06Sono2 and isGaikeiStandardKazeiHojin. The column enums describe those layouts,
' and the SUM ranges in the totals code assume the same column positions. The record copy and the
' total both index sheet rows in the same order as the rows of the backing data tables.
Imports Jalnorex.Pap05.Hts.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsChukanNofuGakuIkkatsuInput
    Inherits frmHtsTreePageBase

    '企業全体の標準税率が別表４の法人税率を用いて計算するかどうか

    '別表六11の選択している等記載

#Region " Private 定数 "

    '都道府県入力シート　列挙
    Private Enum ChukanNofuGakuColEnum As Integer
        ''' <summary>
        ''' Enum values are sheet column indexes: column 0 (letter A) holds the prefecture name, so
        ''' amount columns start at 1 (B). In this layout, columns 3–5 are the D:F range summed in
        ''' CalcZeimokuKingakuTotal.
        ''' </summary>
        TodofukenName = 0
        KakuteiToukiHojinZeiwariGakuUchi
        KintoKakuteiToukiHojinZeiwariGakuUchi
        ChukanShotokuwariGaku
        ChukanShunyuGaku
        TokiChihohojinUp
    End Enum
    Private Enum ChukanNofuGakuKazeiHojinColEnum As Integer
        ''' <summary>
        ''' For the external-standard taxable layout, columns 3–7 give the D:H range summed for the
        ''' business/special tax total.
        ''' </summary>
        TodofukenName = 0
        KakuteiToukiHojinZeiwariGakuUchi
        KintoKakuteiToukiHojinZeiwariGakuUchi
        ChukanShotokuwariGaku
        ChukanFukakachiGaku
        ChukanShihonGaku
        ChukanShunyuGaku
        TokiChihohojinUp
    End Enum
    '都道府県入力シート　列挙
    Private Enum ChukanNofuGakuKazeiSono2ColEnum As Integer
        ''' <summary>
        ''' Eleven columns. Indexes 3–10 match the D:K range summed when both flags are set, so
        ''' inserting or reordering a member changes what the totals cover.
        ''' </summary>
        TodofukenName = 0
        KakuteiToukiHojinZeiwariGakuUchi
        KintoKakuteiToukiHojinZeiwariGakuUchi
        D1ChukanShotokuwariGaku
        D1ChukanFukakachiGaku
        D1ChukanShihonGaku
        D3ChukanShotokuwariGaku
        D3ChukanFukakachiGaku
        D3ChukanShihonGaku
        D3ChukanShunyuGaku
        TokiChihohojinUp
    End Enum
    Private Enum ChukanNofuGakuSono2ColEnum As Integer
        ''' <summary>
        ''' Indexes 3–6 correspond to the D:G range summed for the 別表六（十一）の２ layout without the
        ''' external-standard flag.
        ''' </summary>
        TodofukenName = 0
        KakuteiToukiHojinZeiwariGakuUchi
        KintoKakuteiToukiHojinZeiwariGakuUchi
        D1ChukanShotokuwariGaku
        D3ChukanShotokuwariGaku
        D3ChukanShunyuGaku
        TokiChihohojinUp
    End Enum
    '市町村入力シート　列挙
    Private Enum ShichosonColEnum As Integer
        ''' <summary>
        ''' Only columns 1–2 (B:C) hold amounts, and the municipal total sums exactly those.
        ''' </summary>
        TodofukenName = 0
        KakuteiToukiHojinZeiwariGakuUchi
        KintoKakuteiToukiHojinZeiwariGakuUchi
    End Enum

#End Region

    ''' <summary>
    ''' 確定同期中間納付　別表六（十一）の２の値を再設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData_HtsC06Sono2()
        ' Writes grid values into the existing table rows in place; no rows are added or removed.
        Dim r As HtsC06Sono2Data.M_HtsC06Sono2Row


        ' With no rows there is nothing to copy and the data is left as it is.
        If ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count = 0 Then
            Return
        End If

        ' Table row i is read from sheet row i, so the sheet must list rows in the same order as
        ' M_HtsC06Sono2. Position takes the column first and the row second.
        For i As Integer = 0 To ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count - 1
            r = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(i)

            With r
                ' The flag picks the eleven-column sheet; otherwise the seven-column sheet is
                ' read, which has no added-value or capital columns.
                If isGaikeiStandardKazeiHojin Then
                    .NKakuteiToukiHojinZeiwariChukanGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuKazeiSono2ColEnum.KakuteiToukiHojinZeiwariGakuUchi, i))
                    .NKintowariKakuteiKintowariChukanGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuKazeiSono2ColEnum.KintoKakuteiToukiHojinZeiwariGakuUchi, i))
                    .ND1ChukanShotokuwariGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuKazeiSono2ColEnum.D1ChukanShotokuwariGaku, i))
                    .ND1ChukanFukakachiGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuKazeiSono2ColEnum.D1ChukanFukakachiGaku, i))
                    .ND1ChukanShihonGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuKazeiSono2ColEnum.D1ChukanShihonGaku, i))
                    .ND3ChukanFukakachiGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuKazeiSono2ColEnum.D3ChukanFukakachiGaku, i))
                    .ND3ChukanShihonGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuKazeiSono2ColEnum.D3ChukanShihonGaku, i))
                    .ND3ChukanShunyuGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuKazeiSono2ColEnum.D3ChukanShunyuGaku, i))
                    .NTokiChihohojinUp = HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojinSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuKazeiSono2ColEnum.TokiChihohojinUp, i))
                Else
                    ' Only the fields that exist as columns in the narrower layout are set; the
                    ' others keep their previous values.
                    .NKakuteiToukiHojinZeiwariChukanGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuSono2ColEnum.KakuteiToukiHojinZeiwariGakuUchi, i))
                    .NKintowariKakuteiKintowariChukanGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuSono2ColEnum.KintoKakuteiToukiHojinZeiwariGakuUchi, i))
                    .ND1ChukanShotokuwariGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuSono2ColEnum.D1ChukanShotokuwariGaku, i))
                    .ND3ChukanShotokuwariGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuSono2ColEnum.D3ChukanShotokuwariGaku, i))
                    .ND3ChukanShunyuGaku = HtsCommon.GetNValue(shtChukanNofuGakuDofukenSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuSono2ColEnum.D3ChukanShunyuGaku, i))
                    .NTokiChihohojinUp = HtsCommon.GetNValue(shtChukanNofuGakuDofukenSono2, New GrapeCity.Win.ElTabelle.Position(ChukanNofuGakuSono2ColEnum.TokiChihohojinUp, i))
                End If
            End With
            r = Nothing
        Next

    End Sub

#Region " 計算 "

    ''' <summary>
    ''' 「約１」 コントロールの計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsB05()
        ' Round trip: GetData pulls the screen into ShinkokushoInputData so the calculation sees
        ' current edits. The data is converted to a DataSet and sent with UserContext, the results
        ' are merged back, and SetData repaints the form. Skipping GetData would calculate on
        ' stale values; skipping SetData would leave results invisible.
        Dim gw As New HtsB05x02CalcLogicGW
        Dim ds As New DataSet

        '画面の内容をデータクラスにセット
        GetData()

        ds = gw.CalcControl(UserContext _
                              , HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        ' Merges the calculated DataSet into the same ShinkokushoInputData instance that SetData
        ' reads from.
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        SetData()


        ' The DataSet returned by CalcControl is the one disposed; the empty DataSet created at
        ' declaration was replaced by the assignment.
        ds.Dispose()
        ds = Nothing
        gw = Nothing
    End Sub

    ''' <summary>
    ''' 金額計の計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcZeimokuKingakuTotal()
        ' The prefecture row count comes from whichever table backs the visible sheet; it bounds
        ' the rows in the SUM ranges below.
        Dim cntC06 As Integer = 0
        If isSelectetHtsC06Sono2 = True Then
            cntC06 = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count
        Else
            cntC06 = ShinkokushoInputData.HtsC06Data.M_HtsC06.Count
        End If

        ' The municipal row count bounds the municipal SUM range.
        Dim cntC20 As Integer = ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count

        '計算する
        HtsCommon.SetNValue(txtHojinZeiTotal, txtHojinZei.CalculateValue) '計値
        ' The corporate and local corporate totals simply mirror their single input boxes.
        HtsCommon.SetNValue(txtChihoHojinZeiTotal, txtChihoHojinZei.CalculateValue) '計値

        '都道府県行数が0より大きい場合
        If 0 < cntC06 Then
            ' Four sheet layouts, one per flag combination. Each SUM takes B:C for the prefecture
            ' tax and D through that layout's last column for the business/special tax.
            If isSelectetHtsC06Sono2 = True Then
                If isGaikeiStandardKazeiHojin = True Then
                    ' Example: with 47 rows, the formula becomes "=SUM(D1:K47)", covering enum
                    ' columns 3–10 for every row.
                    HtsCommon.SetNValue(txtDofukenZeiTotal, CType(shtChukanNofuGakuDofukenKazeiHojinSono2, GrapeCity.Win.ElTabelle.Sheet).CalculateExpression(String.Format("=SUM(B1:C{0})", cntC06)))
                    HtsCommon.SetNValue(txtJigyoChihohojintokubetsuTotal, CType(shtChukanNofuGakuDofukenKazeiHojinSono2, GrapeCity.Win.ElTabelle.Sheet).CalculateExpression(String.Format("=SUM(D1:K{0})", cntC06)))
                Else
                    HtsCommon.SetNValue(txtDofukenZeiTotal, CType(shtChukanNofuGakuDofukenSono2, GrapeCity.Win.ElTabelle.Sheet).CalculateExpression(String.Format("=SUM(B1:C{0})", cntC06)))
                    HtsCommon.SetNValue(txtJigyoChihohojintokubetsuTotal, CType(shtChukanNofuGakuDofukenSono2, GrapeCity.Win.ElTabelle.Sheet).CalculateExpression(String.Format("=SUM(D1:G{0})", cntC06)))
                End If
            Else
                If isGaikeiStandardKazeiHojin = True Then
                    HtsCommon.SetNValue(txtDofukenZeiTotal, CType(shtChukanNofuGakuDofukenKazeiHojin, GrapeCity.Win.ElTabelle.Sheet).CalculateExpression(String.Format("=SUM(B1:C{0})", cntC06)))
                    HtsCommon.SetNValue(txtJigyoChihohojintokubetsuTotal, CType(shtChukanNofuGakuDofukenKazeiHojin, GrapeCity.Win.ElTabelle.Sheet).CalculateExpression(String.Format("=SUM(D1:H{0})", cntC06)))
                Else
                    HtsCommon.SetNValue(txtDofukenZeiTotal, CType(shtChukanNofuGakuDofuken, GrapeCity.Win.ElTabelle.Sheet).CalculateExpression(String.Format("=SUM(B1:C{0})", cntC06)))
                    HtsCommon.SetNValue(txtJigyoChihohojintokubetsuTotal, CType(shtChukanNofuGakuDofuken, GrapeCity.Win.ElTabelle.Sheet).CalculateExpression(String.Format("=SUM(D1:F{0})", cntC06)))
                End If
            End If
        Else
            ' With zero rows, a range such as B1:C0 would be malformed, so the totals are set to 0
            ' directly.
            txtDofukenZeiTotal.DBValue = 0D
            txtJigyoChihohojintokubetsuTotal.DBValue = 0D
        End If


        '市町村行数がゼロより大きい場合
        If 0 < cntC20 Then
            ' Sums both amount columns B:C across every municipal row.
            HtsCommon.SetNValue(txtShichosonZeiTotal, CType(shtChukanNofuGakuShichoson, GrapeCity.Win.ElTabelle.Sheet).CalculateExpression(String.Format("=SUM(B1:C{0})", cntC20)))
        Else
            txtShichosonZeiTotal.DBValue = 0D
        End If

        ' The grand total reads the five total boxes after they are set above, so this step must
        ' stay last.
        HtsCommon.SetNValue( _
            txtAllTotal, _
            txtHojinZeiTotal.CalculateValue + txtChihoHojinZeiTotal.CalculateValue + _
            txtDofukenZeiTotal.CalculateValue + txtJigyoChihohojintokubetsuTotal.CalculateValue + _
            txtShichosonZeiTotal.CalculateValue)


    End Sub

#End Region

#Region " その他関数 "

    ''' <summary>
    ''' 該当の座標が見えるように、スクロールする
    ''' </summary>
    ''' <param name="sheet">対象のシート</param>
    ''' <param name="rowIndex">行番号</param>
    ''' <param name="colIndex">列番号</param>
    ''' <remarks></remarks>
    Private Sub SetActivePosition(ByVal sheet As JalnorexSheetEx, ByVal rowIndex As Integer, ByVal colIndex As Integer)
        ' Redraw is switched off while the sheet takes focus and moves, so it repaints once when
        ' Redraw is restored. Position takes the column first, the reverse of this method's
        ' parameter order.
        With sheet
            .Redraw = False
            .Focus()
            .ActivePosition = New GrapeCity.Win.ElTabelle.Position(colIndex, rowIndex)
            .Redraw = True
        End With
    End Sub


#End Region

End Class
