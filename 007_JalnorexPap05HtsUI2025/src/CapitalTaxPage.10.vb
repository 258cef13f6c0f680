' Copies values from the loaded ShinkokushoInputData tables into the form's controls, and sets
' which controls are enabled and how they are shown. SetDataBasicInfo returns the raw
' filing-category code, and SetDataChihoBasicInfo takes that code to decide whether the
' base-filing date and kind are shown. Several fields are enabled only for the Tokyo prefecture
' value Syuto, read from cboToDoFuKen, and are cleared for other prefectures. Labels and boxes for
' dissolution capital and the dissolution date follow SeisanHojinKbn in HtsBasicInfo row 0.
' GetData goes the other way, reading edits back through GetDataB06 only when an edit row is
' selected.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

    '----ｲに掲げる法人

#Region "個別編集用データ取得及び画面セットアップ処理"

#Region "個別編集モード時のデータ部セットアップ処理（データセット）"

#Region "データ再現"

    ''' <summary>
    ''' 基本情報データセット
    ''' </summary>
    ''' <returns>当期の申告区分を返す</returns>
    Private Function SetDataBasicInfo() As String

        ' If the basic-info table has no rows, this variable is never assigned and Nothing is
        ' returned; SetDataChihoBasicInfo then compares it with "1", which is False, so the
        ' base-filing fields are cleared.
        Dim ShinkokuKbn As String
        '基本情報
        If 0 < ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then
            ' Only the first basic-info row is read; any further rows are ignored.
            With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
                '期末資本金額
                SetNValue(txtKimatsuShihonGassan, .NKimatsuShihonGassan)
                '申告区分
                Select Case .ShinkokuKbn
                    ' Code "0" is shown as final, "1" as amended final and "2" as interim; the
                    ' full-width spaces pad the two-character labels to the width of the
                    ' four-character one, and any other code leaves the box blank.
                    Case "0"
                        SetNValue(txtShinkoku, "確　　定")
                    Case "1"
                        SetNValue(txtShinkoku, "修正確定")
                    Case "2"
                        SetNValue(txtShinkoku, "中　　間")
                    Case Else
                        SetNValue(txtShinkoku, "")
                End Select

                '計算期間（自）
                SetNValue(txtCalcKikanFr, .NChukanCalcDateFrom)
                '計算期間（至）
                SetNValue(txtCalcKikanTo, .NChukanCalcDateTo)

                ' The raw code, not the display text, is returned, because the caller tests it
                ' against "1".
                ShinkokuKbn = .ShinkokuKbn

                '前期外形課税
                '20120209
                '-------------------------------------------------------------
                'GUIでの表示方法
                '該当時；ｲに掲げる法人
                '非該当時；空欄
                If .ZenkiGaikeiKazeiKbn Then
                    ' The Boolean flag is shown as the IniKakageruHojin text when set; DBNull
                    ' leaves the box empty when it is not.
                    SetNValue(txtZenkiGaikeiKazeiKbn, IniKakageruHojin)
                Else
                    SetNValue(txtZenkiGaikeiKazeiKbn, DBNull.Value)
                End If

                SetNValue(txtShihonShihonJoyokinGassanGaku, .NShihonShihonJoyokinGassanGaku)
                '20140214
                If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals("2") Then
                    ' When SeisanHojinKbn is "2", both labels and the locked dissolution-capital
                    ' box are enabled and the value is loaded; for any other value the three
                    ' controls are disabled and no value is written to the box.
                    UIUtil.SetEnable(Me.lblKaisanShihonShihonJoyokinGassanGaku1, True, UIUtil.TextState.None)
                    UIUtil.SetEnable(Me.lblKaisanShihonShihonJoyokinGassanGaku2, True, UIUtil.TextState.None)
                    UIUtil.SetEnable(Me.txtKaisanShihonShihonJoyokinGassanGaku, True, UIUtil.TextState.Locked)
                    SetNValue(txtKaisanShihonShihonJoyokinGassanGaku, .NKaisanShihonShihonJoyokinGassanGaku)
                Else
                    UIUtil.SetEnable(Me.lblKaisanShihonShihonJoyokinGassanGaku1, False, UIUtil.TextState.None)
                    UIUtil.SetEnable(Me.lblKaisanShihonShihonJoyokinGassanGaku2, False, UIUtil.TextState.None)
                    UIUtil.SetEnable(Me.txtKaisanShihonShihonJoyokinGassanGaku, False, UIUtil.TextState.Locked)
                End If

                '外形課税区分
                If .GaikeiKazeiKbn Then
                    SetNValue(txtGaikeiKazeiKbn, IniKakageruHojin)
                Else
                    SetNValue(txtGaikeiKazeiKbn, DBNull.Value)

                End If
            End With
        End If

        Return ShinkokuKbn

    End Function

    ''' <summary>
    ''' 地方法人税基本情報データセット
    ''' </summary>
    ''' <param name="HonsyaFlag">本社所在地フラグ</param>
    ''' <param name="ShinkokuKbn">申告区分</param>
    Private Sub SetDataChihoBasicInfo(ByVal HonsyaFlag As Boolean, ByVal ShinkokuKbn As String)
        '地方法人税基本情報
        If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
            ' Only the first local-corporate-tax row is used.
            With ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
                '法人のみ納税地（住所）
                If .HojinNozeichiAddress1Kbn = False Then
                    'コモン_顧問先情報
                    SetNValue(txtHojinNozeichiAddress1, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address1 + ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address2)
                Else
                    ' Reached when HojinNozeichiAddress1Kbn is True, and shows the stored address;
                    ' when it is False, Address1 and Address2 from client-info row 0 are joined
                    ' with no separator instead.
                    SetNValue(txtHojinNozeichiAddress1, .NHojinNozeichiAddress1)
                End If
                ' The text state is set from KimatsuShihontoKbn before the value is written into
                ' the same box.
                SetResultTextStateChk(txtKimatsuShihonto, .KimatsuShihontoKbn)
                SetNValue(txtKimatsuShihonto, .NKimatsuShihonto)
                '申告種類と申告区分のセット
                Dim era As String = String.Empty
                ' Only an amended return (code "1") shows the base filing date and kind; for any
                ' other code those four boxes are cleared and era stays empty.
                If ShinkokuKbn = "1" Then
                    '和暦を求める（ただしカレンダー上の日付は正確ではない）
                    Dim du As New DateUtil
                    ' The era code is converted with NullReplace.NInt before GetEraName looks up
                    ' the era name used in the header label.
                    era = du.GetEraName(NullReplace.NInt(.NShinkokuKisoEra))
                    txtShinkokuKisoDateYear.DBValue = .NShinkokuKisoYear
                    txtShinkokuKisoDateMonth.DBValue = .NShinkokuKisoMonth
                    txtShinkokuKisoDateDay.DBValue = .NShinkokuKisoDay

                    ' "1" to "4" map to amended return, correction, determination and
                    ' re-correction; "0" and unknown codes clear the box.
                    Select Case .ShinkokuKisoKbn
                        Case "0"
                            txtShinkokuKisoKbn.Clear()
                        Case "1"
                            SetNValue(txtShinkokuKisoKbn, "修正申告")
                        Case "2"
                            SetNValue(txtShinkokuKisoKbn, "更正")
                        Case "3"
                            SetNValue(txtShinkokuKisoKbn, "決定")
                        Case "4"
                            SetNValue(txtShinkokuKisoKbn, "再更正")
                        Case Else
                            txtShinkokuKisoKbn.Clear()
                    End Select
                    txtShinkokuKisoKbn.IsEqualizeText = True
                Else
                    txtShinkokuKisoDateYear.Clear()
                    txtShinkokuKisoDateMonth.Clear()
                    txtShinkokuKisoDateDay.Clear()
                    txtShinkokuKisoKbn.Clear()
                End If
                Dim strGengo As String
                ' An empty era, as for every non-amended return, falls back to the default era for
                ' the current UserContext.
                If String.IsNullOrEmpty(era) Then
                    strGengo = GetDefaultEra(UserContext)
                Else
                    strGengo = era
                End If
                ' The header is split over two lines: the fixed prefix, then the era name.
                lblHeadHojinZei.Text = String.Format("法人税の{0}　　{1}", Environment.NewLine, strGengo)
                SetNValue(txtKazeiKin43, .NShunyuGaku)

                ' When DisplayCheck is False, all seven income-breakdown boxes are cleared rather
                ' than filled, so values from an earlier load do not stay on screen.
                If DisplayCheck() Then
                    SetNValue(txtShotokuGaku, .NShotokuGaku)
                    SetNValue(txtShotokuKasanShotokuZei, .NShotokuKasanShotokuZei)
                    SetNValue(txtShotokuToshiKuriireGaku, .NShotokuToshiKuriireGaku)
                    SetNValue(txtShotokuToshiModoshiGaku, .NShotokuToshiModoshiGaku)
                    SetNValue(txtShotokuGaikokuHojinZei, .NShotokuGaikokuHojinZei)
                    SetNValue(txtShotokuToukiKojoGaku, .NShotokuToukiKojoGaku)
                    SetNValue(txtShotokuSashihikiTotal, .NShotokuSashihikiTotal)
                Else
                    txtShotokuGaku.Clear()
                    txtShotokuKasanShotokuZei.Clear()
                    txtShotokuToshiKuriireGaku.Clear()
                    txtShotokuToshiModoshiGaku.Clear()
                    txtShotokuGaikokuHojinZei.Clear()
                    txtShotokuToukiKojoGaku.Clear()
                    txtShotokuSashihikiTotal.Clear()
                End If
                SetNValue(txtHojinShotokuGaku, .NHojinShotokuGaku)

                ' Extension flags and the foreign-related-party flag are shown as "有" when True
                ' and "無" when False.
                If .ShinkokuEnchoHojinKbn Then
                    SetNValue(txtEnchoHojinZei, "有")
                Else
                    SetNValue(txtEnchoHojinZei, "無")
                End If

                If .ShinkokuEnchoJigyoKbn Then
                    SetNValue(txtEnchoJigyoZei, "有")
                Else
                    SetNValue(txtEnchoJigyoZei, "無")
                End If
                SetNValue(txtHojinZei, .NTokiKakuteiGaku)


                If .KokugaiKanrenshaKbn Then
                    SetNValue(txtKokugaiKanren, "有")
                Else
                    SetNValue(txtKokugaiKanren, "無")
                End If

                SetNValue(txtKingaku01a, .NKazeiStandardShitohitokuZeigaku)
                SetNValue(txtKingaku01b, .NKazeiStandardZeigaku)
                SetNValue(txtKingaku02, .NKazeiStandardSpecialKojoGaku)
                SetNValue(txtKingaku04, .NKazeiStandardKampuKojoGaku)

                ' The non-SME text appears only when capital is at most 100,000,000 and
                ' HiChushoHojinKbn is "1"; for example, capital of 100,000,001 gives a blank box
                ' even when the flag is "1".
                If ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin <= 100000000D AndAlso ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn.Equals("1") Then
                    txtHiChushoHojinKbn.DBValue = HiChushoHojinString
                Else
                    txtHiChushoHojinKbn.DBValue = DBNull.Value
                End If
            End With
        End If
    End Sub
#End Region

#Region "B010·一般データセット"

    ''' <summary>
    ''' Fills the settlement date, dissolution capital, dissolution date and residual-asset
    ''' distribution date from the first B010 common row, if it has one.
    ''' </summary>
    Private Sub SetDataB010Common()
        If 0 < ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count Then
            With ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)
                '決算確定日  （自）

                SetNValue(txtKakuteiDate, .NKessanKakuteiDate)

                '資本金

                '20140214
                If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals("2") Then
                    ' Same SeisanHojinKbn "2" rule as for dissolution capital in SetDataBasicInfo,
                    ' except that here the box is also set to DBNull when it is disabled.
                    UIUtil.SetEnable(Me.lblHeadKaisanShihonKingaku1, True, UIUtil.TextState.None)
                    UIUtil.SetEnable(Me.lblHeadKaisanShihonKingaku3, True, UIUtil.TextState.None)
                    UIUtil.SetEnable(Me.txtHeadKaisanShihonKingaku, True, UIUtil.TextState.Locked)
                    txtHeadKaisanShihonKingaku.DBValue = .NKaisanShihonkin
                Else
                    UIUtil.SetEnable(Me.lblHeadKaisanShihonKingaku1, False, UIUtil.TextState.None)
                    UIUtil.SetEnable(Me.lblHeadKaisanShihonKingaku3, False, UIUtil.TextState.None)
                    UIUtil.SetEnable(Me.txtHeadKaisanShihonKingaku, False, UIUtil.TextState.Locked)
                    txtHeadKaisanShihonKingaku.DBValue = DBNull.Value
                End If
                ' Only "0" disables and blanks the dissolution date; every other value, including
                ' "2", enables it and loads NKaisaniDate.
                If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals("0") Then

                    UIUtil.SetEnable(Me.lbKaisaniDate, False, UIUtil.TextState.None)
                    Me.txtKaisaniDate.Enabled = False
                    txtKaisaniDate.DBValue = DBNull.Value
                Else
                    UIUtil.SetEnable(Me.lbKaisaniDate, True, UIUtil.TextState.None)
                    Me.txtKaisaniDate.Enabled = True
                    txtKaisaniDate.DBValue = .NKaisaniDate
                End If
                '残余財産分配確定日
                txtZanyoZaisamBumpaiDate.DBValue = .NZanyoZaisamBumpaiDate
            End With

        End If

    End Sub

#End Region

#Region "B05-1·一般データセット"

    ''' <summary>
    ''' Row 0 is read with no count check, so the table must already hold at least one row when this
    ''' runs.
    ''' </summary>
    Private Sub SetDataB05x01()

        '0件の場合==>初期化時にデフォルトレコードを作成する。
        With ShinkokushoInputData.HtsB05x01Data.M_HtsB05x01(0)
            '差し引き期末資本金額
            SetNValue(txtHeadKimatsuShihonKingaku, .NShihonShusshiSashihikiTsumitate)
            '差し引き期末資本金額
            SetNValue(txtHeadKimatsuKobetsuShihonKingaku, .NShihonSashihikiTsumitate)
        End With
    End Sub

#End Region

#End Region

#Region "都道府県によっての項目使用可否設定関数"

    ''' <summary>
    ''' 都道府県によっての項目使用可否設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnableB06()

        '東京都の場合は、0以上設定可能
        If Trim(cboToDoFuKen.Text) = Syuto Then
            ' For Tokyo, all four amount boxes are enabled in the Locked state.
            UIUtil.SetEnable(Me.txtKingaku24, True, UIUtil.TextState.Locked)
            UIUtil.SetEnable(Me.txtKingaku25, True, UIUtil.TextState.Locked)
            UIUtil.SetEnable(Me.txtKingaku26, True, UIUtil.TextState.Locked)
            UIUtil.SetEnable(Me.txtKingaku27, True, UIUtil.TextState.Locked)
        Else
            ' For other prefectures, the four boxes are disabled and then blanked, so no
            ' Tokyo-only amount remains.
            UIUtil.SetEnable(Me.txtKingaku24, False, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtKingaku25, False, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtKingaku26, False, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtKingaku27, False, UIUtil.TextState.None)

            SetNValue(txtKingaku24, DBNull.Value)
            SetNValue(txtKingaku25, DBNull.Value)
            SetNValue(txtKingaku26, DBNull.Value)
            SetNValue(txtKingaku27, DBNull.Value)
        End If

    End Sub
    ''' <summary>
    ''' 算式結果
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetResultNumericEditorTextStateC06()

        ' The value is cleared first, so switching prefecture never leaves a stale tax amount; the
        ' box stays enabled and only its text state differs.
        SetNValue(txtHonjinZei08, DBNull.Value)

        '東京都の場合それぞれ0を設定可能・計算不可
        If Trim(cboToDoFuKen.Text) = Syuto Then
            UIUtil.SetEnable(Me.txtHonjinZei08, True, UIUtil.TextState.Locked)
            '東京都以外の場合それぞれ消去・計算不可
        Else
            ' Outside Tokyo the box is shown in the Result state instead of Locked.
            UIUtil.SetEnable(Me.txtHonjinZei08, True, UIUtil.TextState.Result)
        End If

    End Sub
    Private Sub SetResultNumericEditorEnableC06()

        ' Both tax boxes are cleared before their state is set, whichever prefecture is selected.
        SetNValue(txtZeigaku25, DBNull.Value)
        SetNValue(txtZeigaku27, DBNull.Value)

        '東京都の場合は点線にして計算可能にする
        If Trim(cboToDoFuKen.Text) = Syuto Then
            ' For Tokyo, both boxes are enabled in the Result state.
            UIUtil.SetEnable(Me.txtZeigaku25, True, UIUtil.TextState.Result)
            UIUtil.SetEnable(Me.txtZeigaku27, True, UIUtil.TextState.Result)

        Else
            '東京都以外の場合は点線を消去し入力を不可にする
            UIUtil.SetEnable(Me.txtZeigaku25, True, UIUtil.TextState.None)
            ' The enable-with-None call followed by the disable call leaves the box disabled and
            ' in the None state.
            UIUtil.SetEnable(Me.txtZeigaku25, False, UIUtil.TextState.None)

            ' Same enable-then-disable pair as for txtZeigaku25, applied to txtZeigaku27.
            UIUtil.SetEnable(Me.txtZeigaku27, True, UIUtil.TextState.None)
            UIUtil.SetEnable(Me.txtZeigaku27, False, UIUtil.TextState.None)


        End If
    End Sub
#End Region

#Region "汎用：MAX文字数よりも大きい文字数の場合、文字の切り出し行い返す"

    ''' <summary>
    '''  MAX文字数よりも大きい文字数の場合、文字の切り出し行い返す
    ''' </summary>
    ''' <param name="esmText">編集する文字列</param>
    ''' <param name="Obj">編集する入力コントロール(JalnorexTextEditor)</param>
    ''' <returns>切り出した文字列</returns>
    ''' <remarks></remarks>
    Private Function CutMaxLength(ByVal esmText As Object, ByVal obj As JalnorexTextEditor) As Object
        ' DBNull passes through unchanged, so a database null is not turned into an empty string.
        If esmText Is DBNull.Value Then
            Return esmText
        Else
            ' Strings.Left cuts the text to the control's MaxLength; with MaxLength 5, "ABCDEFG"
            ' becomes "ABCDE", and a shorter string comes back whole.
            Return (Strings.Left(esmText.ToString, obj.MaxLength))
        End If

    End Function

#End Region

#End Region

    ''' <summary>
    ''' Reads screen values back into the data through GetDataB06.
    ''' </summary>
    Private Sub GetData()
        ' GetDataB06 runs only when editRow is zero or more; a negative row skips the read-back
        ' entirely.
        If 0 <= Me.nowToDoFuKen.editRow Then
            GetDataB06()
        End If
    End Sub

End Class
