' Loads a schedule's summary row and its detail records into this form's editors and into the
' worksheet shtMeisai, recalculates when inputs change, and drives the guide and function keys.
' SetData raises IsSettingData while SetDataBeppyo fills the summary controls and SetDataMeisai
' fills the sheet, and GetData and the overwrite handler return early while it is raised. In the
' sheet, Position is (column, row): each record takes a block of ColumnCount columns starting at
' column 8, and its items sit on fixed rows. Edits reach CalcBeppyo through the Validated,
' SelectedIndexChanged and overwrite-toggle handlers. Function-key labels are switched on and off
' in matched pairs, and the guide for the kind cell is opened by EstablishFunctionButtonGuide and
' resolved by guiShurui_GuideClose.
Imports System.Runtime.InteropServices
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Events
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI.Const
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB06x23
    Inherits frmHtsTreePageBase


#Region "ガイダンスイベント処理"


    ''' <summary>
    ''' 種類 Guide Close Event
    ''' </summary>
    Private Sub guiShurui_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, _
                                       ByVal IsOKClose As Boolean) Handles guiShurui.GuideClose
        ' The position is read before EnterCell commits the cell, so every later focus move and
        ' write is relative to the cell the guide was opened for.
        Try
            '対象セル座標を保持
            Dim SetPosition As Position = shtMeisai.ActivePosition

            'IsExtentedMode = True の場合に複数列入力モードに入るため、セルを確定する
            shtMeisai.KeyAction(KeyAction.EnterCell)

            '処理名称を設定
            Dim result As HtsGuideObserver.GuideResult
            ' The observer works out from the chosen row and from whether the guide closed with OK
            ' whether a name was picked and where focus should go next.
            result = guiShuruiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            If result.NameSelected Then
                ' The name goes one column to the right, on row 4. For example, a guide opened at
                ' column 8 writes the name into (9, 4).
                shtMeisai(SetPosition.Column + 1, 4).Text = SelectData.Name
            End If


            'フォーカスセット
            Select Case result.FocusInfo
                ' Focus goes back to row 3 of the same column, the item above the code cell.
                Case HtsGuideObserver.FocusMethod.PrevControl
                    '前の項目へ
                    shtMeisai.ActivePosition = New Position(SetPosition.Column, 3)
                Case HtsGuideObserver.FocusMethod.NameControl
                    ' When isFunctionShoriKbn is set, focus is left where it is instead of moving
                    ' to the name cell.
                    If Not isFunctionShoriKbn Then
                        shtMeisai.ActivePosition = New Position(SetPosition.Column + 1, 4)
                    End If
                Case HtsGuideObserver.FocusMethod.NextControl
                    ' With a name chosen, focus skips to row 5. With an empty name, it goes to the
                    ' name cell at (column + 1, 4) so the user can type one.
                    If SelectData.Name <> "" Then
                        shtMeisai.ActivePosition = New Position(SetPosition.Column, 5)
                    ElseIf SelectData.Name = "" Then
                        shtMeisai.ActivePosition = New Position(SetPosition.Column + 1, 4)
                    End If
                ' No position is set here, so focus stays on the cell the mouse clicked.
                Case HtsGuideObserver.FocusMethod.MouseClick
                    'マウスで操作している場合クリック状態のフォーカスを行う。
            End Select

            With shtMeisai
                ' Runs after every focus case. It clears the Value of row 4 in the guide's own
                ' column, not the name cell one column to the right.
                .Item(SetPosition.Column, 4).Value = Nothing
            End With

        Catch ex As Exception
            ' As in every handler here, an exception is shown as a message and not rethrown, so
            ' the form keeps running.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

#Region "    法人等譲渡所得金額 KeyExit"

    ''' <summary>
    ''' Shared by two amount boxes. Only Tab and Enter move focus; other exit keys keep the editor's
    ''' default behaviour. The target is row 11 of the first column of the last record block. For
    ''' example, with MaxColumns 48 and ColumnCount 8 that is column 40.
    ''' </summary>
    Private Sub txtHojinTokiTatemonoGaku_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles txtHojinTokiTatemonoGaku.KeyExit, txtHojinTokiShutokugakuTotal.KeyExit
        Try
            If e.Key = ExitKeys.Tab OrElse e.Key = ExitKeys.Enter Then
                '次の追加ボタン列の同じ行にフォーカスを移動する
                shtMeisai.ActivePosition = New Position(shtMeisai.MaxColumns - ColumnCount, 11)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

