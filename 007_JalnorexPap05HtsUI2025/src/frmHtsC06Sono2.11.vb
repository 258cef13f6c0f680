' Part of the frmHtsC06Sono2 form: it fills the form's controls from the selected prefecture's row
' of M_HtsC06Sono2 and turns editors on or off depending on whether that prefecture is Tokyo. Each
' Settxt method asks UIUtil for the control's result-text state and writes a value from the row at
' nowToDoFuKen.editRow. Some of them instead take the value from the first basic-info row, the
' first advisor-info row, or FwkKomonsakiUtil for the current UserContext. The enable and
' visibility helpers compare the trimmed cboToDoFuKen text with Syuto or read AddressOutputKbn,
' and clear the editors they disable to DBNull. Every row read depends on nowToDoFuKen.editRow
' naming an existing row, and GetData only rules out a negative index before loading.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

#Region "共通変数"

    ' 画面表示時の都道府県

#End Region

#Region "定数"

    ''' <summary>
    ''' 都道府県 東京都
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Syuto As String = "東京都"

#End Region

#Region "コントロール"

    ''' <summary>
    ''' Tokyo-only amount and tax editors. SetEnableB06Sono2 enables them in Normal state only when
    ''' the trimmed prefecture combo text equals Syuto. Otherwise it disables them and empties them.
    ''' </summary>
    Friend WithEvents txtTokyoSpecialKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokyoSpecialKazeiZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokyoshichosonKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokyoshichosonlKazeiZei As Framework.UI.JalnorexNumericEditor

#End Region

