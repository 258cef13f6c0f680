' Fills the controls of a prefectural tax return page from the loaded return data in
' ShinkokushoInputData. Each loader takes the first row of one source table (client info, basic
' info, local-tax basic info, B010 common, B05x01) and writes its fields into text boxes and
' labels through SetNValue or DBValue. SetDataBasicInfo returns the return-type code that
' SetDataChihoBasicInfo needs, so it must run first. The SettxtHead… and similar setters share one
' rule: if the control's result text state is Input, they take the value saved on the HtsC06Sono2
' row at nowToDoFuKen.editRow; otherwise they take the client's common data or the linked office
' data. Those setters need nowToDoFuKen.editRow to point at an existing row.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report

Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase


#Region "【メソッド】"
    '******************************************************************************
    '機能：顧問先データ取込
    '詳細：
    '引数：なし
    '戻値：なし
    '備考：
    '******************************************************************************
    Private Sub SetDataKomonsakiInfo()

        ' Nothing is written when the client info table is empty. The fiscal year range comes from
        ' UserContext.Komonsaki, not from the row; the row is only used for the blue-return flag.
        If ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Count > 0 Then
            With ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
                SetNValue(txtJigyoNendoFr, UserContext.Komonsaki.FromJigyoNendo)
                SetNValue(txtJigyoNendoTo, UserContext.Komonsaki.ToJigyoNendo)
                ' A true AoiroShinkokuKbn shows the blue-return label, and a false one shows the
                ' "other" label.
                If .AoiroShinkokuKbn Then
                    SetNValue(txtHojinShinkokuShurui, "青色")
                Else
                    SetNValue(txtHojinShinkokuShurui, "その他")
                End If
            End With
        End If
    End Sub

    '******************************************************************************
    '機能：基本情報データ取込
    '詳細：
    '引数：なし
    '戻値：申告区分
    '備考：
    '******************************************************************************
    Private Function SetDataBasicInfo() As String
        ' If the basic info table has no rows, this variable is never assigned, so the caller
        ' receives Nothing.
        Dim shinkokuKbn As String
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count > 0 Then
            With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
                '事業年度等の記載
                '期末資本金額
                SetNValue(txtKimatsuShihonGassan, .NKimatsuShihonGassan)
                '申告状況
                Select Case .ShinkokuKbn
                    ' The codes map to confirmed (0), amended confirmed (1) and interim (2). Any
                    ' other code, including an empty one, leaves the field blank.
                    Case "0"
                        SetNValue(txtShinkoku, "確　　定")
                    Case "1"
                        SetNValue(txtShinkoku, "修正確定")
                    Case "2"
                        SetNValue(txtShinkoku, "中　　間")
                    Case Else
                        SetNValue(txtShinkoku, "")
                End Select

                '中間期間事業年度
                SetNValue(txtCalcKikanFr, .NChukanCalcDateFrom)
                SetNValue(txtCalcKikanTo, .NChukanCalcDateTo)
                ' The raw code is returned as it is and not the label, because
                ' SetDataChihoBasicInfo compares it with "0" and "1".
                shinkokuKbn = .ShinkokuKbn
            End With
        End If
        Return shinkokuKbn
    End Function

    '******************************************************************************
    '機能：地方税基本情報データ取込
    '詳細：
    '引数：なし
    '戻値：なし
    '備考：
    '******************************************************************************
    Private Sub SetDataChihoBasicInfo(ByVal honsyaFlag As Boolean, ByVal shinkokuKbn As String)
        ' The rows of client info and basic info are read at index 0 below without a count check,
        ' so both tables need at least one row whenever this table has one.
        If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count > 0 Then
            With ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
                '事業年度等の記載
                '申告区分
                '該当年度開始日
                Dim builderEra As String = String.Empty
                Dim datePass As Boolean = False
                ' Base date and base category are shown only for return type "1" (amended). For
                ' any other type, including Nothing, the four fields are cleared.
                If shinkokuKbn = "1" Then
                    ' The era number may be null, so NullReplace.NInt converts it before it is
                    ' turned into an era name for the header label.
                    builderEra = New DateUtil().GetEraName(NullReplace.NInt(.NShinkokuKisoEra))
                    txtShinkokuKisoDateYear.DBValue = .NShinkokuKisoYear
                    txtShinkokuKisoDateMonth.DBValue = .NShinkokuKisoMonth
                    txtShinkokuKisoDateDay.DBValue = .NShinkokuKisoDay

                    '基礎区分
                    Select Case .ShinkokuKisoKbn
                        ' Category "0" and unknown codes both leave the field empty. Codes 1 to 4
                        ' each map to a fixed label.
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
                    ' This property is set only on the amended path. The else branch leaves it as
                    ' it was.
                    txtShinkokuKisoKbn.IsEqualizeText = True

                Else
                    txtShinkokuKisoDateYear.Clear()
                    txtShinkokuKisoDateMonth.Clear()
                    txtShinkokuKisoDateDay.Clear()
                    txtShinkokuKisoKbn.Clear()
                End If

                ' This falls back to the user's default era when the return is not amended, or
                ' when GetEraName gives an empty string.
                If String.IsNullOrEmpty(builderEra) Then
                    builderEra = GetDefaultEra(UserContext)
                End If
                ' The label puts the era on its own line under the corporate tax caption, for
                ' example "法人税の", then a newline, then the era name.
                lblHeadHojinZei.Text = String.Format("法人税の{0}　　{1}", Environment.NewLine, builderEra)

                '期末資本金等
                SetResultTextStateChk(txtKimatsuShihonto, .KimatsuShihontoKbn)
                ' SetResultTextStateChk sets the field's state from KimatsuShihontoKbn before the
                ' amount is written.
                SetNValue((txtKimatsuShihonto), .NKimatsuShihonto)

                ' The note is printed only when capital is at most 100,000,000 and the basic info
                ' marks the company as HiChushoHojin. A capital of exactly 100,000,000 still
                ' qualifies; a capital of 100,000,001 clears the note to DBNull.
                If ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin <= 100000000 AndAlso
                    ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn.Equals(HiChushoHojin) Then
                    '注意欄への出力が必要な場合出力
                    txtHiChushoHojinKbn.DBValue = HiChushoHojinString
                Else
                    txtHiChushoHojinKbn.DBValue = DBNull.Value
                End If

                '課税標準所得又は欠損金額の計算
                SetNValue(txtKazeiStandardShitohitokuZeigaku, .NKazeiStandardShitohitokuZeigaku)
                SetNValue(txtKazeiStandardZeigaku, .NKazeiStandardZeigaku)
                SetNValue(txtKazeiStandardSpecialKojoGaku, .NKazeiStandardSpecialKojoGaku)
                SetNValue(txtKazeiStandardKampuKojoGaku, .NKazeiStandardKampuKojoGaku)

                '課税標準法人税額の計算
                SetNValue(txtShotokuGaku, .NHojinShotokuGaku)
                SetNValue(txtHojinZei, .NTokiKakuteiGaku)
                '無し案件あり
                If .ShinkokuEnchoHojinKbn Then
                    ' The extension flags for corporate tax and for enterprise tax are shown
                    ' separately as 有 or 無.
                    SetNValue(txtEnchoHojinZei, "有")
                Else
                    SetNValue(txtEnchoHojinZei, "無")
                End If

                If .ShinkokuEnchoJigyoKbn Then
                    SetNValue(txtEnchoJigyoZei, "有")
                Else
                    SetNValue(txtEnchoJigyoZei, "無")
                End If


                '要・否中間申告
                datePass = False

                ' Interim filing is decided only when the liquidation category equals
                ' SeisanKbnNashi. For any other category datePass stays False and the field shows
                ' 否.
                If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals(SeisanKbnNashi) Then
                    '普通法人かつ一般社団法人以外の場合
                    Dim ippanShadanKbn As Boolean = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn

                    ' Rule 1: a confirmed or amended return for an ordinary corporation with
                    ' capital over 100,000,000 that is not a general incorporated association
                    ' means interim filing is required. For example, type "0" with capital
                    ' 150,000,000 and ippanShadanKbn False gives 要.
                    If (shinkokuKbn = "0" OrElse shinkokuKbn = "1") AndAlso
                        HojinKbnHutsu.Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn) AndAlso
                        100000000 < ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin AndAlso
                        ippanShadanKbn = False Then

                        datePass = True

                    ElseIf (shinkokuKbn = "0" OrElse shinkokuKbn = "1") AndAlso
                        ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).ShunyuGaku <> 0 Then
                        datePass = True
                    Else
                        ' Otherwise the stored YokukiChukanShinkokuKbn flag decides. This is
                        ' always the case for an interim return (type "2").
                        datePass = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).YokukiChukanShinkokuKbn
                    End If

                End If

                If datePass Then
                    SetNValue(txtYokuChukan, "要")
                Else
                    SetNValue(txtYokuChukan, "否")
                End If

                ' The foreign related-party flag is shown as 有 or 無, in the same way as the
                ' extension flags.
                If .KokugaiKanrenshaKbn Then
                    SetNValue(txtKokugaiKanren, "有")
                Else
                    SetNValue(txtKokugaiKanren, "無")
                End If

            End With
        End If
    End Sub
    '******************************************************************************
    '機能：HTS_B010共通
    '詳細：
    '引数：なし
    '戻値：なし
    '備考：
    '******************************************************************************
    Private Sub SetDataB010Common()
        ' Nothing changes when the B010 table is empty. The code below also reads basic info row
        ' 0, so that table must have a row.
        If ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count > 0 Then
            With ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)
                '決算確定の日付
                SetNValue(txtKakuteiDate, .NKessanKakuteiDate)
                ' The dissolution capital labels and box are enabled only for SeisanKbnSeisan. In
                ' every other case they are disabled and the value is cleared, so a stale amount
                ' does not stay on screen.
                If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals(SeisanKbnSeisan) Then
                    UIUtil.SetEnable(lblHeadKaisanShihonKingaku1, True, UIUtil.TextState.None)
                    UIUtil.SetEnable(lblHeadKaisanShihonKingaku2, True, UIUtil.TextState.None)
                    UIUtil.SetEnable(lblHeadKaisanShihonKingaku3, True, UIUtil.TextState.None)
                    UIUtil.SetEnable(txtHeadKaisanShihonKingaku, True, UIUtil.TextState.Calc)

                    txtHeadKaisanShihonKingaku.DBValue = .NKaisanShihonkin
                Else
                    UIUtil.SetEnable(lblHeadKaisanShihonKingaku1, False, UIUtil.TextState.None)
                    UIUtil.SetEnable(lblHeadKaisanShihonKingaku2, False, UIUtil.TextState.None)
                    UIUtil.SetEnable(lblHeadKaisanShihonKingaku3, False, UIUtil.TextState.None)
                    UIUtil.SetEnable(txtHeadKaisanShihonKingaku, False, UIUtil.TextState.Calc)

                    txtHeadKaisanShihonKingaku.DBValue = DBNull.Value
                End If

                '解散した場合の残余財産の最終分配又は引渡しの日
                If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals(SeisanKbnNashi) Then
                    UIUtil.SetEnable(lbKaisaniDate, False, UIUtil.TextState.None)
                    txtKaisaniDate.Enabled = False
                    txtKaisaniDate.DBValue = DBNull.Value
                Else
                    UIUtil.SetEnable(lbKaisaniDate, True, UIUtil.TextState.None)
                    txtKaisaniDate.Enabled = True
                    txtKaisaniDate.DBValue = .NKaisaniDate
                End If
                '残余財産の引渡し等の日
                txtZanyoZaisamBumpaiDate.DBValue = .NZanyoZaisamBumpaiDate


            End With
        End If
    End Sub
    '******************************************************************************
    '機能：HTS_B05x01データ取込
    '詳細：
    '引数：なし
    '戻値：なし
    '備考：
    '******************************************************************************

    Private Sub SetDataB05x01()
        ' Row 0 is read without a count check, so the B05x01 table must have at least one row
        ' before this is called.
        With ShinkokushoInputData.HtsB05x01Data.M_HtsB05x01(0)
            '加減算合計額④
            SetNValue(txtHeadKimatsuShihonKingaku, .NShihonShusshiSashihikiTsumitate)
            '加減算合計額⑦
            SetNValue(txtHeadKimatsuKobetsuShihonKingaku, .NShihonSashihikiTsumitate)
        End With
    End Sub

    ''' <summary>
    ''' Opens the tax office guide for the selected prefecture, but only when the combo box has
    ''' items and a selection that is not blank after trimming.
    ''' </summary>
    Private Sub SetDataTodofukenZeiJimusho()

        '都道府県における法人の区分に応じて税事務所で設定
        If cboToDoFuKen.Items.Count > 0 Then
            If Trim(cboToDoFuKen.Text) <> "" Then
                ShowZeimuJimushoGuide()
            End If
        End If
    End Sub

    Private Sub SettxtHeadAddress1()
        ' In Input state the branch address saved on the current prefecture row is shown. In any
        ' other state the office-linked address field of the same row is shown.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadAddress1)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            SetNValue(txtHeadAddress1, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NShitenAddress)
        Else
            ' 入力状態以外の場合は、住所から取得・設定する。
            SetNValue(txtHeadAddress1, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NShitenAddressJigyosyoRendo)
        End If
    End Sub

    Private Sub SettxtHeadAddress2()
        ' Same rule as the branch address, but for the head office address fields of the current
        ' row.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadAddress2)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            SetNValue(txtHeadAddress2, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NHontenAddress)
        Else
            ' 入力状態以外の場合は、住所から取得・設定する。
            SetNValue(txtHeadAddress2, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).HontenAddressJigyosyoRendo)
        End If
    End Sub

    Private Sub SettxtHeadTel()
        ' In Input state the number is rebuilt from the three stored parts if at least one of them
        ' is not null. For example, "03", "1234" and "5678" are joined as "03-1234-5678" before
        ' FormatTel formats them.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadTel)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            If Not ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).IsTelShigaiNull() _
                OrElse Not ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).IsTelShinaiNull() _
                OrElse Not ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).IsTelBangoNull() Then
                SetNValue(txtHeadTel, FormatTel(ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).TelShigai _
                    & "-" & ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).TelShinai _
                    & "-" & ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).TelBango))
            Else
                ' When all three parts are null the box is set to DBNull, not to an empty string.
                txtHeadTel.DBValue = DBNull.Value
            End If
        Else
            ' 入力状態以外の場合は、「各事業年度の所得金額又は欠損金額の計算」で取得した自事業所情報を取り込む。（「法人税の額（Ｃ－６P.10）」の「都道府県・市町村を経由して提出する納税地等」又は「（事業所情報等の表示）」のタブで設定された事業所情報）
            If Not (IsDBNull(nowjigyosyo.tel) OrElse nowjigyosyo.tel.Length = 0) Then
                SetNValue(txtHeadTel, nowjigyosyo.tel)
                ' The number is split on Haifun, and each part that exists overwrites its column.
                ' For example, "03-1234-5678" fills all three parts, while a number with no
                ' separator gives one item and only TelShigai is updated.
                Dim items() As String = nowjigyosyo.tel.Split(Haifun)
                If items.Length > 0 Then
                    ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NTelShigai() = GetBlankString(items(0))
                End If
                If items.Length > 1 Then
                    ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NTelShinai() = GetBlankString(items(1))
                End If
                If items.Length > 2 Then
                    ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NTelBango() = GetBlankString(items(2))
                End If
            Else
                ' An office phone number that is DBNull or empty clears the box and leaves the
                ' stored parts unchanged.
                txtHeadTel.DBValue = DBNull.Value
            End If
        End If
    End Sub

    Private Sub SettxtHeadHojinFuri()
        ' The kana name of the corporation comes from the current row in Input state, and
        ' otherwise from client info row 0.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadHojinFuri)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            SetNValue(txtHeadHojinFuri, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NHojinFurigana)
        Else
            ' 入力状態以外の場合は、「各事業年度の所得金額又は欠損金額の計算」で取得した顧問先共通情報を取り込む。
            SetNValue(txtHeadHojinFuri, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KomonsakiNameFurigana)
        End If
    End Sub

    Private Sub SettxtHeadHojin()
        ' The corporation name follows the same Input-or-client-info rule as its kana reading.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadHojin)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            SetNValue(txtHeadHojin, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NHojinName)
        Else
            ' 入力状態以外の場合は、「各事業年度の所得金額又は欠損金額の計算」で取得した顧問先共通情報を取り込む。
            SetNValue(txtHeadHojin, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NKomonsakiName)
        End If
    End Sub

    Private Sub SettxtHeadDaiFuri()
        ' Only the Input-state value is passed through CutMaxLength with this box. The client info
        ' value is written unchanged.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadDaiFuri)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            SetNValue(txtHeadDaiFuri, CutMaxLength(ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NDaihyoshaFurigana, txtHeadDaiFuri))
        Else
            ' 入力状態以外の場合は、「各事業年度の所得金額又は欠損金額の計算」で取得した顧問先共通情報を取り込む。
            SetNValue(txtHeadDaiFuri, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaNameFurigana)
        End If
    End Sub

    Private Sub SettxtHeadDaiName()
        ' The representative name works like its kana field: only the row value goes through
        ' CutMaxLength.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadDaiName)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            SetNValue(txtHeadDaiName, CutMaxLength(ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NDaihyoshaName, txtHeadDaiName))
        Else
            ' 入力状態以外の場合は、「各事業年度の所得金額又は欠損金額の計算」で取得した顧問先共通情報を取り込む。
            SetNValue(txtHeadDaiName, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaName)
        End If
    End Sub

    Private Sub SettxtKeiriSekininshaFurigana()
        ' Outside Input state, the first accounting contact is used. An empty contact table blanks
        ' the field. Both count branches are tested, so every count is covered.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtKeiriSekininshaFurigana)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            SetNValue(txtKeiriSekininshaFurigana, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKeiriSekininshaFurigana)
        Else
            ' 入力状態以外の場合は、「各事業年度の所得金額又は欠損金額の計算」で取得した顧問先共通情報を取り込む。
            If 0 < ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count Then
                SetNValue(txtKeiriSekininshaFurigana, ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0).NKeiriTantoshaNameFurigana)
            ElseIf ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
                SetNValue(txtKeiriSekininshaFurigana, "")
            End If
        End If
    End Sub

    Private Sub SettxtHeadKeiriName()
        ' The accountant name uses the same first-contact-or-blank rule as its kana field.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadKeiriName)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            SetNValue(txtHeadKeiriName, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKeiriSekininshaName)
        Else
            ' 入力状態以外の場合は、「各事業年度の所得金額又は欠損金額の計算」で取得した顧問先共通情報を取り込む。
            If 0 < ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count Then
                SetNValue(txtHeadKeiriName, ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
            ElseIf ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
                SetNValue(txtHeadKeiriName, "")
            End If
        End If
    End Sub

    Private Sub SettxtHeadShumoku()
        ' Both sources for the business type go through CutMaxLength with the target box, unlike
        ' the name fields.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadShumoku)) Then
            SetNValue(txtHeadShumoku, CutMaxLength(ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NJigyoShumoku, txtHeadShumoku))
        Else
            SetNValue(txtHeadShumoku, CutMaxLength(ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NJigyoShumoku, txtHeadShumoku))
        End If
    End Sub

    Private Sub SettxtKintowariNenKintowariGaku()
        ' The per-capita levy amount is read from the current prefecture row selected by
        ' nowToDoFuKen.editRow.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtKintowariNenKintowariGaku)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            SetNValue(txtKintowariNenKintowariGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKintowariNenKintowariGaku)
        Else
            SetNValue(txtKintowariNenKintowariGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKintowariNenKintowariGaku)
        End If
    End Sub

    Private Sub SettxtNofuDofukenminZei()
        ' The prefectural inhabitant tax amount to pay is taken from the current prefecture row's
        ' NNofuDofukenminZei.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtNofuDofukenminZei)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            SetNValue(txtNofuDofukenminZei, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NNofuDofukenminZei)
        Else
            SetNValue(txtNofuDofukenminZei, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NNofuDofukenminZei)
        End If
    End Sub

    Private Sub SettxtKakuteiToukiJigyoZeiChukanGaku()
        ' The interim enterprise tax amount for the year is taken from the current prefecture
        ' row's NKakuteiToukiJigyoZeiChukanGaku.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku)) Then
            ' 入力状態の場合は、「各事業年度の所得金額又は欠損金額の計算」で入力されたデータを取り込む。
            SetNValue(txtKakuteiToukiJigyoZeiChukanGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiChukanGaku)
        Else
            SetNValue(txtKakuteiToukiJigyoZeiChukanGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiChukanGaku)
        End If
    End Sub

#End Region

End Class
