' Edits the corporation's second address and phone number held in row 0 of the tax filing base
' data. Each field shows either values from row 0 of the common search data or values stored in
' the base row, and its overwrite mode follows that choice. Load wires F5 handlers to the phone's
' three sub-boxes, then SetData fills the controls. The confirm button's GetData writes the
' controls back into the same row. The shared isSetData flag makes the overwrite-change handler
' ignore events raised while SetData is assigning IsOverWrite.
Imports Jalnorex.Pap05.Framework.UI

Public Class frmHtsShozichiHenko2
    ''' <summary>
    ''' 市区町村等共通検索情報データクラス
    ''' </summary>
    Public Property CmmKomonsakiInfoData As Data2025.CmmKomonsakiInfoData

    ''' <summary>
    ''' 地方税申告共通ベースデータクラス
    ''' </summary>
    Public Property HtsChihoBasicInfoData As Data2025.HtsChihoBasicInfoData

    'データセット中フラグ
    Private isSetData As Boolean = False

#Region "イベント"
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    Private Sub frmHtsShozichiHenko2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            'KeyDown
            AddHandler txtHojinNozeichiTel2.txtTel1.KeyDown, AddressOf txtHojinNozeichiTel2_KeyDown
            ' All three phone segments share one handler, so F5 in any segment toggles overwrite
            ' mode for the whole phone control.
            AddHandler txtHojinNozeichiTel2.txtTel2.KeyDown, AddressOf txtHojinNozeichiTel2_KeyDown
            AddHandler txtHojinNozeichiTel2.txtTel3.KeyDown, AddressOf txtHojinNozeichiTel2_KeyDown

            '画面に表示する
            SetData()

        Catch ex As Exception

            Dim strErrMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strErrMsg, ex), MessageBoxButtons.OK,
                                    MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [確認]ボタン押下
    ''' </summary>
    Private Sub btnAffirmation_Click(sender As Object, e As EventArgs) Handles btnAffirmation.Click
        Try
            ' Fields are assigned one at a time, so a failure partway leaves the earlier fields
            ' already written to the row.
            GetData()

        Catch ex As Exception
            Dim strErrMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strErrMsg, ex), MessageBoxButtons.OK,
                                    MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub frmHtsShozichiHenko2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtHojinNozeichiAddress2.KeyDown
        Try
            ' F5 flips the address box's overwrite flag, the user-side counterpart of the
            ' assignment SetData makes from the stored flag.
            If e.KeyCode = Keys.F5 Then
                Me.txtHojinNozeichiAddress2.IsOverWrite = Not Me.txtHojinNozeichiAddress2.IsOverWrite
            End If
        Catch ex As Exception
            Dim strErrMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strErrMsg, ex), MessageBoxButtons.OK,
                                    MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書切り替え時イベント
    ''' </summary>
    Private Sub frmHtsShozichiHenko_OverWriteCheckedChanged() Handles txtHojinNozeichiAddress2.OverWriteCheckedChanged, txtHojinNozeichiTel2.OverWriteCheckedChanged
        Try
            'データセット中は、処理を抜ける。
            If isSetData Then Exit Sub

            ' One handler serves both controls' events, so ActiveControl decides which box to
            ' refill; if focus is on neither box, nothing is changed.
            If ActiveControl Is Me.txtHojinNozeichiAddress2 Then
                '上書モードならJチップの値をセットする
                If UIUtil.GetResultTextState(ActiveControl) = UIUtil.TextState.OverWriteAndChangeData Then
                    ' The box is reset to the search-data address only in state
                    ' OverWriteAndChangeData; Address1 and Address2 are joined with no separator,
                    ' so "A" and "B" give "AB".
                    Me.txtHojinNozeichiAddress2.Text = CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address1 & CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address2
                End If
            ElseIf ActiveControl Is Me.txtHojinNozeichiTel2 Then
                '上書モードならJチップの値をセットする
                If UIUtil.GetResultTextState(ActiveControl) = UIUtil.TextState.OverWriteAndChangeData Then
                    ' Tel1 goes to DBValue rather than Text, the same way SetData fills the phone
                    ' box.
                    Me.txtHojinNozeichiTel2.DBValue = CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Tel1
                End If
            End If

        Catch ex As Exception
            Dim strErrMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strErrMsg, ex), MessageBoxButtons.OK,
                                    MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "メソッド"


    ''' <summary>
    ''' 画面データセット
    ''' </summary>
    Private Sub SetData()

        'OverWriteCheckedChangedイベントの抑制
        isSetData = True

        Dim drHtsChihoBasicInfo As Data2025.HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
        drHtsChihoBasicInfo = HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)


        '法人の住所
        If drHtsChihoBasicInfo.HojinNozeichiAddress2Kbn = False Then
            '土地所在地・家屋所在地と異なるフラグ(法人の住所)=Falseの場合、地方税申告共通検索情報の「住所1」、「住所2」を出力しチップ状態をJにする
            Me.txtHojinNozeichiAddress2.Text = CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address1 & CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address2
        Else
            '土地所在地・家屋所在地と異なるフラグ(法人の住所)=Trueの場合、地方税申告ベースデータの「法人の所在地２」を出力しチップ状態をKにする
            Me.txtHojinNozeichiAddress2.DBValue = drHtsChihoBasicInfo.NHojinNozeichiAddress2
        End If
        '上書きモード
        Me.txtHojinNozeichiAddress2.IsOverWrite = drHtsChihoBasicInfo.HojinNozeichiAddress2Kbn

        '法人の電話番号
        If drHtsChihoBasicInfo.HojinNozeichiTel2Kbn = False Then
            '法人の電話番号と異なるフラグ(法人の電話番号)=Falseの場合、地方税申告共通検索情報の「電話番号」を出力しチップ状態をJにする
            Me.txtHojinNozeichiTel2.DBValue = CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Tel1
        Else
            '法人の電話番号と異なるフラグ(法人の電話番号)=Trueの場合、地方税申告ベースデータの「法人の電話番号」を出力しチップ状態をKにする
            Me.txtHojinNozeichiTel2.DBValue = drHtsChihoBasicInfo.NHojinNozeichiTel2
        End If

        '上書きモード
        Me.txtHojinNozeichiTel2.IsOverWrite = drHtsChihoBasicInfo.HojinNozeichiTel2Kbn

        'DataRow解放
        drHtsChihoBasicInfo = Nothing


        'OverWriteCheckedChangedイベントの抑制解除
        isSetData = False

    End Sub

    ''' <summary>
    ''' 値の取得(画面からホストのデータへ)
    ''' </summary>
    Private Sub GetData()

        ' Writes to the same row 0 that SetData read from, storing the control values as reported,
        ' with no validation here.
        Dim drHtsChihoBasicInfo As Data2025.HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
        drHtsChihoBasicInfo = HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)


        '法人の所在地２
        drHtsChihoBasicInfo.NHojinNozeichiAddress2 = Me.txtHojinNozeichiAddress2.DBValue
        ' The saved flag equals the current overwrite state, so the next SetData takes the branch
        ' matching what the user left.
        drHtsChihoBasicInfo.HojinNozeichiAddress2Kbn = Me.txtHojinNozeichiAddress2.IsOverWrite

        '法人の電話番号２
        drHtsChihoBasicInfo.NHojinNozeichiTel2 = Me.txtHojinNozeichiTel2.DBValue
        drHtsChihoBasicInfo.HojinNozeichiTel2Kbn = Me.txtHojinNozeichiTel2.IsOverWrite

        'DataRow解放
        drHtsChihoBasicInfo = Nothing

    End Sub

    ''' <summary>
    ''' 電話番号キー操作処理
    ''' </summary>
    Private Sub txtHojinNozeichiTel2_KeyDown(sender As Object, e As KeyEventArgs)
        Try
            ' Same toggle as the address key handler, but attached in Load to each sub-box instead
            ' of through a Handles clause.
            If e.KeyCode = Keys.F5 Then
                Me.txtHojinNozeichiTel2.IsOverWrite = Not Me.txtHojinNozeichiTel2.IsOverWrite
            End If
        Catch ex As Exception
            Dim strErrMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strErrMsg, ex), MessageBoxButtons.OK,
                                    MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
