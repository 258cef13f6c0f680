' Code-behind for a calculation-sheet page with a combo box that picks one row of
' M_HtsIryoHojinKeisansho to edit. The combo's current row index lives in
' nowJigyoYoshikiKbn.editRow. SetData copies that row into the numeric editors, and GetData writes
' the editors back into the same row. Editing an amount field triggers CalcBeppyo, which saves the
' screen, sends the whole ShinkokushoInputData to the calculation gateway, merges the result back
' and reloads the controls. F5 toggles manual override on the two editors whose calculated value
' the user may replace.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.ShapeUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsIryoHojinShotoku
    Inherits frmHtsTreePageBase

#Region "イベント"

    ''' <summary>
    ''' テキスト変更後イベント
    ''' </summary>
    Private Sub UwagakiControl_Validated(sender As Object, e As EventArgs) _
        Handles txtShakaihokenShotokuKingaku.Validated _
       , txtKurikoshikessonTokiKojogaku.Validated
        '上書き設定テキストボックス
        Try
            ' The cast is to JalnorexResultNumericEditor, so only the two override editors may be
            ' wired to this handler; any other type lands in the Catch.
            Dim txt As JalnorexNumericEditor = DirectCast(sender, JalnorexResultNumericEditor)

            ' Recalculation runs only when the user actually changed the value, so tabbing through
            ' an untouched field makes no gateway call.
            If txt.Modified Then
                'チェック後の処理
                CalcBeppyo()
                ' The flag is cleared only after CalcBeppyo succeeds. If the calculation throws,
                ' Modified stays True and the next Validated on this field retries it.
                txt.Modified = False
            End If

        Catch ex As Exception
            ' Errors are shown in a message box and swallowed, so focus movement is never
            ' interrupted by an unhandled exception.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' NumericEditor変更後イベント
    ''' </summary>
    Private Sub NumericEditor_Validated(sender As Object, e As EventArgs) _
       Handles txtSonotaShotokuKingaku.Validated _
        , txtTochiJoto.Validated _
        , txtSonotaKaigoHoken.Validated _
        , txtSonotaRodoshaSaigaiHoshoHoken.Validated _
        , txtSonotaZigyoKingaku.Validated _
        , txtSonotaZigyoBuppinShisanKashitsuke.Validated _
        , txtSonotaZigyoShohinHanbai.Validated _
        , txtSonotaFuzuiShunyu.Validated _
         , txtSonotaKingaku2.Validated _
        , txtSonotaKingaku1.Validated _
        , txtSonotaSeisanhinHanbai.Validated _
        , txtSonotaDenwaShiyoryo.Validated _
        , txtSonotaRishi.Validated _
        , txtSonotaShokutaku.Validated _
        , txtSonotaJutakuGiko.Validated _
        , txtSonotaKenkoShindanShomei.Validated _
        , txtSonotaKanjaShokujidai.Validated _
        , txtSonotaJimuToriatsukaiTesuryo.Validated _
        , txtSonotaSonotaIryo.Validated _
        , txtSonotaKenkoShindanJutakuIryo.Validated _
        , txtSonotaNyuinryoSagaku.Validated _
        , txtSonotaJihiShinryo.Validated _
        , txtShakaiHokenKingaku.Validated _
        , txtShakaiHokenNanbyoKanja.Validated _
        , txtShakaiHokenShogaishaNichijoseikatsu.Validated _
        , txtShakaiHokenKaigoHoken.Validated _
        , txtShakaiHokenShinshinSoshitsu.Validated _
        , txtShakaiHokenKansenYobo.Validated _
        , txtShakaiHokenMayakuTorishimari.Validated _
        , txtShakaiHokenSeishinHoken.Validated _
        , txtShakaiHokenChugokuZanryuJiritsuShien.Validated _
        , txtShakaiHokenSeikatsuHogo.Validated _
        , txtShakaiHokenGenbakuHibakushaEngo.Validated _
        , txtShakaiHokenJidoFukushi.Validated _
        , txtShakaiHokenBoshiHogo.Validated _
        , txtShakaiHokenSenshobyoshaTokubetsu.Validated _
        , txtShakaiHokenShigakuKyoshokuinKyosai.Validated _
        , txtShakaiHokenChihoKomuinKyosaiKumiai.Validated _
        , txtShakaiHokenBoeishoShokuinKyuyo.Validated _
        , txtShakaiHokenKokkaKomuinKyosaiKumiai.Validated _
        , txtShakaiHokenSeninHoken.Validated _
        , txtShakaiHokenKoreishaIryoKakuho.Validated _
        , txtShakaiHokenKokuminKenkoHoken.Validated _
        , txtShakaiHokenKenkoHoken.Validated
        ' Same flow as the override handler: recalculate only on a real edit, then clear Modified.
        Try

            ' Every control in the Handles list must be a JalnorexNumericEditor or derive from it,
            ' or the cast throws.
            Dim txt As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            ' Untouched fields are skipped, which keeps the number of gateway calls down to one
            ' per actual edit.
            If txt.Modified Then
                'チェック後の処理
                CalcBeppyo()
                ' Cleared after the recalculation so that a second leave without a new edit does
                ' nothing.
                txt.Modified = False
            End If

        Catch ex As Exception
            ' Any failure from the cast or the calculation ends up here as a message box instead
            ' of propagating.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5キー押下イベント
    ''' </summary>
    Private Sub frmHtsIryoHojinShotoku_F5KeyDown()
        ' The override state is only flipped here; no recalculation runs, so the screen totals
        ' reflect the new state only after the next edit-triggered CalcBeppyo.
        Try
            'F5キーアクションバーの設定があるか確認
            If Not UclBaseFunction.F5Enabled Then
                ' When the action bar has F5 turned off, the key has no effect at all.
                Exit Sub
            End If

            'キャンセルボタン処理
            '上書き設定を追加するときは、ここを忘れずに
            Select Case ActiveControl.Name
                ' Each press inverts the state, for example IsOverWrite False becomes True and a
                ' second press returns it to False.
                Case txtShakaihokenShotokuKingaku.Name
                    txtShakaihokenShotokuKingaku.IsOverWrite = Not txtShakaihokenShotokuKingaku.IsOverWrite
                Case txtKurikoshikessonTokiKojogaku.Name
                    txtKurikoshikessonTokiKojogaku.IsOverWrite = Not txtKurikoshikessonTokiKojogaku.IsOverWrite
            End Select


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub



#End Region

#Region "事業用区分"

    ''' <summary>
    ''' Holds the index of the row currently shown on screen. SetData and GetData both use it to
    ''' choose the row in M_HtsIryoHojinKeisansho, and the combo handler compares against it to
    ''' detect a real change.
    ''' </summary>
    Private Structure strJigyoYoshikiKbn
        ''' <summary>
        ''' Must point at an existing row whenever SetData or GetData runs, because both index the
        ''' table with it directly.
        ''' </summary>
        Public editRow As Integer
    End Structure

    ''' <summary>
    ''' Combo setup runs inside a Try so that missing basic-info data produces a message box rather
    ''' than a crash.
    ''' </summary>
    Private Sub frmHtsIryoHojinShotoku_Load(sender As Object, e As EventArgs)
        Try
            'Comboの設定
            SetCboJigyoYoshikiKbn()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Switching rows follows a fixed order: validate, save the old row, update the index, then
    ''' load the new row.
    ''' </summary>
    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboJigyoYoshikiKbn.SelectedIndexChanged
        If Me.cboJigyoYoshikiKbn.SelectedIndex = nowJigyoYoshikiKbn.editRow Then
            Exit Sub
        End If

        'ページのチェックを実行
        If PageCheck() Then
            'チェックエラー時は選択を戻す
            Me.cboJigyoYoshikiKbn.SelectedIndex = nowJigyoYoshikiKbn.editRow
            ' On a check error editRow is left unchanged, so the screen keeps showing and editing
            ' the old row.
            Exit Sub
        End If

        '保持していたコントロール情報を退避して表示データを入れ替える
        If nowJigyoYoshikiKbn.editRow >= 0 AndAlso isPageAfterSelect = False Then
            GetData()
        End If

        ' From here on SetData and GetData address the newly selected row.
        nowJigyoYoshikiKbn.editRow = Me.cboJigyoYoshikiKbn.SelectedIndex

        ' Loads the new row into every control, replacing what was on screen.
        SetData()

    End Sub


    '''<summary>
    '''計算書データの各コントロールへのセットメソッド
    '''</summary>
    Private Sub SetData()

        'データセット中フラグON
        IsSettingData = True

        ' The row is addressed by editRow, so this method must run only after editRow has been set
        ' to the row to show.
        With ShinkokushoInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Item(nowJigyoYoshikiKbn.editRow)

            'UIControlの値セット

            txtSoShotokuKingaku.DBValue = .NSoShotokuKingaku
            txtIryohokengyoShokuKingaku.DBValue = .NIryohokengyoShokuKingaku
            txtSonotaShotokuKingaku.DBValue = .NSonotaShotokuKingaku
            txtTochiJoto.DBValue = .NTochiJoto
            txtShakaihokenIryoShunyu.DBValue = .NShakaihokenIryoShunyu
            txtIryohokengyoSoShunyu.DBValue = .NIryohokengyoSoShunyu

            '上書き設定を追加するときは、ここを忘れずに
            DirectCast(txtShakaihokenShotokuKingaku, JalnorexNumericEditor).DBValue = .NShakaihokenShotokuKingaku
            ' The row's Kbn flag becomes the editor's override state. A row saved while overridden
            ' comes back overridden.
            txtShakaihokenShotokuKingaku.IsOverWrite = .ShakaihokenShotokuKingakuKbn

            txtTokiShotokuKingaku.DBValue = .NTokiShotokuKingaku

            '上書き設定を追加するときは、ここを忘れずに
            DirectCast(txtKurikoshikessonTokiKojogaku, JalnorexNumericEditor).DBValue = .NKurikoshikessonTokiKojogaku
            txtKurikoshikessonTokiKojogaku.IsOverWrite = .KurikoshikessonTokiKojogakuKbn

            txtKazeihyojunShotokukingaku.DBValue = .NKazeihyojunShotokukingaku
            txtShakaiHokenKenkoHoken.DBValue = .NShakaiHokenKenkoHoken
            txtShakaiHokenKokuminKenkoHoken.DBValue = .NShakaiHokenKokuminKenkoHoken
            txtShakaiHokenKoreishaIryoKakuho.DBValue = .NShakaiHokenKoreishaIryoKakuho
            txtShakaiHokenSeninHoken.DBValue = .NShakaiHokenSeninHoken
            txtShakaiHokenKokkaKomuinKyosaiKumiai.DBValue = .NShakaiHokenKokkaKomuinKyosaiKumiai
            txtShakaiHokenBoeishoShokuinKyuyo.DBValue = .NShakaiHokenBoeishoShokuinKyuyo
            txtShakaiHokenChihoKomuinKyosaiKumiai.DBValue = .NShakaiHokenChihoKomuinKyosaiKumiai
            txtShakaiHokenShigakuKyoshokuinKyosai.DBValue = .NShakaiHokenShigakuKyoshokuinKyosai
            txtShakaiHokenSenshobyoshaTokubetsu.DBValue = .NShakaiHokenSenshobyoshaTokubetsu
            txtShakaiHokenBoshiHogo.DBValue = .NShakaiHokenBoshiHogo
            txtShakaiHokenJidoFukushi.DBValue = .NShakaiHokenJidoFukushi
            txtShakaiHokenGenbakuHibakushaEngo.DBValue = .NShakaiHokenGenbakuHibakushaEngo
            txtShakaiHokenSeikatsuHogo.DBValue = .NShakaiHokenSeikatsuHogo
            txtShakaiHokenChugokuZanryuJiritsuShien.DBValue = .NShakaiHokenChugokuZanryuJiritsuShien
            txtShakaiHokenSeishinHoken.DBValue = .NShakaiHokenSeishinHoken
            txtShakaiHokenMayakuTorishimari.DBValue = .NShakaiHokenMayakuTorishimari
            txtShakaiHokenKansenYobo.DBValue = .NShakaiHokenKansenYobo
            txtShakaiHokenShinshinSoshitsu.DBValue = .NShakaiHokenShinshinSoshitsu
            txtShakaiHokenKaigoHoken.DBValue = .NShakaiHokenKaigoHoken
            txtShakaiHokenShogaishaNichijoseikatsu.DBValue = .NShakaiHokenShogaishaNichijoseikatsu
            txtShakaiHokenNanbyoKanja.DBValue = .NShakaiHokenNanbyoKanja
            txtShakaiHokenKomokumei.DBValue = .NShakaiHokenKomokumei
            txtShakaiHokenKingaku.DBValue = .NShakaiHokenKingaku
            txtShakaiHokenKei.DBValue = .NShakaiHokenKei
            txtSonotaRodoshaSaigaiHoshoHoken.DBValue = .NSonotaRodoshaSaigaiHoshoHoken
            txtSonotaKaigoHoken.DBValue = .NSonotaKaigoHoken
            txtSonotaJihiShinryo.DBValue = .NSonotaJihiShinryo
            txtSonotaNyuinryoSagaku.DBValue = .NSonotaNyuinryoSagaku
            txtSonotaKenkoShindanJutakuIryo.DBValue = .NSonotaKenkoShindanJutakuIryo
            txtSonotaSonotaIryo.DBValue = .NSonotaSonotaIryo
            txtSonotaJimuToriatsukaiTesuryo.DBValue = .NSonotaJimuToriatsukaiTesuryo
            txtSonotaKanjaShokujidai.DBValue = .NSonotaKanjaShokujidai
            txtSonotaKenkoShindanShomei.DBValue = .NSonotaKenkoShindanShomei
            txtSonotaJutakuGiko.DBValue = .NSonotaJutakuGiko
            txtSonotaShokutaku.DBValue = .NSonotaShokutaku
            txtSonotaRishi.DBValue = .NSonotaRishi
            txtSonotaDenwaShiyoryo.DBValue = .NSonotaDenwaShiyoryo
            txtSonotaSeisanhinHanbai.DBValue = .NSonotaSeisanhinHanbai
            txtSonotaKomokumei1.DBValue = .NSonotaKomokumei1
            txtSonotaKingaku1.DBValue = .NSonotaKingaku1
            txtSonotaKomokumei2.DBValue = .NSonotaKomokumei2
            txtSonotaKingaku2.DBValue = .NSonotaKingaku2
            txtSonotaFuzuiShunyu.DBValue = .NSonotaFuzuiShunyu
            txtSonotaKei.DBValue = .NSonotaKei
            txtSonotaZigyoShohinHanbai.DBValue = .NSonotaZigyoShohinHanbai
            txtSonotaZigyoBuppinShisanKashitsuke.DBValue = .NSonotaZigyoBuppinShisanKashitsuke
            txtSonotaZigyoKomokumei.DBValue = .NSonotaZigyoKomokumei
            txtSonotaZigyoKingaku.DBValue = .NSonotaZigyoKingaku
            txtSonotaZigyoKei.DBValue = .NSonotaZigyoKei
            txtSoshunyuKingaku.DBValue = .NSoshunyuKingaku


        End With

        'データセット中フラグOFF
        IsSettingData = False

    End Sub

    ''' <summary>
    ''' Mirror of SetData: every control's DBValue is written into the row at editRow. It has to run
    ''' before editRow changes and before any calculation that should see the user's current input.
    ''' </summary>
    Private Sub GetData()

        With ShinkokushoInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Item(nowJigyoYoshikiKbn.editRow)

            'InputDataSetの値セット

            .NSoShotokuKingaku = txtSoShotokuKingaku.DBValue
            .NIryohokengyoShokuKingaku = txtIryohokengyoShokuKingaku.DBValue
            .NSonotaShotokuKingaku = txtSonotaShotokuKingaku.DBValue
            .NTochiJoto = txtTochiJoto.DBValue
            .NShakaihokenIryoShunyu = txtShakaihokenIryoShunyu.DBValue
            .NIryohokengyoSoShunyu = txtIryohokengyoSoShunyu.DBValue

            '上書き設定を追加するときは、ここを忘れずに
            .NShakaihokenShotokuKingaku = DirectCast(txtShakaihokenShotokuKingaku, JalnorexNumericEditor).DBValue
            .ShakaihokenShotokuKingakuKbn = txtShakaihokenShotokuKingaku.IsOverWrite

            .NTokiShotokuKingaku = txtTokiShotokuKingaku.DBValue

            '上書き設定を追加するときは、ここを忘れずに
            .NKurikoshikessonTokiKojogaku = DirectCast(txtKurikoshikessonTokiKojogaku, JalnorexNumericEditor).DBValue
            .KurikoshikessonTokiKojogakuKbn = txtKurikoshikessonTokiKojogaku.IsOverWrite

            .NKazeihyojunShotokukingaku = txtKazeihyojunShotokukingaku.DBValue
            .NShakaiHokenKenkoHoken = txtShakaiHokenKenkoHoken.DBValue
            .NShakaiHokenKokuminKenkoHoken = txtShakaiHokenKokuminKenkoHoken.DBValue
            .NShakaiHokenKoreishaIryoKakuho = txtShakaiHokenKoreishaIryoKakuho.DBValue
            .NShakaiHokenSeninHoken = txtShakaiHokenSeninHoken.DBValue
            .NShakaiHokenKokkaKomuinKyosaiKumiai = txtShakaiHokenKokkaKomuinKyosaiKumiai.DBValue
            .NShakaiHokenBoeishoShokuinKyuyo = txtShakaiHokenBoeishoShokuinKyuyo.DBValue
            .NShakaiHokenChihoKomuinKyosaiKumiai = txtShakaiHokenChihoKomuinKyosaiKumiai.DBValue
            .NShakaiHokenShigakuKyoshokuinKyosai = txtShakaiHokenShigakuKyoshokuinKyosai.DBValue
            .NShakaiHokenSenshobyoshaTokubetsu = txtShakaiHokenSenshobyoshaTokubetsu.DBValue
            .NShakaiHokenBoshiHogo = txtShakaiHokenBoshiHogo.DBValue
            .NShakaiHokenJidoFukushi = txtShakaiHokenJidoFukushi.DBValue
            .NShakaiHokenGenbakuHibakushaEngo = txtShakaiHokenGenbakuHibakushaEngo.DBValue
            .NShakaiHokenSeikatsuHogo = txtShakaiHokenSeikatsuHogo.DBValue
            .NShakaiHokenChugokuZanryuJiritsuShien = txtShakaiHokenChugokuZanryuJiritsuShien.DBValue
            .NShakaiHokenSeishinHoken = txtShakaiHokenSeishinHoken.DBValue
            .NShakaiHokenMayakuTorishimari = txtShakaiHokenMayakuTorishimari.DBValue
            .NShakaiHokenKansenYobo = txtShakaiHokenKansenYobo.DBValue
            .NShakaiHokenShinshinSoshitsu = txtShakaiHokenShinshinSoshitsu.DBValue
            .NShakaiHokenKaigoHoken = txtShakaiHokenKaigoHoken.DBValue
            .NShakaiHokenShogaishaNichijoseikatsu = txtShakaiHokenShogaishaNichijoseikatsu.DBValue
            .NShakaiHokenNanbyoKanja = txtShakaiHokenNanbyoKanja.DBValue
            .NShakaiHokenKomokumei = txtShakaiHokenKomokumei.DBValue
            .NShakaiHokenKingaku = txtShakaiHokenKingaku.DBValue
            .NShakaiHokenKei = txtShakaiHokenKei.DBValue
            .NSonotaRodoshaSaigaiHoshoHoken = txtSonotaRodoshaSaigaiHoshoHoken.DBValue
            .NSonotaKaigoHoken = txtSonotaKaigoHoken.DBValue
            .NSonotaJihiShinryo = txtSonotaJihiShinryo.DBValue
            .NSonotaNyuinryoSagaku = txtSonotaNyuinryoSagaku.DBValue
            .NSonotaKenkoShindanJutakuIryo = txtSonotaKenkoShindanJutakuIryo.DBValue
            .NSonotaSonotaIryo = txtSonotaSonotaIryo.DBValue
            .NSonotaJimuToriatsukaiTesuryo = txtSonotaJimuToriatsukaiTesuryo.DBValue
            .NSonotaKanjaShokujidai = txtSonotaKanjaShokujidai.DBValue
            .NSonotaKenkoShindanShomei = txtSonotaKenkoShindanShomei.DBValue
            .NSonotaJutakuGiko = txtSonotaJutakuGiko.DBValue
            .NSonotaShokutaku = txtSonotaShokutaku.DBValue
            .NSonotaRishi = txtSonotaRishi.DBValue
            .NSonotaDenwaShiyoryo = txtSonotaDenwaShiyoryo.DBValue
            .NSonotaSeisanhinHanbai = txtSonotaSeisanhinHanbai.DBValue
            .NSonotaKomokumei1 = txtSonotaKomokumei1.DBValue
            .NSonotaKingaku1 = txtSonotaKingaku1.DBValue
            .NSonotaKomokumei2 = txtSonotaKomokumei2.DBValue
            .NSonotaKingaku2 = txtSonotaKingaku2.DBValue
            .NSonotaFuzuiShunyu = txtSonotaFuzuiShunyu.DBValue
            .NSonotaKei = txtSonotaKei.DBValue
            .NSonotaZigyoShohinHanbai = txtSonotaZigyoShohinHanbai.DBValue
            .NSonotaZigyoBuppinShisanKashitsuke = txtSonotaZigyoBuppinShisanKashitsuke.DBValue
            .NSonotaZigyoKomokumei = txtSonotaZigyoKomokumei.DBValue
            .NSonotaZigyoKingaku = txtSonotaZigyoKingaku.DBValue
            .NSonotaZigyoKei = txtSonotaZigyoKei.DBValue
            .NSoshunyuKingaku = txtSoshunyuKingaku.DBValue


        End With

    End Sub

#End Region

#Region "計算部分"

    ''' <summary>
    ''' Runs the gateway's CalcControl on the full input data and merges the result into
    ''' ShinkokushoInputData. It does not touch the controls, so a caller that wants the screen in
    ''' step must call GetData before it and SetData after it.
    ''' </summary>
    Private Sub CalcControl()

        'HTS計算部分
        Dim retDS As System.Data.DataSet = New HtsIryoHojinShotokuCalcLogicGW().CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        ' The returned DataSet is folded back into the shared ShinkokushoInputData, which is the
        ' object SetData later reads.
        HtsCommon.SetCalcData(retDS, ShinkokushoInputData)

        ' The result DataSet is released once its contents have been copied into
        ' ShinkokushoInputData.
        retDS.Dispose()
        retDS = Nothing

    End Sub

    ''' <summary>
    ''' Round trip for a single edit: save the screen into the current row, have the gateway
    ''' recalculate from the whole input data, merge the result, then redisplay the row. The order
    ''' matters because the gateway only sees what GetData has already stored.
    ''' </summary>
    Private Sub CalcBeppyo()
        'データ退避
        GetData()

        '別紙計算
        Dim retDS As System.Data.DataSet = New HtsIryoHojinShotokuCalcLogicGW().CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        ' The merged values include recalculated totals, which SetData then pushes back into the
        ' read-only total fields.
        HtsCommon.SetCalcData(retDS, ShinkokushoInputData)

        retDS.Dispose()
        retDS = Nothing
        '退避データを戻す。
        SetData()

    End Sub

#End Region

#Region "初期処理"

    ''' <summary>
    ''' Picks the starting row from the basic-info record and hides the selector when the user may
    ''' not choose.
    ''' </summary>
    Private Sub SetCboJigyoYoshikiKbn()

        cboJigyoYoshikiKbn.SelectedIndex = 0

        ' Only the first basic-info row is consulted.
        With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Item(0)

            '法人でない場合非表示にする
            If .JigyoYoshikiKbn.Equals("0") Then
                ' When JigyoYoshikiKbn equals "0", the selector is hidden and row 0 stays
                ' selected.
                lblJigyoYoshikiKbn.Visible = False
                cboJigyoYoshikiKbn.Visible = False
            ' When JigyoYoshikiKbn is not "0", DenkiKyokyuGyoKbn decides. If True, the selector is
            ' hidden and row 1 is forced. If False, the combo stays visible on row 0.
            ElseIf .DenkiKyokyuGyoKbn Then
                lblJigyoYoshikiKbn.Visible = False
                cboJigyoYoshikiKbn.Visible = False
                ' Forcing index 1 goes through the change handler, which checks the page and loads
                ' row 1.
                cboJigyoYoshikiKbn.SelectedIndex = 1
            End If

        End With

        '選択中の行を保持する
        nowJigyoYoshikiKbn.editRow = cboJigyoYoshikiKbn.SelectedIndex

    End Sub

#End Region


End Class
