' Moves values between the form's controls and the in-memory input data, and recalculates when the
' user edits. SetData fills the text boxes and the shtMeisai2 grid from BeppyoData and the Meisai2
' rows. GetData copies only the user-editable values back. Editing the overridable corporate-tax
' box, or the grid's Kubun or Gaku column, runs CalcBeppyo. CalcBeppyo reads the screen, sends all
' input data to the calculation gateway, merges the result and redisplays it. IsSettingData is the
' shared flag that makes handlers fired while SetData fills the controls skip GetData and
' recalculation.
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Hts.Data2025.HtsB06x12Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsB06x12Meisai2Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x12
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' F5 is labelled as the overwrite toggle and enabled only while this box has focus; the Leave
    ''' handler below clears the label and disables the key again, so F5 means nothing elsewhere on
    ''' the screen.
    ''' </summary>
    Private Sub txtTokiHojinzeigaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiHojinzeigaku.Enter
        Try
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtTokiHojinzeigaku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiHojinzeigaku.Leave
        Try
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates only when the override is switched off, so the computed amount replaces the
    ''' manual one; while IsOverWrite is on, the typed value is kept. The IsSettingData test matters
    ''' because SetBeppyoData assigns IsOverWrite, and without the test CalcBeppyo → SetData → this
    ''' event → CalcBeppyo could repeat.
    ''' </summary>
    Private Sub txtTokiHojinzeigaku_OverWriteCheckedChanged() Handles txtTokiHojinzeigaku.OverWriteCheckedChanged
        Try
            If Not IsSettingData AndAlso Not txtTokiHojinzeigaku.IsOverWrite Then
                Call CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtTokiHojinzeigaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtTokiHojinzeigaku.KeyExit
        Try
            ' Down or Enter out of the tax box goes straight to the grid's first cell (column 0,
            ' row 0) instead of the next control in tab order.
            If e.Key = ExitKeys.Down OrElse e.Key = ExitKeys.Enter Then
                '摘要の1行目にポジションを移動する
                Me.shtMeisai2.ActivePosition = New Position(0, 0)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only the Kubun (0) and Gaku (2) columns affect the calculation, so leaving a Naiyo (1) cell
    ''' does not call the gateway.
    ''' </summary>
    Private Sub shtMeisai2_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtMeisai2.LeaveCell
        Try
            '備考の更新をしてBeppyoData(明細-2の計算式必要列を変更した場合
            If IsNeedCallCalcLogic(Me.shtMeisai2.ActivePosition.Column) Then
                Call CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' The grid owns Enter/Tab navigation. Only its last cell going forward and its first cell
    ''' going backward hand focus to the neighbouring control, so the user can tab through the grid
    ''' and out of it.
    ''' </summary>
    Private Sub shtMeisai2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtMeisai2.KeyDown
        Try
            '最終行の処理
            If Me.shtMeisai2.ActivePosition.Column = Me.shtMeisai2.Columns.Count - 1 AndAlso _
                Me.shtMeisai2.ActivePosition.Row = Me.shtMeisai2.MaxRows - 1 AndAlso Not e.Shift Then
                ' Last column of the last row with no Shift: Enter or Tab moves forward out of the
                ' grid, and Exit Sub keeps SheetKeyDown from also handling the key.
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                    Me.SelectNextControl(Me.shtMeisai2, True, True, True, True)
                    Exit Sub
                End If
            End If
            '先頭行の処理
            If Me.shtMeisai2.ActivePosition.Column = 0 AndAlso _
                Me.shtMeisai2.ActivePosition.Row = 0 AndAlso e.Shift Then
                ' Column 0, row 0 with Shift held: Shift+Enter or Shift+Tab moves backward to the
                ' previous control.
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                    Me.SelectNextControl(Me.shtMeisai2, False, True, True, True)
                    Exit Sub
                End If
            End If
            ' Every other key, including Enter/Tab on inner cells, goes to the shared sheet key
            ' handling.
            Call HtsCommon.SheetKeyDown(Me, Me.shtMeisai2, e)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same column test when focus leaves the grid as a whole, so an edit in Kubun or Gaku
    ''' is still recalculated when the user leaves by mouse or tab.
    ''' </summary>
    Private Sub shtMeisai2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtMeisai2.Leave
        Try
            '備考の更新をしてBeppyoData(明細-2の計算式必要列を変更した場合
            If IsNeedCallCalcLogic(Me.shtMeisai2.ActivePosition.Column) Then
                Call CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub shtMeisai2_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtMeisai2.CellNotify
        Try
            ' Acts only on the cell being left, and only in the Kubun column; Naiyo and Gaku cells
            ' are not touched here.
            If e.Name = CellNotifyEvents.LostFocus Then '移動元のイベントを処理する
                If e.Position.Column = CInt(MeisaiSheetColumnIndex.Kubun) Then  '列が備考のみ処理する
                    '前のポジションの値が更新されていない場合があるので対応する
                    Me.shtMeisai2(e.Position.Column, e.Position.Row).Text = _
                     Me.shtMeisai2.ActiveCell.Text
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "画面表示情報設定"
    ''' <summary>
    ''' 画面表示情報設定を行います。
    ''' </summary>
    Private Sub SetData()
        ' The flag stays set while both loaders run, so handlers raised by writing controls see a
        ' load in progress and do not read half-filled values back.
        IsSettingData = True
        Call SetDataBasicInfo()
        Call SetBeppyoData()
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' HTS基本情報マスタデータより、画面にデータを表示します。
    ''' </summary>
    Private Sub SetDataBasicInfo()
        '（特定の事業年度の課税標準の基礎となった金額の計算の特例に係る個別控除方式）
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TokuteiZeigakuKojoKiteiTekiyoKahi Then
            '1-特定課税留保金額の課税標準等の計算の特例の適用がある場合）
            Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.Text = "可"
        Else
            '2-特定課税留保金額の課税標準等の計算の特例の適用がない場合）
            Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.Text = "否"
        End If
    End Sub

    ''' <summary>
    ''' 別表データを画面に設定します。
    ''' </summary>
    Private Sub SetBeppyoData()
        ' The schedule header is always record 0 of M_HtsB06x12; the form treats it as a single
        ' record.
        With BeppyoData.M_HtsB06x12(0)
            '特別試験研究費額「別表六」「別表六（十五）付表一」
            Call HtsCommon.SetNValue(Me.txtSpecialKenkyuGaku, .NSpecialKenkyuGaku)
            '控除対象特別試験研究費額
            Call HtsCommon.SetNValue(Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku, .NSpecialKojoTaishoSpecialShikenKenkyuhiGaku)
            '控除後所得金額差引特別試験研究費額
            Call HtsCommon.SetNValue(Me.txtSashihikiSpecialShikenKenkyuhiGaku, .NSashihikiSpecialShikenKenkyuhiGaku)
            '控除上限额控除対象特別試験研究費額×特別試験費率計算式
            Call HtsCommon.SetNValue(Me.txtKojoRateSpecialShikenKenkyuhiGaku, .NKojoRateSpecialShikenKenkyuhiGaku)
            '控除上限額25%
            Call HtsCommon.SetNValue(Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per, .NKojoRateSpecialShikenKenkyuhiGaku25Per)
            '試験研究費の額の損金算入額の控除額の限度額
            Call HtsCommon.SetNValue(Me.txtSpecialKenkyuGakuGendoGaku, .NSpecialKenkyuGakuGendoGaku)
            '申告上の法人税額
            Call HtsCommon.SetNValue(Me.txtTokiHojinzeigaku, .NTokiHojinzeigaku)
            ' Restores the override state saved by GetBeppyoData from TokiHojinzeigakuKbn, so a
            ' manually entered tax amount is shown as overridden again after a reload.
            Me.txtTokiHojinzeigaku.IsOverWrite = .TokiHojinzeigakuKbn
            '課税標準額
            Call HtsCommon.SetNValue(Me.txtSpecialTokiZeigakuKijunGaku, .NSpecialTokiZeigakuKijunGaku)
            '当期控除可能額
            Call HtsCommon.SetNValue(Me.txtSpecialTokiKojoKanoGaku, .NSpecialTokiKojoKanoGaku)
            '法人税額特別「別表一」
            Call HtsCommon.SetNValue(Me.txtSpecialHojinzeiChokaKoseiGaku, .NSpecialHojinzeiChokaKoseiGaku)
            '法人税額特別控除額「別表一」
            Call HtsCommon.SetNValue(Me.txtHojinZeiGakuSpecialKojoGaku, .NHojinZeiGakuSpecialKojoGaku)
            '合計
            Call HtsCommon.SetNValue(Me.txtSpecialShikenKenkyuhiGakuTotal2, .NSpecialShikenKenkyuhiGakuTotal2)
            '法第 68 条第 2 項（一）に掲げる金額の計算の基礎となった税額に係る
            Call HtsCommon.SetNValue(Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal, .NSpecialShikenKenkyuhiGakuDai1GoTotal)
            '法第 68 条第 2 項（二）に掲げる金額の計算の基礎となった税額に係る
            Call HtsCommon.SetNValue(Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal, .NSpecialShikenKenkyuhiGakuDai2GoTotal)
        End With
        Try
            ' Redraw is turned off while many cells are written and turned back on in the Finally,
            ' so an exception during loading still leaves the grid painting.
            Me.shtMeisai2.Redraw = False '描画を抑止する
            ' Ends any cell edit still in progress before values are written, so an open editor's
            ' text is not written over the loaded value.
            Me.shtMeisai2.KeyAction(KeyAction.EndEdit)

            '「試験研究費の額の損金算入に関する明細書」明細２
            With Me.ShinkokushoInputData.HtsB06x12Meisai2Data
                ' Data row i maps to grid row i. With zero Meisai2 rows the loop does nothing and
                ' the grid keeps its existing contents.
                For i As Integer = 0 To .M_HtsB06x12Meisai2.Count - 1
                    With .M_HtsB06x12Meisai2(i)
                        '明細２「別表四（二）のうち適用事業年度欄に係る記載事項及び金額」摘要
                        Call HtsCommon.SetNValue(Me.shtMeisai2, New Position(MeisaiSheetColumnIndex.Kubun, i), .NSohoGaitoKbn)
                        '明細２「別表四（二）のうち適用事業年度欄に係る記載事項及び金額」金額
                        Call HtsCommon.SetNValue(Me.shtMeisai2, New Position(MeisaiSheetColumnIndex.Naiyo, i), .NTokubetsuShikenKenkyuhiNaiyo)
                        Call HtsCommon.SetNValue(Me.shtMeisai2, New Position(MeisaiSheetColumnIndex.Gaku, i), .NTokubetsuShikenKenkyuhiGaku)
                    End With
                Next
            End With


            Me.shtMeisai2.KeyAction(KeyAction.EndEdit)
        Finally
            Me.shtMeisai2.Redraw = True '描画を再開する
        End Try
    End Sub

#End Region

#Region "画面入力情報取得"
    ''' <summary>
    ''' 別表データを取得し、ShinkokushoInputDataに設定します。
    ''' </summary>
    Private Sub GetData()

        '表示操作中の場合、なにもしない（ここの処理のさなかに、表示操作が走った場合のことを考慮）
        If IsSettingData Then
            ' Returns without reading anything when called during SetData, so the data is not
            ' refreshed from controls that are only partly filled.
            Return
        End If
        Call GetBeppyoData()

    End Sub

    ''' <summary>
    ''' 別表データを取得し、ShinkokushoInputDataに設定します。
    ''' </summary>
    Private Sub GetBeppyoData()

        ' Only the tax amount and its override flag are read back; the other header fields are
        ' display-only and come from calculation results.
        With BeppyoData.M_HtsB06x12(0)
            'ユーザー入力項目の取得
            .NTokiHojinzeigaku = HtsCommon.GetNValue(Me.txtTokiHojinzeigaku)
            .TokiHojinzeigakuKbn = Me.txtTokiHojinzeigaku.IsOverWrite

        End With

        '明細2-1(摘要)
        Me.shtMeisai2.KeyAction(KeyAction.EndEdit)
        With Me.ShinkokushoInputData.HtsB06x12Meisai2Data
            ' All three columns of every row are read back, including Naiyo, even though editing
            ' Naiyo alone does not start a recalculation.
            For i As Integer = 0 To .M_HtsB06x12Meisai2.Count - 1
                With .M_HtsB06x12Meisai2(i)
                    '明細２摘要欄
                    .NSohoGaitoKbn = HtsCommon.GetNValue(Me.shtMeisai2, New Position(MeisaiSheetColumnIndex.Kubun, i))
                    '明細２「別表四（二）のうち適用事業年度欄に係る記載事項及び金額」内容
                    .NTokubetsuShikenKenkyuhiNaiyo = HtsCommon.GetNValue(Me.shtMeisai2, New Position(MeisaiSheetColumnIndex.Naiyo, i))
                    '明細２「別表四（二）のうち適用事業年度欄に係る記載事項及び金額」金額
                    .NTokubetsuShikenKenkyuhiGaku = HtsCommon.GetNValue(Me.shtMeisai2, New Position(MeisaiSheetColumnIndex.Gaku, i))

                End With
            Next
        End With
    End Sub
#End Region

#Region "ファンクションボタンイベント"

    ''' <summary>
    ''' 株主用の時の計算ボタン（法人税額計算）の個別カスタマイズを行います。
    ''' </summary>
    Private Sub EstablishFunctionButtonKabunushi()
        '計算ボタン（法人税額計算）の個別カスタマイズを行います。
        UclBaseFunction.F8Enabled = True
        ' F8 is labelled and enabled here and cleared again by
        ' CancellationFunctionButtonKabunushi; the two are meant to be called as a pair.
        UclBaseFunction.F8KeyText = "法人税額"
    End Sub

    ''' <summary>
    ''' 株主用の時の計算ボタン（法人税額計算）の個別カスタマイズを解除します。
    ''' </summary>
    Private Sub CancellationFunctionButtonKabunushi()
        '計算ボタン（法人税額計算）の個別カスタマイズを解除します。
        UclBaseFunction.F8KeyText = ""
        UclBaseFunction.F8Enabled = False
    End Sub

    ''' <summary>
    ''' 電算処理を実行します。
    ''' </summary>
    Private Sub CalcControl()
        ' Unlike CalcBeppyo, this sends the input data without calling GetData first and does not
        ' call SetData afterwards. It uses whatever ShinkokushoInputData already holds and does
        ' not refresh the screen.
        Dim clsCalcLogic As New UI.ServiceGateway2025.HtsB06x12CalcLogicGW
        Dim ds As New DataSet()

        ds = clsCalcLogic.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        Call HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        ds.Dispose()
    End Sub

    ''' <summary>
    ''' 別表計算処理を実行します。
    ''' </summary>
    Private Sub CalcBeppyo()
        ' The order matters. GetData must run first so the latest screen edits reach
        ' ShinkokushoInputData before it is sent. SetCalcData must come before SetData so the
        ' screen shows the gateway's results. For example, a new amount typed in Gaku row 0 is
        ' stored in row 0, the header totals are recalculated, and all controls are refreshed.
        Dim clsCalcLogic As New UI.ServiceGateway2025.HtsB06x12CalcLogicGW
        Dim ds As New DataSet()
        '既存の情報を退避取得。
        Call GetData()
        '計算処理の呼び出し
        ds = clsCalcLogic.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        '取得したデータの設定  
        Call HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        '計算の戻り値を画面項目にセットさせる
        Call SetData()
        ds.Dispose()
    End Sub
#End Region

#Region "この子画面独自の判定処理"

    ''' <summary>
    ''' For example, column 0 (Kubun) → True, 1 (Naiyo) → False, 2 (Gaku) → True, and any other
    ''' index → False.
    ''' </summary>
    Private Function IsNeedCallCalcLogic(ByVal columnIndex As Integer) As Boolean
        Dim isneed As Boolean = False
        If MeisaiSheetColumnIndex.Kubun = columnIndex Then
            isneed = True
        ElseIf MeisaiSheetColumnIndex.Gaku = columnIndex Then
            isneed = True
        End If

        Return isneed
    End Function

#End Region

#Region "シートロジック"
    ''' <summary>
    ''' The values are the grid's column indexes; reordering grid columns means these numbers must
    ''' change with them.
    ''' </summary>
    Private Enum MeisaiSheetColumnIndex
        Kubun = 0
        Naiyo = 1
        Gaku = 2
    End Enum

#End Region


End Class