#Region "Enter/Leave/CheckChanged イベント"

    '-------------------------------------------------------------------------------
    '　機能：値、上書きフラグが有効なコントロールがフォーカスを得たときのイベント
    '  引数：sender : イベント発信オブジェクト
    '        e      : イベント
    ' 戻値：なし
    '-------------------------------------------------------------------------------
    Private Sub ResultEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtHojinTokiShotokuHojinzeigaku.Enter, _
        txtHojinTokiKojoLimit.Enter
        Try
            ' F5 is offered only while one of these two result editors has focus.
            ' ResultEditor_Leave removes it again, so the pair must stay matched.
            EstablishFunctionF5Button()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    '-------------------------------------------------------------------------------
    '　機能：値、上書きフラグが有効なコントロールがフォーカスを失ったときのイベント
    '  引数：sender : イベント発信オブジェクト
    '        e      : イベント
    ' 戻値：なし
    '-------------------------------------------------------------------------------
    Private Sub ResultEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtHojinTokiShotokuHojinzeigaku.Leave, _
        txtHojinTokiKojoLimit.Leave
        Try
            ' Clearing F5 on leave stops the overwrite toggle from showing while other controls
            ' have focus.
            CancellationFunctionF5Button()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    '-------------------------------------------------------------------------------
    '　機能：値、上書きフラグが有効なコントロールの上書きフラグが変わったときのイベント
    '  引数：sender : イベント発信オブジェクト
    '        e      : イベント
    ' 戻値：なし
    '-------------------------------------------------------------------------------
    Private Sub ResultEditor_OverWriteCheckedChanged() Handles _
        txtHojinTokiShotokuHojinzeigaku.OverWriteCheckedChanged, _
        txtHojinTokiKojoLimit.OverWriteCheckedChanged
        Try
            ' SetDataBeppyo assigns IsOverWrite from the data row, which can raise this event.
            ' Returning here keeps loading from causing recalculation.
            If IsSettingData Then
                Return
            End If

            ' 上書きONになった場合、再計算
            If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.OverWriteOn Then
                ' The handler has no sender, so it reads the state of Me.ActiveControl. Only a
                ' switch to OverWriteOn recalculates; switching overwrite off does nothing here.
                CalcBeppyo()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    '-------------------------------------------------------------------------------
    '　機能：別表に計算項目があるNumericEditor.Validated時再計算処理
    '  引数：sender : イベント発信オブジェクト
    '        e      : イベント
    ' 戻値：なし
    '-------------------------------------------------------------------------------
    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtHojinTokiShotokuHojinzeigaku.Validated, _
        txtYokuki1ZenkiKurikoshigaku.Validated, _
        txtYokuki2ZenkiKurikoshigaku.Validated, _
        txtHojinTokuteiChushoKigyosha.Validated, _
        txtHojinTokiTatemonoGaku.Validated, _
        txtHojinTokiKojoLimit.Validated
        Try
            ' Every control in the Handles list must derive from EditBase. Any other type fails
            ' the cast, and the Catch shows it as a message.
            Dim ctlSender As EditBase = CType(sender, EditBase)
            ' Modified marks a real edit, so leaving a field without changing it does not trigger
            ' CalcBeppyo.
            If ctlSender.Modified Then
                ' 変更があった場合、別表再計算を行う
                CalcBeppyo()
            End If
            ' The flag is reset whether or not a recalculation ran, so the next Validated reacts
            ' only to a new edit.
            ctlSender.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the numeric handler, this one has no Modified check, so every Validated on these four
    ''' date editors runs CalcBeppyo.
    ''' </summary>
    Private Sub DateTimeEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtYokuki1JigyoNendoFrom.Validated, _
        txtYokuki1JigyoNendoTo.Validated, _
        txtYokuki2JigyoNendoFrom.Validated, _
        txtYokuki2JigyoNendoTo.Validated
        Try
            ' 変更日だけでは計算シートの値が変わることはないが、
            ' 変更日を変更無しでぬけたときに計算シートの更新が行われ画面表示と差異が出てくるため無条件で再計算を行う
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    '-------------------------------------------------------------------------------
    '　機能：別表に計算項目があるコンボ box.SelectedIndexChanged再計算処理
    '  引数：sender : イベント発信オブジェクト
    '        e      : イベント
    ' 戻値：なし
    '-------------------------------------------------------------------------------
    Private Sub cboHojinTokiKojoLimitBunshi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        cboHojinTokiKojoLimitBunshi.SelectedIndexChanged
        Try
            ' Uses the same Modified pattern as NumericEditor_Validated.
            Dim ctlSender As JalnorexComboEditor = CType(sender, JalnorexComboEditor)
            ' 内部コードでの変更とユーザによる変更があるため、Modifiedフラグで判断
            If ctlSender.Modified Then
                ' 変更があった場合、別表再計算を行う
                CalcBeppyo()
            End If
            ' The reset keeps the next SelectedIndexChanged from recalculating unless Modified is
            ' set again.
            ctlSender.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

