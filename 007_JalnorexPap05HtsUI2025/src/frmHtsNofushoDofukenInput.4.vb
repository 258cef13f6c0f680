' Copies the entries on this form into the first rows of three typed data tables, checks the pair
' of due-date fields before the page is accepted, clears its references when the form is disposed,
' and reruns HtsNofushoCalc when any of four amount fields loses focus. UpdateBaseData writes
' amounts, numbers and names into the HtsB010Common row. For fields that can be linked or
' overwritten, it also stores an override flag from IsOverWrite. Where that flag is off, most of
' them take their value from the CmmKomonsakiInfo row instead. The two option-button groups become
' code strings: one in the common row, one in the HtsBasicInfo row. PageCheck runs the base check
' first and returns True on any error, so True means the page is invalid.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmHtsNofushoDofukenInput
    Inherits frmHtsTreePageBase2


#Region " 属性 "
#End Region

#Region " メンバー変数 "
#End Region

#Region " PageCheck "
#End Region

#Region "基底メソッドのオーバーライド"
    ''' <summary>
    ''' 更新前
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateBaseData()
        Dim komonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Dim b010CommonRow As HtsB010CommonData.M_HtsB010CommonRow
        Dim basicInfoRow As HtsBasicInfoData.M_HtsBasicInfoRow

        ' Only row 0 of each table is read or written, so each table must already hold a row.
        ' Indexing an empty table throws here, before any value is copied.
        komonsakiInfoRow = Me.TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0)
        b010CommonRow = TblHtsB010Common.M_HtsB010Common(0)
        basicInfoRow = TblHtsBasicInfo.M_HtsBasicInfo(0)

        '納付税額_本税額（確定金額）のセット
        b010CommonRow.NofushoHonzeiKingakuKbn = txtNofushoHonzeiKingaku.IsOverWrite
        ' The Kbn flag records whether the user overwrote the linked amount. The value goes
        ' through the N-prefixed property from DBValue, with no explicit null branch as the other
        ' amounts have.
        b010CommonRow.NNofushoHonzeiKingaku = txtNofushoHonzeiKingaku.DBValue

        '納付税額_重加算税額（確定金額）のセット
        If txtNofushoJukazeiKingaku.Value Is Nothing Then
            ' An empty amount control (Value is Nothing) is stored as a database null, not zero.
            ' Otherwise CDec converts it, so a Value of 1500 is stored as 1500D.
            b010CommonRow.SetNofushoJukazeiKingakuNull()
        Else
            b010CommonRow.NofushoJukazeiKingaku = CDec(txtNofushoJukazeiKingaku.Value)
        End If

        '納付税額_納付書整理番号
        If txtNofushoNofushoNumber.Text = "" Then
            ' Empty text is stored as null rather than an empty string; the same rule applies to
            ' the other text fields below.
            b010CommonRow.SetNofushoNofushoNumberNull()
        Else
            b010CommonRow.NofushoNofushoNumber = txtNofushoNofushoNumber.Text
        End If

        '納付税額_税目番号
        If txtNofushoZeimokuNumber.Text = "" Then
            b010CommonRow.SetNofushoZeimokuNumberNull()
        Else
            b010CommonRow.NofushoZeimokuNumber = txtNofushoZeimokuNumber.Text
        End If

        '納付税額_納付書_税務署番号_連動区分
        b010CommonRow.NofushoZeimushoNumberKbn = txtNofushoZeimushoNumber.IsOverWrite

        '納付税額_税務署番号
        If txtNofushoZeimushoNumber.Text = "" Then
            b010CommonRow.SetNofushoZeimushoNumberNull()
        Else
            b010CommonRow.NofushoZeimushoNumber = txtNofushoZeimushoNumber.Text
        End If

        '納付税額_税目名
        If txtNofushoZeimokuName.Text = "" Then
            b010CommonRow.SetNofushoZeimokuNameNull()
        Else
            b010CommonRow.NofushoZeimokuName = txtNofushoZeimokuName.Text
        End If


        '納付税額_納期自
        b010CommonRow.NNofushoFromNoki = txtNofushoFromNoki.DBValue


        '納付税額_納期至
        b010CommonRow.NNofushoToNoki = txtNofushoToNoki.DBValue

        '納付税額_加算税額（重加算税以外）（確定金額）
        If txtNofushoKasanzeiZeigaku.Value Is Nothing Then
            b010CommonRow.SetNofushoKasanzeiZeigakuNull()
        Else
            b010CommonRow.NofushoKasanzeiZeigaku = CDec(txtNofushoKasanzeiZeigaku.Value)
        End If

        '納付税額_納付書_電話連動区分
        If txtTel.IsOverWrite Then
            ' The flag simply mirrors IsOverWrite, just as the flags written directly from it
            ' elsewhere do.
            b010CommonRow.NofushoTelKbn = True
        Else
            b010CommonRow.NofushoTelKbn = False
        End If


        '納付税額_電話
        b010CommonRow.NNofushoTel = txtTel.DBValue

        '納付税額_利子額
        If txtNofushoRishigaku.Value Is Nothing Then
            b010CommonRow.SetNofushoRishigakuNull()
        Else
            b010CommonRow.NofushoRishigaku = CDec(txtNofushoRishigaku.Value)
        End If

        '納付税額_延滞金額
        If txtNofushoEntaigaku.Value Is Nothing Then
            b010CommonRow.SetNofushoEntaigakuNull()
        Else
            b010CommonRow.NofushoEntaigaku = CDec(txtNofushoEntaigaku.Value)
        End If

        '納付税額_納付書記載用の税務署名を区分に合わせて保持
        If txtNofushoZeimushoName.IsOverWrite Then
            ' When overwritten, the flag is set and the typed name is kept.
            b010CommonRow.NofushoZeimushoNameKbn = True
            b010CommonRow.NofushoZeimushoName = txtNofushoZeimushoName.Text
        Else
            ' When not overwritten, the name is replaced by the submission tax office from the
            ' client row. The stored value therefore follows that row, whatever the text box
            ' showed.
            b010CommonRow.NofushoZeimushoNameKbn = False
            b010CommonRow.NofushoZeimushoName = komonsakiInfoRow.TeishutsusakiZeimushoName
        End If


        '納付税額_納付書記載用の整理番号を区分に合わせて保持
        If txtNufushoSeiriNumber.IsOverWrite Then
            b010CommonRow.NofushoSeiriNumberKbn = True
            ' This number is kept only while the override flag is set; otherwise SeiriCode from
            ' the client row is stored.
            b010CommonRow.NofushoSeiriNumber = txtNufushoSeiriNumber.Text
        Else
            b010CommonRow.NofushoSeiriNumberKbn = False
            b010CommonRow.NofushoSeiriNumber = komonsakiInfoRow.SeiriCode
        End If


        '納付税額_納付書記載用の住所を区分に合わせて保持
        If txtAddress1.IsOverWrite Then
            ' When overwritten, both address lines are saved from their own text boxes under a
            ' single flag.
            b010CommonRow.NofushoAddressKbn = True
            b010CommonRow.NofushoAddress1 = txtAddress1.Text
            b010CommonRow.NofushoAddress2 = txtAddress2.Text
        Else
            ' Unlike name, furigana, tax office and SeiriNumber, this branch only clears the flag.
            ' NofushoAddress1 and NofushoAddress2 keep whatever values they already had.
            b010CommonRow.NofushoAddressKbn = False
        End If

        '納付税額_納付書記載用の氏名を区分に合わせて保持
        If txtShimei.IsOverWrite Then
            b010CommonRow.NofushoNameKbn = True
            b010CommonRow.NofushoName = txtShimei.Text
        Else
            b010CommonRow.NofushoNameKbn = False
            ' The client name from the client row replaces any typed name when the override is
            ' off.
            b010CommonRow.NofushoName = komonsakiInfoRow.KomonsakiName
        End If

        '納付税額_納付書記載用のフリガナを区分に合わせて保持
        If txtFurigana.IsOverWrite Then
            b010CommonRow.NofushoFuriganaKbn = True
            b010CommonRow.NofushoFurigana = txtFurigana.Text
        Else
            b010CommonRow.NofushoFuriganaKbn = False
            ' The furigana follows the same rule as the name, falling back to the client row's
            ' furigana.
            b010CommonRow.NofushoFurigana = komonsakiInfoRow.KomonsakiNameFurigana
        End If


        '納付税額_加算税額_重加以外
        If optGaitouNashi.Checked Then  ''該当なし
            ' Each option is tested separately, giving codes "0" to "3" for the four choices. If
            ' none is checked, the stored code is left unchanged; if more than one were checked,
            ' the last test wins.
            b010CommonRow.NofushoKasanzeiGaitoKbn = "0"
        End If
        If optFunofu.Checked Then  ''不納付（消費は納付）
            b010CommonRow.NofushoKasanzeiGaitoKbn = "1"
        End If
        If optMusinkoku.Checked Then  ''無申告
            b010CommonRow.NofushoKasanzeiGaitoKbn = "2"
        End If
        If optKasyosinkoku.Checked Then  ''過少申告
            b010CommonRow.NofushoKasanzeiGaitoKbn = "3"
        End If


        '納付税額_申告区分
        If optTyukan.Checked Then  ''中間
            ' This group writes to the basic-info row, not the common row. Its codes are "0", "2",
            ' "3", "4", "5" and "6"; no choice here writes "1".
            basicInfoRow.NofuShinkokuKbn = "0"
        End If
        If optKakutei.Checked Then  ''確定
            basicInfoRow.NofuShinkokuKbn = "2"
        End If
        If optSyusei.Checked Then  ''修正
            basicInfoRow.NofuShinkokuKbn = "3"
        End If
        If optKosei.Checked Then  ''更正
            basicInfoRow.NofuShinkokuKbn = "4"
        End If
        If optKettei.Checked Then  ''決定
            basicInfoRow.NofuShinkokuKbn = "5"
        End If
        If optSonota.Checked Then  ''その他
            basicInfoRow.NofuShinkokuKbn = "6"
        End If

    End Sub

    ''' <summary>
    ''' ページチェック処理
    ''' </summary>
    ''' <returns>ページに誤りがある場合True,ない場合False</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        ''親の処理
        If MyBase.PageCheck() Then
            ' An error from the base check returns at once, so the due dates below are not checked
            ' and their error colour is left as it was.
            Return True
        End If

        ' This instance is replaced by the gateway result before it is ever read.
        Dim stMessageInfo As MessageInfoData = New MessageInfoData

        'サービスゲートウェイクラスの作成
        Dim MessageInfoGw As New FwkMessageInfoLogicGW

        ''■ 納付期間の妥当性チェック
        ''（確定額）
        If txtNofushoToNoki.DBValue Is DBNull.Value Or _
           txtNofushoFromNoki.DBValue Is DBNull.Value Then
            ''納期自、納期至の両方が未入力でない場合
            If Not (txtNofushoToNoki.DBValue Is DBNull.Value And _
                    txtNofushoFromNoki.DBValue Is DBNull.Value) Then
                '妥当チェック
                stMessageInfo = MessageInfoGw.GetMessageInfo(Me.UserContext, "Hts_Err_Date", "", "", "", "", "", "")
                ' エラー表示色に設定
                Me.txtNofushoToNoki.SetError()
                ' The error colour is set when exactly one of the two dates is filled in; both
                ' dates empty passes this check.
                Me.txtNofushoFromNoki.SetError()

                'メッセージボックスの表示
                UIUtil.ShowErrorMessage(stMessageInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                '対象項目にフォーカスを設定
                txtNofushoFromNoki.Focus()
                ' Focus always goes to the From field, even if only the To field was filled.
                Return True
            End If
        Else
            ''納期自、納期至の両方が入力済みの場合

            ''納期自 > 納期至の場合、
            Dim strNofushoToNoki As Date
            ' Both dates are present here, so Value is assigned to a Date variable without a null
            ' test.
            strNofushoToNoki = txtNofushoToNoki.Value

            ' Both values are converted to strings and back to Date, then compared. A To date one
            ' day earlier than the From date fails. Equal From and To dates pass because the test
            ' is strictly less than.
            If CDate(strNofushoToNoki.ToString) < CDate(txtNofushoFromNoki.Value.ToString) Then
                ' エラー表示色に設定
                Me.txtNofushoToNoki.SetError()
                Me.txtNofushoFromNoki.SetError()
                stMessageInfo = MessageInfoGw.GetMessageInfo(Me.UserContext, "Hts_Err_Date", "", "", "", "", "", "")
                'メッセージボックスの表示
                UIUtil.ShowErrorMessage(stMessageInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                '対象項目にフォーカスを設定
                txtNofushoFromNoki.Focus()
                ' The same message key is used for a missing date and for a reversed range.
                Return True

            End If

        End If
        ' エラー表示色を解除
        Me.txtNofushoToNoki.ClearError()
        ' This is reached only when the dates pass. It removes any error colour left by an earlier
        ' failed check.
        Me.txtNofushoFromNoki.ClearError()

        ' False tells the caller this page has no error.
        Return False
    End Function

#End Region

#Region " 画面イベント "
    Private Sub frmHtsNofushoDofukenInput_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Any exception raised while releasing references is shown as a fixed message instead of
        ' escaping the Disposed event.
        Try


            ''------------Windowsフォーム設計--[Start]--------------------------------------------------
            ''''-----------------------------------------------------------
            ''' データセット領域解放
            ''''-----------------------------------------------------------
            Me.TblCmmKomonsakiInfo = Nothing
            ' The three table references are set to Nothing, so any code that runs after disposal
            ' and still uses them would hit a null reference.
            Me.TblHtsB010Common = Nothing
            Me.TblHtsBasicInfo = Nothing

            ''''-----------------------------------------------------------
            ''' フラグ群未使用化
            ''''-----------------------------------------------------------
            Me.boolSfutxtNofushoZeimushoNameRendo = Nothing
            ' The override-tracking fields for tax office name, SeiriNumber, address, name and
            ' furigana are reset together with the tables.
            Me.boolSfutxtNufushoSeiriNumberRendo = Nothing
            Me.boolSfutxtAddressRendo = Nothing
            Me.boolSfutxtShimeiRendo = Nothing
            Me.boolSfutxtFuriganaRendo = Nothing

            ''------------Windowsフォーム設計--[End  ]--------------------------------------------------
        Catch exp As Exception
            ''予期せぬ例外が発生した場合
            '警告メッセージ表示
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the heavy additional tax amount reruns HtsNofushoCalc. Any exception is reported as
    ''' a generic screen error rather than propagating out of the focus event.
    ''' </summary>
    Private Sub txtNofushoJukazeiKingaku_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNofushoJukazeiKingaku.Leave
        Try
            HtsNofushoCalc()
        Catch exp As Exception
            ''予期せぬ例外が発生した場合
            '警告メッセージ表示
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the other additional tax amount triggers the same recalculation, with the same error
    ''' handling.
    ''' </summary>
    Private Sub txtNofushoKasanzeiZeigaku_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNofushoKasanzeiZeigaku.Leave
        Try
            HtsNofushoCalc()
        Catch exp As Exception
            ''予期せぬ例外が発生した場合
            '警告メッセージ表示
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the interest amount reruns the same calculation.
    ''' </summary>
    Private Sub txtNofushoRishigaku_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNofushoRishigaku.Leave
        Try
            HtsNofushoCalc()
        Catch exp As Exception
            ''予期せぬ例外が発生した場合
            '警告メッセージ表示
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the late-payment charge amount reruns the same calculation, completing the four
    ''' amount fields that recalculate on Leave.
    ''' </summary>
    Private Sub txtNofushoEntaigaku_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNofushoEntaigaku.Leave
        Try
            HtsNofushoCalc()
        Catch exp As Exception
            ''予期せぬ例外が発生した場合
            '警告メッセージ表示
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region


#Region "未使用(空実装)"
#Region " PageCheck "
#End Region
#End Region

#Region "Windowsフォーム設計構築"
#End Region

End Class