#Region "メソッド"

    ''' <summary>
    ''' (1)欠損金に伴う課税所得の修正額 通期事業税額(中間分を除く)の設定処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtKakuteiToukiJigyoZeiChukanGaku()
        ' The value comes from the M_HtsC06Sono2 row indexed by nowToDoFuKen.editRow. That index
        ' must be a valid row position when this runs, and the same holds for every setter below
        ' that reads that table.
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku) Then
            HtsCommon.SetNValue(txtKakuteiToukiJigyoZeiChukanGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiChukanGaku)

        Else
            HtsCommon.SetNValue(txtKakuteiToukiJigyoZeiChukanGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiChukanGaku)

        End If
    End Sub

    ''' <summary>
    ''' (1)欠損金に伴う課税所得の修正額 通期事業税額の設定処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtKakuteiToukiJigyoZeiGaku()
        ' The control's state is read through UIUtil.GetResultTextState before writing, and
        ' HtsCommon.SetNValue receives the row's N-prefixed property.
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiGaku) Then
            HtsCommon.SetNValue(txtKakuteiToukiJigyoZeiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiGaku)

        Else
            HtsCommon.SetNValue(txtKakuteiToukiJigyoZeiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiGaku)

        End If
    End Sub

    ''' <summary>
    ''' (2)事業税を再計算して申告する法人 課税標準(均等割額のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtD1NofuJigyoZeiShotokuwariGaku()
        ' The value is the ND1NofuJigyoZeiShotokuwariGaku property of the current prefecture's
        ' row, passed straight to HtsCommon.SetNValue.
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtD1NofuJigyoZeiShotokuwariGaku) Then
            HtsCommon.SetNValue(txtD1NofuJigyoZeiShotokuwariGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiShotokuwariGaku)

        Else
            HtsCommon.SetNValue(txtD1NofuJigyoZeiShotokuwariGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiShotokuwariGaku)

        End If
    End Sub

    ''' <summary>
    ''' (2)事業税を再計算して申告する法人 不足額(増差額)のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtD1NofuJigyoZeiFukakachiGaku()
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtD1NofuJigyoZeiFukakachiGaku) Then
            HtsCommon.SetNValue(txtD1NofuJigyoZeiFukakachiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiFukakachiGaku)

        Else
            HtsCommon.SetNValue(txtD1NofuJigyoZeiFukakachiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiFukakachiGaku)

        End If
    End Sub

    ''' <summary>
    ''' (2)事業税を再計算して申告する法人 資本金額のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtD1NofuJigyoZeiShihonGaku()
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtD1NofuJigyoZeiShihonGaku) Then
            HtsCommon.SetNValue(txtD1NofuJigyoZeiShihonGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiShihonGaku)

        Else
            HtsCommon.SetNValue(txtD1NofuJigyoZeiShihonGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiShihonGaku)

        End If
    End Sub

    ''' <summary>
    ''' (3)事業税を予定申告した法人 分割基準課税対象法人税額のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtD3NofuJigyoZeiShotokuwariGaku()
        ' These three D3 setters pass the row properties D3NofuJigyoZeiShotokuwariGaku,
        ' D3NofuJigyoZeiFukakachiGaku and D3NofuJigyoZeiShihonGaku to SetNValue as they stand.
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtD3NofuJigyoZeiShotokuwariGaku) Then
            HtsCommon.SetNValue(txtD3NofuJigyoZeiShotokuwariGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShotokuwariGaku)

        Else
            HtsCommon.SetNValue(txtD3NofuJigyoZeiShotokuwariGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShotokuwariGaku)

        End If
    End Sub

    ''' <summary>
    ''' (3)事業税を予定申告した法人 不足額(増差額)のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtD3NofuJigyoZeiFukakachiGaku()
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtD3NofuJigyoZeiFukakachiGaku) Then
            HtsCommon.SetNValue(txtD3NofuJigyoZeiFukakachiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiFukakachiGaku)

        Else
            HtsCommon.SetNValue(txtD3NofuJigyoZeiFukakachiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiFukakachiGaku)

        End If
    End Sub

    ''' <summary>
    ''' (3)事業税を予定申告した法人 資本金額のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtD3NofuJigyoZeiShihonGaku()
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtD3NofuJigyoZeiShihonGaku) Then
            HtsCommon.SetNValue(txtD3NofuJigyoZeiShihonGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShihonGaku)

        Else
            HtsCommon.SetNValue(txtD3NofuJigyoZeiShihonGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShihonGaku)

        End If
    End Sub

    ''' <summary>
    ''' (3)事業税を予定申告した法人 総収入金額のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtD3NofuJigyoZeiShunyuGaku()
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtD3NofuJigyoZeiShunyuGaku) Then
            HtsCommon.SetNValue(txtD3NofuJigyoZeiShunyuGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShunyuGaku)

        Else
            HtsCommon.SetNValue(txtD3NofuJigyoZeiShunyuGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShunyuGaku)

        End If
    End Sub

    ''' <summary>
    ''' 還付消費税額(地方消費税額を減算しない金額)のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtKanpuchukanNofuGaku()
        ' The refund amount is copied from the row's NKanpuchukanNofuGaku property into
        ' txtKanpuchukanNofuGaku.
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtKanpuchukanNofuGaku) Then
            HtsCommon.SetNValue(txtKanpuchukanNofuGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKanpuchukanNofuGaku)

        Else
            HtsCommon.SetNValue(txtKanpuchukanNofuGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKanpuchukanNofuGaku)

        End If
    End Sub

    ''' <summary>
    ''' 還付金受取口座(受取場所を預貯金とした場合)預貯金名のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtKampuKinyuBankName()
        ' In Result state the bank name comes from the current prefecture's row. In any other
        ' state it is taken from the shared basic-info table.
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtKampuKinyuBankName) Then
            HtsCommon.SetNValue(txtKampuKinyuBankName, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKampuKinyuBankName)

        Else
            'ファイル出力用の処理
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                HtsCommon.SetNValue(txtKampuKinyuBankName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuBankName)

            End If
        End If
    End Sub

    ''' <summary>
    ''' 還付金受取口座(受取場所を預貯金とした場合)支店名のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtKampuKinyuShitenName()
        ' This follows the same pattern as the bank-name setter. The row value is used in Result
        ' state, and otherwise the first basic-info row is used when one exists.
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtKampuKinyuShitenName) Then
            HtsCommon.SetNValue(txtKampuKinyuShitenName, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKampuKinyuShitenName)

        Else
            'ファイル出力用の処理
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                HtsCommon.SetNValue(txtKampuKinyuShitenName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName)

            End If
        End If
    End Sub

    ''' <summary>
    ''' 還付金受取口座(受取場所を預貯金とした場合)預貯金種別のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtKampuKinyuYokinName()
        ' The deposit type comes from the row in Result state. Otherwise it comes from
        ' M_HtsChihoBasicInfo(0), and it is left untouched when that table is empty.
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtKampuKinyuYokinName) Then
            HtsCommon.SetNValue(txtKampuKinyuYokinName, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKampuKinyuYokinName)

        Else
            'ファイル出力用の処理
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                HtsCommon.SetNValue(txtKampuKinyuYokinName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuYokinName)

            End If
        End If
    End Sub

    ''' <summary>
    ''' 還付金受取口座(受取場所を預貯金とした場合)口座番号のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtKampuKinyuKozaNumber()
        ' The account number is sourced the same way. The per-prefecture row is used in Result
        ' state, and otherwise the first basic-info row is used if the table has any rows.
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtKampuKinyuKozaNumber) Then
            HtsCommon.SetNValue(txtKampuKinyuKozaNumber, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKampuKinyuKozaNumber)

        Else
            'ファイル出力用の処理
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                HtsCommon.SetNValue(txtKampuKinyuKozaNumber, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber)

            End If
        End If
    End Sub

    ''' <summary>
    ''' 事務所名のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtJimushoName()
        ' In Result state the office name comes from the row's NHtsJimushoName. Otherwise it comes
        ' from FwkKomonsakiUtil.GetKomonsakiJimushoName for this form's UserContext.
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtJimushoName) Then
            HtsCommon.SetNValue(txtJimushoName, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NHtsJimushoName)

        Else
            HtsCommon.SetNValue(txtJimushoName, FwkKomonsakiUtil.GetKomonsakiJimushoName(MyBase.UserContext))

        End If
    End Sub

    ''' <summary>
    ''' 「電子情報処理組織〜」記載の都道府県に含めないの納税証明書を添付している税理士またはその事務所名のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtZeirishiName()
        ' In Result state the name comes from the row's NKanyoZeirishiName. Otherwise it comes
        ' from FwkKomonsakiUtil.GetKomonsakiZeirishiName for the current UserContext.
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtZeirishiName) Then
            HtsCommon.SetNValue(txtZeirishiName, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKanyoZeirishiName)

        Else
            HtsCommon.SetNValue(txtZeirishiName, FwkKomonsakiUtil.GetKomonsakiZeirishiName(MyBase.UserContext))

        End If
    End Sub

    ''' <summary>
    ''' 「電子情報処理組織〜」記載の都道府県に含めないの納税証明書を添付している税理士またはその事務所電話のセット処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtZeirishiTel()
        If UIUtil.TextState.Result = UIUtil.GetResultTextState(txtZeirishiTel) Then
            ' In Result state the stored KanyoZeirishiTel of the current row is shown. The Exit
            ' Sub keeps the advisor-table lookup below from overwriting it.
            Dim Row As HtsC06Sono2Data.M_HtsC06Sono2Row = Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow)
            HtsCommon.SetNValue(txtZeirishiTel, Row.KanyoZeirishiTel)

            Exit Sub
        End If

        'H26.10.07：保存時に今をセットするように変更
        Dim zeirishiRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)

        ' Index 0 of M_CmmKomonsakiInfo is read without a Count check, so reaching this point
        ' requires the advisor-info table to hold at least one row.
        If Not zeirishiRow.IsKanyoZeirishiTelNull Then
            HtsCommon.SetNValue(txtZeirishiTel, zeirishiRow.NKanyoZeirishiTel)

            ' Besides showing the number, this copies KanyoZeirishiTel into the current
            ' prefecture's row, so the stored row matches what is displayed.
            Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).KanyoZeirishiTel = Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KanyoZeirishiTel
        Else
            ' 税理士欄に電話番号がない場合は表示をクリアして終了します
            txtZeirishiTel.DBValue = DBNull.Value

            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Resultコントロールの表示状態チェック処理です
    ''' </summary>
    ''' <param name="resultText"></param>
    ''' <param name="setKbn"></param>
    ''' <remarks></remarks>
    Private Sub SetResultTextStateChk(resultText As Control, setKbn As Boolean)
        ' SetResultTextState is called only when the current state differs from the target. For
        ' example, setKbn True on a control already in Result state makes no call, while setKbn
        ' False switches it to Input.
        If UIUtil.GetResultTextState(resultText) <> getTextState(setKbn) Then
            UIUtil.SetResultTextState(resultText, getTextState(setKbn))

        End If
    End Sub

    ''' <summary>
    ''' Maps the Boolean flag used by SetResultTextStateChk to a UIUtil.TextState: True gives Result
    ''' and False gives Input.
    ''' </summary>
    Private Function getTextState(setKbn As Boolean) As UIUtil.TextState
        If setKbn Then
            Return UIUtil.TextState.Result
        Else
            Return UIUtil.TextState.Input
        End If
    End Function

    ''' <summary>
    ''' フォーカスがある画面にのみコントロール制御
    ''' </summary>
    ''' <summary>
    ''' B06souronNextChap1と同様の制御をB06sono2に適用する
    ''' </summary>
    Private Sub SetEnableB06Sono2()
        ' Trim lets combo text with surrounding spaces, such as " 東京都 ", still match Syuto. Any
        ' other text, including an empty one, takes the disabling branch.
        If Trim(cboToDoFuKen.Text) = Syuto Then
            UIUtil.SetEnable(txtTokyoSpecialKazeiGaku, True, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtTokyoSpecialKazeiZei, True, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtTokyoshichosonKazeiGaku, True, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtTokyoshichosonlKazeiZei, True, UIUtil.TextState.Normal)
        Else
            ' Disabled editors get TextState.None and are then emptied to DBNull. A switch away
            ' from Tokyo therefore leaves no stale Tokyo figures in these four fields.
            UIUtil.SetEnable(txtTokyoSpecialKazeiGaku, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtTokyoSpecialKazeiZei, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtTokyoshichosonKazeiGaku, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtTokyoshichosonlKazeiZei, False, UIUtil.TextState.None)

            HtsCommon.SetNValue(txtTokyoSpecialKazeiGaku, DBNull.Value)
            HtsCommon.SetNValue(txtTokyoSpecialKazeiZei, DBNull.Value)
            HtsCommon.SetNValue(txtTokyoshichosonKazeiGaku, DBNull.Value)
            HtsCommon.SetNValue(txtTokyoshichosonlKazeiZei, DBNull.Value)
        End If
    End Sub
    ''' <summary>
    ''' B06sonoの住所表示制御用メソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetVisible()
        ' The AddressOutputKbn check only runs when at least one basic-info row exists. An empty
        ' table gets the same layout as a non-"0" value.
        If (0 < Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count) Then
            ' A value of "0" shows the correction button and the single tax-location address,
            ' hides both head-office address lines, and makes txtHeadTel fully read-only with
            ' overwrite off.
            If (Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0") Then
                '条例区分が’０：新様式出力無し’
                Me.btnShozichiTeisei.Visible = True
                Me.txtHojinNozeichiAddress1.Visible = True

                Me.txtHeadAddress1.Visible = False
                Me.txtHeadAddress2.Visible = False
                'H26.10.31代表者電話番号項目制御　税理士制度有り/無しで制御対象が異なる為
                Me.txtHeadTel.ReadOnlyAll = True
                Me.txtHeadTel.UseOverWrite = False
            Else
                '条例区分が0以外
                Me.btnShozichiTeisei.Visible = False
                Me.txtHojinNozeichiAddress1.Visible = False

                ' Any other AddressOutputKbn value shows both head-office address lines and makes
                ' txtHeadTel editable with overwrite on.
                Me.txtHeadAddress1.Visible = True
                Me.txtHeadAddress2.Visible = True
                'H26.10.31代表者電話番号項目制御　税理士制度有り/無しで制御対象が異なる為
                Me.txtHeadTel.ReadOnlyAll = False
                Me.txtHeadTel.UseOverWrite = True
            End If
        Else
            ' With no basic-info row, the layout matches the non-"0" branch: the head-office
            ' address lines are shown and the representative phone is editable.
            Me.btnShozichiTeisei.Visible = False
            Me.txtHojinNozeichiAddress1.Visible = False

            Me.txtHeadAddress1.Visible = True
            Me.txtHeadAddress2.Visible = True
            'H26.10.31代表者電話番号項目制御　税理士制度有り/無しで制御対象が異なる為
            Me.txtHeadTel.ReadOnlyAll = False
            Me.txtHeadTel.UseOverWrite = True
        End If
    End Sub
    ''' <summary>
    ''' B06sono2のResult項目にデータ型から制御する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetResultNumericEditorTextStateC06Sono2()
        ' The rate is emptied before its state is chosen, so whichever branch runs, the editor
        ' starts without a value.
        HtsCommon.SetNValue(Me.txtHojinZeiwariRitsu, DBNull.Value)


        ' Both branches leave the editor enabled and differ only in state: Normal for the Tokyo
        ' prefecture and Input for every other prefecture.
        If Trim(cboToDoFuKen.Text) = Syuto Then
            UIUtil.SetEnable(Me.txtHojinZeiwariRitsu, True, UIUtil.TextState.Normal)
        Else
            UIUtil.SetEnable(Me.txtHojinZeiwariRitsu, True, UIUtil.TextState.Input)
        End If

    End Sub
    ''' <summary>
    ''' ResultNumericEditorの表示制御　ToNumericから
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetResultNumericEditorEnableC06Sono2()
        ' Both Tokyo rate editors are cleared to DBNull first, whatever prefecture is selected.
        HtsCommon.SetNValue(Me.txtTokyoSpecialKazeiRitsu, DBNull.Value)
        HtsCommon.SetNValue(Me.txtTokyoshichosonlKazeiRitsu, DBNull.Value)

        ' For Tokyo the two rate editors are enabled in Input state. For any other prefecture they
        ' end up disabled in None state.
        If Trim(cboToDoFuKen.Text) = Syuto Then
            UIUtil.SetEnable(Me.txtTokyoSpecialKazeiRitsu, True, UIUtil.TextState.Input)
            UIUtil.SetEnable(Me.txtTokyoshichosonlKazeiRitsu, True, UIUtil.TextState.Input)
        Else
            UIUtil.SetEnable(Me.txtTokyoSpecialKazeiRitsu, True, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtTokyoSpecialKazeiRitsu, False, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtTokyoshichosonlKazeiRitsu, True, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtTokyoshichosonlKazeiRitsu, False, UIUtil.TextState.None)
        End If
    End Sub

    ''' <summary>
    ''' 項目のMaxLengthを超える文字を削る
    ''' </summary>
    ''' <param name="esmText"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CutMaxLength(esmText As Object, obj As JalnorexTextEditor) As Object
        ' A DBNull input is returned as is, so empty database values pass through unchanged.
        If esmText Is DBNull.Value Then
            Return esmText
        Else
            ' Any other value is converted with ToString and cut to the editor's MaxLength. For
            ' example, "ABCDE" with MaxLength 3 gives "ABC", while "AB" comes back whole.
            Return Strings.Left(esmText.ToString, obj.MaxLength)
        End If
    End Function
    ''' <summary>
    ''' Loads the C06 sono2 data only when nowToDoFuKen.editRow is zero or more. A negative index
    ''' skips GetDataB06Sono2 entirely.
    ''' </summary>
    Private Sub GetData()
        If Me.nowToDoFuKen.editRow >= 0 Then
            Me.GetDataB06Sono2()
        End If
    End Sub

#End Region
End Class
