' Fills the header and result-input controls of a corporate tax return screen, choosing each
' control's value by its overwrite flag. SetUwagakiRendoValue finds the control it was given and
' loads it from one of two sources. If the control is not overwritten, the value comes from the
' client information data, the user context or a helper. If it is overwritten, the value comes
' from the saved return data, but only while IsSettingData is set. The two taxpayer address fields
' share one overwrite state through a mutual recursive call. GetData runs the two data loaders
' unless a setting pass is already in progress.
Imports Jalnorex.Pap05.Framework.UI

''' <summary>
''' HtsB01
''' </summary>
Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

#Region "共通 - 連動の一括設定 - 結果入力用"

    ''' <summary>
    ''' 連動する結果入力項目の設定を行う
    ''' </summary>
    ''' <param name="resultCtrl">連動を行う結果入力用コントロール</param>
    ''' <remarks>新規作成時や「上書/戻」ボタンを押下したときに処理する</remarks>
    Private Sub SetUwagakiRendoValue(ByVal resultCtrl As Control)
        ' The control is matched by reference identity, and a control that matches no branch is
        ' left untouched. Every branch reads row 0 of its data table, so each table must hold at
        ' least one row before this runs.
        If txtZeimushoName Is resultCtrl Then

            'txtZeimushoName - 税務署名
            If Not Me.txtZeimushoName.IsOverWrite Then

                'データベースの値 - 結果入力データ「税務署名」を取得
                SetNValue(Me.txtZeimushoName, _
                          Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NTeishutsusakiZeimushoName)
            Else
                ' An overwritten control is refilled from the saved common data only during a
                ' setting pass; otherwise its current text, such as what the user typed, is kept
                ' as is.
                If Me.IsSettingData Then

                    'データベースの値 - 税務署名
                    SetNValue(Me.txtZeimushoName, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NZeimushoName)
                End If
            End If

        ElseIf txtNozeichiAddress1 Is resultCtrl Then

            'txtNozeichiAddress1 - 納税地所在地１
            If Not Me.txtNozeichiAddress1.IsOverWrite Then

                'データベースの値 - 結果入力データ「納税者所在地１」を取得
                SetNValue(Me.txtNozeichiAddress1, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NAddress1)
            Else
                ' Same overwrite rule as the tax office name, with the saved first address line as
                ' the source.
                If Me.IsSettingData Then

                    'データベースの値 - 納税地所在地１
                    SetNValue(Me.txtNozeichiAddress1, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NNozeichiAddress1)
                End If
            End If

            'txtNozeichiAddress1.上書・戻ﾁｪｯｸ値 <> txtNozeichiAddress2.上書・戻ﾁｪｯｸ値 のとき
            '連動してtxtNozeichiAddress2の上書・戻ﾁｪｯｸ値を設定する(再帰あり)
            If txtNozeichiAddress1.IsOverWrite <> txtNozeichiAddress2.IsOverWrite Then
                ' The current flag is saved so it can be put back exactly afterwards, which keeps
                ' an outer setting pass active instead of clearing it.
                Dim isSettingBack As Boolean = Me.IsSettingData
                ' Raised only for the duration of the IsOverWrite assignment, so any code reacting
                ' to that change sees a setting pass.
                Me.IsSettingData = True
                txtNozeichiAddress2.IsOverWrite = txtNozeichiAddress1.IsOverWrite
                Me.IsSettingData = isSettingBack
                ' The recursive call runs the second-address branch, where both flags now match,
                ' so its own sync block does not fire and the recursion stops after one level.
                ' Example: Address1 is overwritten and Address2 is not; Address2 becomes
                ' overwritten and is refilled from saved data only if the restored IsSettingData
                ' is True.
                SetUwagakiRendoValue(txtNozeichiAddress2)
            End If

        ElseIf txtNozeichiAddress2 Is resultCtrl Then

            'txtNozeichiAddress2 - 納税地所在地２
            If Not Me.txtNozeichiAddress2.IsOverWrite Then

                'データベースの値 - 結果入力データ「納税者所在地２」を取得
                SetNValue(Me.txtNozeichiAddress2, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NAddress2)
            Else
                ' Mirrors the first address: an overwritten second line is refilled only during a
                ' setting pass.
                If Me.IsSettingData Then

                    'データベースの値 - 納税地所在地２
                    SetNValue(Me.txtNozeichiAddress2, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NNozeichiAddress2)
                End If
            End If

            'txtNozeichiAddress1.上書・戻ﾁｪｯｸ値 <> txtNozeichiAddress2.上書・戻ﾁｪｯｸ値 のとき
            '連動してtxtNozeichiAddress1の上書・戻ﾁｪｯｸ値を設定する(再帰あり)
            If txtNozeichiAddress1.IsOverWrite <> txtNozeichiAddress2.IsOverWrite Then
                ' Mirror of the first-address sync: Address1 takes Address2's overwrite flag under
                ' a temporarily raised IsSettingData, then Address1's branch runs once and finds
                ' the flags equal.
                Dim isSettingBack As Boolean = Me.IsSettingData
                Me.IsSettingData = True
                txtNozeichiAddress1.IsOverWrite = txtNozeichiAddress2.IsOverWrite
                Me.IsSettingData = isSettingBack
                SetUwagakiRendoValue(txtNozeichiAddress1)
            End If

        ElseIf txtTel Is resultCtrl Then

            'txtTel - 電話番号
            If Me.txtTel.IsOverWrite = False Then

                'データベースの値 - 結果入力データ「TEL」を取得
                SetNValue(Me.txtTel, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NTel1)
            Else
                ' An overwritten telephone number is reloaded from the saved common data only
                ' during a setting pass.
                If Me.IsSettingData Then

                    'データベースの値 - 電話番号
                    SetNValue(Me.txtTel, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NTel)
                End If
            End If

        ElseIf txtHojinFurigana Is resultCtrl Then

            'txtHojinFurigana - 法人名フリガナ
            If Me.txtHojinFurigana.IsOverWrite = False Then

                'データベースの値 - 結果入力データ「法人名カナ」を取得
                SetNValue(Me.txtHojinFurigana, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NKomonsakiNameFurigana)
            Else
                ' Same two-source rule for the corporate name reading.
                If Me.IsSettingData Then

                    'データベースの値 - 法人名フリガナ
                    SetNValue(Me.txtHojinFurigana, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NHojinFurigana)
                End If
            End If

        ElseIf txtHojinName Is resultCtrl Then

            'txtHojinName - 法人名
            If Me.txtHojinName.IsOverWrite = False Then

                'データベースの値 - 結果入力データ「法人名」を取得
                SetNValue(Me.txtHojinName, UserContext.Komonsaki.Name)
            Else
                ' Unlike the other text fields, the non-overwrite corporate name was taken from
                ' UserContext.Komonsaki rather than from the client information row.
                If Me.IsSettingData Then

                    'データベースの値 - 法人名
                    SetNValue(Me.txtHojinName, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NHojinName)
                End If
            End If

        ElseIf txtDaihyoshaFurigana Is resultCtrl Then

            'txtDaihyoshaFurigana - 代表者フリガナ
            If Me.txtDaihyoshaFurigana.IsOverWrite = False Then

                'データベースの値 - 結果入力データ「代表者氏名カナ」を取得
                SetNValue(Me.txtDaihyoshaFurigana, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaNameFurigana)
            Else
                ' Same two-source rule for the representative name reading.
                If Me.IsSettingData Then

                    'データベースの値 - 代表者フリガナ
                    SetNValue(Me.txtDaihyoshaFurigana, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NDaihyoshaFurigana)
                End If
            End If

        ElseIf txtDaihyosha Is resultCtrl Then

            'txtDaihyosha - 代表者氏名
            If Me.txtDaihyosha.IsOverWrite = False Then

                'データベースの値 - 結果入力データ「代表者氏名」を取得
                SetNValue(Me.txtDaihyosha, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaName)
            Else
                ' Same two-source rule for the representative name.
                If Me.IsSettingData Then

                    'データベースの値 - 代表者
                    SetNValue(Me.txtDaihyosha, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NDaihyosha)
                End If
            End If

        ElseIf txtDaihyoshaAddress1 Is resultCtrl Then

            'txtDaihyoshaAddress1 - 代表者所在地１
            If Me.txtDaihyoshaAddress1.IsOverWrite = False Then

                'データベースの値 - 結果入力データ「代表者所在地１」を取得
                SetNValue(Me.txtDaihyoshaAddress1, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaAddress1)
            Else
                ' Same two-source rule for the representative's first address line.
                If Me.IsSettingData Then

                    'データベースの値 - 代表者所在地１
                    SetNValue(Me.txtDaihyoshaAddress1, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NDaihyoshaAddress1)
                End If
            End If

        ElseIf txtDaihyoshaAddress2 Is resultCtrl Then

            'txtDaihyoshaAddress2 - 代表者所在地２
            If Me.txtDaihyoshaAddress2.IsOverWrite = False Then

                'データベースの値 - 結果入力データ「代表者所在地２」を取得
                SetNValue(Me.txtDaihyoshaAddress2, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaAddress2)
            Else
                ' Same two-source rule for the representative's second address line.
                If Me.IsSettingData Then

                    'データベースの値 - 代表者所在地２
                    SetNValue(Me.txtDaihyoshaAddress2, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NDaihyoshaAddress2)
                End If
            End If

        ElseIf txtJigyoShumokuName Is resultCtrl Then

            'txtJigyoShumokuName - 事業種目名
            If Me.txtJigyoShumokuName.IsOverWrite = False Then

                'データベースの値 - 結果入力データ「事業種目」を取得
                SetNValue(Me.txtJigyoShumokuName, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NJigyoShumoku)
            Else
                ' Same two-source rule for the business type name.
                If Me.IsSettingData Then

                    'データベースの値 - 事業種目名
                    SetNValue(Me.txtJigyoShumokuName, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NJigyoShumokuName)
                End If
            End If

        ElseIf cboHojinzeiShinkokusho Is resultCtrl Then

            'cboHojinzeiShinkokusho - 申告書
            If Me.cboHojinzeiShinkokusho.IsOverWrite = False Then

                '申告区分を設定する。
                cboHojinzeiShinkokusho.SelectedIndex = Me.cboHojinzeiShinkokusho.FindObject(Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))

            Else
                ' The saved value is looked up by target member 0, while the non-overwrite branch
                ' looks up the basic-info code by target member 2, so the two sources are matched
                ' against different members of the combo items. In both branches the spin button
                ' is then enabled only when the combo is overwritten.
                If Me.IsSettingData Then

                    'データベースの値 - 法人税申告書_仮決算による申告
                    cboHojinzeiShinkokusho.SelectedIndex = Me.cboHojinzeiShinkokusho.FindObject(Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).HojinzeiShinkokusho, -1, CType(0, GrapeCity.Win.Input.TargetMember))
                End If
            End If

            'データが入力できない場合、コントロールをグレーにする
            cboHojinzeiShinkokusho.Spin.Enabled = Me.cboHojinzeiShinkokusho.IsOverWrite

        ElseIf cboChihoHojinzeiShinkokusho Is resultCtrl Then

            'cboChihoHojinzeiShinkokusho - 申告書
            Dim settingValue As String = Nothing

            ' When not overwritten, the basic-info ShinkokuKbn is used, except when that code is
            ' "2" and the client's fiscal year starts on or before a fixed cut-off date. In that
            ' case settingValue stays Nothing and is still passed to FindObject, unlike the tax
            ' accountant act combos below, which skip the lookup on Nothing.
            If Me.cboChihoHojinzeiShinkokusho.IsOverWrite = False Then

                '申告区分が2かつ事業年度開始日が2015/9/30以前の場合は未設定とする
                If "2".Equals(Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn) AndAlso _
                   UserContext.Komonsaki.FromJigyoNendo <= New Date(2015, 9, 30) Then

                    ' Restates the initial Nothing, so the combo is looked up with no value in
                    ' this case.
                    settingValue = Nothing
                Else
                    ' Example: a code of "1" is always passed through, and a code of "2" is passed
                    ' through when the fiscal year starts after the cut-off.
                    settingValue = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn

                End If
                'データベースの値 - 地方法人税申告書
                cboChihoHojinzeiShinkokusho.SelectedIndex = cboChihoHojinzeiShinkokusho.FindObject(settingValue, -1, CType(2, GrapeCity.Win.Input.TargetMember))
            Else
                ' Overwritten and in a setting pass: the saved local corporate tax value is
                ' matched by target member 0.
                If Me.IsSettingData Then

                    'データベースの値 - 地方法人税申告書
                    cboChihoHojinzeiShinkokusho.SelectedIndex = cboChihoHojinzeiShinkokusho.FindObject(Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).ChihoHojinzeiShinkokusho, -1, CType(0, GrapeCity.Win.Input.TargetMember))
                End If
            End If

            'データが入力できない場合、コントロールをグレーにする
            cboChihoHojinzeiShinkokusho.Spin.Enabled = Me.cboChihoHojinzeiShinkokusho.IsOverWrite

        ElseIf cboZeirishiho30Jo Is resultCtrl Then

            'cboZeirishiho30Jo - 税理士法30条
            Dim settingValue As String = Nothing

            ' Each Boolean flag becomes the string "1" or "0" before lookup. An overwritten combo
            ' outside a setting pass leaves settingValue as Nothing.
            If Me.cboZeirishiho30Jo.IsOverWrite = False Then

                'データベースの値 - HTS基本情報「税理士法第30条」
                settingValue = If(Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Zeirishiho30Jo, "1", "0")
            ElseIf Me.cboZeirishiho30Jo.IsOverWrite AndAlso Me.IsSettingData Then

                'データベースの値 - HTS基本情報_申告書「税理士法第30条」
                settingValue = If(Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).Zeirishiho30Jo, "1", "0")
            End If
            ' Skipping the lookup when settingValue is Nothing keeps the current selection, so an
            ' overwritten choice survives outside a setting pass.
            If Not settingValue Is Nothing Then
                ' Both sources are matched by target member 2 here, since both were converted to
                ' the same "1"/"0" form.
                cboZeirishiho30Jo.SelectedIndex = Me.cboZeirishiho30Jo.FindObject(settingValue, -1, CType(2, GrapeCity.Win.Input.TargetMember))
            End If

            'データが入力できない場合、コントロールをグレーにする
            cboZeirishiho30Jo.Spin.Enabled = Me.cboZeirishiho30Jo.IsOverWrite

        ElseIf cboZeirishiho33Jo2 Is resultCtrl Then

            'cboZeirishiho33Jo2 - 税理士法33条の2
            Dim settingValue As String = Nothing

            ' Same Boolean-to-"1"/"0" mapping as the Article 30 combo, with the Article 33-2 flags
            ' as the source.
            If Me.cboZeirishiho33Jo2.IsOverWrite = False Then

                'データベースの値 - HTS基本情報「税理士法第33条の2」
                settingValue = If(Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Zeirishiho33Jo2, "1", "0")

            ElseIf Me.cboZeirishiho33Jo2.IsOverWrite AndAlso Me.IsSettingData Then

                'データベースの値 - HTS基本情報_申告書「税理士法第33条の2」
                settingValue = If(Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).Zeirishiho33Jo2, "1", "0")

            End If

            ' As with Article 30, a Nothing value leaves the selection unchanged, while
            ' Spin.Enabled is still updated from IsOverWrite.
            If Not settingValue Is Nothing Then
                cboZeirishiho33Jo2.SelectedIndex = Me.cboZeirishiho33Jo2.FindObject(settingValue, -1, CType(2, GrapeCity.Win.Input.TargetMember))
            End If

            'データが入力できない場合、コントロールをグレーにする
            cboZeirishiho33Jo2.Spin.Enabled = Me.cboZeirishiho33Jo2.IsOverWrite

        ElseIf txtJimushoName Is resultCtrl Then

            'txtJimushoName - 事務所名
            If Me.txtJimushoName.IsOverWrite = False Then

                'データベースの値 - 結果入力データ「事務所名」を取得
                SetNValue(Me.txtJimushoName, FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext))
            Else
                ' The non-overwrite office name comes from FwkKomonsakiUtil using the user
                ' context; the overwritten value is restored from the saved data only during a
                ' setting pass.
                If Me.IsSettingData Then

                    'データベースの値 - 事務所名
                    SetNValue(Me.txtJimushoName, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NHtsJimushoName)
                End If
            End If

        ElseIf txtZeirishiName Is resultCtrl Then

            'txtZeirishiName - 税理士名
            If Me.txtZeirishiName.IsOverWrite = False Then

                'データベースの値 - 結果入力データ「起動時入力所属」と一致する所属の税理士名を取得（2009/07/17 #3273）
                SetNValue(Me.txtZeirishiName, FwkKomonsakiUtil.GetKomonsakiZeirishiName(Me.UserContext))
            Else
                ' Same pattern for the tax accountant name: a helper call when not overwritten,
                ' and saved data only during a setting pass.
                If Me.IsSettingData Then

                    'データベースの値 - 税理士名
                    SetNValue(Me.txtZeirishiName, Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NZeirishiName)
                End If
            End If

        End If
    End Sub

#End Region

#Region "リレーション設定"

    ''' <summary>
    ''' 新規作成(リーダー)データをセットする。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' GetData does nothing while IsSettingData is True, so the loaders run only when no
        ' setting pass is active. When they do run, the common data is loaded before the schedule
        ' data.
        If Me.IsSettingData Then
            Exit Sub
        End If

        '2.	データの設定
        'ヘッダー部および結果入力部、及び根拠入力ヘッダー部へのデータセットを以下から行う

        'HTS法人税申告書基本情報
        GetDataB010Common()

        'HTS法人税申告書 別表１(二)
        GetBeppyoData()

    End Sub

#End Region

End Class
