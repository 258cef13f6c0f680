' This partial form code copies values from the screen's editors into the shared
' ShinkokushoInputData rows. It sends that data to the HtsB06x24f1 calculation gateway, merges the
' results back, and switches which panels can be edited. CalcBeppyo runs the full round trip:
' GetData, the server calculation, then SetData. CalcControl sends the data as it already stands.
' GetData and SetEnabled both test TekiyoKbn2 against "2", so the HtsB06x07 fields are written
' only in the state where pnlMiddle is enabled.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

#Region "GetData"
    ''' <summary>
    ''' データの取得を行います。
    ''' </summary>
    Private Sub GetData()
        ' Every row is taken at index 0, so each of these tables must already hold a row before
        ' this runs, or the indexing throws.
        Dim data As HtsB06x24f1Data.M_HtsB06x24f1Row = ShinkokushoInputData.HtsB06x24f1Data.M_HtsB06x24f1(0)
        Dim htsB06x07 As HtsB06x07Data.M_HtsB06x07Row = ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)
        Dim htsBasic As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        Dim tableMeisai As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiDataTable = ShinkokushoInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai
        data.NKoyoshaKokunaiKyuyoShiharaiGaku = txtKoyoshaKokunaiKyuyoShiharaiGaku.DBValue
        data.NKoyoshaShiharaiGaku = txtKoyoshaShiharaiGaku.DBValue
        data.NKoyoshaKoyoAnteiJoseikinGaku = txtKoyoshaKoyoAnteiJoseikinGaku.DBValue
        data.NHikakuKoyoshaJigyoNendoFrom = txtHikakuKoyoshaJigyoNendoFrom.DBValue
        data.NHikakuKoyoshaJigyoNendoTo = txtHikakuKoyoshaJigyoNendoTo.DBValue
        data.NHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto = txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.DBValue
        data.NHikakuKoyoshaKokunaiKyuyoShiharaiGaku = txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.DBValue
        data.NHikakuKoyoshaShiharaiGakuSoto = txtHikakuKoyoshaShiharaiGakuSoto.DBValue
        data.NHikakuKoyoshaShiharaiGaku = txtHikakuKoyoshaShiharaiGaku.DBValue
        data.NHikakuKoyoshaKoyoJoseiGakuSoto = txtHikakuKoyoshaKoyoJoseiGakuSoto.DBValue
        data.NHikakuKoyoshaKoyoJoseiGaku = txtHikakuKoyoshaKoyoJoseiGaku.DBValue
        data.NHikakuKoyoshaZenJigyoTsuki = txtHikakuKoyoshaZenJigyoTsukiBunbo.DBValue
        data.NHikakuKoyoshaCalcKyuyoGaku = txtHikakuKoyoshaCalcKyuyoGaku.DBValue
        ' The Kbn column stores the editor's IsOverWrite flag beside the value, so the data
        ' records whether the amount was overwritten.
        data.NHikakuKoyoshaCalcKyuyoGakuKbn = txtHikakuKoyoshaCalcKyuyoGaku.IsOverWrite
        data.NHikakuKoyoshaCalcChoseiKyuyoGaku = txtHikakuKoyoshaCalcChoseiKyuyoGaku.DBValue
        data.NHikakuKoyoshaCalcChoseiKyuyoGakuKbn = txtHikakuKoyoshaCalcChoseiKyuyoGaku.IsOverWrite
        ' When TekiyoKbn2 is "2", the HtsB06x07 row keeps whatever it already holds. This matches
        ' SetEnabled, which disables pnlMiddle in that same case.
        If ShinkokushoInputData.HtsB06x24Data.M_HtsB06x24(0).TekiyoKbn2 <> "2" Then
            htsB06x07.NZenJigyoNendoJigyoNendoFrom = txtZenJigyoNendoJigyoNendoFrom.DBValue
            htsB06x07.NZenJigyoNendoJigyoNendoTo = txtZenJigyoNendoJigyoNendoTo.DBValue
            htsB06x07.NTokuteiKikanJigyoNendoFrom = txtTokuteiKikanJigyoNendoFrom.DBValue
            htsB06x07.NTokuteiKikanJigyoNendoTo = txtTokuteiKikanJigyoNendoTo.DBValue
            htsB06x07.NTekiyoKoyoshaKyuyoShikyuGaku = txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue
            htsB06x07.NZenJigyoNendoKoyoshaKyuyoShikyuGaku = txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue
            htsB06x07.NTokuteiKoyoshaKyuyoShikyuGaku = txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue
            htsB06x07.NTekiyoKyuyoTashaShiharaiGaku = txtTekiyoKyuyoTashaShiharaiGaku.DBValue
            htsB06x07.NZenJigyoNendoKyuyoTashaShiharaiGaku = txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue
            htsB06x07.NTokuteiKyuyoTashaShiharaiGaku = txtTokuteiKyuyoTashaShiharaiGaku.DBValue
            htsB06x07.NTekiyoKoyoAnteiJoseiGaku = txtTekiyoKoyoAnteiJoseiGaku.DBValue
            htsB06x07.NZenJigyoNendoKoyoAnteiJoseiGaku = txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue
            htsB06x07.NTokuteiKoyoAnteiJoseiGaku = txtTokuteiKoyoAnteiJoseiGaku.DBValue
            htsB06x07.NTokuteiKikanJigyoNendoTsukisu = txtTokuteiKikanJigyoNendoTsukisu.DBValue
            htsB06x07.NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku = txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue
            htsB06x07.NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn = txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite
        End If
        data.NHikakuKyoikuJigyoNendoFrom1 = txtHikakuKyoikuJigyoNendoFrom1.DBValue
        data.NHikakuKyoikuJigyoNendoTo1 = txtHikakuKyoikuJigyoNendoTo1.DBValue
        data.NHikakuKyoikuJigyoNendoFrom2 = txtHikakuKyoikuJigyoNendoFrom2.DBValue
        data.NHikakuKyoikuJigyoNendoTo2 = txtHikakuKyoikuJigyoNendoTo2.DBValue
        data.NHikakuKyoikuKyoikuKunrenhi1 = txtHikakuKyoikuKyoikuKunrenhi1.DBValue
        data.NHikakuKyoikuKyoikuKunrenhi2 = txtHikakuKyoikuKyoikuKunrenhi2.DBValue
        data.NHikakuKyoikuJigyoTsukisu1 = txtHikakuKyoikuJigyoTsukisuBunbo1.DBValue
        data.NHikakuKyoikuJigyoTsukisu2 = txtHikakuKyoikuJigyoTsukisuBunbo2.DBValue
        ' Control names are 1-based while rows are 0-based. Row index 0 reads txtJigyoNendoFrom1,
        ' and index 2 reads txtJigyoNendoFrom3. The panel needs an editor with the matching suffix
        ' for every row in the table. These editors are read even when SetEnabled has disabled
        ' pnlGendoChokagakuCalc.
        For Index As Integer = 0 To tableMeisai.Rows.Count - 1
            tableMeisai(Index).NJigyoNendoFrom = CType(UIUtil.FindControl(pnlGendoChokagakuCalc, String.Format("txtJigyoNendoFrom{0}", NullReplace.NStr(Index + 1))), JalnorexDateTimeEditor3).DBValue
            tableMeisai(Index).NJigyoNendoTo = CType(UIUtil.FindControl(pnlGendoChokagakuCalc, String.Format("txtJigyoNendoTo{0}", NullReplace.NStr(Index + 1))), JalnorexDateTimeEditor3).DBValue
            tableMeisai(Index).NZenkiKurikoshiGaku = CType(UIUtil.FindControl(pnlGendoChokagakuCalc, String.Format("txtZenkiKurikoshiGaku{0}", NullReplace.NStr(Index + 1))), JalnorexNumericEditor).DBValue
            ' The result editor is cast to JalnorexNumericEditor to read DBValue. The next line
            ' reads IsOverWrite from the same control and stores it in the Kbn column beside the
            ' value.
            tableMeisai(Index).NKojoKanoGaku = CType(CType(UIUtil.FindControl(pnlGendoChokagakuCalc, String.Format("txtKojoKanoGaku{0}", NullReplace.NStr(Index + 1))), JalnorexResultNumericEditor), JalnorexNumericEditor).DBValue
            tableMeisai(Index).NKojoKanoGakuKbn = CType(UIUtil.FindControl(pnlGendoChokagakuCalc, String.Format("txtKojoKanoGaku{0}", NullReplace.NStr(Index + 1))), JalnorexResultNumericEditor).IsOverWrite
        Next
    End Sub
#End Region

#Region "計算・チェック"
    ''' <summary>
    ''' 制御計算を行います。
    ''' </summary>
    Private Sub CalcControl()
        Dim outData As DataSet
        Dim logic As New HtsB06x24f1CalcLogicGW
        ' The whole input data is converted to a DataSet for the gateway. The returned DataSet is
        ' then merged back into ShinkokushoInputData by SetCalcData. There is no GetData call
        ' first, so unsaved editor values are not included.
        outData = logic.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(outData, ShinkokushoInputData)
        ' The DataSet is disposed only after SetCalcData has copied its contents out.
        outData.Dispose()
        outData = Nothing
    End Sub

    ''' <summary>
    ''' 別票計算を行います。
    ''' </summary>
    Private Sub CalcBeppyo()
        ' GetData must come first so the server calculation sees the user's current edits.
        GetData()
        Dim outData As DataSet
        Dim logic As New HtsB06x24f1CalcLogicGW
        outData = logic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(outData, ShinkokushoInputData)
        outData.Dispose()
        outData = Nothing
        ' SetData refreshes the editors so the screen shows the merged calculation results.
        SetData()
    End Sub

    ''' <summary>
    ''' 期間日付のエラーチェックを行います。
    ''' </summary>
    ''' <param name="fromDate">開始日付 </param>
    ''' <param name="toDate">終了日付</param>
    Private Function DateErrorCheck(fromDate As JalnorexDateTimeEditor3, toDate As JalnorexDateTimeEditor3) As Boolean
        ' The function returns True when the pair is invalid and False otherwise. Two empty dates
        ' are allowed.
        If fromDate.DBValue Is System.DBNull.Value AndAlso toDate.DBValue Is System.DBNull.Value Then
            Return False
        ElseIf fromDate.DBValue Is System.DBNull.Value AndAlso toDate.DBValue IsNot System.DBNull.Value Then
            ' When only one side is filled, the empty side is the one that gets marked, and focus
            ' moves to it.
            fromDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            fromDate.Focus()
            Return True
        ElseIf toDate.DBValue Is System.DBNull.Value AndAlso fromDate.DBValue IsNot System.DBNull.Value Then
            toDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            toDate.Focus()
            Return True
        ElseIf toDate.Value < fromDate.Value Then
            ' For a reversed range, both editors are marked but focus goes to the start date.
            fromDate.SetError()
            toDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            fromDate.Focus()
            Return True
        End If

        ' In a Boolean function, Nothing converts to False. Every valid pair therefore reports no
        ' error.
        Return Nothing
    End Function
