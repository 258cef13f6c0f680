' Fills the controls of a tax-return page from the loaded input data set. The SetData routines
' copy row 0 of each data table into text boxes and labels, turn code values into display text,
' and enable or disable the dissolution fields by the liquidation category. SetDataBasicInfo
' returns the return category, and SetDataChihoBasicInfo takes it as its second argument, so basic
' info must be set first. Each Settxt routine shows either the C06Sono2 row at
' nowToDoFuKen.editRow or a fallback source, depending on whether the control's result text state
' is Input. Several routines read row 0 of the client, basic-info or B05x01 tables without
' checking their count, so those tables must hold a row before these routines run.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025


Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

#Region "その他関数"

    ''' <summary>
    ''' 照会した結果データを設定する
    ''' </summary>
    Private Sub SetDataKomonsakiInfo()

        ' Runs only when the client table has a row; when it is empty, all three controls keep
        ' whatever they showed before.
        If 0 < Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Count Then

            With Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0)

                ' The fiscal-year range comes from UserContext.Komonsaki, not from the client row;
                ' the row supplies only the blue-return flag.
                HtsCommon.SetNValue(txtJigyoNendoFr, UserContext.Komonsaki.FromJigyoNendo)
                HtsCommon.SetNValue(txtJigyoNendoTo, UserContext.Komonsaki.ToJigyoNendo)
                ' AoiroShinkokuKbn is read as a Boolean: True shows 青色, and False shows その他.
                If .AoiroShinkokuKbn Then
                    HtsCommon.SetNValue(txtHojinShinkokuShurui, "青色")
                Else
                    HtsCommon.SetNValue(txtHojinShinkokuShurui, "その他")
                End If

            End With

        End If

    End Sub

    ''' <summary>
    ''' 照会した結果データを設定する
    ''' </summary>
    Private Function SetDataBasicInfo() As String

        ' Stays Nothing when the basic-info table is empty, so the caller gets Nothing back.
        ' SetDataChihoBasicInfo then takes its non-"1" branch, because Nothing compares as an
        ' empty string.
        Dim shinkokuKbn As String

        If 0 < Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then

            With Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Item(0)

                HtsCommon.SetNValue(txtKimatsuShihonGassan, .NKimatsuShihonGassan)

                ' Codes "0", "1" and "2" map to fixed labels padded with full-width spaces; for
                ' example "1" shows 修正確定. Any other code blanks the field.
                Select Case .ShinkokuKbn
                    Case "0"
                        HtsCommon.SetNValue(txtShinkoku, "確　　定")
                    Case "1"
                        HtsCommon.SetNValue(txtShinkoku, "修正確定")
                    Case "2"
                        HtsCommon.SetNValue(txtShinkoku, "中　　間")
                    Case Else
                        HtsCommon.SetNValue(txtShinkoku, "")
                End Select

                HtsCommon.SetNValue(txtCalcKikanFr, .NChukanCalcDateFrom)
                HtsCommon.SetNValue(txtCalcKikanTo, .NChukanCalcDateTo)
                ' Returned at the end so the caller can pass it to SetDataChihoBasicInfo. There,
                ' "1" decides whether the original-return date and basis are shown.
                shinkokuKbn = .ShinkokuKbn

                ' A set flag shows the IniKakageruHojin text; a cleared flag writes DBNull and
                ' empties the field.
                If .ZenkiGaikeiKazeiKbn Then
                    HtsCommon.SetNValue(txtZenkiGaikeiKazeiKbn, IniKakageruHojin)
                Else
                    HtsCommon.SetNValue(txtZenkiGaikeiKazeiKbn, DBNull.Value)
                End If

                HtsCommon.SetNValue(txtShihonShihonJoyokinGassanGaku, .NShihonShihonJoyokinGassanGaku)

                ' Reads the same row 0 through the table again. In the non-liquidation branch the
                ' controls are only disabled; unlike SetDataB010Common, the value already in the
                ' text box is not cleared.
                If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals(SeisanKbnSeisan) Then
                    ' 精算区分が解散であった場合、項目を活性化
                    UIUtil.SetEnable(lblKaisanShihonShihonJoyokinGassanGaku1, True, UIUtil.TextState.None)
                    UIUtil.SetEnable(lblKaisanShihonShihonJoyokinGassanGaku2, True, UIUtil.TextState.None)
                    UIUtil.SetEnable(txtKaisanShihonShihonJoyokinGassanGaku, True, UIUtil.TextState.Calc)
                    HtsCommon.SetNValue(txtKaisanShihonShihonJoyokinGassanGaku, .NKaisanShihonShihonJoyokinGassanGaku)
                Else
                    UIUtil.SetEnable(lblKaisanShihonShihonJoyokinGassanGaku1, False, UIUtil.TextState.None)
                    UIUtil.SetEnable(lblKaisanShihonShihonJoyokinGassanGaku2, False, UIUtil.TextState.None)
                    UIUtil.SetEnable(txtKaisanShihonShihonJoyokinGassanGaku, False, UIUtil.TextState.Calc)
                End If

                ' Same flag-to-text rule as the previous-period field, using the current-period
                ' flag.
                If .GaikeiKazeiKbn Then
                    HtsCommon.SetNValue(txtGaikeiKazeiKbn, IniKakageruHojin)
                Else
                    HtsCommon.SetNValue(txtGaikeiKazeiKbn, DBNull.Value)
                End If

            End With

        End If

        Return shinkokuKbn

    End Function

    ''' <summary>
    ''' 照会した結果データを設定する
    ''' </summary>
    Private Sub SetDataChihoBasicInfo(ByVal honsyaFlag As Boolean, ByVal shinkokuKbn As String)

        ' When the local basic-info table is empty, nothing here is set, including the era header
        ' label.
        If 0 < Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then

            Dim eraName As String

            With Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Item(0)

                ' Starts empty so that the default-era fallback below covers both the non-"1"
                ' branch and an empty result from GetEraName.
                eraName = String.Empty

                ' Only category "1" loads the original-return date parts and basis. Every other
                ' value, Nothing included, clears those four fields.
                If shinkokuKbn = "1" Then

                    ' The era code may be null, so NullReplace.NInt turns it into an integer
                    ' before DateUtil looks up the era name.
                    eraName = New DateUtil().GetEraName(NullReplace.NInt(.NShinkokuKisoEra))
                    txtShinkokuKisoDateYear.DBValue = .NShinkokuKisoYear
                    txtShinkokuKisoDateMonth.DBValue = .NShinkokuKisoMonth
                    txtShinkokuKisoDateDay.DBValue = .NShinkokuKisoDay

                    ' Code "0" and unknown codes both clear the basis field; "1" to "4" map to
                    ' fixed labels, for example "3" shows 決定.
                    Select Case .ShinkokuKisoKbn
                        Case "0"
                            txtShinkokuKisoKbn.Clear()
                        Case "1"
                            HtsCommon.SetNValue(txtShinkokuKisoKbn, "修正申告")
                        Case "2"
                            HtsCommon.SetNValue(txtShinkokuKisoKbn, "更正")
                        Case "3"
                            HtsCommon.SetNValue(txtShinkokuKisoKbn, "決定")
                        Case "4"
                            HtsCommon.SetNValue(txtShinkokuKisoKbn, "再更正")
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

                ' Falls back to the user's default era, so the header below always has an era name
                ' to show.
                If String.IsNullOrEmpty(eraName) Then
                    eraName = HtsCommon.GetDefaultEra(Me.UserContext)
                End If

                ' The format string puts a newline after 法人税の, so the era name shows on a second
                ' line after full-width spaces.
                lblHeadHojinZei.Text = String.Format("法人税の{0}　　{1}", Environment.NewLine, eraName)

                ' 法人住所
                If Not .HojinNozeichiAddress1Kbn Then
                    ' When HojinNozeichiAddress1Kbn is False, the address is built from the client
                    ' master's Address1 and Address2 joined with no separator. Otherwise the
                    ' stored local value is used.
                    HtsCommon.SetNValue(txtHojinNozeichiAddress1, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).Address1 & Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).Address2)
                Else
                    HtsCommon.SetNValue(txtHojinNozeichiAddress1, .NHojinNozeichiAddress1)
                End If

                '期末資本等
                SetResultTextStateChk(txtKimatsuShihonto, .KimatsuShihontoKbn)
                ' The control's text state is chosen from KimatsuShihontoKbn before the amount is
                ' written.
                HtsCommon.SetNValue(txtKimatsuShihonto, .NKimatsuShihonto)

                ' 中小非関連法人区分
                If Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin <= 100000000 AndAlso Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn.Equals(HiChushoHojin) Then
                    ' The mark is set only when the client's capital is at most 100,000,000 and
                    ' HiChushoHojinKbn equals HiChushoHojin. For example, capital of exactly
                    ' 100,000,000 qualifies, but 100,000,001 clears the field to DBNull.
                    txtHiChushoHojinKbn.DBValue = HiChushoHojinString
                Else
                    txtHiChushoHojinKbn.DBValue = DBNull.Value
                End If

                ' These amounts, and the income and tax amounts below, are copied as they stand
                ' with no calculation.
                HtsCommon.SetNValue(txtKazeiStandardShitohitokuZeigaku, .NKazeiStandardShitohitokuZeigaku)
                HtsCommon.SetNValue(txtKazeiStandardZeigaku, .NKazeiStandardZeigaku)
                HtsCommon.SetNValue(txtKazeiStandardSpecialKojoGaku, .NKazeiStandardSpecialKojoGaku)
                HtsCommon.SetNValue(txtKazeiStandardKampuKojoGaku, .NKazeiStandardKampuKojoGaku)

                HtsCommon.SetNValue(txtShotokuGaku, .NHojinShotokuGaku)
                HtsCommon.SetNValue(txtHojinZei, .NTokiKakuteiGaku)

                ' The three flags below all use the same mapping: True shows 有 and False shows 無.
                If .ShinkokuEnchoHojinKbn Then
                    HtsCommon.SetNValue(txtEnchoHojinZei, "有")
                Else
                    HtsCommon.SetNValue(txtEnchoHojinZei, "無")
                End If

                If .ShinkokuEnchoJigyoKbn Then
                    HtsCommon.SetNValue(txtEnchoJigyoZei, "有")
                Else
                    HtsCommon.SetNValue(txtEnchoJigyoZei, "無")
                End If
                '国外関連者
                If .KokugaiKanrenshaKbn Then
                    HtsCommon.SetNValue(txtKokugaiKanren, "有")
                Else
                    HtsCommon.SetNValue(txtKokugaiKanren, "無")
                End If

            End With

        End If

    End Sub


    ''' <summary>
    ''' 照会した結果データを設定する
    ''' </summary>
    Private Sub SetDataB010Common()

        ' When the B010 table is empty, the settlement date, dissolution capital and dates keep
        ' their previous contents.
        If 0 < Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count Then

            With Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Item(0)


                HtsCommon.SetNValue(txtKakuteiDate, .NKessanKakuteiDate)

                ' Same liquidation check as SetDataBasicInfo. Here the disabled branch also resets
                ' the capital amount to DBNull, so no stale value stays on screen.
                If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals(SeisanKbnSeisan) Then
                    UIUtil.SetEnable(lblHeadKaisanShihonKingaku1, True, UIUtil.TextState.None)
                    UIUtil.SetEnable(lblHeadKaisanShihonKingaku3, True, UIUtil.TextState.None)
                    UIUtil.SetEnable(txtHeadKaisanShihonKingaku, True, UIUtil.TextState.Calc)
                    txtHeadKaisanShihonKingaku.DBValue = .NKaisanShihonkin
                Else
                    UIUtil.SetEnable(lblHeadKaisanShihonKingaku1, False, UIUtil.TextState.None)
                    UIUtil.SetEnable(lblHeadKaisanShihonKingaku3, False, UIUtil.TextState.None)
                    UIUtil.SetEnable(txtHeadKaisanShihonKingaku, False, UIUtil.TextState.Calc)
                    txtHeadKaisanShihonKingaku.DBValue = DBNull.Value
                End If

                '精算区分が「0：継続企業」の場合は、入力項目を表示しない
                If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals(SeisanKbnNashi) Then
                    ' Any category other than SeisanKbnNashi, SeisanKbnSeisan included, enables
                    ' and loads the dissolution date. Its enable rule is therefore wider than the
                    ' one for the capital amount above.
                    UIUtil.SetEnable(lbKaisaniDate, False, UIUtil.TextState.None)
                    txtKaisaniDate.Enabled = False
                    txtKaisaniDate.DBValue = DBNull.Value
                Else
                    UIUtil.SetEnable(lbKaisaniDate, True, UIUtil.TextState.None)
                    txtKaisaniDate.Enabled = True
                    txtKaisaniDate.DBValue = .NKaisaniDate
                End If

                ' The residual-asset distribution date is written whatever the liquidation
                ' category.
                txtZanyoZaisamBumpaiDate.DBValue = .NZanyoZaisamBumpaiDate

            End With

        End If
    End Sub

    ''' <summary>
    ''' 期末資本等の金額を設定する
    ''' </summary>
    Private Sub SetDataB05x01()

        ' Has no count check, unlike the other SetData routines, so the B05x01 table must already
        ' hold a row. The two capital amounts come from different columns of that row.
        With Me.ShinkokushoInputData.HtsB05x01Data.M_HtsB05x01.Item(0)

            HtsCommon.SetNValue(txtHeadKimatsuShihonKingaku, .NShihonShusshiSashihikiTsumitate)
            HtsCommon.SetNValue(txtHeadKimatsuKobetsuShihonKingaku, .NShihonSashihikiTsumitate)

        End With

    End Sub

    ''' <summary>
    ''' 都道府県入力を行う
    ''' </summary>
    Private Sub SetDataTodofukenZeiJimusho()

        ' The tax-office guide opens only when the combo has items and its text is not blank after
        ' Trim; a text of only spaces skips it.
        If cboToDoFuKen.Items.Count > 0 AndAlso Trim(cboToDoFuKen.Text) <> "" Then
            Call ShowZeimuJimushoGuide()
        End If

    End Sub

    ''' <summary>
    ''' 事業所所在地（住所１）について設定を行います
    ''' </summary>
    Private Sub SettxtHeadAddress1()

        ' Every Settxt routine follows this pattern: in Input state the value comes from the
        ' C06Sono2 row at nowToDoFuKen.editRow, and otherwise from a linked source. Here the
        ' fallback is the office-linked address column of the same row.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadAddress1)) Then
            HtsCommon.SetNValue(txtHeadAddress1, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NShitenAddress)
        Else
            HtsCommon.SetNValue(txtHeadAddress1, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NShitenAddressJigyosyoRendo)
        End If

    End Sub

    ''' <summary>
    ''' 事業所所在地（住所２）について設定を行います
    ''' </summary>
    Private Sub SettxtHeadAddress2()

        ' Same choice as address 1. The fallback here reads HontenAddressJigyosyoRendo directly
        ' rather than through an N-prefixed accessor.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadAddress2)) Then
            HtsCommon.SetNValue(txtHeadAddress2, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NHontenAddress)
        Else
            HtsCommon.SetNValue(txtHeadAddress2, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).HontenAddressJigyosyoRendo)
        End If

    End Sub

    ''' <summary>
    ''' 事業所所在地（電話）について設定を行います
    ''' </summary>
    Private Sub SettxtHeadTel()

        ' In Input state the number is rebuilt from the three stored parts when any one of them is
        ' non-null. For example, parts "03", "1234" and "5678" are joined as "03-1234-5678" before
        ' FormatTel.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadTel)) Then
            With Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow)
                If Not .IsTelShigaiNull OrElse Not .IsTelShinaiNull OrElse Not .IsTelBangoNull Then
                    Dim tel As String = .TelShigai & "-" & .TelShinai & "-" & .TelBango
                    HtsCommon.SetNValue(txtHeadTel, FormatTel(tel))
                Else
                    ' All three parts are null, so the field is emptied.
                    txtHeadTel.DBValue = DBNull.Value
                End If

            End With
        Else
            ' Outside Input state the office phone is shown, and its parts are written back into
            ' the edit row so the stored parts match what is displayed.
            If Not IsDBNull(nowjigyosyo.tel) AndAlso nowjigyosyo.tel.Length <> 0 Then
                HtsCommon.SetNValue(txtHeadTel, nowjigyosyo.tel)
                ' A value with two separators gives three parts; parts past the third are ignored.
                ' When there are fewer parts, the remaining columns of the row keep their old
                ' values.
                Dim telsplit() As String = nowjigyosyo.tel.Split(Haifun)
                If telsplit.Length > 0 Then
                    ' Each part goes through GetBlankString before it is stored in its column.
                    Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NTelShigai = GetBlankString(telsplit(0))
                End If
                If telsplit.Length > 1 Then
                    Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NTelShinai = GetBlankString(telsplit(1))
                End If
                If telsplit.Length > 2 Then
                    Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NTelBango = GetBlankString(telsplit(2))
                End If
            Else
                ' The office phone is DBNull or empty, so the field is cleared; the row's phone
                ' parts are left unchanged.
                txtHeadTel.DBValue = DBNull.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' 法人フリガナについて設定を行います
    ''' </summary>
    Private Sub SettxtHeadHojinFuri()

        ' The fallback is the furigana on the client master row 0, not a value from the edit row.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadHojinFuri)) Then
            HTSCommon.SetNValue(txtHeadHojinFuri, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NHojinFurigana)
        Else
            HTSCommon.SetNValue(txtHeadHojinFuri, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KomonsakiNameFurigana)
        End If

    End Sub

    ''' <summary>
    ''' 法人:漢字名について設定を行います
    ''' </summary>
    Private Sub SettxtHeadHojin()

        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadHojin)) Then
            HTSCommon.SetNValue(txtHeadHojin, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NHojinName)
        Else
            HtsCommon.SetNValue(txtHeadHojin, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NKomonsakiName)
        End If

    End Sub

    ''' <summary>
    ''' 代表者フリガナについて設定を行います
    ''' </summary>
    Private Sub SettxtHeadDaiFuri()

        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadDaiFuri)) Then
            ' Only the entered value is passed through CutMaxLength with the control; the
            ' client-master fallback below is written as is.
            HTSCommon.SetNValue(txtHeadDaiFuri, CutMaxLength(Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NDaihyoshaFurigana, txtHeadDaiFuri))
        Else
            HtsCommon.SetNValue(txtHeadDaiFuri, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaNameFurigana)
        End If

    End Sub

    ''' <summary>
    ''' 代表者:漢字名について設定を行います
    ''' </summary>
    Private Sub SettxtHeadDaiName()

        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadDaiName)) Then
            ' Same as the representative furigana: CutMaxLength is applied only in Input state.
            HTSCommon.SetNValue(txtHeadDaiName, CutMaxLength(Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NDaihyoshaName, txtHeadDaiName))
        Else
            HtsCommon.SetNValue(txtHeadDaiName, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaName)
        End If

    End Sub

    ''' <summary>
    ''' 経理責任者:フリガナについて設定を行います
    ''' </summary>
    Private Sub SettxtKeiriSekininshaFurigana()

        ' Three cases: in Input state the edit row is used; otherwise the first accounting-contact
        ' row is used if any exists; otherwise an empty string is written. Because Count > 0 and
        ' Count = 0 cover every count, the field is always set.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtKeiriSekininshaFurigana)) Then
            HtsCommon.SetNValue(txtKeiriSekininshaFurigana, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKeiriSekininshaFurigana)
        ElseIf Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count > 0 Then
            HtsCommon.SetNValue(txtKeiriSekininshaFurigana, Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0).NKeiriTantoshaNameFurigana)
        ElseIf Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
            HtsCommon.SetNValue(txtKeiriSekininshaFurigana, "")
        End If

    End Sub

    ''' <summary>
    ''' 経理責任者:漢字氏名について設定を行います
    ''' </summary>
    Private Sub SettxtHeadKeiriName()

        ' Same three-way choice as the accounting furigana, using the name columns.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadKeiriName)) Then
            HtsCommon.SetNValue(txtHeadKeiriName, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKeiriSekininshaName)
        ElseIf Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count > 0 Then
            HtsCommon.SetNValue(txtHeadKeiriName, Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
        ElseIf Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
            HtsCommon.SetNValue(txtHeadKeiriName, "")
        End If

    End Sub

    ''' <summary>
    ''' 事業種目について設定を行います
    ''' </summary>
    Private Sub SettxtHeadShumoku()

        ' Unlike the name fields, both branches pass through CutMaxLength, so the master's
        ' business type is also cut to fit the control.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtHeadShumoku)) Then
            HtsCommon.SetNValue(txtHeadShumoku, CutMaxLength(Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NJigyoShumoku, txtHeadShumoku))
        Else
            HtsCommon.SetNValue(txtHeadShumoku, CutMaxLength(Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NJigyoShumoku, txtHeadShumoku))
        End If

    End Sub

    ''' <summary>
    ''' 均等割額(年額)についての設定を行います
    ''' </summary>
    Private Sub SettxtKintowariNenKintowariGaku()

        ' Both branches read the same column of the edit row, so the text state does not change
        ' the value shown.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtKintowariNenKintowariGaku)) Then
            HTSCommon.SetNValue(txtKintowariNenKintowariGaku, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKintowariNenKintowariGaku)
        Else
            HTSCommon.SetNValue(txtKintowariNenKintowariGaku, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKintowariNenKintowariGaku)
        End If

    End Sub

    ''' <summary>
    ''' 納付道府県民別額についての設定を行います
    ''' </summary>
    Private Sub SettxtNofuDofukenminZei()

        ' As with the per-capita amount, both branches read NNofuDofukenminZei from the edit row,
        ' so the result is the same in either state.
        If UIUtil.TextState.Input.Equals(UIUtil.GetResultTextState(txtNofuDofukenminZei)) Then
            HTSCommon.SetNValue(txtNofuDofukenminZei, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NNofuDofukenminZei)
        Else
            HTSCommon.SetNValue(txtNofuDofukenminZei, Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NNofuDofukenminZei)
        End If

    End Sub
#End Region

End Class