#Region "ファンクションボタン設定処理"
    'UcBaseを参照すること
    '*******************************************************************************
    '機能: テンプレート部分(ファンクションボタン)
    '構文: Sub 名前()
    '機能: ファンクションボタン初期状態設定
    '引見: なし
    '戻値: なし
    '備考:
    '*******************************************************************************
    Private Sub EstablishFunctionButton()
        ' Sets the column add, insert and delete keys and the record forward and back keys.
        ' CancellationFunctionButton clears exactly these five keys, so any key added here must be
        ' added there too.
        With UclBaseFunction
            .F6KeyText = "列追加"
            .F7KeyText = "列挿入"
            .F8KeyText = "列削除"
            .SF6KeyText = "明細前進"
            .SF7KeyText = "明細後退"

            .F6Enabled = True
            .F7Enabled = True
            .F8Enabled = True
            .SF6Enabled = True
            .SF7Enabled = True
        End With
    End Sub

    '*******************************************************************************
    '機能: テンプレート部分（ファンクションボタン制御用）
    '構文: Sub 名前()
    '機能: ファンクションボタン初期状態解除
    '引見: なし
    '戻値: なし
    '備考:
    '*******************************************************************************
    Private Sub CancellationFunctionButton()
        ' Mirrors EstablishFunctionButton by blanking the labels and disabling the same five keys.
        With UclBaseFunction
            .F6KeyText = ""
            .F7KeyText = ""
            .F8KeyText = ""
            .SF6KeyText = ""
            .SF7KeyText = ""

            .F6Enabled = False
            .F7Enabled = False
            .F8Enabled = False
            .SF6Enabled = False
            .SF7Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' Paired with CancellationFunctionF5Button. These two methods touch only F5.
    ''' </summary>
    Private Sub EstablishFunctionF5Button()
        With UclBaseFunction
            .F5KeyText = "上書切替"
            .F5Enabled = True
        End With
    End Sub
    Private Sub CancellationFunctionF5Button()
        With UclBaseFunction
            .F5KeyText = ""
            .F5Enabled = False
        End With
    End Sub
    '
    '*******************************************************************************
    '機能: テンプレート部分(ファンクションボタン)
    '構文: Sub 名前()
    '機能: ファンクションボタン初期状態設定
    '引見: なし
    '戻値: なし
    '備考:
    '*******************************************************************************
    Private Sub EstablishFunctionButtonGuide()
        ' Besides enabling guide paging on Shift+F2/F3, this disables the IME on the active sheet
        ' cell and opens the kind guide at once, so calling it always shows the guide.
        With UclBaseFunction
            .SF2KeyText = "案内前進"
            .SF3KeyText = "案内後退"

            .SF2Enabled = True
            .SF3Enabled = True

            ' 幅を超えるときはIMEOFFにならない？
            shtMeisai.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable
            ' ガイダンスの表示
            ShowGuidShurui()
        End With
    End Sub

    '*******************************************************************************
    '機能: テンプレート部分（ファンクションボタン制御用）
    '構文: Sub 名前()
    '機能: ファンクションボタン初期状態解除
    '引見: なし
    '戻値: なし
    '備考:
    '*******************************************************************************
    Private Sub CancellationFunctionButtonGuide()
        ' Only the two guide keys are reset here. The IME mode and the guide itself are left as
        ' they are.
        With UclBaseFunction
            .SF2KeyText = ""
            .SF3KeyText = ""

            .SF2Enabled = False
            .SF3Enabled = False
        End With
    End Sub

    Private Sub ShowGuidShurui()

        ' The guide's rows are built from the shared item guide data, narrowed to the ShuruiB16
        ' kind list.
        Dim findData As New GuideResultData
        '種類ガイド
        findData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, _
            HtsGuideObserver.KomokuGuideShurui.ShuruiB16)
        ' The target sheet and active position are handed to the guide so it is tied to the
        ' current cell. guiShurui_GuideClose reads ActivePosition again when the guide closes.
        guiShurui.TargetWorkSheet = shtMeisai
        guiShurui.TargetWorkSheetPosition = shtMeisai.ActivePosition
        guiShuruiObserver.ShowGuide(findData)

    End Sub


#End Region

#Region "データ設定処理"

    '----------------------------------------------------------------------------
    '機能：データセット処理
    '引数：isPageSelect　ページの再構築を行う場合、true
    '戻値：なし
    '----------------------------------------------------------------------------
    Private Sub SetData(ByVal isPageSelect As Boolean)
        ' The flag stays raised across both loads so the handlers that check it ignore the
        ' programmatic changes.
        IsSettingData = True

        ' 別表へのデータセット(計算処理は行わない)
        SetDataBeppyo()

        ' 明細シートへのデータセット(計算処理は行わない)
        SetDataMeisai(isPageSelect)

        ' Lowered only after both the summary controls and the sheet are filled.
        IsSettingData = False
    End Sub

    '----------------------------------------------------------------------------
    '機能：別表データ設定処理
    '引数：なし
    '戻値：なし
    '----------------------------------------------------------------------------
    Private Sub SetDataBeppyo()

        Dim row As HtsB06x23Data.M_HtsB06x23Row
        ' Only the first row of the summary table is read, so the table needs at least one row
        ' before this runs.
        row = ShinkokushoInputData.HtsB06x23Data.M_HtsB06x23(0)

        ' 法人等譲渡所得金額
        HtsCommon.SetNValue(txtHojinTokiShutokugakuTotal, row.NHojinTokiShutokugakuTotal)

        ' 法人等譲渡所得金額
        HtsCommon.SetNValue(txtHojinTokiTatemonoGaku, row.NHojinTokiTatemonoGaku)

        ' 法人等譲渡所得金額
        HtsCommon.SetNValue(txtHojinTokiTatemonoIgaiGaku, row.NHojinTokiTatemonoIgaiGaku)

        ' 譲渡所得金額
        HtsCommon.SetNValue(txtHojinTokuteiChushoKigyosha, row.NHojinTokuteiChushoKigyosha)

        ' 法人等譲渡所得課税の特別控除額の計算 計算用資料---------------------------
        cboHojinTokiKojoLimitBunshi.SelectedIndex = _
            cboHojinTokiKojoLimitBunshi.FindObject(row.NHojinTokiKojoLimitBunshi, -1, GrapeCity.Win.Input.TargetMember.Value)

        ' 繰越控除額又は特別控除額の合計額
        HtsCommon.SetNValue(txtHojinTokiKojoLimit, row.NHojinTokiKojoLimit)
        ' 繰越控除額又は特別控除額の合計額 上書き
        txtHojinTokiKojoLimit.IsOverWrite = row.HojinTokiKojoLimitKbn

        ' 課税留保金額に対する税額(国税)
        HtsCommon.SetNValue(txtHojinTokiShotokuHojinzeigaku, row.NHojinTokiShotokuHojinzeigaku)
        ' 課税留保金額に対する税額(国税) 上書き
        txtHojinTokiShotokuHojinzeigaku.IsOverWrite = row.HojinTokiShotokuHojinzeigakuKbn

        ' 控除される税額のうちの課税留保金額に課される部分の金額 user input
        HtsCommon.SetNValue(txtHojinTokiKijungaku, row.NHojinTokiKijungaku)

        ' 差し引き税額の計算に係る法人税の額  user input
        HtsCommon.SetNValue(txtHojinTokizeiKojoKanogaku, row.NHojinTokizeiKojoKanogaku)

        ' 控除される個別税額控除の合計額　user input
        HtsCommon.SetNValue(txtHojinTokiZeiChokaKoseigaku, row.NHojinTokiZeiChokaKoseigaku)

        ' 特別控除額（うち租税特別措置法第45条の3の2（欠損金の控除の特例）の適用により控除された欠損金の額)  user input
        HtsCommon.SetNValue(txtHojinTokiSpecialKojogaku, row.NHojinTokiSpecialKojogaku)


        ' 前期の損金不算入額を控除した後の譲渡利益額又は譲渡損失額
        HtsCommon.SetNValue(txtHojinZenkiSashihikiKijunzangaku, row.NHojinZenkiSashihikiKijunzangaku)

        '【参照】前期からの繰越控除額と控除期限切れ金額（令和2年4月1日以降終了）
        '繰越控除限度額
        HtsCommon.SetNValue(txtHojinZenkiKurikoshiKojoLimitgaku, row.NHojinZenkiKurikoshiKojoLimitgaku)
        '当期控除可能額
        HtsCommon.SetNValue(txtHojinZenkiTokikurikoshiKojoKanogaku, row.NHojinZenkiTokikurikoshiKojoKanogaku)
        '控除された額
        HtsCommon.SetNValue(txtHojinZenkiZeiChokaKoseigaku, row.NHojinZenkiZeiChokaKoseigaku)
        '繰越額のうち当期において
        '特別控除額から控除された額
        HtsCommon.SetNValue(txtHojinZenkiSpecialKojogaku, row.NHojinZenkiSpecialKojogaku)

        '当期の特別控除額のうち当期分
        HtsCommon.SetNValue(txtHojinSpecialKojogaku, row.NHojinSpecialKojogaku)

        ' 【参考】譲渡益金額又は譲渡損失金額------------------------------
        '（1)
        '事業年度 開始
        HtsCommon.SetNValue(txtYokuki1JigyoNendoFrom, row.NYokuki1JigyoNendoFrom)
        ' 事業年度 終了
        HtsCommon.SetNValue(txtYokuki1JigyoNendoTo, row.NYokuki1JigyoNendoTo)
        '繰越控除額
        HtsCommon.SetNValue(txtYokuki1ZenkiKurikoshigaku, row.NYokuki1ZenkiKurikoshigaku)
        '当期控除額
        HtsCommon.SetNValue(txtYokuki1TokiKojoKanogaku, row.NYokuki1TokiKojoKanogaku)
        '（2)
        '事業年度 開始
        HtsCommon.SetNValue(txtYokuki2JigyoNendoFrom, row.NYokuki2JigyoNendoFrom)
        '事業年度 終了
        HtsCommon.SetNValue(txtYokuki2JigyoNendoTo, row.NYokuki2JigyoNendoTo)
        '繰越控除額
        HtsCommon.SetNValue(txtYokuki2ZenkiKurikoshigaku, row.NYokuki2ZenkiKurikoshigaku)
        '当期控除額
        HtsCommon.SetNValue(txtYokuki2TokiKojoKanogaku, row.NYokuki2TokiKojoKanogaku)
        '翌期繰越額
        HtsCommon.SetNValue(txtYokuki2YokukiKurikoshigakuSoto, row.NYokuki2YokukiKurikoshigakuSoto)
        '翌期繰越額
        HtsCommon.SetNValue(txtYokuki2YokukiKurikoshigaku, row.NYokuki2YokukiKurikoshigaku)
        '小計 前期繰越額
        HtsCommon.SetNValue(txtYokukiSubTotalZenkiKurikoshigaku, row.NYokukiSubTotalZenkiKurikoshigaku)

        '小計 当期控除額
        HtsCommon.SetNValue(txtYokukiSubTotalTokiKojoKanogaku, row.NYokukiSubTotalTokiKojoKanogaku)
        '小計 翌期繰越額
        HtsCommon.SetNValue(txtYokukiSubTotaYokukiKurikoshigaku, row.NYokukiSubTotaYokukiKurikoshigaku)
        '当期分 前期繰越額
        HtsCommon.SetNValue(txtYokukiTokiZenkiKurikoshigaku, row.NYokukiTokiZenkiKurikoshigaku)
        '当期分 当期控除額
        HtsCommon.SetNValue(txtYokukiTokiTokiKojoKanogaku, row.NYokukiTokiTokiKojoKanogaku)
        '当期分 翌期繰越額
        HtsCommon.SetNValue(txtYokukiTokiYokukiKurikoshigakuSoto, row.NYokukiTokiYokukiKurikoshigakuSoto)

        '当期分 翌期繰越額
        HtsCommon.SetNValue(txtYokukiTokiYokukiKurikoshigaku, row.NYokukiTokiYokukiKurikoshigaku)
        '合計 翌期繰越額
        HtsCommon.SetNValue(txtYokukiTotalYokukiKurikoshigaku, row.NYokukiTotalYokukiKurikoshigaku)
        '設備概要
        HtsCommon.SetNValue(txtSetsubiGaiyo, row.NSetsubiGaiyo)
        ' Releases the local reference to the data row.
        row = Nothing
    End Sub

    '============================================================================
    '機能：明細データ設定処理
    '引数：isPageSelect　ページの再構築を行う場合、true
    '戻値：なし
    '============================================================================
    Private Sub SetDataMeisai( _
            ByVal isPageSelect As Boolean)

        ' The record count decides how many column blocks are built and how many are filled.
        Dim intMaxRow As Integer = ShinkokushoInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Count

        ' Redrawing is suspended until the end of the method. The clear that follows removes
        ' values from row 1 down in every column, keeping the labels on row 0 and the cell
        ' formats.
        shtMeisai.Redraw = False

        ' 指定範囲をクリア
        shtMeisai.Clear _
            (New Range(0, 1, shtMeisai.MaxColumns - 1, shtMeisai.MaxRows - 1), _
            DataTransferMode.Value)

        ' The column layout is rebuilt only when isPageSelect is True. Otherwise the existing
        ' blocks are reused and only values are rewritten.
        If isPageSelect Then
            ' 48 columns is the base layout, whatever the previous page size was.
            shtMeisai.MaxColumns = 48

            ' 明細行が追加された行を出力
            If 0 < intMaxRow AndAlso intMaxRow > DefaultMeisaiCount Then
                ' The sheet grows only when there are more records than DefaultMeisaiCount. One
                ' block of ColumnCount columns is kept per record, plus the leading block. For
                ' example, 7 records with ColumnCount 8 give 64 columns.
                shtMeisai.MaxColumns = (intMaxRow + 1) * ColumnCount   '列の最大数を計算して設定
                Dim i As Integer
                For iCopy As Integer = 48 To shtMeisai.MaxColumns - 1 Step ColumnCount
                    ' Each added block is a full copy of the first record block (columns 8 to 15,
                    ' all rows, with formats). Continuing the example, copies land at columns 48
                    ' and 56.
                    shtMeisai.Copy( _
                        New Range(8, 0, 15, shtMeisai.MaxRows - 1), _
                        New Position(iCopy, 0), _
                        DataTransferMode.All)
                    For i = 0 To 7
                        ' Widths are taken from columns 0 to 7, offset by the same position within
                        ' the block.
                        shtMeisai.Columns(iCopy + i).Width = shtMeisai.Columns(i).Width
                    Next i
                Next

                '複製分のラベル変更処理
                Dim iPage As Integer = 1
                For i = 8 To shtMeisai.MaxColumns - 1 Step ColumnCount
                    ' Row 0 of each block's first column gets its sequence number. With
                    ' ColumnCount 8, column 8 shows "1", column 16 shows "2" and column 56 shows
                    ' "7".
                    shtMeisai(i, 0).Text = iPage.ToString
                    iPage += 1
                Next

            End If
            ' シートコントローラ初期化
            shtMeisai.Controller.InitCell()
        End If
        ' 指定行に値を設定
        If 0 < intMaxRow Then
            ' The first record's block starts at column 8. Each record then moves intRowstu
            ' ColumnCount columns to the right.
            Dim intRowstu As Integer = 8

            Dim intRowIndex As Integer
            For intRowIndex = 0 To intMaxRow - 1
                ' Each field goes to a fixed row (MeisaiRowIndex) at the block's first column,
                ' some shifted by a MeisaiColIndex offset within the block. Dates are split across
                ' columns +0, +2, +4 and +6. The revised acquisition amount is written only when
                ' the acquisition amount is non-zero (a null counts as 0) or its prior-year flag
                ' is set.
                Dim M_HtsB06x23MeisaiRow As HtsB06x23MeisaiData.M_HtsB06x23MeisaiRow = ShinkokushoInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai(intRowIndex)
                ' 租税特別措置法に規定する超短期所有土地等の土地重課額の計算の特例適用後短期譲渡所得金額 
                HtsCommon.SetNValue(shtMeisai, New Position(intRowstu, MeisaiRowIndex.SochihoGaitogo), M_HtsB06x23MeisaiRow.NSochihoGaitogo)
                ' 圏内に適用 
                HtsCommon.SetNValue(shtMeisai, New Position(intRowstu + MeisaiColIndex.KeieiKojoGaitoKbnKo, MeisaiRowIndex.KeieiKojoGaitoKbn), M_HtsB06x23MeisaiRow.NKeieiKojoGaitoKbnKo)
                ' 圏外に適用 
                HtsCommon.SetNValue(shtMeisai, New Position(intRowstu + MeisaiColIndex.KeieiKojoGaitoKbnGo, MeisaiRowIndex.KeieiKojoGaitoKbn), M_HtsB06x23MeisaiRow.NKeieiKojoGaitoKbnGo)
                ' 事業年度中に取得及び建設された土地 
                HtsCommon.SetNValue(shtMeisai, New Position(intRowstu, MeisaiRowIndex.JigyoShumoku), M_HtsB06x23MeisaiRow.NJigyoShumoku)
                ' 所在地等 
                HtsCommon.SetNValue(shtMeisai, New Position(intRowstu + MeisaiColIndex.ShisanShurui, MeisaiRowIndex.ShisanShurui), M_HtsB06x23MeisaiRow.NShisanShurui)
                ' 種類 
                HtsCommon.SetNValue(shtMeisai, New Position(intRowstu, MeisaiRowIndex.SetsubiShurui), M_HtsB06x23MeisaiRow.NSetsubiShurui)
                ' 在外所有資産に 
                HtsCommon.SetNValue(shtMeisai, New Position(intRowstu, MeisaiRowIndex.Saimoku), M_HtsB06x23MeisaiRow.NSaimoku)
                ' 取得年月日 
                HtsCommon.SetNDateValue(shtMeisai, M_HtsB06x23MeisaiRow.NShutokuDate, MeisaiRowIndex.ShutokuDate, intRowstu, intRowstu + 2, intRowstu + 4, intRowstu + 6)
                ' 指定年月日 
                HtsCommon.SetNDateValue(shtMeisai, M_HtsB06x23MeisaiRow.NShiteiJigyoDate, MeisaiRowIndex.ShiteiJigyoDate, intRowstu, intRowstu + 2, intRowstu + 4, intRowstu + 6)
                ' 取得価額 
                HtsCommon.SetNValue(shtMeisai, New Position(intRowstu, MeisaiRowIndex.ShutokuGaku), M_HtsB06x23MeisaiRow.NShutokugaku)

                ' 圧縮積立額 
                HtsCommon.SetNValue(shtMeisai, New Position(intRowstu, MeisaiRowIndex.AsshukuTsumitatekin), M_HtsB06x23MeisaiRow.NAsshukuTsumitatekin)

                ' 取得価額が 0 以外 または 過年度に設定されている場合、値をコントロールに設定する
                If NullReplace.NDec(M_HtsB06x23MeisaiRow.NShutokugaku) <> 0 OrElse M_HtsB06x23MeisaiRow.KaiteiShutokuGakuKbn Then

                    ' 取得価額の修正額 過年度チェックOFF
                    HtsCommon.SetNValue(shtMeisai, New Position(intRowstu, MeisaiRowIndex.KaiteiShutokuGaku), M_HtsB06x23MeisaiRow.NKaiteiShutokuGaku)
                End If

                ' 過年度未設定の場合、WriteOnlyは解除する
                If Not shtMeisai.Controller.IsResultCell(New Position(intRowstu, MeisaiRowIndex.KaiteiShutokuGaku)) Then
                    ' Making sure the cell is registered as a result cell lets the
                    ' SetCellWriteOnly call below apply the record's prior-year flag.
                    shtMeisai.Controller.SetResultCell(New Position(intRowstu, MeisaiRowIndex.KaiteiShutokuGaku), True)
                End If

                ' 過年度チェックボックスON の場合、入力不可とする
                shtMeisai.Controller.SetCellWriteOnly(New Position(intRowstu, MeisaiRowIndex.KaiteiShutokuGaku), M_HtsB06x23MeisaiRow.KaiteiShutokuGakuKbn)

                ' Releases the reference before the next record is read.
                M_HtsB06x23MeisaiRow = Nothing
                ' Moves to the next record's block.
                intRowstu = intRowstu + ColumnCount

            Next
        End If

        ' 追加列は入力可能とする
        If isPageSelect AndAlso intMaxRow < DefaultMeisaiCount Then
            ' The blank blocks after the last record start at ColumnCount * (intMaxRow + 1). The
            ' loop runs up to index 4, covering five blocks in all. For example, with 2 records
            ' and ColumnCount 8, columns 24, 32 and 40 are opened for input.
            Dim intPosColumn As Integer = ColumnCount * (intMaxRow + 1)
            For intRowIndex As Integer = intMaxRow To 4
                ' 過年度未設定の場合、WriteOnlyは解除する
                If Not shtMeisai.Controller.IsResultCell(New Position(intPosColumn, MeisaiRowIndex.KaiteiShutokuGaku)) Then
                    shtMeisai.Controller.SetResultCell(New Position(intPosColumn, MeisaiRowIndex.KaiteiShutokuGaku), True)
                End If

                ' 追加行は入力可能
                shtMeisai.Controller.SetCellWriteOnly(New Position(intPosColumn, MeisaiRowIndex.KaiteiShutokuGaku), False)
                ' Steps to the next blank block.
                intPosColumn = intPosColumn + ColumnCount
            Next
        End If


        ' Drawing resumes only after all values and cell states are in place.
        shtMeisai.Redraw = True
        ' Commits the active cell so the sheet leaves edit mode after the reload.
        shtMeisai.KeyAction(KeyAction.EnterCell)
    End Sub

#End Region

#Region "データ取得処理"

    '----------------------------------------------------------------------------
    '機能：データ取得処理
    '引数：isPageSelect　ページの再構築を行う場合、true
    '戻値：なし
    '----------------------------------------------------------------------------
    Private Sub GetData(ByVal isPageSelect As Boolean)
        ' While SetData is filling the controls, nothing is read back, so partly loaded values
        ' never reach the data.
        If IsSettingData Then
            Return
        End If

        ' 別表からのデータ取得
        GetDataBeppyo()

        ' 明細シートからのデータ取得
        GetDataMeisai(isPageSelect)
    End Sub

#End Region


End Class
