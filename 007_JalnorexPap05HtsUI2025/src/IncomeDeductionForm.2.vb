' Drives one page of a tree-paged form. It loads row 0 of the HtsB03x01 table and one basic-info
' value into the editors, copies edited values and override flags back, and sends the whole
' ShinkokushoInputData set to HtsB03x01CalcLogicGW for recalculation. A recalculation runs
' GetData, calls CalcBeppyo, merges the returned DataSet and redraws with SetData(False).
' IsSettingData is the shared guard: SetData raises it while writing the controls, so the change
' handlers and GetData ignore those writes. F5 flips four editors between computed (Result) and
' user-overridden (OverWrite) states, and GetDataB03x01f saves those states as the row's Kbn
' flags.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsB03x01Data

Partial Public Class frmHtsB03x01f
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナによって生成されたコード "
#End Region

#Region "vs Event"

    ''' <summary>
    ''' Reacts when the beef deduction editor's override state changes. Only a state of Result after
    ''' the change triggers a recalculation, so the computed amount replaces the figure the user had
    ''' typed. A switch to OverWrite keeps the typed value until the editor is validated.
    ''' </summary>
    Private Sub txtShotokuBeefKojoGaku_OverWriteCheckedChanged() Handles txtShotokuBeefKojoGaku.OverWriteCheckedChanged
        Try
            ' SetDataB03x01f may change this editor's state itself. Without this guard, a page
            ' load or the redraw at the end of CalcBeppyoHtsB03x01 could start another
            ' recalculation.
            If Me.IsSettingData = True Then
                Return
            End If

            If GetResultTextState(txtShotokuBeefKojoGaku) = TextState.Result Then
                CalcBeppyoHtsB03x01()
            End If
        Catch ex As Exception
            ' The error is shown and swallowed, so the form stays open and the data keeps whatever
            ' state it reached before the failure.
            ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' This is the shared Validated handler for the same sixteen editors that GetDataB03x01f reads
    ''' back. It recalculates only when Modified shows a real edit, so tabbing through fields costs
    ''' no service call.
    ''' </summary>
    Private Sub Calc_Validated(sender As Object, e As EventArgs) _
        Handles txtTsumitateShihonkinRate.Validated _
            , txtTsumitateKichuZoka.Validated _
            , txtTsumitateKichuGensho.Validated _
            , txtShotokuForeignEkikinFusannyuGaku.Validated _
            , txtOtherHojinChoboGenzangaku.Validated _
            , txtShotokuShipSonkinSannyuGaku.Validated _
            , txtShotokuShipEkikinSannyuGaku.Validated _
            , txtShotokuPatentJotoSpecialKojo.Validated _
            , txtShotokuTokubetsuKojoGaku.Validated _
            , txtShotokuChoseiEkikinSannyugaku.Validated _
            , txtShotokuShuyoKojoGaku.Validated _
            , txtShotokSpecialKanjokuriireSonkinSannyugaku.Validated _
            , txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku.Validated _
            , txtShotokuBeefKojoGaku.Validated _
            , txtShotokuRyuhoSonkinSannyuGaku.Validated _
            , txtShotokuRyuhoEkikinSannyuGaku.Validated

        Try
            ' Every control in the Handles list must cast to JalnorexNumericEditor. Otherwise
            ' the cast throws, and the user sees an error message instead of a recalculation.
            Dim sourceTextBox = CType(sender, JalnorexNumericEditor)

            If sourceTextBox.Modified Then
                CalcBeppyoHtsB03x01()
            End If

            ' Modified is cleared even when no recalculation ran, so the next Validated without a
            ' new edit does nothing. An exception in CalcBeppyoHtsB03x01 jumps past this line and
            ' leaves Modified set, so the next Validated tries again.
            sourceTextBox.Modified = False
        Catch ex As Exception
            ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' This is the F5 handler. It toggles IsOverWrite on whichever of the four overridable editors
    ''' has focus. Select Case True takes the first Case that is True, and with focus on any other
    ''' control nothing happens.
    ''' </summary>
    Private Sub frmHtsB03x01_F5KeyDown()
        Try
            'F5処理が無効化されている場合は終了
            If Not Me.UclBaseFunction.F5Enabled Then
                Return
            End If

            Select Case True
                Case txtShotokuForeignEkikinFusannyuGaku.Focused
                    txtShotokuForeignEkikinFusannyuGaku.IsOverWrite = Not txtShotokuForeignEkikinFusannyuGaku.IsOverWrite
                Case txtShotokuShipSonkinSannyuGaku.Focused
                    txtShotokuShipSonkinSannyuGaku.IsOverWrite = Not txtShotokuShipSonkinSannyuGaku.IsOverWrite
                Case txtShotokuShipEkikinSannyuGaku.Focused
                    txtShotokuShipEkikinSannyuGaku.IsOverWrite = Not txtShotokuShipEkikinSannyuGaku.IsOverWrite
                Case txtShotokuBeefKojoGaku.Focused
                    txtShotokuBeefKojoGaku.IsOverWrite = Not txtShotokuBeefKojoGaku.IsOverWrite
            End Select

        Catch ex As Exception
            ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面表示データをセットする。
    ''' </summary>
    ''' <param name="isPageSelect">ページ切替かどうか</param>
    Private Sub SetData(isPageSelect As Boolean)

        ' The flag is raised before any control is written and cleared only after both loaders
        ' finish. This keeps handlers and GetData from acting on the writes.
        Me.IsSettingData = True

        'B03x01
        SetDataB03x01f(isPageSelect)
        'HtsBasicInfo
        SetDataBasic()

        Me.IsSettingData = False

    End Sub

    ''' <summary>
    ''' B03x01Fグリッドに内部データを表示します。
    ''' </summary>
    ''' <param name="isPageSelect">ページ切替かどうか</param>
    Private Sub SetDataB03x01f(isPageSelect As Boolean)
        With ShinkokushoInputData.HtsB03x01Data.M_HtsB03x01
            ' With no row there is nothing to show, and the editors keep whatever they held.
            If 0 >= .Count Then
                Exit Sub
            End If
            Dim row As M_HtsB03x01Row = .Item(0)

            ' Every value is copied, including derived totals and rates that GetDataB03x01f never
            ' reads back. After a recalculation the screen therefore shows the service's results.
            HtsCommon.SetNValue(txtTsumitateShihonkin, row.NTsumitateShihonkin)
            HtsCommon.SetNValue(txtTsumitateShihonkinRate, row.NTsumitateShihonkinRate)
            HtsCommon.SetNValue(txtTsumitateShihonkinPercentGaku, row.NTsumitateShihonkinPercentGaku)
            HtsCommon.SetNValue(txtTsumitateKishu, row.NTsumitateKishu)
            HtsCommon.SetNValue(txtTsumitateKichuZoka, row.NTsumitateKichuZoka)
            HtsCommon.SetNValue(txtTsumitateKichuGensho, row.NTsumitateKichuGensho)
            HtsCommon.SetNValue(txtTsumitateKimatsu, row.NTsumitateKimatsu)
            HtsCommon.SetNValue(txtTsumitateKijunGaku, row.NTsumitateKijunGaku)
            HtsCommon.SetNValue(txtTeigakuKijunGaku, row.NTeigakuKijunGaku)
            HtsCommon.SetNValue(txtShotokuTotal, row.NShotokuTotal)
            HtsCommon.SetNValue(txtShotokuItenShisanJotoRiekiGaku, row.NShotokuItenShisanJotoRiekiGaku)
            HtsCommon.SetNValue(txtShotokuHaitoEkikinFusannyuGaku, row.NShotokuHaitoEkikinFusannyuGaku)
            HtsCommon.SetNValue(txtShotokuForeignEkikinFusannyuGaku, row.NShotokuForeignEkikinFusannyuGaku)
            HtsCommon.SetNValue(txtShotokuJuzoEkikinFusannyuGaku, row.NShotokuJuzoEkikinFusannyuGaku)
            HtsCommon.SetNValue(txtShotokuKampuKin, row.NShotokuKampuKin)
            HtsCommon.SetNValue(txtShotokuKessonkinTokikojoGaku, row.NShotokuKessonkinTokikojoGaku)
            HtsCommon.SetNValue(txtShotokuChukanSaigaiKessonEkikinSannyuGaku, row.NShotokuChukanSaigaiKessonEkikinSannyuGaku)
            HtsCommon.SetNValue(txtOtherHojinChoboGenzangaku, row.NOtherHojinChoboGenzangaku)
            HtsCommon.SetNValue(txtShotokuTankoKojoGaku, row.NShotokuTankoKojoGaku)
            HtsCommon.SetNValue(txtShotokuShipSonkinSannyuGaku, row.NShotokuShipSonkinSannyuGaku)
            HtsCommon.SetNValue(txtShotokuShipEkikinSannyuGaku, row.NShotokuShipEkikinSannyuGaku)
            HtsCommon.SetNValue(txtShotokuPatentJotoSpecialKojo, row.NShotokuPatentJotoSpecialKojo)
            HtsCommon.SetNValue(txtShotokuTokubetsuKojoGaku, row.NShotokuTokubetsuKojoGaku)
            HtsCommon.SetNValue(txtShotokuChoseiEkikinSannyugaku, row.NShotokuChoseiEkikinSannyugaku)
            HtsCommon.SetNValue(txtShotokuShuyoKojoGaku, row.NShotokuShuyoKojoGaku)
            HtsCommon.SetNValue(txtShotokSpecialKanjokuriireSonkinSannyugaku, row.NShotokSpecialKanjokuriireSonkinSannyugaku)
            HtsCommon.SetNValue(txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku, row.NShotokSpecialKanjoTorikuzushiEkikinSannyugaku)
            HtsCommon.SetNValue(txtShotokuBeefKojoGaku, row.NShotokuBeefKojoGaku)
            HtsCommon.SetNValue(txtShotokuRyuhoSonkinSannyuGaku, row.NShotokuRyuhoSonkinSannyuGaku)
            HtsCommon.SetNValue(txtShotokuRyuhoEkikinSannyuGaku, row.NShotokuRyuhoEkikinSannyuGaku)
            HtsCommon.SetNValue(txtShotokuSubTotal, row.NShotokuSubTotal)
            HtsCommon.SetNValue(txtShotokuKijunGaku, row.NShotokuKijunGaku)
            HtsCommon.SetNValue(txtShotokuKijunGakuRate, row.NShotokuKijunGakuRate)
            HtsCommon.SetNValue(txtRyuhoKojoGaku, row.NRyuhoKojoGaku)

            ' Override states are restored from the row's Kbn flags only on page selection: a flag
            ' of False maps to Result and True to OverWrite. After a recalculation (isPageSelect
            ' False), the states on screen are the ones GetDataB03x01f just saved, so they are
            ' left alone.
            If isPageSelect = True Then
                If row.ShotokuForeignEkikinFusannyuGakuKbn = False Then
                    SetResultTextState(txtShotokuForeignEkikinFusannyuGaku, TextState.Result)
                Else
                    SetResultTextState(txtShotokuForeignEkikinFusannyuGaku, TextState.OverWrite)
                End If

                If row.ShotokuShipSonkinSannyuGakuKbn = False Then
                    SetResultTextState(txtShotokuShipSonkinSannyuGaku, TextState.Result)
                Else
                    SetResultTextState(txtShotokuShipSonkinSannyuGaku, TextState.OverWrite)
                End If
                If row.ShotokuShipEkikinSannyuGakuKbn = False Then
                    SetResultTextState(txtShotokuShipEkikinSannyuGaku, TextState.Result)
                Else
                    SetResultTextState(txtShotokuShipEkikinSannyuGaku, TextState.OverWrite)
                End If

                If row.ShotokuBeefKojoGakuKbn = False Then
                    SetResultTextState(txtShotokuBeefKojoGaku, TextState.Result)
                Else
                    SetResultTextState(txtShotokuBeefKojoGaku, TextState.OverWrite)
                End If
            End If

            row = Nothing
        End With
    End Sub

    ''' <summary>
    ''' 基本情報-基本情報グリッドに内部データを表示する
    ''' </summary>
    Private Sub SetDataBasic()
        With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo
            ' An empty basic-info table leaves txtTeigakuKijunGakuTsuki unchanged.
            If 0 >= .Count Then
                Exit Sub
            End If
            HtsCommon.SetNValue(txtTeigakuKijunGakuTsuki, .Item(0).NJigyoNendoTsukiRoundUp)
        End With
    End Sub

    Private Sub GetData()
        ' While SetData is writing, the controls hold a mix of old and new values. Reading them
        ' now would put that partial data into the row.
        If Me.IsSettingData = True Then
            Return
        End If

        GetDataB03x01f()
    End Sub

    Private Sub GetDataB03x01f()
        With ShinkokushoInputData.HtsB03x01Data.M_HtsB03x01

            ' This writes into row 0 directly. Unlike SetDataB03x01f, it has no Count check, so
            ' the table must already hold a row. Only the sixteen user inputs are copied; derived
            ' totals stay as the last calculation left them.
            With .Item(0)
                .NTsumitateShihonkinRate = HtsCommon.GetNValue(Me.txtTsumitateShihonkinRate)
                .NTsumitateKichuZoka = HtsCommon.GetNValue(Me.txtTsumitateKichuZoka)
                .NTsumitateKichuGensho = HtsCommon.GetNValue(Me.txtTsumitateKichuGensho)
                .NShotokuForeignEkikinFusannyuGaku = HtsCommon.GetNValue(Me.txtShotokuForeignEkikinFusannyuGaku)
                .NOtherHojinChoboGenzangaku = HtsCommon.GetNValue(Me.txtOtherHojinChoboGenzangaku)
                .NShotokuShipSonkinSannyuGaku = HtsCommon.GetNValue(Me.txtShotokuShipSonkinSannyuGaku)
                .NShotokuShipEkikinSannyuGaku = HtsCommon.GetNValue(Me.txtShotokuShipEkikinSannyuGaku)
                .NShotokuPatentJotoSpecialKojo = HtsCommon.GetNValue(Me.txtShotokuPatentJotoSpecialKojo)
                .NShotokuTokubetsuKojoGaku = HtsCommon.GetNValue(Me.txtShotokuTokubetsuKojoGaku)
                .NShotokuChoseiEkikinSannyugaku = HtsCommon.GetNValue(Me.txtShotokuChoseiEkikinSannyugaku)
                .NShotokuShuyoKojoGaku = HtsCommon.GetNValue(Me.txtShotokuShuyoKojoGaku)
                .NShotokSpecialKanjokuriireSonkinSannyugaku = HtsCommon.GetNValue(Me.txtShotokSpecialKanjokuriireSonkinSannyugaku)
                .NShotokSpecialKanjoTorikuzushiEkikinSannyugaku = HtsCommon.GetNValue(Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku)
                .NShotokuBeefKojoGaku = HtsCommon.GetNValue(Me.txtShotokuBeefKojoGaku)
                .NShotokuRyuhoSonkinSannyuGaku = HtsCommon.GetNValue(Me.txtShotokuRyuhoSonkinSannyuGaku)
                .NShotokuRyuhoEkikinSannyuGaku = HtsCommon.GetNValue(Me.txtShotokuRyuhoEkikinSannyuGaku)
                ' Each Kbn flag records whether the value is a user override: OverWrite gives
                ' True, and any other state gives False. For example, after F5 turns the foreign
                ' editor to OverWrite, the next save sets its flag to True.
                If GetResultTextState(txtShotokuForeignEkikinFusannyuGaku) = TextState.OverWrite Then
                    .NShotokuForeignEkikinFusannyuGakuKbn = True
                Else
                    .NShotokuForeignEkikinFusannyuGakuKbn = False
                End If
                If GetResultTextState(txtShotokuShipSonkinSannyuGaku) = TextState.OverWrite Then
                    .NShotokuShipSonkinSannyuGakuKbn = True
                Else
                    .NShotokuShipSonkinSannyuGakuKbn = False
                End If
                If GetResultTextState(txtShotokuShipEkikinSannyuGaku) = TextState.OverWrite Then
                    .NShotokuShipEkikinSannyuGakuKbn = True
                Else
                    .NShotokuShipEkikinSannyuGakuKbn = False
                End If

                If GetResultTextState(txtShotokuBeefKojoGaku) = TextState.OverWrite Then
                    .NShotokuBeefKojoGakuKbn = True
                Else
                    .NShotokuBeefKojoGakuKbn = False
                End If
            End With
        End With
    End Sub


    ''' <summary>
    ''' Runs a full recalculation. GetData comes first so the service sees the latest edits.
    ''' CalcBeppyo then works on a DataSet built from all of ShinkokushoInputData, the result is
    ''' merged back, and SetData(False) redraws without touching override states. Skipping GetData
    ''' would compute from stale values; skipping SetData would leave the screen showing
    ''' pre-calculation numbers.
    ''' </summary>
    Private Sub CalcBeppyoHtsB03x01()
        Dim calcService As New UI.ServiceGateway2025.HtsB03x01CalcLogicGW

        GetData()

        Dim outDS As New System.Data.DataSet
        outDS = calcService.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(outDS, ShinkokushoInputData)

        SetData(False)
        ' outDS can be disposed here because SetData reads from ShinkokushoInputData, not from
        ' outDS.
        outDS.Dispose()
    End Sub

    ''' <summary>
    ''' Runs the service's CalcControl on the current ShinkokushoInputData and merges the result,
    ''' but neither reads nor redraws the controls. A caller that needs screen edits included must
    ''' call GetData first, and one that needs the results shown must call SetData afterwards.
    ''' </summary>
    Private Sub CalcControlHtsB03x01()
        Dim calcService As New UI.ServiceGateway2025.HtsB03x01CalcLogicGW

        Dim outDS As New System.Data.DataSet
        outDS = calcService.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(outDS, ShinkokushoInputData)
        outDS.Dispose()
    End Sub

    ''' <summary>
    ''' F5機能を有効にする
    ''' </summary>
    Private Sub EnabledFunction()
        'F5上書き
        Me.UclBaseFunction.F5KeyText = "上書切替"
        ' frmHtsB03x01_F5KeyDown checks this flag, so the override toggle works only after this
        ' has run.
        Me.UclBaseFunction.F5Enabled = True
    End Sub

    ''' <summary>
    ''' F5機能を無効にする
    ''' </summary>
    Private Sub DisabledFunction()
        'F5上書き
        Me.UclBaseFunction.F5KeyText = ""
        ' With F5Enabled False, the F5 handler returns at once, and the blank text clears the
        ' key's label.
        Me.UclBaseFunction.F5Enabled = False
    End Sub

    Private Sub SetEnabled()

        With Me

            ' The four Tsusan labels are disabled with Manual state each time this runs. Nothing
            ' in this file enables them again.
            SetEnable(.lblTsusanShotokuKasanGaku, False, TextState.Manual)
            SetEnable(.lblTsusanShotokuKasanGakuNo, False, TextState.Manual)
            SetEnable(.lblTsusanShotokuKojoGaku, False, TextState.Manual)
            SetEnable(.lblTsusanShotokuKojoGakuNo, False, TextState.Manual)

        End With

    End Sub
End Class
