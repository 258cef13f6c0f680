' Supplies the event handlers and page initialisation for the partial form class frmHtsY20x03.
' KeyExit handlers move focus between input boxes when arrow, Next or PrevControl keys leave a
' box. The three name boxes share one reading buffer, TmpFurigana: it is cleared on Enter, the
' furigana components' ResultString events append to it, and it is copied on Leave into the
' matching furigana box if that box is still empty. PageAfterSelect fills submission codes, the
' municipality selection, the address, the phone number and the capital amounts from the page's
' data sets. Validated handlers on the per-municipality editors call CalcClass(True) only when a
' value was actually changed.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoData
Imports Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData
Imports Jalnorex.Pap05.Hts.Data2025.HtsC20x03Data
Imports Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData

Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "イベント"

#Region "フォーカス制御"

    ''' <summary>
    ''' 申告区分KeyExit処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント データの入った EventArgs</param>
    ''' <remarks>
    ''' テンキーからの上下左右が入力されたとき、セルインポジションを左右上下セルへ
    ''' 移動させる処理を行う処理 
    ''' </remarks>
    ''' <history>
    '''  2012/03/28　作成
    ''' </history>
    Private Sub txtShinkokuKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtShinkokuKbn.KeyExit
        ' Right and Next lead to the same place. PrevControl is listed without a body, and any
        ' other key is not handled, so focus is not moved by this handler in those cases.
        Try
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Right
                    ' Focus on a hidden control has no effect in Windows Forms, so a hidden
                    ' location box makes focus skip straight to the corporation-name furigana box.
                    If txtShozaichi1.Visible Then
                        txtShozaichi1.Focus()                       '郵便番号(1桁目)の設定
                        ' Selecting the whole text after every forward move means typing replaces
                        ' the old value instead of inserting into it.
                        txtShozaichi1.SelectAll()
                    Else
                        txtHojinFurigana.Focus()                        '法人名等(フリガナ)へフォーカスを設定
                        txtHojinFurigana.SelectAll()
                    End If
                ' Next repeats the Right route, so Enter-style advancing and the right arrow reach
                ' the same box.
                Case GrapeCity.Win.Input.ExitKeys.Next
                    If txtShozaichi1.Visible Then
                        txtShozaichi1.Focus()                       '郵便番号(1桁目)の設定
                        txtShozaichi1.SelectAll()
                    Else
                        txtHojinFurigana.Focus()                        '法人名等(フリガナ)へフォーカスを設定
                        txtHojinFurigana.SelectAll()
                    End If
                ' PrevControl is matched only so that it falls into no other branch; focus stays
                ' where the control itself leaves it.
                Case GrapeCity.Win.Input.ExitKeys.PrevControl
            End Select

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 郵便番号(1桁)(KeyExit)
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント データの入った EventArgs</param>
    ''' <remarks></remarks>
    ''' <history>
    '''  2012/04/19  作成
    '''  2013/01/29  法人の所在地(住所)の変更
    ''' </history>
    Private Sub txtShozaichi1_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtShozaichi1.KeyExit
        ' Only backward moves are handled here: Left and PrevControl both return to the
        ' filing-category box. Right is listed with an empty body, so it moves nothing.
        Try
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Left
                    txtShinkokuKbn.Focus()                   '申告区分へフォーカスを設定
                Case GrapeCity.Win.Input.ExitKeys.PrevControl
                    txtShinkokuKbn.Focus()                   '申告区分へフォーカスを設定
                Case GrapeCity.Win.Input.ExitKeys.Right
            End Select
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 経理責任者名KeyExit処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント データの入った EventArgs</param>
    ''' <remarks>
    ''' テンキーからの上下左右が入力されたとき、セルインポジションを左右上下セルへ
    ''' 移動させる処理を行う処理 
    ''' </remarks>
    ''' <history>
    '''  2018/03/14　作成
    ''' </history>
    Private Sub txtKeiriSekininshaName_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKeiriSekininshaName.KeyExit
        ' Forward moves (Right, Next) go to the business-item box with its text selected.
        ' PrevControl has an empty body.
        Try
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Right
                    txtJugyoShumoku.Focus()                     '事業の主目名へフォーカスを設定
                    txtJugyoShumoku.SelectAll()
                Case GrapeCity.Win.Input.ExitKeys.Next
                    txtJugyoShumoku.Focus()                     '事業の主目名へフォーカスを設定
                    txtJugyoShumoku.SelectAll()
                Case GrapeCity.Win.Input.ExitKeys.PrevControl
            End Select
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 前期繰越利益／過年度損益の修正KeyExit処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント データの入った EventArgs</param>
    ''' <remarks>
    ''' テンキーからの上下左右が入力されたとき、セルインポジションを左右上下セルへ
    ''' 移動させる処理を行う処理 
    ''' </remarks>
    ''' <history>
    '''  2012/04/18　作成
    '''  2025/02　月数変更対応
    ''' </history>
    Private Sub txtHeadZenKimatsuKobetsuShihonKingaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtHeadZenKimatsuKobetsuShihonKingaku.KeyExit    '欠損金額・個別資本等金額
        ' Right and Next lead to the month box. Together with that box's own handler, this makes
        ' the header amount and the month box a left-right pair.
        Try
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Right
                    txtZenJigyoNendoTsuki.Focus()
                    txtZenJigyoNendoTsuki.SelectAll()
                Case GrapeCity.Win.Input.ExitKeys.Next
                    txtZenJigyoNendoTsuki.Focus()
                    txtZenJigyoNendoTsuki.SelectAll()
                Case GrapeCity.Win.Input.ExitKeys.PrevControl
            End Select
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 欠損金額の計上額KeyExit処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント データの入った EventArgs</param>
    ''' <remarks>
    ''' テンキーからの上下左右が入力されたとき、セルインポジションを左右上下セルへ
    ''' 移動させる処理を行う処理 
    ''' </remarks>
    ''' <history>
    '''  2012/03/28　作成　
    '''  2013/01/28　スキーム抽出対応
    '''  2025/02　月数変更対応
    ''' </history>
    Private Sub txtZenJigyoNendoTsuki_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtZenJigyoNendoTsuki.KeyExit
        ' Backward moves return to the header amount box without SelectAll, unlike the forward
        ' moves in this file, so the caret lands wherever the editor places it.
        Try
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Left
                    txtHeadZenKimatsuKobetsuShihonKingaku.Focus()        '欠損金額の前期繰越欠損金額(個別資本等金額)のフォーカス設定
                Case GrapeCity.Win.Input.ExitKeys.PrevControl
                    txtHeadZenKimatsuKobetsuShihonKingaku.Focus()        '欠損金額の前期繰越欠損金額(個別資本等金額)のフォーカス設定
                Case GrapeCity.Win.Input.ExitKeys.Right
            End Select

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 予定申告法人税額KeyExit処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント データの入った EventArgs</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    '''  2012/04/19　作成
    '''  2025/02　月数変更対応
    ''' </history>
    Private Sub txtYoteiShinkokuZeigaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtYoteiShinkokuZeigaku.KeyExit
        ' Forward keys go to the current-period tax box with its text selected, and backward keys
        ' go to the month box without selection. Any other key leaves focus alone.
        Try
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Right
                    txtTokiHojinZeiWarigaku.Focus()                '当期の法人税額の有無の設定
                    txtTokiHojinZeiWarigaku.SelectAll()
                Case GrapeCity.Win.Input.ExitKeys.Left
                    txtZenJigyoNendoTsuki.Focus()                '前中間
                Case GrapeCity.Win.Input.ExitKeys.Next
                    txtTokiHojinZeiWarigaku.Focus()                '当期の法人税額の有無の設定
                    txtTokiHojinZeiWarigaku.SelectAll()
                Case GrapeCity.Win.Input.ExitKeys.PrevControl
                    txtZenJigyoNendoTsuki.Focus()                '前中間
            End Select
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 所在地2(KeyExit)
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント データの入った EventArgs</param>
    ''' <remarks></remarks>
    ''' <history>
    '''  2012/04/19  作成
    ''' </history>
    Private Sub txtShozaichi2_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtShozaichi2.KeyExit
        ' Next and Right both jump from the second location line to the phone-number control. Left
        ' and PrevControl are not handled here.
        Try
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Next, GrapeCity.Win.Input.ExitKeys.Right
                    txtTelNo.Focus()                  '電話番号へフォーカス設定
            End Select

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 法人等(フリガナ)KeyExit処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント データの入った EventArgs</param>
    ''' <remarks></remarks>
    ''' <history>
    '''  2012/04/22　作成　
    ''' </history>
    Private Sub txtHojinFurigana_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtHojinFurigana.KeyExit
        ' Left and PrevControl go back to the last part of the phone number only while the phone
        ' control is editable. When it is read-only, the whole phone block is skipped and focus
        ' returns to the filing-category box.
        Try
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.PrevControl, GrapeCity.Win.Input.ExitKeys.Left
                    ' ReadOnlyAll is what decides the route back, not the phone control's
                    ' visibility.
                    If Not txtTelNo.ReadOnlyAll Then
                        txtTelNo.txtTel3.Focus() ' 電話番号(3桁目)へフォーカス設定
                    Else
                        txtShinkokuKbn.Focus() ' 申告区分へフォーカス設定
                    End If
            End Select

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "添付書類出力欄"
    ''' <summary>
    ''' eLTAX提出先のガイドKeyExit処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント データの入った EventArgs</param>
    ''' <remarks></remarks>
    ''' <history>
    '''  2015/01/31  作成　
    ''' </history>
    Private Sub txtEltaxTeishutsusakiGuide_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtEltaxTeishutsusakiGuide.KeyExit
        ' Forward keys move from the guide box to the reference-number box with its text selected.
        ' PrevControl has an empty body.
        Try
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Next, GrapeCity.Win.Input.ExitKeys.Right
                    txtSeiriNo.Focus()
                    txtSeiriNo.SelectAll()
                Case GrapeCity.Win.Input.ExitKeys.PrevControl
            End Select

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#End Region

#Region "【法人名等、法人代表者名、経理責任者名用】フリガナの処理"
    ''' <summary>
    ''' Enter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/11/08 作成
    ''' </history>
    Private Sub txtString_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtKeiriSekininshaName.Enter, txtDaihyoName.Enter, txtHojinName.Enter
        ' TmpFurigana is one buffer shared by all three name boxes. Clearing it on Enter stops a
        ' reading collected in one box from being copied into another box's furigana.
        TmpFurigana = ""
    End Sub

    ''' <summary>
    ''' 変換文字列フリガナバインド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/11/08 作成
    ''' </history>
    Private Sub HojinFurigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles HojinFurigana.ResultString
        ' Each ResultString appends its reading, so a name entered in several conversions ends up
        ' with their readings joined in order. For example, conversions read as "ab" and then "cd"
        ' leave "abcd".
        TmpFurigana = TmpFurigana & e.ReadString
    End Sub

    ''' <summary>
    ''' 法人等名Leave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/11/08 作成
    ''' </history>
    Private Sub txtHojinName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojinName.Leave
        ' The buffer is copied only when UIUtil reports the furigana box as Null and its text is
        ' also empty. A furigana that was typed or loaded beforehand is therefore never replaced.
        Dim resultState = UIUtil.GetResultTextState(txtHojinFurigana)
        If resultState = UIUtil.TextState.Null Then
            If txtHojinFurigana.Text = "" Then '2013/8/30 Excelから貼付の空文字取得のUI_NO784、ZEN_NO410対応
                '無し
                txtHojinFurigana.Text = TmpFurigana
            End If
        End If
    End Sub

    ''' <summary>
    ''' 変換文字列フリガナバインド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/11/08 作成
    ''' </history>
    Private Sub DaihyoFurigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles DaihyoFurigana.ResultString
        ' Same buffering as for the corporation name. Only the box that had focus since the last
        ' Enter contributes, because Enter cleared the buffer.
        TmpFurigana = TmpFurigana & e.ReadString
    End Sub

    ''' <summary>
    ''' 法人代表者名Leave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/11/08 作成
    ''' </history>
    Private Sub txtDaihyoName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDaihyoName.Leave
        ' Same two-condition rule, applied to the representative's furigana box, whose control
        ' name is spelled txtDaihyoFrigana.
        Dim resultState = UIUtil.GetResultTextState(txtDaihyoFrigana)
        If resultState = UIUtil.TextState.Null Then
            If txtDaihyoFrigana.Text = "" Then '2013/8/30 Excelから貼付の空文字取得のUI_NO784、ZEN_NO410対応
                '無し
                txtDaihyoFrigana.Text = TmpFurigana
            End If
        End If
    End Sub

    ''' <summary>
    ''' 経理責任者フリガナバインド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/11/08 作成
    ''' 20180312 不具合対応（オリジナルソース）
    ''' </history>
    Private Sub KeiriSekininshaFurigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles KeiriSekininshaFurigana.ResultString
        ' Appends to the same shared buffer. Only the accountant-name box's Enter has cleared it.
        TmpFurigana = TmpFurigana & e.ReadString
    End Sub

    ''' <summary>
    ''' 経理責任者名Leave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/11/08 作成
    ''' </history>
    Private Sub txtHeadKeiriName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKeiriSekininshaName.Leave
        ' Copies the buffer into the accountant furigana box, under the same Null-and-empty rule
        ' as the other two Leave handlers.
        Dim resultState = UIUtil.GetResultTextState(txtKeiriSekininshaFurigana)
        If resultState = UIUtil.TextState.Null Then
            If txtKeiriSekininshaFurigana.Text = "" Then '2013/8/30 Excelから貼付の空文字取得のUI_NO784、ZEN_NO410対応
                '無し
                txtKeiriSekininshaFurigana.Text = TmpFurigana
            End If
        End If
    End Sub


#End Region

#End Region

#Region "初期表示 [Sub PageAfterSelect()]"
    ''' <summary>
    ''' [初期表示]
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    '''     2011/11/25　作成
    '''     2012/02/22　電話番号変更対応
    '''     2012/04/05　No.39　初期表示で対象事業所にフォーカスを設定
    ''' </history>
    Protected Overrides Sub PageAfterSelect()

        ' The whole initialisation is in one Try block. Any exception stops the remaining steps,
        ' which leaves later fields unfilled, and shows a single generic error message.
        Try
            'eLTAX提出先ガイド用
            If HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.Count > 0 Then
                '表示時に保存されているコードをナローコードにしてデータを取得する
                Dim dt = HtsShinkokushoYoteiInputData.HtsC20x03Data
                ' Narrow codes are filled in only for rows that lack either submission code. Rows
                ' that already have both codes keep their values.
                For i As Integer = 0 To dt.M_HtsC20x03.Count - 1
                    If dt.M_HtsC20x03(i).IsEltaxChihoKokyoCodeNull OrElse dt.M_HtsC20x03(i).IsEltaxZeimuJimushoCodeNull Then
                        Dim guideData As New GuideResultData
                        ' The guide table is built from the page's submission-destination data,
                        ' the tax-item category and MidB(ShikuchosonCode, 1, 5). Rows sharing that
                        ' leading part of the municipality code therefore get the same guide.
                        guideData.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(HtsShinkokushoYoteiInputData.DssELtaxNozeishaZeimokuInfo, HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData, Me.ZeimokuKbn, Strings.MidB(dt.M_HtsC20x03(i).ShikuchosonCode, 1, 5))
                        ' The N-columns are written only when the guide has exactly two rows, and
                        ' the values come from the second row. With any other row count, the row's
                        ' N-columns are left as they were.
                        If guideData.GuideView.Tables(0).Rows.Count = 2 Then
                            dt.M_HtsC20x03(i).NEltaxChihoKokyoCode = guideData.GuideView.Tables(0).Rows(1).Item("Code")
                            dt.M_HtsC20x03(i).NEltaxZeimuJimushoCode = guideData.GuideView.Tables(0).Rows(1).Item("NarrowCode")
                        End If
                    End If
                Next
            End If

            ' The first municipality is selected only when office info exists and the combo has
            ' items. Later code reads SelectedIndex, so this choice decides which row supplies the
            ' phone number.
            If HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <> 0 Then
                If Me.cboShikuTyoson.Items.Count <> 0 Then
                    '初期値をcboの１件目に設定
                    Me.cboShikuTyoson.SelectedIndex = 0
                End If
            End If

            ' The reference-number box becomes the active control before enabling is applied.
            ' Focus therefore starts there when the page opens.
            Me.ActiveControl = txtSeiriNo

            ' These four setup calls run before the empty-combo check below. Enabling, visibility
            ' and function keys are therefore set even when no municipality exists.
            SetEnabled()                '使用可・不可の設定
            SetVisible()
            SetF7KeyEnable()
            SetF9KeyEnable()

            'コンボボックスにアイテムが無い場合、処理を終了する
            If cboShikuTyoson.Text.Equals("") OrElse cboShikuTyoson.Text Is Nothing Then
                ' With no municipality text, the page stops here: address, phone and capital
                ' amounts are not filled.
                Return
            End If

            ' Every read below uses row 0 of these tables and of the Tbl... members, so each table
            ' is expected to hold at least one row.
            Dim tblKomonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoDataTable = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo
            Dim tblHtsBasicInfo As HtsBasicInfoData.M_HtsBasicInfoDataTable = HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo

            '法人等の所在地住所2/(TEL,FAX)は選択した申告区分によるかどうか
            If TblHtsChihoBasicInfo(0).HojinNozeichiAddress2Kbn = False Then
                'しない
                HtsCommon.SetNValue(txtHojinNozeichiAddress2, TblCmmKomonsakiInfo(0).Address1 & TblCmmKomonsakiInfo(0).Address2)
            Else
                'する
                HtsCommon.SetNValue(txtHojinNozeichiAddress2, TblHtsChihoBasicInfo(0).NHojinNozeichiAddress2)
            End If

            ' This branch needs both conditions: the client's FromJigyoNendo falls on or after the
            ' cutoff given to DateValue, and AddressOutputKbn is "0". It then takes the phone
            ' number from the client or the basic info. Otherwise, the number comes from the
            ' selected municipality.
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso TblHtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                If TblHtsChihoBasicInfo(0).HojinNozeichiTel2Kbn = False Then
                    'しない
                    HtsCommon.SetNValue(txtTelNo, TblCmmKomonsakiInfo(0).NTel1)
                Else
                    'する
                    HtsCommon.SetNValue(txtTelNo, TblHtsChihoBasicInfo(0).HojinNozeichiTel2)
                End If
            ElseIf Me.cboShikuTyoson.SelectedIndex <> -1 Then
                ' The municipality branch runs only when a combo item is selected.
                Dim dtC20x03 As HtsC20x03Data.M_HtsC20x03Row
                Dim dt As HtsJigyoshoInfoData.M_HtsJigyoshoInfoDataTable
                Dim strShikuchosonCode As String
                Dim sel As String
                Dim rows() As DataRow
                Dim row As DataRow
                Dim strTel As String

                ' arrListCode is indexed by the combo's SelectedIndex, so it must stay parallel to
                ' the combo items. Otherwise the wrong municipality row is looked up.
                dtC20x03 = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Me.arrListCode.Item(Me.cboShikuTyoson.SelectedIndex))
                dt = HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo
                ' The row's municipality code is used below to filter the office table.
                strShikuchosonCode = dtC20x03.ShikuchosonCode

                '納税地・届出地の電話番号区分がNullの時
                If dtC20x03.IsNozeichiTelKbnNull = True Then
                    ' A null category is stored back into the row as False, so the row is changed
                    ' in memory and the office-lookup path is taken.
                    dtC20x03.NozeichiTelKbn = False
                End If

                ' The False path takes the number from office records, while the True path builds
                ' it from the number parts stored on the municipality row.
                If dtC20x03.NozeichiTelKbn = False Then
                    '郵便番号
                    sel = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " + UserContext.Komonsaki.NaibuID.ToString & " AND ShichosonCode = '" & strShikuchosonCode & "'"

                    ' The filter text embeds the office ID and the municipality code in quotes,
                    ' and the internal ID as a bare number.
                    rows = dt.Select(sel)

                    ' If no office matches, the number is left empty, not kept from an earlier display.
                    txtTelNo.DBValue = ""
                    ' Scans the matching offices. An office matches when its prefecture, city and
                    ' address, run through MidB2 from 1 to 48, equal ShitenAddressJigyosyoRendo.
                    ' Prefecture and city are TrimEnd'ed, but the address is not. For example,
                    ' "Osaka  " + "Kita" + "1-2" compares as "OsakaKita1-2".
                    For Each row In rows
                        '出力上の所在地(住所2以降) JIGYOSHO_AD1 
                        If dtC20x03.ShitenAddressJigyosyoRendo = Strings.MidB2(NullReplace.NStr(row.Item("Todoufuken")).TrimEnd() + NullReplace.NStr(row.Item("Shichoson")).TrimEnd() + NullReplace.NStr(row.Item("Address")), 1, 48).Value Then
                            '電話番号
                            HtsCommon.SetNValue(txtTelNo, row.Item("Tel"))
                            ' Only the first office that matches supplies the number. Later
                            ' matches are ignored.
                            Exit For
                        End If
                    Next

                    ' IsOverWrite is False on this path and True on the stored-number path, so the
                    ' editor's state shows which source filled the number.
                    txtTelNo.IsOverWrite = False
                Else
                    '電話番号(市外市内局番)の全てが、DBにNullまたは空文字の時
                    If dtC20x03.IsNozeichiTelShigaiNull = True _
                        AndAlso dtC20x03.IsNozeichiTelShinaiNull = True _
                        AndAlso dtC20x03.IsNozeichiTelBangoNull = True Then

                        ' The number is blank only when all three stored parts are null. If any
                        ' single part is present, the joined form below is used.
                        txtTelNo.DBValue = ""
                    Else
                        ' The parts are joined with hyphens before formatting. For example, "06",
                        ' "1234" and "5678" become "06-1234-5678", which is then passed to
                        ' FormatTel.
                        strTel = dtC20x03.NozeichiTelShigai & "-" & dtC20x03.NozeichiTelShinai & "-" & dtC20x03.NozeichiTelBango
                        txtTelNo.DBValue = FormatTel(strTel)
                    End If

                    txtTelNo.IsOverWrite = True
                End If
            End If

            ' A null over-category is written back into the basic-info row as False, so the
            ' client-capital path below is chosen.
            If tblHtsBasicInfo(0).IsZenkiShisanOverKbnNull Then tblHtsBasicInfo(0).ZenkiShisanOverKbn = False
            ' When the over-category is False, the amount comes from the client's Shihonkin.
            ' Otherwise, it comes from the basic info's ZenkiShisanOver.
            If tblHtsBasicInfo(0).ZenkiShisanOverKbn = False Then
                If tblKomonsakiInfo(0).IsShihonkinNull = False Then
                    '期首貸借対象照表(資本の「期首の資本金額」JalnorexNumericEditor)(NULL判定←NULLの場合で
                    If tblKomonsakiInfo(0).Shihonkin = 0 Then
                        ' On this editor, a zero capital is shown blank, not as "0", unlike the
                        ' other amount boxes further down.
                        txtShihonShutsushiKingaku1.Value = Nothing
                    Else
                        ' Every non-zero amount on this page passes through CutDecimal with the
                        ' same symmetric bounds before it is shown.
                        txtShihonShutsushiKingaku1.Value = DecimalUtil.CutDecimal(tblKomonsakiInfo(0).Shihonkin, 99999999999D, -99999999999D)
                    End If

                Else
                    txtShihonShutsushiKingaku1.Value = Nothing
                End If

                '2013 Mod Start 011
                '期首貸借対象照表(資本の資本金を除く資本等金額OVER)(JalnorexNumericEditor)(数値)
                txtShihonShutsushiKingaku1.IsOverWrite = False
            Else
                '2013 Mod Start 011
                If tblHtsBasicInfo(0).IsZenkiShisanOverNull Then
                    ' A null ZenkiShisanOver is written back as 0 in the row. The editor is
                    ' cleared, as it is for zero.
                    tblHtsBasicInfo(0).ZenkiShisanOver = 0
                    ' A null ZenkiShisanOver and a zero one look the same on screen. Only the null
                    ' case also changes the row.
                    txtShihonShutsushiKingaku1.Value = Nothing
                ElseIf tblHtsBasicInfo(0).ZenkiShisanOver = 0 Then
                    txtShihonShutsushiKingaku1.Value = Nothing
                Else
                    txtShihonShutsushiKingaku1.Value = DecimalUtil.CutDecimal(tblHtsBasicInfo(0).ZenkiShisanOver, 99999999999D, -99999999999D)
                End If

                ' True on this path, as opposed to False on the client-capital path.
                txtShihonShutsushiKingaku1.IsOverWrite = True
                '2013 Mod End 011
            End If
            '期首貸借対象照表(資本の資本金を除く資本等金額UNDER)(JalnorexNumericEditor)(数値)
            If Not tblHtsBasicInfo(0).IsZenkiShisanUnderNull Then
                '(NULL判定←NULLの場合で　0円を出力してください)
                If tblHtsBasicInfo(0).ZenkiShisanUnder = 0 Then
                    ' Zero is written as the text "0", so it shows as a value, while a null amount
                    ' stays blank.
                    txtShihonShutsushiKingaku2.Text = "0"
                Else
                    txtShihonShutsushiKingaku2.Value = DecimalUtil.CutDecimal(tblHtsBasicInfo(0).ZenkiShisanUnder, 99999999999D, -99999999999D)
                End If
            Else
                ' A null UNDER amount leaves the editor empty.
                txtShihonShutsushiKingaku2.Value = Nothing
            End If

            '期首貸借対象照表(資本の積立金額)(JalnorexNumericEditor)(数値)
            If Not tblHtsBasicInfo(0).IsZenkiShisanTsumitateNull Then
                '(NULL判定←NULLの場合で　0円)
                If tblHtsBasicInfo(0).ZenkiShisanTsumitate = 0 Then
                    ' The reserve amount follows the same rule: null is blank, zero is "0", and
                    ' any other value is passed through CutDecimal.
                    txtShihonTsumitateKingaku.Text = "0"
                Else
                    txtShihonTsumitateKingaku.Value = DecimalUtil.CutDecimal(tblHtsBasicInfo(0).ZenkiShisanTsumitate, 99999999999D, -99999999999D)
                End If
            Else
                ' A null reserve amount leaves the editor empty.
                txtShihonTsumitateKingaku.Value = Nothing
            End If

            '期首貸借対象照表合計(資本等)(JalnorexNumericEditor)(数値)
            If Not tblHtsBasicInfo(0).IsZenkiShisanTotalNull Then
                '(NULLの場合で　0円を出力してください)
                '2012/08/22　No.629　０円に0.00を出力してもよい
                If tblHtsBasicInfo(0).ZenkiShisanTotal = 0 Then
                    ' ZenkiShisanTotal also fills the header individual-capital box further down,
                    ' with the same zero and null handling.
                    txtKimatsuShihonGokei.Text = "0"
                Else
                    txtKimatsuShihonGokei.Value = DecimalUtil.CutDecimal(tblHtsBasicInfo(0).ZenkiShisanTotal, 99999999999D, -99999999999D)
                End If
            Else
                ' A null total leaves the editor empty.
                txtKimatsuShihonGokei.Value = Nothing
            End If

            '前回別表五(一)「利益積立金額の期首現在利益積立金額の「差引合計額」の金額
            If tblKomonsakiInfo(0).IsShihonkinNull = False Then
                '(Nullの場合で　0 が入力されている) '2012/08/22　No.629　０円に0.00を出力してもよい
                If tblKomonsakiInfo(0).Shihonkin = 0 Then
                    ' The header capital always comes from Shihonkin, whatever the over-category,
                    ' and zero shows as "0" here rather than blank.
                    txtHeadZenKimatsuShihonKingaku1.Text = "0"                'JalnorexNumericEditorである場合
                Else
                    txtHeadZenKimatsuShihonKingaku1.Value = DecimalUtil.CutDecimal(tblKomonsakiInfo(0).Shihonkin, 99999999999D, -99999999999D)         'JalnorexNumericEditorである場合
                End If

            Else
                ' A null Shihonkin leaves the header capital empty.
                txtHeadZenKimatsuShihonKingaku1.Value = Nothing
            End If

            '期末貸借対象照表(資本の資本金を除く資本等金額UNDER)(枠外)(JalnorexNumericEditor)(数値)
            If Not tblHtsBasicInfo(0).IsZenkiShisanUnderNull Then
                '(NULL判定←NULLの場合で　0円を出力してください)
                If tblHtsBasicInfo(0).ZenkiShisanUnder = 0 Then
                    ' The same ZenkiShisanUnder value as the earlier UNDER editor, shown again in
                    ' the header area with the same rules.
                    txtHeadZenKimatsuShihonKingaku2.Text = "0"
                Else
                    txtHeadZenKimatsuShihonKingaku2.Value = DecimalUtil.CutDecimal(tblHtsBasicInfo(0).ZenkiShisanUnder, 99999999999D, -99999999999D)
                End If
            Else
                ' A null UNDER amount leaves the header editor empty.
                txtHeadZenKimatsuShihonKingaku2.Value = Nothing
            End If

            '期末貸借対象表差引減少額(全科目)(期首資本等金額(計)の「-」の内数)(NULL判定←NULLの場合)(数値)
            HtsCommon.SetNValue(txtZenKimatsuShihonGassan, tblHtsBasicInfo(0).NZenKimatsuShihonGassan)

            '期首貸借対象照表(資本の資本金を除く資本等金額UNDER)(JalnorexNumericEditor)(数値)
            If Not tblHtsBasicInfo(0).IsZenkiShisanTotalNull Then
                '(NULL判定←NULLの場合で　0円を出力してください)
                '2012/08/22　No.629　０円に0.00を出力してもよい
                If tblHtsBasicInfo(0).ZenkiShisanTotal = 0 Then
                    ' This box is the target of the KeyExit pair with the month box, and it is
                    ' filled from the same total as txtKimatsuShihonGokei.
                    txtHeadZenKimatsuKobetsuShihonKingaku.Text = "0"
                Else
                    txtHeadZenKimatsuKobetsuShihonKingaku.Value = DecimalUtil.CutDecimal(tblHtsBasicInfo(0).ZenkiShisanTotal, 99999999999D, -99999999999D)
                End If
            Else
                ' A null total leaves the header individual-capital box empty.
                txtHeadZenKimatsuKobetsuShihonKingaku.Value = Nothing
            End If

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub
#End Region

#Region "検証領域"

    ''' <summary>
    ''' Runs whenever the combo loses focus, whether or not its text changed.
    ''' </summary>
    Private Sub cboTeishutsusakiName_LostFocus(sender As Object, e As EventArgs) Handles cboTeishutsusakiName.LostFocus
        ' Null or empty text is left untouched. Other text is padded with 30 spaces, cut by MidB
        ' to positions 1 to 30 and then trimmed at the end. A short name is kept as it was, and a
        ' longer one keeps only its first 30 units.
        If Not NullReplace.NStr(cboTeishutsusakiName.Text).Equals("") Then
            '左詰空白埋め(文字省略)
            cboTeishutsusakiName.Text = Strings.MidB(cboTeishutsusakiName.Text + Space(30), 1, 30).TrimEnd()
        End If
    End Sub

    ''' <summary>
    ''' 初期表示処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント データの入った EventArgs</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2011/11/10 機能必要性などを与件として、移行
    ''' </history>
    Private Sub frmHtsY20x03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '9１回目 使用不可に設定
        UIUtil.SetEnable(txtshiteiKumei9, False, UIUtil.TextState.Normal)
        ' The ninth row's name, code, months, staff count and amount boxes are disabled on load
        ' with the Normal state.
        UIUtil.SetEnable(txtKuCode09, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtShiteiTsukisu9, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtShiteiJugyoshaSu9, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(txtShiteiKintoWarigaku9, False, UIUtil.TextState.Normal)

        ' These registrations connect each name box to its furigana component. Without them, no
        ' ResultString event fires, and the Leave handlers would copy only an empty buffer.
        HojinFurigana.SetCausesImeEvent(txtHojinName, True)
        DaihyoFurigana.SetCausesImeEvent(txtDaihyoName, True)
        KeiriSekininshaFurigana.SetCausesImeEvent(txtKeiriSekininshaName, True)

    End Sub

    ''' <summary>
    ''' 事業No.、月数、従業者数、1か月当たりの平均賃金が入力された場合の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント データの入った EventArgs</param>
    ''' <remarks></remarks>
    ''' <history>
    '''     2011/11/24　作成
    '''     2011/11/25 事業と賃金計算にて計算 
    ''' </history>
    Private Sub txtShiteiKintoWarigaku1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShiteiKintoWarigaku9.Validated, _
                                                                                                               txtShiteiKintoWarigaku8.Validated, _
                                                                                                               txtShiteiKintoWarigaku7.Validated, _
                                                                                                               txtShiteiKintoWarigaku6.Validated, _
                                                                                                               txtShiteiKintoWarigaku5.Validated, _
                                                                                                               txtShiteiKintoWarigaku4.Validated, _
                                                                                                               txtShiteiKintoWarigaku3.Validated, _
                                                                                                               txtShiteiKintoWarigaku2.Validated, _
                                                                                                               txtShiteiJugyoshaSu8.Validated, _
                                                                                                               txtShiteiJugyoshaSu7.Validated, _
                                                                                                               txtShiteiJugyoshaSu6.Validated, _
                                                                                                               txtShiteiJugyoshaSu5.Validated, _
                                                                                                               txtShiteiJugyoshaSu4.Validated, _
                                                                                                               txtShiteiJugyoshaSu3.Validated, _
                                                                                                               txtShiteiJugyoshaSu2.Validated, _
                                                                                                               txtShiteiTsukisu8.Validated, _
                                                                                                               txtShiteiTsukisu7.Validated, _
                                                                                                               txtShiteiTsukisu6.Validated, _
                                                                                                               txtShiteiTsukisu5.Validated, _
                                                                                                               txtShiteiTsukisu4.Validated, _
                                                                                                               txtShiteiTsukisu3.Validated, _
                                                                                                               txtShiteiTsukisu2.Validated, _
                                                                                                               txtShiteiKintoWarigaku1.Validated, _
                                                                                                               txtShiteiJugyoshaSu1.Validated, _
                                                                                                               txtShiteiTsukisu1.Validated, _
                                                                                                               txtKintoWarigakuCalc.Validated
        ' Every control in the Handles list must be a JalnorexNumericEditor, or this cast
        ' throws.
        Dim temp As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)

        ' Recalculation runs only when the editor reports a change. Leaving a box without editing
        ' costs no calculation.
        If temp.Modified = True Then
            'コンボボックスにアイテムが無い場合、処理を終了する
            If cboShikuTyoson.SelectedIndex = -1 Then Return

            ' Recalculation is skipped when no municipality is selected, because the calculation
            ' depends on the selected row.
            CalcClass(True)
        End If

        ' Modified is cleared on every path, including the skipped one. A later Validated without
        ' a new edit therefore does not recalculate.
        temp.Modified = False
    End Sub

#End Region

End Class
