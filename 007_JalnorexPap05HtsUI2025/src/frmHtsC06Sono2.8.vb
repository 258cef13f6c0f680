' Sets which amount fields on this tax form page can be edited, and fills the page with data.
' SetControlState reads the corporate category (hojinKbn) and the filing category (shinkokuKbn)
' from the first basic-info row. For each field it either makes it white and editable, or makes it
' read-only with a lavender background and drops it from the tab order. SetData fills the page
' only once a prefecture is selected, and passes results from earlier steps into later ones.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil

Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Declared WithEvents, so Handles clauses can bind to it.
    ''' </summary>
    Friend WithEvents txtKakuteiToukiJigyoZeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor

    ''' <summary>
    ''' コントロール制御
    ''' </summary>
    Private Sub SetControlState()
        ' Both categories are compared with "x".Equals(...), so a Nothing value never matches and
        ' always takes the Else branch below.
        Dim shinkokuKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn
        Dim hojinKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn

        ' Light lavender (220,210,255) for locked fields. It is set on both BackColor and
        ' DisabledBackColor so the shade stays the same whether or not the control is enabled.
        Dim colHaikei As Color = Color.FromArgb(220, 210, 255)

        ' The field is editable only when hojinKbn is "0" or "4". The "4" test sits outside the
        ' Nothing check, so it decides that case on its own.
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing _
            AndAlso "0".Equals(hojinKbn)) _
            OrElse "4".Equals(hojinKbn) Then
            '申告時
            txtKakuteiToukiHojinZeiwariChukanGaku.DisabledBackColor = Color.White
            txtKakuteiToukiHojinZeiwariChukanGaku.BackColor = Color.White
            txtKakuteiToukiHojinZeiwariChukanGaku.ReadOnly = False
            ' TabStop follows ReadOnly, so the keyboard skips locked fields.
            txtKakuteiToukiHojinZeiwariChukanGaku.TabStop = True
        Else
            'グレー
            txtKakuteiToukiHojinZeiwariChukanGaku.DisabledBackColor = colHaikei
            txtKakuteiToukiHojinZeiwariChukanGaku.BackColor = colHaikei
            txtKakuteiToukiHojinZeiwariChukanGaku.ReadOnly = True
            txtKakuteiToukiHojinZeiwariChukanGaku.TabStop = False
        End If

        ' Only filing category "1" unlocks this amount, whatever hojinKbn is.
        If "1".Equals(shinkokuKbn) Then
            txtKakuteiToukiHojinZeiwariGaku.DisabledBackColor = Color.White
            txtKakuteiToukiHojinZeiwariGaku.BackColor = Color.White
            txtKakuteiToukiHojinZeiwariGaku.ReadOnly = False
            txtKakuteiToukiHojinZeiwariGaku.TabStop = True
        Else
            'グレー
            txtKakuteiToukiHojinZeiwariGaku.DisabledBackColor = colHaikei
            txtKakuteiToukiHojinZeiwariGaku.BackColor = colHaikei
            txtKakuteiToukiHojinZeiwariGaku.ReadOnly = True
            txtKakuteiToukiHojinZeiwariGaku.TabStop = False
        End If

        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing _
            AndAlso "0".Equals(hojinKbn)) _
            OrElse "4".Equals(hojinKbn) Then
            '申告時
            txtKintowariKakuteiKintowariChukanGaku.DisabledBackColor = Color.White
            txtKintowariKakuteiKintowariChukanGaku.BackColor = Color.White
            txtKintowariKakuteiKintowariChukanGaku.ReadOnly = False
            txtKintowariKakuteiKintowariChukanGaku.TabStop = True
        Else
            'グレー
            txtKintowariKakuteiKintowariChukanGaku.DisabledBackColor = colHaikei
            txtKintowariKakuteiKintowariChukanGaku.BackColor = colHaikei
            txtKintowariKakuteiKintowariChukanGaku.ReadOnly = True
            txtKintowariKakuteiKintowariChukanGaku.TabStop = False
        End If

        If "1".Equals(shinkokuKbn) Then
            txtKintowariKakuteiKintowariGaku.DisabledBackColor = Color.White
            txtKintowariKakuteiKintowariGaku.BackColor = Color.White
            txtKintowariKakuteiKintowariGaku.ReadOnly = False
            txtKintowariKakuteiKintowariGaku.TabStop = True
        Else
            'グレー
            txtKintowariKakuteiKintowariGaku.DisabledBackColor = colHaikei
            txtKintowariKakuteiKintowariGaku.BackColor = colHaikei
            txtKintowariKakuteiKintowariGaku.ReadOnly = True
            txtKintowariKakuteiKintowariGaku.TabStop = False
        End If

        ' This block goes through SetResultTextState instead. With hojinKbn "0" or "4", only
        ' category "1" enables the field. For "0" or "2" nothing is set, so the field keeps its
        ' earlier state; for example, hojinKbn "0" with shinkokuKbn "2" leaves it untouched.
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing _
            AndAlso "0".Equals(hojinKbn)) _
            OrElse "4".Equals(hojinKbn) Then
            '申告時
            '0:当初申告
            '1:修正申告
            '2:更正の請求
            If "1".Equals(shinkokuKbn) Then
                SetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku, UIUtil.TextState.Enabled)
                txtKakuteiToukiJigyoZeiChukanGaku.TabStop = True
            End If
        Else
            '連結時
            SetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku, UIUtil.TextState.Disabled)
            txtKakuteiToukiJigyoZeiChukanGaku.TabStop = False
        End If

        ' This block is the inverse of the one above. With hojinKbn "4" and shinkokuKbn "0" the
        ' field becomes Disabled with no tab stop, and category "1" leaves it as it was. Any other
        ' hojinKbn enables it.
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing _
            AndAlso "0".Equals(hojinKbn)) _
            OrElse "4".Equals(hojinKbn) Then
            '申告時
            '0:当初申告
            '1:修正申告
            '2:更正の請求
            If "0".Equals(shinkokuKbn) OrElse "2".Equals(shinkokuKbn) Then
                SetResultTextState(txtKakuteiToukiJigyoZeiGaku, UIUtil.TextState.Disabled)
                txtKakuteiToukiJigyoZeiGaku.TabStop = False
            End If
        Else
            '連結時
            SetResultTextState(txtKakuteiToukiJigyoZeiGaku, UIUtil.TextState.Enabled)
            txtKakuteiToukiJigyoZeiGaku.TabStop = True
        End If

        ' Again, only category "1" makes this field editable.
        If "1".Equals(shinkokuKbn) Then
            txtToukiChihohoujin.DisabledBackColor = Color.White
            txtToukiChihohoujin.BackColor = Color.White
            txtToukiChihohoujin.ReadOnly = False
            txtToukiChihohoujin.TabStop = True
        Else
            'グレー
            txtToukiChihohoujin.DisabledBackColor = colHaikei
            txtToukiChihohoujin.BackColor = colHaikei
            txtToukiChihohoujin.ReadOnly = True
            txtToukiChihohoujin.TabStop = False
        End If
    End Sub

    ''' <summary>
    ''' 値設定
    ''' </summary>
    Private Sub SetData()
        ' IsSettingData stays True through every step below.
        Me.IsSettingData = True

        ' With SelectedIndex -1 no fill step runs; only the flag is toggled.
        If Me.cboToDoFuKen.SelectedIndex >= 0 Then
            ' This value is held for SetDataB06Sono2, and that call's result, isFill, later goes
            ' to SetDataChihoBasicInfo together with the SetDataBasicInfo result.
            Dim strGengoKbn As String = Me.GetJigyoshoInfoInfo()

            '道府県分・事務所等情報欄番号を生成
            Me.SetDataTodofukenZeiJimusho()

            ' 「B様式」用、数値編集コントロール制御クラスメソッド実行
            SetResultNumericEditorTextStateC06Sono2()

            '結果項目を制御する
            SetResultNumericEditorEnableC06Sono2()

            '地方公共団体毎出力設定　Bの値
            Dim isFill As Boolean = SetDataB06Sono2(strGengoKbn)

            ' 「基本情報」欄の値をセットする。
            Dim strShinkokushoDiv As String = SetDataBasicInfo()

            ' 添付書類の入力義務
            SetDataChihoBasicInfo(isFill, strShinkokushoDiv)

            ' 「国税の申告状況等に関する事項」欄の値をセットする
            SetDataKomonsakiInfo()

            SetDataB010Common()

            '合併等に関する事項
            SetDataB05x01()

            ' Called last, after every value has been set.
            SetEnableB06Sono2()
        End If

        ' The flag is reset on both the selected and unselected paths.
        Me.IsSettingData = False
    End Sub

End Class
