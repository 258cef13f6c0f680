' Fills the page's fields from the first row of several data tables held in ShinkokushoInputData.
' It also switches which tax-amount editors can be edited, depending on whether the prefecture
' combo's trimmed text equals Syuto. SetDataChihoBasicInfo fills the header and basic-info fields,
' and SetDataB010Common and SetDataB05x01 fill the settlement and capital fields. The enable
' routines change editor states and clear values, and GetData reloads the office data only when a
' row is selected. Values reach the controls through HtsCommon.SetNValue or DBValue, and a field
' that does not apply to the current case is cleared or set to DBNull.Value.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

#Region "定数"
#End Region

#Region "変数"
#End Region

#Region "内部関数"
    ''' <summary>
    ''' 画面上部と企業・収入金額等タブの画面表示
    ''' </summary>
    ''' <param name="HonsyaFlag">本社表示フラグ</param>
    ''' <param name="ShinkokuKbn"></param>
    ''' <remarks></remarks>
    Private Sub SetDataChihoBasicInfo(ByVal HonsyaFlag As Boolean, ByVal ShinkokuKbn As String)

        ' Every field below comes from the first row of the local basic-info table, so when that
        ' table is empty nothing on the page is written and the controls keep whatever they
        ' already held.
        If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
            ' 地方データ
            Dim MHtsChihoBasicInfo As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Item(0)

            '決算期末資本金 文言切り替え処理
            SetResultTextStateChk(txtKimatsuShihonto, MHtsChihoBasicInfo.KimatsuShihontoKbn)

            '決算期末資本金の表示設定
            HtsCommon.SetNValue(txtKimatsuShihonto, MHtsChihoBasicInfo.NKimatsuShihonto)

            ' eraStr stays empty unless the filing kind is ShinkokuKbnShusei, and an empty value
            ' is later replaced by the user's default era before the header label is built.
            Dim eraStr As String = String.Empty
            If ShinkokuKbn = ShinkokuKbnShusei Then

                Dim dc As New DateUtil
                ' The stored era value is converted with NullReplace.NInt before GetEraName looks
                ' it up, and the resulting name is reused for the header label further down.
                eraStr = dc.GetEraName(NullReplace.NInt(MHtsChihoBasicInfo.NShinkokuKisoEra))

                '申告基礎日付和暦の表示設定
                txtShinkokuKisoDateYear.DBValue = MHtsChihoBasicInfo.NShinkokuKisoYear
                txtShinkokuKisoDateMonth.DBValue = MHtsChihoBasicInfo.NShinkokuKisoMonth
                txtShinkokuKisoDateDay.DBValue = MHtsChihoBasicInfo.NShinkokuKisoDay

                ' Turns the stored code into the word shown in the kind field; code 0 and any code
                ' outside 1 to 4 both leave the field empty rather than showing text.
                Select Case MHtsChihoBasicInfo.ShinkokuKisoKbn
                    Case "0" '0:該当しない
                        CType(txtShinkokuKisoKbn, GrapeCity.Win.Input.Edit).Clear()
                    Case "1" '1:修正申告
                        HtsCommon.SetNValue(txtShinkokuKisoKbn, "修正申告")
                    Case "2" '2:更正
                        HtsCommon.SetNValue(txtShinkokuKisoKbn, "更正")
                    Case "3" '3:決定
                        HtsCommon.SetNValue(txtShinkokuKisoKbn, "決定")
                    Case "4" '4:再更正
                        HtsCommon.SetNValue(txtShinkokuKisoKbn, "再更正")
                    Case Else
                        CType(txtShinkokuKisoKbn, GrapeCity.Win.Input.Edit).Clear()
                End Select
                '中央揃え解除
                txtShinkokuKisoKbn.IsEqualizeText = True
            Else
                ' For filing kinds other than ShinkokuKbnShusei the base date parts and the kind
                ' are all emptied, so no base date or kind is displayed.
                CType(txtShinkokuKisoDateYear, GrapeCity.Win.Input.Number).Clear()
                CType(txtShinkokuKisoDateMonth, GrapeCity.Win.Input.Number).Clear()
                CType(txtShinkokuKisoDateDay, GrapeCity.Win.Input.Number).Clear()
                CType(txtShinkokuKisoKbn, GrapeCity.Win.Input.Edit).Clear()
            End If

            '事業年度
            If String.IsNullOrEmpty(eraStr) Then
                ' Reached both for filing kinds that never set eraStr and when GetEraName returns
                ' an empty name, so the header always gets some era text.
                eraStr = HtsCommon.GetDefaultEra(UserContext)
            End If
            ' The label places a line break after the fixed prefix, so the era name appears on its
            ' own second line.
            lblHeadHojinZei.Text = String.Format("法人税の{0}　　{1}", Environment.NewLine, eraStr)

            '課税基準額合計額＜43＞の表示設定
            HtsCommon.SetNValue(txtKazeiKin43, MHtsChihoBasicInfo.NShunyuGaku)

            '所得に関する事項　の表示設定
            If DisplayCheck() Then
                ' The seven income amounts are shown only when DisplayCheck returns True, and
                ' otherwise the same seven editors are cleared; a field added to one branch must
                ' also be added to the other, or it will keep a stale value.
                HtsCommon.SetNValue(txtShotokuGaku, MHtsChihoBasicInfo.NShotokuGaku)
                HtsCommon.SetNValue(txtShotokuKasanShotokuZei, MHtsChihoBasicInfo.NShotokuKasanShotokuZei)
                HtsCommon.SetNValue(txtShotokuToshiKuriireGaku, MHtsChihoBasicInfo.NShotokuToshiKuriireGaku)
                HtsCommon.SetNValue(txtShotokuToshiModoshiGaku, MHtsChihoBasicInfo.NShotokuToshiModoshiGaku)
                HtsCommon.SetNValue(txtShotokuGaikokuHojinZei, MHtsChihoBasicInfo.NShotokuGaikokuHojinZei)
                HtsCommon.SetNValue(txtShotokuToukiKojoGaku, MHtsChihoBasicInfo.NShotokuToukiKojoGaku)
                HtsCommon.SetNValue(txtShotokuSashihikiTotal, MHtsChihoBasicInfo.NShotokuSashihikiTotal)
            Else
                CType(txtShotokuGaku, GrapeCity.Win.Input.Number).Clear()
                CType(txtShotokuKasanShotokuZei, GrapeCity.Win.Input.Number).Clear()
                CType(txtShotokuToshiKuriireGaku, GrapeCity.Win.Input.Number).Clear()
                CType(txtShotokuToshiModoshiGaku, GrapeCity.Win.Input.Number).Clear()
                CType(txtShotokuGaikokuHojinZei, GrapeCity.Win.Input.Number).Clear()
                CType(txtShotokuToukiKojoGaku, GrapeCity.Win.Input.Number).Clear()
                CType(txtShotokuSashihikiTotal, GrapeCity.Win.Input.Number).Clear()
            End If

            '法人所得金額合計
            HtsCommon.SetNValue(txtHojinShotokuGaku, MHtsChihoBasicInfo.NHojinShotokuGaku)

            'DBよりデータ取得
            '該当する
            If MHtsChihoBasicInfo.ShinkokuEnchoHojinKbn Then
                ' Both filing-extension flags are stored as booleans in the row and are shown as 有
                ' when True and 無 when False.
                HtsCommon.SetNValue(txtEnchoHojinZei, "有")
            Else
                HtsCommon.SetNValue(txtEnchoHojinZei, "無")
            End If
            Dim Tokiflag As Boolean = MHtsChihoBasicInfo.ShinkokuEnchoJigyoKbn
            'DBよりデータ取得
            '該当する
            If Tokiflag = True Then
                HtsCommon.SetNValue(txtEnchoJigyoZei, "有")
            Else
                HtsCommon.SetNValue(txtEnchoJigyoZei, "無")
            End If
            'DBよりデータ取得
            HtsCommon.SetNValue(txtHojinZei, MHtsChihoBasicInfo.NTokiKakuteiGaku)

            '要計算明細書フラグに対する自動設定
            Dim YokukiChukanFlag As Boolean = False
            ' The required flag can only become True when SeisanHojinKbn equals SeisanKbnNashi;
            ' for other settlement statuses it stays False and 否 is shown whatever the stored
            ' value is.
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals(SeisanKbnNashi) Then
                Dim IppanShadanFlag As Boolean = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn
                If ShinkokuKbn = ShinkokuKbnKakutei OrElse ShinkokuKbn = ShinkokuKbnShusei Then
                    ' For ShinkokuKbnKakutei or ShinkokuKbnShusei, the flag is forced on by an
                    ' ordinary company (HojinKbnHutsu) with capital above 100,000,000 that is not
                    ' FutsuHojinIppanShadanKbn, or by any company whose ShunyuGaku is non-zero.
                    ' Example: capital 150,000,000, ordinary, not ippan shadan gives 要.
                    If HojinKbnHutsu.Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn) AndAlso 100000000 < ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin AndAlso Not IppanShadanFlag Then
                        YokukiChukanFlag = True
                    ElseIf ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).ShunyuGaku <> 0 Then
                        YokukiChukanFlag = True
                    End If
                End If
                ' If no rule above applies, the stored YokukiChukanShinkokuKbn decides, so the
                ' stored value can turn the flag on but cannot turn it off once a rule has set it.
                If Not YokukiChukanFlag Then
                    YokukiChukanFlag = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).YokukiChukanShinkokuKbn
                End If
            End If
            '要/否　表示
            If YokukiChukanFlag Then
                HtsCommon.SetNValue(txtYokuChukan, "要")
            Else
                HtsCommon.SetNValue(txtYokuChukan, "否")
            End If

            ' 「国外関連者に」項目
            Dim KokugaiKanrenshaFlag As Boolean = MHtsChihoBasicInfo.KokugaiKanrenshaKbn
            If KokugaiKanrenshaFlag Then
                HtsCommon.SetNValue(txtKokugaiKanren, "有")
            Else
                HtsCommon.SetNValue(txtKokugaiKanren, "無")
            End If

            ' 申告納税額の算出の基礎となる金額
            HtsCommon.SetNValue(txtKingaku01a, MHtsChihoBasicInfo.NKazeiStandardShitohitokuZeigaku)
            HtsCommon.SetNValue(txtKingaku01b, MHtsChihoBasicInfo.NKazeiStandardZeigaku)
            HtsCommon.SetNValue(txtKingaku02, MHtsChihoBasicInfo.NKazeiStandardSpecialKojoGaku)
            HtsCommon.SetNValue(txtKingaku04, MHtsChihoBasicInfo.NKazeiStandardKampuKojoGaku)

            '資本金1億以下かつ非中小法人等区分が「1」のときは「非中小法人等」を表示
            If ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin <= 100000000 AndAlso ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn.Equals(HiChushoHojin) Then
                ' Example: capital 100,000,000 with HiChushoHojinKbn equal to HiChushoHojin shows
                ' HiChushoHojinString, while capital 100,000,001 leaves the field DBNull whatever
                ' the flag is.
                txtHiChushoHojinKbn.DBValue = HiChushoHojinString
            Else
                txtHiChushoHojinKbn.DBValue = DBNull.Value
            End If

            MHtsChihoBasicInfo = Nothing
        End If
    End Sub

    ''' <summary>
    '''  B010タブの表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB010Common()

        ' As with the basic-info data, an empty table means no field on this tab is written.
        If 0 < ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count Then
            Dim Row As HtsB010CommonData.M_HtsB010CommonRow = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Item(0)

            '決算確定日付の表示設定
            HtsCommon.SetNValue(txtKakuteiDate, Row.NKessanKakuteiDate)

            ' Only SeisanKbnSeisan enables the three capital-at-dissolution labels and the editor
            ' and shows the stored amount; any other status disables them and writes DBNull.Value
            ' so that no amount remains.
            If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals(SeisanKbnSeisan) Then
                'ラベルの表示・活性
                UIUtil.SetEnable(lblHeadKaisanShihonKingaku1, True, UIUtil.TextState.All)
                UIUtil.SetEnable(lblHeadKaisanShihonKingaku2, True, UIUtil.TextState.All)
                UIUtil.SetEnable(lblHeadKaisanShihonKingaku3, True, UIUtil.TextState.All)
                '解散時資本金額の表示
                UIUtil.SetEnable(txtHeadKaisanShihonKingaku, True, UIUtil.TextState.Edit)
                txtHeadKaisanShihonKingaku.DBValue = Row.NKaisanShihonkin
            Else
                'ラベルの表示・非活性
                UIUtil.SetEnable(lblHeadKaisanShihonKingaku1, False, UIUtil.TextState.All)
                UIUtil.SetEnable(lblHeadKaisanShihonKingaku2, False, UIUtil.TextState.All)
                UIUtil.SetEnable(lblHeadKaisanShihonKingaku3, False, UIUtil.TextState.All)
                '解散時資本金額の表示
                UIUtil.SetEnable(txtHeadKaisanShihonKingaku, False, UIUtil.TextState.Edit)
                txtHeadKaisanShihonKingaku.DBValue = DBNull.Value
            End If

            ' The dissolution date uses a different test: it is disabled only for SeisanKbnNashi,
            ' so a status that is neither SeisanKbnNashi nor SeisanKbnSeisan shows the date while
            ' the capital amount above stays disabled.
            If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals(SeisanKbnNashi) Then
                'ラベルの表示・非活性
                UIUtil.SetEnable(lbKaisaniDate, False, UIUtil.TextState.All)
                '解散日の表示
                txtKaisaniDate.Enabled = False
                txtKaisaniDate.DBValue = DBNull.Value
            Else
                'ラベルの表示・活性
                UIUtil.SetEnable(lbKaisaniDate, True, UIUtil.TextState.All)
                '解散日の表示
                txtKaisaniDate.Enabled = True
                txtKaisaniDate.DBValue = Row.NKaisaniDate
            End If

            '残余財産確定日の表示設定
            txtZanyoZaisamBumpaiDate.DBValue = Row.NZanyoZaisamBumpaiDate
            Row = Nothing
        End If
    End Sub

    ''' <summary>
    '''  B05x01タブの表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB05x01()

        ' Item 0 is read directly, so the table must hold at least one row whenever this method
        ' runs.
        Dim Row As HtsB05x01Data.M_HtsB05x01Row = ShinkokushoInputData.HtsB05x01Data.M_HtsB05x01.Item(0)

        '（27－46＋47＋51）の表示設定
        HtsCommon.SetNValue(txtHeadKimatsuShihonKingaku, Row.NShihonShusshiSashihikiTsumitate)

        '（35－46＋50＋51）の表示設定
        HtsCommon.SetNValue(txtHeadKimatsuKobetsuShihonKingaku, Row.NShihonSashihikiTsumitate)

        Row = Nothing
    End Sub

    ''' <summary>
    ''' C08タブ中のDisplay関連処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnableB06()
        '東京都
        If Trim(cboToDoFuKen.Text) = Syuto Then
            '課税標準額に対する法人税額＜24＞～＜27＞の表示設定
            UIUtil.SetEnable(txtKingaku24, True, UIUtil.TextState.Edit)
            UIUtil.SetEnable(txtKingaku25, True, UIUtil.TextState.Edit)
            UIUtil.SetEnable(txtKingaku26, True, UIUtil.TextState.Edit)
            ' Enabling with TextState.Edit leaves the four current values in place, so a value
            ' entered earlier stays when the prefecture becomes Syuto.
            UIUtil.SetEnable(txtKingaku27, True, UIUtil.TextState.Edit)
        Else
            '課税標準額に対する法人税額＜24＞～＜27＞の表示設定
            UIUtil.SetEnable(txtKingaku24, False, UIUtil.TextState.All)
            UIUtil.SetEnable(txtKingaku25, False, UIUtil.TextState.All)
            UIUtil.SetEnable(txtKingaku26, False, UIUtil.TextState.All)
            UIUtil.SetEnable(txtKingaku27, False, UIUtil.TextState.All)

            '課税標準額に対する法人税額＜24＞～＜27＞の表示設定
            HtsCommon.SetNValue(txtKingaku24, DBNull.Value)
            ' Only the non-Syuto branch discards the four amounts, after switching the editors to
            ' the disabled All state.
            HtsCommon.SetNValue(txtKingaku25, DBNull.Value)
            HtsCommon.SetNValue(txtKingaku26, DBNull.Value)
            HtsCommon.SetNValue(txtKingaku27, DBNull.Value)
        End If
    End Sub

    ''' <summary>
    ''' 地方法人税<08>の表示設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetResultNumericEditorTextStateC06()
        '普通国税・普通地方税が入力されている可能性があるためクリア
        HtsCommon.SetNValue(txtHonjinZei08, DBNull.Value)

        ' Value <08> has already been cleared before the state is chosen, so changing the
        ' prefecture always empties it; Syuto makes it a plain edit field, while other prefectures
        ' use the Expression state.
        If Trim(cboToDoFuKen.Text) = Syuto Then
            '東京都
            UIUtil.SetEnable(txtHonjinZei08, True, UIUtil.TextState.Edit)
        Else
            '東京都以外
            UIUtil.SetEnable(txtHonjinZei08, True, UIUtil.TextState.Expression)
        End If
    End Sub

    ''' <summary>
    ''' 地方法人税<下>の表示設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetResultNumericEditorEnableC06()
        '普通国税・普通地方税が入力されている可能性があるためクリア
        HtsCommon.SetNValue(txtZeigaku25, DBNull.Value)
        ' Both <25> and <27> are emptied before the state is chosen, whichever branch follows.
        HtsCommon.SetNValue(txtZeigaku27, DBNull.Value)

        ' Under Syuto both editors are put in the Expression state. Otherwise each one goes
        ' through SetEnable twice, and the final False call with TextState.All leaves it disabled.
        If Trim(cboToDoFuKen.Text) = Syuto Then
            '東京都
            UIUtil.SetEnable(txtZeigaku25, True, UIUtil.TextState.Expression)
            UIUtil.SetEnable(txtZeigaku27, True, UIUtil.TextState.Expression)
        Else
            '東京都以外
            UIUtil.SetEnable(txtZeigaku25, True, UIUtil.TextState.All)
            UIUtil.SetEnable(txtZeigaku25, False, UIUtil.TextState.All)

            UIUtil.SetEnable(txtZeigaku27, True, UIUtil.TextState.All)
            UIUtil.SetEnable(txtZeigaku27, False, UIUtil.TextState.All)
        End If
    End Sub

    ''' <summary>
    ''' データの値を項目の長さにカットする
    ''' </summary>
    ''' <param name="esmText"></param>
    ''' <remarks></remarks>
    Private Function CutMaxLength(esmText As Object, obj As JalnorexTextEditor) As Object

        Dim Ret As Object

        ' DBNull is returned unchanged so the editor can still show an empty database value. Any
        ' other value is turned into text and cut to the editor's MaxLength, so "ABCDEFG" with
        ' MaxLength 5 becomes "ABCDE", and a shorter text is returned whole.
        If esmText Is DBNull.Value Then
            Ret = esmText
        Else
            Ret = Strings.Left(esmText.ToString(), obj.MaxLength)
        End If

        Return Ret

    End Function

    ''' <summary>
    ''' データの再読み込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()

        ' An editRow below zero means no office row is selected, so GetDataB06 is skipped and the
        ' screen keeps its current values.
        If 0 <= nowToDoFuKen.editRow Then
            '事業所の選択がある場合
            GetDataB06()
        End If

    End Sub

#End Region

End Class
