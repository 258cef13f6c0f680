' Loads one payment-slip record into the input controls and copies edited amounts back into the
' record. SetData reads row 0 of the B010 common table and the basic-info table from
' HtsNofushoOutputData, plus row 0 of the client-info table, and raises IsSettingData while it
' fills the controls. For phone, tax office name, reference number, address, name and furigana, a
' Kbn flag on the B010 row picks between the client-info value (flag False, IsOverWrite False) and
' the value stored on the B010 row (flag True, IsOverWrite True). PageBeforeSelect runs PageCheck
' and, when that reports no error, PageSave, which hands off to UpdateBaseData.
' SetSheetToDatakosin maps the five amount boxes and the principal-tax state back onto row 0 of
' TblHtsB010Common, turning an empty box into a null column.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsNofushoDofukenInput
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase2

#Region " data定義 "
#End Region

#Region " SetData(初期表示処理) "
    ''' <summary>
    ''' Fills every control from the first rows of the three tables. The B010 and basic-info tables
    ''' must each hold a row, or nothing on the page is touched. Client-info row 0 is read in
    ''' several branches below, so that table must also hold a row.
    ''' </summary>
    Private Sub SetData()

        ' tblB010Common is the same table object as
        ' HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common, so every write to
        ' tblB010Common(0) below, and the one made through the long path at the phone step, goes
        ' into that dataset row itself.
        Dim tblB010Common As HtsB010CommonData.M_HtsB010CommonDataTable = HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common
        Dim komonsakiInfoTable As CmmKomonsakiInfoData.M_CmmKomonsakiInfoDataTable = HtsNofushoOutputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo
        Dim basicInfoTable As HtsBasicInfoData.M_HtsBasicInfoDataTable = HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo

        ' Both early exits happen before IsSettingData is raised, so an empty table leaves the
        ' flag and all controls as they were.
        If tblB010Common.Count = 0 Then
            Exit Sub
        End If
        If basicInfoTable.Count = 0 Then
            Exit Sub
        End If
        'データセット中フラグON
        IsSettingData = True

        '納付金額合計額（修正後）
        If Not tblB010Common(0).IsNofushoGokeigakuNull Then
            ' Each amount on this page goes through DecimalUtil.CutDecimal with 99999999999 as the
            ' upper argument and -99999999999 as the lower one.
            txtNofushoGokeigaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoGokeigaku, 99999999999D, -99999999999D)
        Else
            ' A null total shows as 0. The resident-tax, tax-base, interest and late-charge boxes
            ' below show Nothing for null instead, which SetSheetToDatakosin turns back into a
            ' null column.
            txtNofushoGokeigaku.Value = 0
        End If

        '納付税目名
        If Not tblB010Common(0).IsNofushoZeimokuNameNull Then
            txtNofushoZeimokuName.Text = tblB010Common(0).NofushoZeimokuName
        Else
            ' When no tax item name is stored, the box shows the fixed text 法人 rather than staying
            ' blank.
            txtNofushoZeimokuName.Text = "法人"
        End If

        '住民税納付額
        If Not tblB010Common(0).IsNofushoJukazeiKingakuNull Then
            txtNofushoJukazeiKingaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoJukazeiKingaku, 99999999999D, -99999999999D)
            ' Both branches set ImeMode.Disable, so IME input stays off for this box whether or
            ' not a value exists; the same pairing repeats for the other numeric and number-text
            ' boxes.
            txtNofushoJukazeiKingaku.ImeMode = Windows.Forms.ImeMode.Disable
        Else '住民税納付額
            txtNofushoJukazeiKingaku.Value = Nothing
            txtNofushoJukazeiKingaku.ImeMode = Windows.Forms.ImeMode.Disable
        End If
        '納付番号
        If tblB010Common(0).IsNofushoNofushoNumberNull Then
            txtNofushoNofushoNumber.Text = String.Empty
            txtNofushoNofushoNumber.ImeMode = Windows.Forms.ImeMode.Disable
        Else
            txtNofushoNofushoNumber.Text = tblB010Common(0).NofushoNofushoNumber
            txtNofushoNofushoNumber.ImeMode = Windows.Forms.ImeMode.Disable
        End If
        '年度
        If Not basicInfoTable(0).IsNofuNendoNull Then
            ' NofuNendo comes from the basic-info row, not the B010 row, which is why that table
            ' also has to be non-empty.
            txtNendo.Text = basicInfoTable(0).NofuNendo '基本情報.年度
        Else
            txtNendo.Text = ""
        End If
        '納付免税号
        If Not tblB010Common(0).IsNofushoZeimokuNumberNull Then
            txtNofushoZeimokuNumber.Text = tblB010Common(0).NofushoZeimokuNumber
            txtNofushoZeimokuNumber.ImeMode = Windows.Forms.ImeMode.Disable
        Else
            txtNofushoZeimokuNumber.Text = ""
            txtNofushoZeimokuNumber.ImeMode = Windows.Forms.ImeMode.Disable
        End If
        '納付期限（自）
        txtNofushoFromNoki.DBValue = tblB010Common(0).NNofushoFromNoki
        '納付期限（至）
        txtNofushoToNoki.DBValue = tblB010Common(0).NNofushoToNoki

        '納付税目課税標準額
        If Not tblB010Common(0).IsNofushoKasanzeiZeigakuNull Then
            txtNofushoKasanzeiZeigaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoKasanzeiZeigaku, 99999999999D, -99999999999D)
            txtNofushoKasanzeiZeigaku.ImeMode = Windows.Forms.ImeMode.Disable
        Else
            txtNofushoKasanzeiZeigaku.Value = Nothing
            txtNofushoKasanzeiZeigaku.ImeMode = Windows.Forms.ImeMode.Disable
        End If


        ' The stored NNofushoTel is used only when NofushoTelKbn is non-null and True; a null or
        ' False flag falls back to the client's NTel1. AndAlso keeps the flag from being read when
        ' its null test already fails.
        If Not tblB010Common(0).IsNofushoTelKbnNull AndAlso tblB010Common(0).NofushoTelKbn Then
            HtsCommon.SetNValue(txtTel, tblB010Common(0).NNofushoTel)
            txtTel.IsOverWrite = True
        Else
            HtsCommon.SetNValue(txtTel, komonsakiInfoTable(0).NTel1)
            ' The fallback also copies NTel1 into the B010 row, so the record holds the phone
            ' shown on screen even though the user did not edit it, while IsOverWrite False marks
            ' it as inherited.
            HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common(0).NNofushoTel = komonsakiInfoTable(0).NTel1
            txtTel.IsOverWrite = False
        End If


        '利子割額
        If Not tblB010Common(0).IsNofushoRishigakuNull Then
            txtNofushoRishigaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoRishigaku, 99999999999D, -99999999999D)
            txtNofushoRishigaku.ImeMode = Windows.Forms.ImeMode.Disable
        Else
            txtNofushoRishigaku.Value = Nothing
            txtNofushoRishigaku.ImeMode = Windows.Forms.ImeMode.Disable
        End If
        '延滞額
        If Not tblB010Common(0).IsNofushoEntaigakuNull Then
            txtNofushoEntaigaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoEntaigaku, 99999999999D, -99999999999D)
            txtNofushoEntaigaku.ImeMode = Windows.Forms.ImeMode.Disable
        Else
            txtNofushoEntaigaku.Value = Nothing
            txtNofushoEntaigaku.ImeMode = Windows.Forms.ImeMode.Disable
        End If
        'B000 納付税目本税額
        txtNofushoHonzeiKingaku.IsOverWrite = tblB010Common(0).NofushoHonzeiKingakuKbn
        ' IsOverWrite is set from NofushoHonzeiKingakuKbn first. The text state read back
        ' afterwards decides whether Overwrite or Result is applied. SetSheetToDatakosin reads the
        ' same state to write the flag back.
        If UIUtil.GetResultTextState(txtNofushoHonzeiKingaku) = UIUtil.TextState.Overwrite Then
            UIUtil.SetResultTextState(txtNofushoHonzeiKingaku, UIUtil.TextState.Overwrite)
        Else
            UIUtil.SetResultTextState(txtNofushoHonzeiKingaku, UIUtil.TextState.Result)
        End If
        ' A null principal tax shows as 0, unlike the other null amounts. Example: the column is
        ' null, the page is opened and SetSheetToDatakosin runs with the box untouched, so the
        ' column is stored as 0 rather than null.
        If tblB010Common(0).IsNofushoHonzeiKingakuNull Then
            txtNofushoHonzeiKingaku.Value = 0
        Else
            txtNofushoHonzeiKingaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoHonzeiKingaku, 99999999999D, -99999999999D)
        End If

        '// 納付税目名(KbnText)
        If IsDBNull(tblB010Common(0).NofushoZeimushoNameKbn) Then
            '区分NULLの場合、0とみなす。
            tblB010Common(0).NofushoZeimushoNameKbn = False
        End If
        ' A null flag has just been replaced by False in the row itself, so showing the page
        ' changes the row. With the flag False, the client's TeishutsusakiZeimushoName is shown
        ' and IsOverWrite is False. With the flag True, the row's own NofushoZeimushoName wins,
        ' and the client value fills in only when that is null.
        If Not tblB010Common(0).NofushoZeimushoNameKbn Then                 '修正フラグ＝False

            '// 依拠優先
            txtNofushoZeimushoName.IsOverWrite = False                  '// 修正フラグ＝False
            If IsDBNull(komonsakiInfoTable(0).TeishutsusakiZeimushoName) Then
                txtNofushoZeimushoName.Text = ""                        '// 依拠DB値はNULL
            Else
                txtNofushoZeimushoName.Text = komonsakiInfoTable(0).TeishutsusakiZeimushoName  '// 依拠DB値
            End If
        Else                                            '修正フラグ＝True

            '// 入力DB優先
            txtNofushoZeimushoName.IsOverWrite = True    '// 修正フラグ＝True
            ' Example: flag True, stored name null, client name present, so the client name is
            ' shown while IsOverWrite stays True.
            If IsDBNull(tblB010Common(0).NofushoZeimushoName) Then       '// 入力DB値がない場合
                If IsDBNull(komonsakiInfoTable(0).TeishutsusakiZeimushoName) Then   '// 依拠DB値もない場合
                    '// 依拠DB値はNULLにする。
                    txtNofushoZeimushoName.Text = ""             '// 依拠DB値はNULL
                Else
                    '// 依拠DB値はNULL以外なら、依拠をセットする。
                    txtNofushoZeimushoName.Text = komonsakiInfoTable(0).TeishutsusakiZeimushoName '//依拠値をセット
                End If
            Else                                                                '//　入力DB値がある場合
                txtNofushoZeimushoName.Text = tblB010Common(0).NofushoZeimushoName.ToString '// 入力DB値
            End If
        End If

        '// 納付税目免税号(NumberText)
        txtNofushoZeimushoNumber.IsOverWrite = tblB010Common(0).NofushoZeimushoNumberKbn
        ' With the flag True, the box shows the stored number or empty text, never the client
        ' value. With the flag False, SetInyoZeimushoNumber is left to fill the box.
        If tblB010Common(0).NofushoZeimushoNumberKbn Then                  '修正フラグ=True
            '// 入力DB優先
            If tblB010Common(0).IsNofushoZeimushoNumberNull Then    '// ＤＢ値がない場合
                '// 依拠なしのため、依拠DB値はNULL
                txtNofushoZeimushoNumber.Text = ""                      '// DB値はＮＵＬＬ
                txtNofushoZeimushoNumber.ImeMode = Windows.Forms.ImeMode.Disable
            Else                                                    '// ＤＢ値がある場合
                txtNofushoZeimushoNumber.Text = tblB010Common(0).NofushoZeimushoNumber  '// 入力DB値
                txtNofushoZeimushoNumber.ImeMode = Windows.Forms.ImeMode.Disable
            End If
        Else                                                '修正フラグ＝False
            txtNofushoZeimushoNumber.ImeMode = Windows.Forms.ImeMode.Disable
            '// 依拠値設定処理へ
            SetInyoZeimushoNumber()
        End If

        '// 納付整理番号(NumberText)
        If IsDBNull(tblB010Common(0).NofushoSeiriNumberKbn) Then
            '区分NULLの場合、0とみなす。
            tblB010Common(0).NofushoSeiriNumberKbn = False
        End If
        ' The reference number follows the same rule as the tax office name, with the client's
        ' SeiriCode as the inherited value and NofushoSeiriNumber as the stored one.
        If Not tblB010Common(0).NofushoSeiriNumberKbn Then                 '修正フラグ＝False

            '// 依拠優先
            txtNufushoSeiriNumber.IsOverWrite = False                   '// 修正フラグ＝False
            If IsDBNull(komonsakiInfoTable(0).SeiriCode) Then
                txtNufushoSeiriNumber.Text = ""                        '// 依拠DB値はNULL
            Else
                txtNufushoSeiriNumber.Text = komonsakiInfoTable(0).SeiriCode '//依拠DB値
            End If
        Else                                            '修正フラグ＝True

            '// 入力DB優先
            txtNufushoSeiriNumber.IsOverWrite = True                    '// 修正フラグ＝True
            If IsDBNull(tblB010Common(0).NofushoSeiriNumber) Then      '// 入力DB値がない場合
                If IsDBNull(komonsakiInfoTable(0).SeiriCode) Then      '//   依拠DB値もない場合
                    '// 依拠DB値はNULLにする。
                    txtNufushoSeiriNumber.Text = ""             '//   依拠DB値はNULL
                Else
                    '// 依拠DB値はNULL以外なら、依拠をセットする。
                    txtNufushoSeiriNumber.Text = komonsakiInfoTable(0).SeiriCode '//依拠値をセット
                End If
            Else                                                                '//　入力DB値がある場合
                txtNufushoSeiriNumber.Text = tblB010Common(0).NofushoSeiriNumber.ToString '// 入力DB値
            End If
        End If

        '// 住所１，住所２(AddressText)
        If IsDBNull(tblB010Common(0).NofushoAddressKbn) Then
            '区分NULLの場合、0とみなす。
            tblB010Common(0).NofushoAddressKbn = False
        End If
        ' Address1 and Address2 share one flag, NofushoAddressKbn, so both boxes always get the
        ' same IsOverWrite.
        If Not tblB010Common(0).NofushoAddressKbn Then                 '修正フラグ＝False

            '// 依拠優先
            '// 納付住所１
            txtAddress1.IsOverWrite = False                         '修正フラグ
            '// 納付住所２
            txtAddress2.IsOverWrite = False                         '修正フラグ

            ' In inherited mode the two lines are taken together: Or evaluates both tests, and if
            ' either client line is null, both boxes are cleared. Example: Address1 present and
            ' Address2 null means both boxes show empty text.
            If IsDBNull(komonsakiInfoTable(0).Address1) Or IsDBNull(komonsakiInfoTable(0).Address2) Then
                '// 納付住所１
                txtAddress1.Text = ""                               'DB値
                '// 納付住所２
                txtAddress2.Text = ""                               'DB値
            Else
                '// 納付住所１
                txtAddress1.Text = komonsakiInfoTable(0).Address1  'DB値
                '// 納付住所２
                txtAddress2.Text = komonsakiInfoTable(0).Address2  'DB値
            End If
        Else                                            '修正フラグ＝True

            '// 入力DB優先
            '// 納付住所１
            txtAddress1.IsOverWrite = True                          '修正フラグ
            '// 納付住所２
            txtAddress2.IsOverWrite = True                          '修正フラグ

            '// 納付住所１
            If IsDBNull(tblB010Common(0).NofushoAddress1) Then      '// 入力DB値がない場合
                ' In edit mode each line falls back on its own, so a stored Address1 can appear
                ' beside the client's Address2.
                If IsDBNull(komonsakiInfoTable(0).Address1) Then   '// 依拠DB値もない場合
                    '// 住所１依拠DB値はNULLにする。
                    txtAddress1.Text = ""                           '// 依拠DB値はNULL
                Else
                    '// 住所１依拠DB値はNULL以外なら、依拠をセットする。
                    txtAddress1.Text = komonsakiInfoTable(0).Address1 '// 依拠値をセット
                End If
            Else                                                        '// 入力DB値がある場合
                txtAddress1.Text = tblB010Common(0).NofushoAddress1.ToString '// 納付住所１
            End If
            '// 納付住所２
            If IsDBNull(tblB010Common(0).NofushoAddress2) Then     '// 入力DB値がない場合
                If IsDBNull(komonsakiInfoTable(0).Address2) Then   '// 依拠DB値もない場合
                    '// 住所２依拠DB値はNULLにする。
                    txtAddress2.Text = ""                           '// 依拠DB値はNULL
                Else
                    '// 住所２依拠DB値はNULL以外なら、依拠をセットする。
                    txtAddress2.Text = komonsakiInfoTable(0).Address2 '// 依拠値をセット
                End If
            Else                                                        '// 入力DB値がある場合
                txtAddress2.Text = tblB010Common(0).NofushoAddress2.ToString '// 納付住所２
            End If
        End If

        '// 名称(NameText)
        If IsDBNull(tblB010Common(0).NofushoNameKbn) Then
            '区分NULLの場合、0とみなす。
            tblB010Common(0).NofushoNameKbn = False
        End If
        ' The name follows the same flag rule with KomonsakiName as the inherited value; the
        ' furigana block below repeats it with KomonsakiNameFurigana and NofushoFurigana.
        If Not tblB010Common(0).NofushoNameKbn Then                 '修正フラグ＝False

            '// 依拠優先
            txtShimei.IsOverWrite = False                           '修正フラグ
            If IsDBNull(komonsakiInfoTable(0).KomonsakiName) Then     '// 依拠DB値はNULL
                txtShimei.Text = ""                                    '// DB値はＮＵＬＬ
            Else
                txtShimei.Text = komonsakiInfoTable(0).KomonsakiName '// 依拠DB値
            End If
        Else                                            '修正フラグ＝True

            '// 入力DB優先
            txtShimei.IsOverWrite = True                                '修正フラグ
            If IsDBNull(tblB010Common(0).NofushoName) Then                 '// 入力DB値がない場合
                If IsDBNull(komonsakiInfoTable(0).KomonsakiName) Then    '// 依拠DB値もない場合
                    '// 依拠DB値はNULLにする。
                    txtShimei.Text = ""                                    '// 依拠DB値はNULL
                Else
                    '// 依拠DB値はNULL以外なら、依拠をセットする。
                    txtShimei.Text = komonsakiInfoTable(0).KomonsakiName '//依拠値をセット
                End If
            Else                                                            '// 入力DB値がある場合
                txtShimei.Text = tblB010Common(0).NofushoName.ToString      '// 入力DB値
            End If
        End If

        '// 納付者フリガナ(FuriganaText)
        If IsDBNull(tblB010Common(0).NofushoFuriganaKbn) Then
            '区分NULLの場合、0とみなす。
            tblB010Common(0).NofushoFuriganaKbn = False
        End If
        If Not tblB010Common(0).NofushoFuriganaKbn Then                 '修正フラグ＝False

            '// 依拠優先
            txtFurigana.IsOverWrite = False                           '修正フラグ
            If IsDBNull(komonsakiInfoTable(0).KomonsakiNameFurigana) Then '// 依拠DB値はNULL
                txtFurigana.Text = ""                                  '// DB値はＮＵＬＬ
            Else
                txtFurigana.Text = komonsakiInfoTable(0).KomonsakiNameFurigana '// 依拠DB値
            End If
        Else                                            '修正フラグ＝True

            '// 入力DB優先
            txtFurigana.IsOverWrite = True                                '修正フラグ
            If IsDBNull(tblB010Common(0).NofushoFurigana) Then             '// 入力DB値がない場合
                If IsDBNull(komonsakiInfoTable(0).KomonsakiNameFurigana) Then    '// 依拠DB値もない場合
                    '// 依拠DB値はNULLにする。
                    txtFurigana.Text = ""                                  '// 依拠DB値はNULL
                Else
                    '// 依拠DB値はNULL以外なら、依拠をセットする。
                    txtFurigana.Text = komonsakiInfoTable(0).KomonsakiNameFurigana 'フリガナ依拠値
                End If
            Else                                                            '// 入力DB値がある場合
                txtFurigana.Text = tblB010Common(0).NofushoFurigana.ToString '納付者フリガナ入力優先値
            End If
        End If

        'B000 納付税目課税標準額該当なし区分
        If Not tblB010Common(0).IsNofushoKasanzeiGaitoKbnNull Then
            '// 納付税目課税標準額該当なし区分
            Select Case tblB010Common(0).NofushoKasanzeiGaitoKbn
                ' Codes 0 to 3 each check one radio button and give it the only TabStop in the
                ' group, so Tab enters the group at the selected option. A non-null code outside 0
                ' to 3 matches no Case and leaves the buttons and their TabStops as they were.
                Case "0"
                    optGaitouNashi.Checked = True
                    optGaitouNashi.TabStop = True
                    optFunofu.TabStop = False
                    optMusinkoku.TabStop = False
                    optKasyosinkoku.TabStop = False
                Case "1"
                    optFunofu.Checked = True
                    optGaitouNashi.TabStop = False
                    optFunofu.TabStop = True
                    optMusinkoku.TabStop = False
                    optKasyosinkoku.TabStop = False
                Case "2"
                    optMusinkoku.Checked = True
                    optGaitouNashi.TabStop = False
                    optFunofu.TabStop = False
                    optMusinkoku.TabStop = True
                    optKasyosinkoku.TabStop = False
                Case "3"
                    optKasyosinkoku.Checked = True
                    optGaitouNashi.TabStop = False
                    optFunofu.TabStop = False
                    optMusinkoku.TabStop = False
                    optKasyosinkoku.TabStop = True
            End Select
        Else
            'データ無
            optGaitouNashi.Checked = False
            ' With a null code all four options end unchecked; their TabStop settings are not
            ' changed in this branch.
            optFunofu.Checked = False
            optMusinkoku.Checked = False
            optKasyosinkoku.Checked = False
        End If
        '// 申告種類
        optTyukan.Checked = False
        optKakutei.Checked = False
        optSyusei.Checked = False
        optKosei.Checked = False
        optKettei.Checked = False
        optSonota.Checked = False
        ' The six filing-type buttons were all cleared just above, so a code with no Case, such as
        ' "1", leaves none checked. Codes 0, 2, 3, 4, 5 and 6 map in order to the six buttons.
        If Not basicInfoTable(0).IsNofuShinkokuKbnNull Then
            '// 申告種類(ShinkokuType)
            Select Case basicInfoTable(0).NofuShinkokuKbn
                Case "0"
                    optTyukan.Checked = True
                Case "2"
                    optKakutei.Checked = True
                Case "3"
                    optSyusei.Checked = True
                Case "4"
                    optKosei.Checked = True
                Case "5"
                    optKettei.Checked = True
                Case "6"
                    optSonota.Checked = True
            End Select
        Else
            ' The null branch clears the same six buttons again, matching the state the earlier
            ' clearing already set.
            optTyukan.Checked = False
            optKakutei.Checked = False
            optSyusei.Checked = False
            optKosei.Checked = False
            optKettei.Checked = False
            optSonota.Checked = False
        End If

        'データセット修了
        IsSettingData = False

    End Sub
#End Region

    ''' <summary>
    ''' Returns True only when PageCheck reports an error; otherwise it saves and returns False. An
    ''' exception from the check or the save is shown as a generic error message and also yields
    ''' False.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            ' PageCheck returns True when the page has an error.
            If PageCheck() Then
                ' Returning here skips PageSave, so a page with an error is not saved.
                Return True
            End If

            ' The Boolean result of PageSave is not inspected; only an exception changes the flow
            ' from here.
            PageSave()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)

            Return False
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Copies the amount boxes back into row 0 of TblHtsB010Common, which must hold a row. A box
    ''' whose Value is Nothing sets its column null through the typed Set...Null method; otherwise
    ''' Value is assigned directly.
    ''' </summary>
    Private Sub SetSheetToDatakosin()

        Dim komonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0)
        Dim b010CommonRow As HtsB010CommonData.M_HtsB010CommonRow = TblHtsB010Common.M_HtsB010Common(0)
        Dim basicInfoRow As HtsBasicInfoData.M_HtsBasicInfoRow = TblHtsBasicInfo.M_HtsBasicInfo(0)

        'B000 納付税目本税額
        If txtNofushoHonzeiKingaku.Value Is Nothing Then
            b010CommonRow.SetNofushoHonzeiKingakuNull()
        Else
            b010CommonRow.NofushoHonzeiKingaku = txtNofushoHonzeiKingaku.Value
        End If
        ' The stored flag becomes True only when the box is in Overwrite state; any other state
        ' writes False, mirroring how SetData turned the flag into IsOverWrite.
        If UIUtil.GetResultTextState(Me.txtNofushoHonzeiKingaku) = UIUtil.TextState.Overwrite Then
            b010CommonRow.NofushoHonzeiKingakuKbn = True
        Else
            b010CommonRow.NofushoHonzeiKingakuKbn = False
        End If
        '住民納付額
        If txtNofushoJukazeiKingaku.Value Is Nothing Then
            b010CommonRow.SetNofushoJukazeiKingakuNull()
        Else
            b010CommonRow.NofushoJukazeiKingaku = txtNofushoJukazeiKingaku.Value
        End If
        '納付税目課税標準額
        If txtNofushoKasanzeiZeigaku.Value Is Nothing Then
            b010CommonRow.SetNofushoKasanzeiZeigakuNull()
        Else
            b010CommonRow.NofushoKasanzeiZeigaku = txtNofushoKasanzeiZeigaku.Value
        End If
        '利息額
        If txtNofushoRishigaku.Value Is Nothing Then
            b010CommonRow.SetNofushoRishigakuNull()
        Else
            b010CommonRow.NofushoRishigaku = txtNofushoRishigaku.Value
        End If
        '延滞額
        If txtNofushoEntaigaku.Value Is Nothing Then
            b010CommonRow.SetNofushoEntaigakuNull()
        Else
            b010CommonRow.NofushoEntaigaku = txtNofushoEntaigaku.Value
        End If
    End Sub

    ''' <summary>
    ''' Saving is delegated to UpdateBaseData. No result value is assigned, so the function returns
    ''' the Boolean default False, which PageBeforeSelect does not read.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        '部品単位DB更新処理実行
        UpdateBaseData()

    End Function


End Class