#End Region

#Region "コントロール制御"
    ''' <summary>
    ''' コントロールの制御を行います。
    ''' </summary>
    Private Sub SetEnabled()
        '適用区分2が「2」の場合、項目を無効にする
        If ShinkokushoInputData.HtsB06x24Data.M_HtsB06x24(0).TekiyoKbn2 = "2" Then
            ' Disabling the panel also disables its child controls. The two lines outside it are
            ' switched separately through UIUtil.SetEnable.
            pnlMiddle.Enabled = False
            UIUtil.SetEnable(linJigyoNendoTsukisu, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(linTokuteiKikanJigyoNendo, False, UIUtil.TextState.Normal)
        Else
            ' Every branch sets the enabled state explicitly, so calling this again after
            ' TekiyoKbn2 changes restores the controls correctly.
            pnlMiddle.Enabled = True
            UIUtil.SetEnable(linJigyoNendoTsukisu, True, UIUtil.TextState.Normal)
            UIUtil.SetEnable(linTokuteiKikanJigyoNendo, True, UIUtil.TextState.Normal)
        End If
        '中小企業でない場合は、限度超過額計算のパネルを無効にする
        If Not ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ChushoKigyoKbn Then
            pnlGendoChokagakuCalc.Enabled = False
        Else
            pnlGendoChokagakuCalc.Enabled = True
        End If
    End Sub

#End Region

End Class
