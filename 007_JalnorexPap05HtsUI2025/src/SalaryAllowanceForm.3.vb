' Copies values between this form's controls and the first row of HtsB06x24Data (plus the
' period-end employee count in HtsB06x07Data), runs the calculation gateway, and sets which
' controls can be used. GetData writes checkboxes, option buttons and numeric editors into the
' rows, mapping each editor to the column named like the control without "txt". CalcBeppyo calls
' GetData, sends the converted input data to HtsB06x24CalcLogicGW.CalcBeppyo, passes the result to
' SetCalcData and then calls SetData. CalcControl does the same gateway round trip without GetData
' or SetData. SetEnabled reads ChushoKigyoKbn and KimatsujugyoinSu to decide which options and
' previous-period carryover fields are enabled.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsB06x24
    Inherits frmHtsTreePageBase

    ' ********************************************************************************
    '　機能：ＤＢから取得したデータをコントロールに設定する
    '　引数：なし
    '　戻値：なし
    ' ********************************************************************************
    Private Sub GetData()

        ' Both tables must already hold at least one row; index 0 on an empty table throws instead
        ' of adding a row.
        Dim m As HtsB06x24Data.M_HtsB06x24Row = Me.ShinkokushoInputData.HtsB06x24Data.M_HtsB06x24(0)
        Dim m06x07 As HtsB06x07Data.M_HtsB06x07Row = Me.ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)

        m.MultiStakeHolderKbn = chkMultiStakeHolderKbn.Checked

        ' If none of the three options is checked, TekiyoKbn2 keeps whatever value the row already
        ' had.
        If optTekiyoKbn20.Checked = True Then
            m.TekiyoKbn2 = Dai1ko
        ElseIf optTekiyoKbn21.Checked = True Then
            m.TekiyoKbn2 = Dai2ko
        ElseIf optTekiyoKbn22.Checked = True Then
            m.TekiyoKbn2 = Dai3ko
        End If

        m.Dai1KuruminEruboshiRateGaitoKbn = chkDai1KuruminEruboshiRateGaitoKbn.Checked
        m.Dai2KuruminEruboshiRateGaitoKbn = chkDai2KuruminEruboshiRateGaitoKbn.Checked
        m.Dai3KuruminEruboshiRateGaitoKbn = chkDai3KuruminEruboshiRateGaitoKbn.Checked

        ' エディタの値をデータに反映 ************************
        GetDataFromNumericEditor(m_NumericEditors, m)
        ' Result editors go through a separate routine because each one also writes its override
        ' flag into a second column.
        GetDataFromResultNumericEditor(m_ResultNumericEditors, m)

        ' The employee count goes into the HtsB06x07 row, not this form's row; SetEnabled compares
        ' that stored count with 2000.
        m06x07.NKimatsujugyoinSu = txtKimatsujugyoinSu.DBValue

        ' Clearing the locals only drops these references; the rows and the values just written
        ' stay in ShinkokushoInputData.
        m = Nothing
        m06x07 = Nothing

    End Sub

    ' ********************************************************************************
    '　機能：エディタの値をデータに反映する
    '　引数：なし
    '　戻値：なし
    ' ********************************************************************************
    Protected Sub GetDataFromResultNumericEditor(ByVal sourceControls As JalnorexResultNumericEditor(), ByVal targetDataRow As System.Data.DataRow)
        ' Each editor fills two columns: for example, txtZenkiTokiKurikoshiZeigakuKojoGaku writes
        ' its value to ZenkiTokiKurikoshiZeigakuKojoGaku and its IsOverWrite flag to
        ' ZenkiTokiKurikoshiZeigakuKojoGakuKbn.
        Dim columnName As String = String.Empty
        For Each ctrl As JalnorexResultNumericEditor In sourceControls
            ' Replace removes every "txt" in the name, not only a leading one, so a name
            ' containing "txt" elsewhere maps to a different column; a name with no matching
            ' column makes the row indexer throw ArgumentException.
            columnName = ctrl.Name.Replace("txt", String.Empty)
            targetDataRow(columnName) = HtsCommon.GetNValue(ctrl)
            targetDataRow(columnName & "Kbn") = ctrl.IsOverWrite
        Next
    End Sub

    ''' <summary>
    ''' Same name-to-column mapping as the result editors, but writes only the value; there is no
    ''' companion "Kbn" column.
    ''' </summary>
    Protected Sub GetDataFromNumericEditor(ByVal sourceControls As JalnorexNumericEditor(), ByVal targetDataRow As System.Data.DataRow)
        For Each ctrl As JalnorexNumericEditor In sourceControls
            targetDataRow(ctrl.Name.Replace("txt", String.Empty)) = HtsCommon.GetNValue(ctrl)
        Next
    End Sub

    ' ********************************************************************************
    '　機能：計算コントロールボタンクリック時の処理
    '　引数：
    '　戻値：なし
    ' ********************************************************************************
    Private Sub CalcControl()

        '計算ロジックデータセット
        Dim shinkokushoData As DataSet

        'サービスゲートウェイDLL
        Dim serviceGateway As New HtsB06x24CalcLogicGW

        '計算処理呼び出し
        shinkokushoData = serviceGateway.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        ' The gateway returns a separate data set, and this call hands it to SetCalcData together
        ' with the form's input data; it is disposed only after this call.
        HtsCommon.SetCalcData(shinkokushoData, Me.ShinkokushoInputData)

        shinkokushoData.Dispose()
        shinkokushoData = Nothing

    End Sub

    ' ********************************************************************************
    '　機能：計算ボタンクリック時の処理
    '　引数：
    '　戻値：なし
    ' ********************************************************************************
    Private Sub CalcBeppyo()
        ' Screen edits are copied into the rows first so the calculation sees current values;
        ' otherwise unsaved edits would be sent as their old values and then overwritten when
        ' SetData refreshes the controls.
        GetData()

        '計算ロジックデータセット
        Dim shinkokushoData As DataSet

        'サービスゲートウェイDLL
        Dim serviceGateway As New HtsB06x24CalcLogicGW

        '計算処理呼び出し
        shinkokushoData = serviceGateway.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        ' Same sequence as CalcControl; the difference is the GetData before it and the SetData
        ' after it.
        HtsCommon.SetCalcData(shinkokushoData, Me.ShinkokushoInputData)

        shinkokushoData.Dispose()
        shinkokushoData = Nothing

        'コントロールにデータをセット
        SetData()

    End Sub


    ' ********************************************************************************
    '　機能：申告書テーブル（HtsB06x24Data）の値によってコントロールを使用不可にする
    '　引数：なし
    '　戻値：なし
    ' ********************************************************************************
    Private Sub SetEnabled()

        ' For example, with ChushoKigyoKbn False and 2500 employees all three options are
        ' disabled; with 2000 employees (not above 2000) only the third option is disabled. With
        ' ChushoKigyoKbn True, all three options are enabled whatever the count.
        If Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ChushoKigyoKbn = False Then
            If Me.ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0).KimatsujugyoinSu > 2000 Then
                optTekiyoKbn20.Enabled = False
                optTekiyoKbn21.Enabled = False
                optTekiyoKbn22.Enabled = False
            Else
                optTekiyoKbn20.Enabled = True
                optTekiyoKbn21.Enabled = True
                optTekiyoKbn22.Enabled = False
            End If
            ' When ChushoKigyoKbn is False, every label and editor of the previous-period
            ' carryover block is disabled, and each is re-enabled in the other branch. Labels use
            ' TextState.None and editors use TextState.NumZero.
            UIUtil.SetEnable(lblZenkikurikoshibun, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiSashihikiTokiZeigakuKijyunZangaku1, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiSashihikiTokiZeigakuKijyunZangaku2, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiSashihikiTokiZeigakuKijyunZangakuNo, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtZenkiSashihikiTokiZeigakuKijyunZangaku, False, UIUtil.TextState.NumZero)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtZenkiKurikoshiZeigakuKojoGendoChokaGaku, False, UIUtil.TextState.NumZero)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakukojoKanoGaku1, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakukojoKanoGaku2, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakukojoKanoGaku3, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakukojoKanoGakuNo, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtZenkiKurikoshiZeigakukojoKanoGaku, False, UIUtil.TextState.NumZero)
            UIUtil.SetEnable(lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku, False, UIUtil.TextState.NumZero)
            UIUtil.SetEnable(lblZenkiTokiKurikoshiZeigakuKojoGaku1, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiTokiKurikoshiZeigakuKojoGaku2, False, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiTokiKurikoshiZeigakuKojoGakuNo, False, UIUtil.TextState.None)
            UIUtil.SetEnable(txtZenkiTokiKurikoshiZeigakuKojoGaku, False, UIUtil.TextState.NumZero)
        Else
            ' Enabling all three options here undoes any earlier disabling from the other branch,
            ' so the result depends only on the current data.
            optTekiyoKbn20.Enabled = True
            optTekiyoKbn21.Enabled = True
            optTekiyoKbn22.Enabled = True
            UIUtil.SetEnable(lblZenkikurikoshibun, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiSashihikiTokiZeigakuKijyunZangaku1, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiSashihikiTokiZeigakuKijyunZangaku2, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiSashihikiTokiZeigakuKijyunZangakuNo, True, UIUtil.TextState.None)
            UIUtil.SetEnable(txtZenkiSashihikiTokiZeigakuKijyunZangaku, True, UIUtil.TextState.NumZero)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo, True, UIUtil.TextState.None)
            UIUtil.SetEnable(txtZenkiKurikoshiZeigakuKojoGendoChokaGaku, True, UIUtil.TextState.NumZero)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakukojoKanoGaku1, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakukojoKanoGaku2, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakukojoKanoGaku3, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiKurikoshiZeigakukojoKanoGakuNo, True, UIUtil.TextState.None)
            UIUtil.SetEnable(txtZenkiKurikoshiZeigakukojoKanoGaku, True, UIUtil.TextState.NumZero)
            UIUtil.SetEnable(lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo, True, UIUtil.TextState.None)
            UIUtil.SetEnable(txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku, True, UIUtil.TextState.NumZero)
            UIUtil.SetEnable(lblZenkiTokiKurikoshiZeigakuKojoGaku1, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiTokiKurikoshiZeigakuKojoGaku2, True, UIUtil.TextState.None)
            UIUtil.SetEnable(lblZenkiTokiKurikoshiZeigakuKojoGakuNo, True, UIUtil.TextState.None)
            UIUtil.SetEnable(txtZenkiTokiKurikoshiZeigakuKojoGaku, True, UIUtil.TextState.NumZero)
        End If

    End Sub

End Class
