' Loads one M_HtsC20Meisai row, chosen for the municipality shown in cboShichosonName, into the
' controls of the frmHtsC20 detail page. If no row exists yet, it adds one first. For most fields,
' a per-field Kbn flag decides what is shown: either the value saved on the row (Result text state
' or IsOverWrite) or a fallback taken from client info, the row's linked office columns, basic
' info or accountant data. The isPageSelect argument only decides whether fallback fields are
' switched to the Reference text state; the values loaded are the same either way. This method
' also sets selectedTodoufukenCode and selectedTeishutsusaki, which it then uses to resolve the
' e-filing destination name.
Option Explicit On

Imports System.Math

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsC20MeisaiData
Imports Jalnorex.Pap05.Hts.Data2025.HtsC20Data

Imports Jalnorex.Pap05.Framework.Library.Attribute
Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

#Region "初期化"
    ''' --------------------------------------
    ''' <summary>
    ''' データHTSC20明細部品に初期化するプロシージャー
    ''' </summary>
    ''' --------------------------------------
    Private Sub SetDataHtsC20Meisai(ByVal isPageSelect As Boolean)

        '申告書から控除等入力データ明細情報を取得する
        GetDataC20Key(Me.cboShichosonName.Text)

        ' A negative EditRow means no detail row was found for the selected municipality. A row is
        ' added and the lookup is run again, because the With block below indexes the table by
        ' EditRow and cannot use a negative index.
        If Me.nowShikutyouson.EditRow < 0 Then
            'データが１件もない場合は、データを１行追加する
            Dim myRow As HtsC20MeisaiData.M_HtsC20MeisaiRow
            ' NewM_HtsC20MeisaiRow only creates a detached row. It gets office ID, internal ID and
            ' the municipality code from SetShikuchosonCode before it is added; every other column
            ' keeps its default.
            myRow = Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
            myRow.JimushoID = UserContext.JimushoID
            myRow.NaibuID = UserContext.Komonsaki.NaibuID
            myRow.ShikuchosonCode = Me.SetShikuchosonCode()
            ' Adding the row to M_HtsC20Meisai puts it in the table that the repeated
            ' GetDataC20Key lookup and the With block below both read.
            Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.AddM_HtsC20MeisaiRow(myRow)

            '申告書から控除等入力データ明細情報を取得する
            GetDataC20Key(Me.cboShichosonName.Text)
        End If

        ' Every value read below comes from the row at nowShikutyouson.EditRow, so the block above
        ' must have left it at zero or more.
        With Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(Me.nowShikutyouson.EditRow)
            '提出先名
            HtsCommon.SetNValue(Me.cboTeishutsusakiName, .NTeishutsusakiName)
            '都道府県コード
            Me.selectedTodoufukenCode = .ShikuchosonCode.MidB(1, 2)

            '提出先
            Dim resultGuide As New GuideResultData
            ' The guide data is built here only so that its first table's row count can be tested
            ' below; this method shows none of its rows.
            resultGuide.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(Me.ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo,
                                                                                       Me.ShinkokushoInputData.DssELtaxZeimuJimushoData,
                                                                                       Me.TaxCategoryCode,
                                                                                       Me.selectedTodoufukenCode)

            ' This reads M_CmmKomonsakiInfo(0) without a count check, so that table needs at least
            ' one row. A RiyoshaID made only of spaces trims to blank and takes the else branch.
            If Trim(Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" Then
                ' With a non-blank RiyoshaID and exactly one guide row, both destination codes are
                ' cleared. Zero or several guide rows keep the codes saved on the row instead.
                If resultGuide.GuideView.Tables(0).Rows.Count = 1 Then
                    Me.selectedTeishutsusaki.chihoKokyoCode = String.Empty
                    Me.selectedTeishutsusaki.zeimuJimushoCode = String.Empty
                Else
                    Me.selectedTeishutsusaki.chihoKokyoCode = NullReplace.NStr(.NEltaxChihoKokyoCode)
                    Me.selectedTeishutsusaki.zeimuJimushoCode = NullReplace.NStr(.NEltaxZeimuJimushoCode)
                End If
            Else
                ' A blank RiyoshaID skips the guide-row test entirely and takes the codes saved on
                ' the row.
                Me.selectedTeishutsusaki.chihoKokyoCode = NullReplace.NStr(.NEltaxChihoKokyoCode)
                Me.selectedTeishutsusaki.zeimuJimushoCode = NullReplace.NStr(.NEltaxZeimuJimushoCode)
            End If
            ' The displayed destination name is looked up from the two codes chosen just above, so
            ' this lookup must come after that branch. It also uses the same tax category and
            ' e-filing office data.
            Dim EltaxTeishutsusakiNameString As String =
                HtsGuideObserver.GetEltaxTeishutsusakiName(Me.ShinkokushoInputData.DssELtaxZeimuJimushoData,
                                                           Me.TaxCategoryCode,
                                                           Me.selectedTeishutsusaki.chihoKokyoCode,
                                                           Me.selectedTeishutsusaki.zeimuJimushoCode)
            Me.txtEltaxTeishutsusaki.Text = EltaxTeishutsusakiNameString

            '整理番号
            HtsCommon.SetNValue(Me.txtSeiriNo, .NSeiriNumber)
            '事務所
            HtsCommon.SetNValue(Me.txtJimusho, .NJimushoCode)
            '法人番号
            HtsCommon.SetNValue(Me.txtHojinNo, .NHojinNumber)
            '申告区分
            HtsCommon.SetNValue(Me.txtShinkokuKbn, .NShinkokuKbn)
            '課税標準額に対する法人税額
            HtsCommon.SetNValue(Me.txtKazeiHyojunHojinzeigaku1_1, .NKazeiStandardHojinZei)
            ' Each rate editor receives both the saved rate and its overwrite flag from the row.
            ' Value and flag always travel together, as they also do for the foreign corporate tax
            ' deduction and the per-capita amount below.
            HtsCommon.SetNValue(Me.CorpTaxStandardAmount1Editor, .NKazeiStandardHojinZeiritsu)
            Me.CorpTaxStandardAmount1Editor.IsOverWrite = .KazeiStandardHojinZeiritsuKbn
            HtsCommon.SetNValue(Me.txtKazeiHyojunHojinzeigaku1_3, .NKazeiStandardHojinZeiwariGaku)
            '課税標準額に対する法人税額（複数税率）
            HtsCommon.SetNValue(Me.txtKazeiHyojunHojinzeigaku2_1, .NKazeiStandardHojinZeiMulti)
            HtsCommon.SetNValue(Me.CorpTaxStandardAmount2Editor, .NKazeiStandardHojinZeiritsuMulti)
            ' The multi-rate editor mirrors the single-rate pair above:
            ' KazeiStandardHojinZeiritsuMultiKbn sets its IsOverWrite state.
            Me.CorpTaxStandardAmount2Editor.IsOverWrite = .KazeiStandardHojinZeiritsuMultiKbn

            '特定寄附金税額控除額
            HtsCommon.SetNValue(Me.txtShichosonTokuteiKifuKojoGaku, .NShichosonTokuteiKifuKojoGaku)
            HtsCommon.SetNValue(Me.txtForeignShotokuKojoGaku, .NForeignShotokuKojoGaku)
            '（外国法人税）
            HtsCommon.SetNValue(Me.txtGaikokuHojinzeiKojo, .NForeignHojinKojoGaku)
            ' Only the foreign corporate tax deduction carries an overwrite flag here; the foreign
            ' income deduction loaded just above it gets none.
            Me.txtGaikokuHojinzeiKojo.IsOverWrite = .ForeignHojinKojoGakuKbn
            '仮装経理に基づく法人税割額の控除額
            HtsCommon.SetNValue(Me.txtKasoKeiriHojinzeiKojo, .NKasoKeiriHojinZeiwariKojoGaku)

            '差引法人税割額
            HtsCommon.SetNValue(Me.txtSashihikiHojizeiWarigaku, .NSashihikiHojinZeiwariGaku)

            '既に納付の確定した当期分の法人税割額
            HtsCommon.SetNValue(Me.txtNofuToukiHojinzeiWarigaku1, .NKakuteiToukiHojinZeiwariGakuUchi)
            HtsCommon.SetNValue(Me.txtNofuToukiHojinzeiWarigaku2, .NKakuteiToukiHojinZeiwariGaku)
            HtsCommon.SetNValue(Me.txtSozeiHojinzeiWrigakuKojo, .NSozeiJoyakuHojinKojoGaku) '租税条約の実施に係る法人税割額の控除額
            HtsCommon.SetNValue(Me.txtNofuHojinzeiWarigaku, .NNofuHojinZeiwariGaku)

            '均等割額
            HtsCommon.SetNValue(Me.txtSanteiKikanGetsusu1, .NKintoJimushoShoyuTsuki)
            HtsCommon.SetNValue(Me.txtSanteiKikanGetsusu2, .NKintoGaku)
            ' The per-capita amount takes its overwrite flag from KintoGakuKbn, while the month
            ' count next to it is loaded as a plain value.
            Me.txtSanteiKikanGetsusu2.IsOverWrite = .KintoGakuKbn

            ' The paid and payable per-capita amounts are copied as saved; nothing here recomputes
            ' them from the amounts above.
            HtsCommon.SetNValue(Me.txtNofuToukiKintoWarigaku1, .NKintoKakuteiToukiHojinZeiwariGakuUchi)
            HtsCommon.SetNValue(Me.txtNofuToukiKintoWarigaku2, .NKintoKakuteiToukiHojinZeiwariGaku)
            HtsCommon.SetNValue(Me.txtNofuKintoWarigaku, .NKintoNofuHojinZeiwariGaku)

            HtsCommon.SetNValue(Me.txtMikomiNofugaku, .NNofuShichosonMikomiZei)
            HtsCommon.SetNValue(Me.txtSashihiki, .NSashihikiiShichosonZei)  ' 差引額
            ' Employee counts for the two offices and their totals are shown exactly as stored on
            ' the row; the totals are not summed here.
            HtsCommon.SetNValue(Me.txtTogaiShityosonJugyoinsu1, .NJigyoshoShichosonJugyo1)
            HtsCommon.SetNValue(Me.txtZeiritsuTekiyoJugyoinsu1, .NJigyoshoKintowariJugyo1)
            HtsCommon.SetNValue(Me.txtTogaiShityosonJugyoinsu2, .NJigyoshoShichosonJugyo2)
            HtsCommon.SetNValue(Me.txtZeiritsuTekiyoJugyoinsu2, .NJigyoshoKintowariJugyo2)
            HtsCommon.SetNValue(Me.txtTogaiHojinAllJugyoinsuGokei, .NAllJugyoTotal)         ' 全ての事業所の従業者の数　合計
            HtsCommon.SetNValue(Me.txtTogaiShityosonJugyoinsuGokei, .NShichosonJugyoTotal)        ' 当該市町村内の事業所の従業者の数　合計
            HtsCommon.SetNValue(Me.txtZeiritsuTekiyoJugyoinsuGokei, .NKintowariJugyoTotal)

            HtsCommon.SetNValue(Me.txtTyoshuYuyoZeigaku, .NChoshuYuyoZei)    '徴収猶予額

            '事務所名
            Me.txtJimushoName.IsOverWrite = .HtsJimushoNameKbn
            ' If the office name is not overwritten, the name from FwkKomonsakiUtil for the
            ' current UserContext is shown. The saved NHtsJimushoName is used only when the flag
            ' is set.
            If Not Me.txtJimushoName.IsOverWrite Then
                HtsCommon.SetNValue(Me.txtJimushoName, FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext))
            Else
                HtsCommon.SetNValue(Me.txtJimushoName, .NHtsJimushoName)
            End If

            '関与税理士
            Me.txtKanyoZeirishi.IsOverWrite = .KanyoZeirishiNameKbn
            ' The accountant name follows the same rule: the flag chooses between the UserContext
            ' name from FwkKomonsakiUtil and the saved name.
            If Not Me.txtKanyoZeirishi.IsOverWrite Then
                HtsCommon.SetNValue(Me.txtKanyoZeirishi, FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext))
            Else
                HtsCommon.SetNValue(Me.txtKanyoZeirishi, .NKanyoZeirishiName)
            End If

            '所在地　支店
            If Not .IsShitenAddressKbnNull AndAlso .ShitenAddressKbn Then
                ' The Is...KbnNull test runs first so that AndAlso never reads a null flag,
                ' because a typed DataSet property throws StrongTypingException on DBNull. A null
                ' or False flag falls through to the fallbacks.
                UIUtil.SetResultTextState(txtShozaiti1, UIUtil.TextState.Result)
                HtsCommon.SetNValue(txtShozaiti1, .NShitenAddress)
            ElseIf 0 < Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count Then
                ' When office data has rows, the row's linked branch address is shown in both
                ' cases. isPageSelect only adds the switch to Reference state, so a refresh that
                ' is not a page selection keeps the current state.
                If isPageSelect Then
                    UIUtil.SetResultTextState(Me.txtShozaiti1, UIUtil.TextState.Reference)
                    HtsCommon.SetNValue(Me.txtShozaiti1, .NShitenAddressJigyosyoRendo)
                Else
                    HtsCommon.SetNValue(Me.txtShozaiti1, .NShitenAddressJigyosyoRendo)
                End If
            Else
                ' With no saved override and no office rows, the branch address is cleared and
                ' marked Reference, whatever isPageSelect is.
                UIUtil.SetResultTextState(txtShozaiti1, UIUtil.TextState.Reference)
                Me.txtShozaiti1.Clear()
            End If

            '本店所在地
            '2025/4/1以降は、支店所在地が本店所在地と同じ場合、編集不可
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo _
            AndAlso .ShitenAddressJigyosyoRendo = .HontenAddressJigyosyoRendo Then
                ' For a fiscal year starting on or after the cut-off in the DateValue test, equal
                ' linked branch and head-office addresses leave the head-office field disabled in
                ' Normal state. Its DBValue is DBNull, so no head-office address is held. Any
                ' difference between the two addresses takes the else branch instead.
                UIUtil.SetEnable(txtShozaiti2, True, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtShozaiti2, False, UIUtil.TextState.Normal)
                Me.txtShozaiti2.DBValue = DBNull.Value
            Else
                ' Otherwise the head-office field is enabled in Reference state first. It is then
                ' filled in the same order as the branch address: saved override, linked office
                ' value, or clear.
                UIUtil.SetEnable(txtShozaiti2, True, UIUtil.TextState.Reference)

                '所在地　本店
                If Not .IsHontenAddressKbnNull AndAlso .HontenAddressKbn Then
                    UIUtil.SetResultTextState(txtShozaiti2, UIUtil.TextState.Result)
                    HtsCommon.SetNValue(txtShozaiti2, .NHontenAddress)
                ElseIf 0 < Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count Then
                    If isPageSelect Then
                        ' Like the branch address, the linked head-office address is loaded
                        ' regardless of isPageSelect; only the Reference state depends on it.
                        UIUtil.SetResultTextState(Me.txtShozaiti2, UIUtil.TextState.Reference)
                        HtsCommon.SetNValue(Me.txtShozaiti2, .NHontenAddressJigyosyoRendo)
                    Else
                        HtsCommon.SetNValue(Me.txtShozaiti2, .NHontenAddressJigyosyoRendo)
                    End If
                Else
                    UIUtil.SetResultTextState(txtShozaiti2, UIUtil.TextState.Reference)
                    Me.txtShozaiti2.Clear()
                End If
            End If


            '事業の種類
            If Not .IsJigyoShumokuKbnNull AndAlso .JigyoShumokuKbn Then
                UIUtil.SetResultTextState(txtJugyoShumoku, UIUtil.TextState.Result)
                HtsCommon.SetNValue(txtJugyoShumoku, .NJigyoShumoku)
            ElseIf isPageSelect Then
                UIUtil.SetResultTextState(txtJugyoShumoku, UIUtil.TextState.Reference)
                ' The business-type fallback reads the first client info row without a count
                ' check, relying on the same row that the RiyoshaID test above already needs.
                HtsCommon.SetNValue(txtJugyoShumoku, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NJigyoShumoku)
            Else
                HtsCommon.SetNValue(txtJugyoShumoku, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NJigyoShumoku)
            End If

            'ふりがな
            If Not .IsHojinFuriganaKbnNull AndAlso .HojinFuriganaKbn Then
                UIUtil.SetResultTextState(txtHojinFurigana, UIUtil.TextState.Result)
                HtsCommon.SetNValue(txtHojinFurigana, .NHojinFurigana)
            Else
                ' Unlike the business type and corporate name, this fallback never sets the
                ' Reference state, even on page selection.
                HtsCommon.SetNValue(txtHojinFurigana, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NKomonsakiNameFurigana)
            End If

            '法人名
            If Not .IsHojinNameKbnNull AndAlso .HojinNameKbn Then
                UIUtil.SetResultTextState(txtHojinName, UIUtil.TextState.Result)
                HtsCommon.SetNValue(txtHojinName, .NHojinName)
            ElseIf isPageSelect Then
                UIUtil.SetResultTextState(txtHojinName, UIUtil.TextState.Reference)
                ' The corporate name falls back to the client name; page selection alone switches
                ' it to Reference.
                HtsCommon.SetNValue(txtHojinName, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NKomonsakiName)
            Else
                HtsCommon.SetNValue(txtHojinName, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NKomonsakiName)
            End If

            ' 代表者　フリガナ
            If Not .IsDaihyoshaFuriganaKbnNull AndAlso .DaihyoshaFuriganaKbn Then
                UIUtil.SetResultTextState(txtDaihyoFrigana, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtDaihyoFrigana, .NDaihyoshaFurigana)
            Else
                ' The representative furigana fallback also leaves the text state unchanged
                ' whatever isPageSelect is.
                HtsCommon.SetNValue(Me.txtDaihyoFrigana, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaNameFurigana)
            End If

            ' 経理責任者　フリガナ
            If Not .IsKeiriSekininshaFuriganaKbnNull AndAlso .KeiriSekininshaFuriganaKbn Then
                UIUtil.SetResultTextState(Me.txtKeiriSekininshaFurigana, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtKeiriSekininshaFurigana, .NKeiriSekininshaFurigana)
            ElseIf 0 < Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count Then
                ' Both accountant fields fall back to the first accountant row only when that
                ' table has rows. Otherwise they are cleared and set to Reference.
                If isPageSelect Then
                    UIUtil.SetResultTextState(Me.txtKeiriSekininshaFurigana, UIUtil.TextState.Reference)
                    HtsCommon.SetNValue(Me.txtKeiriSekininshaFurigana, Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0).NKeiriTantoshaNameFurigana)
                Else
                    HtsCommon.SetNValue(Me.txtKeiriSekininshaFurigana, Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0).NKeiriTantoshaNameFurigana)
                End If
            Else
                UIUtil.SetResultTextState(Me.txtKeiriSekininshaFurigana, UIUtil.TextState.Reference)
                Me.txtKeiriSekininshaFurigana.Clear()
            End If

            ' 経理責任者　氏名
            If Not .IsKeiriSekininshaNameKbnNull AndAlso .KeiriSekininshaNameKbn Then
                UIUtil.SetResultTextState(Me.txtKeiriSekininshaName, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtKeiriSekininshaName, .NKeiriSekininshaName)
            ElseIf 0 < Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count Then
                If isPageSelect Then
                    UIUtil.SetResultTextState(Me.txtKeiriSekininshaName, UIUtil.TextState.Reference)
                    HtsCommon.SetNValue(Me.txtKeiriSekininshaName, Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
                Else
                    HtsCommon.SetNValue(Me.txtKeiriSekininshaName, Me.ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
                End If
            Else
                UIUtil.SetResultTextState(Me.txtKeiriSekininshaName, UIUtil.TextState.Reference)
                Me.txtKeiriSekininshaName.Clear()
            End If

            '代表者名
            If Not .IsDaihyoshaNameKbnNull AndAlso .DaihyoshaNameKbn Then
                UIUtil.SetResultTextState(txtDaihyoName, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtDaihyoName, .NDaihyoshaName)
            ElseIf isPageSelect Then
                UIUtil.SetResultTextState(txtDaihyoName, UIUtil.TextState.Reference)
                HtsCommon.SetNValue(Me.txtDaihyoName, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaName)
            Else
                HtsCommon.SetNValue(Me.txtDaihyoName, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaName)
            End If

            ' 法人税割額（複数税率）
            If Not .IsKazeiStandardHojinZeiwariGakuMultiKbnNull AndAlso .KazeiStandardHojinZeiwariGakuMultiKbn Then
                ' In this case the Kbn flag changes only the text state, because all three
                ' branches load the same saved multi-rate amount. The monthly per-capita amount,
                ' the payable municipal tax and the refund amount below follow the same rule.
                UIUtil.SetResultTextState(Me.txtKazeiHyojunHojinzeigaku2_3, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtKazeiHyojunHojinzeigaku2_3, .NKazeiStandardHojinZeiwariGakuMulti)
            ElseIf isPageSelect Then
                UIUtil.SetResultTextState(Me.txtKazeiHyojunHojinzeigaku2_3, UIUtil.TextState.Reference)
                HtsCommon.SetNValue(Me.txtKazeiHyojunHojinzeigaku2_3, .NKazeiStandardHojinZeiwariGakuMulti)
            Else
                HtsCommon.SetNValue(Me.txtKazeiHyojunHojinzeigaku2_3, .NKazeiStandardHojinZeiwariGakuMulti)
            End If

            '均等割額（月割額）
            If Not .IsKintoTsukiwariGakuKbnNull AndAlso .KintoTsukiwariGakuKbn Then
                UIUtil.SetResultTextState(Me.txtSanteiKikanGetsusu3, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtSanteiKikanGetsusu3, .NKintoTsukiwariGaku)
            ElseIf isPageSelect Then
                UIUtil.SetResultTextState(Me.txtSanteiKikanGetsusu3, UIUtil.TextState.Reference)
                HtsCommon.SetNValue(Me.txtSanteiKikanGetsusu3, .NKintoTsukiwariGaku)
            Else
                HtsCommon.SetNValue(Me.txtSanteiKikanGetsusu3, .NKintoTsukiwariGaku)
            End If

            '納付しようとする市町村民税額
            If Not .IsNofuShichosonZeiKbnNull AndAlso .NofuShichosonZeiKbn Then
                UIUtil.SetResultTextState(Me.txtNofuShityosonminzei, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtNofuShityosonminzei, .NNofuShichosonZei)
            Else
                If isPageSelect Then
                    ' Reference is applied only on page selection; the saved payable amount is
                    ' loaded either way.
                    UIUtil.SetResultTextState(Me.txtNofuShityosonminzei, UIUtil.TextState.Reference)
                End If
                HtsCommon.SetNValue(Me.txtNofuShityosonminzei, .NNofuShichosonZei)
            End If
            '還付請求税額
            If Not .IsKampuSeikyuZeiKbnNull AndAlso .KampuSeikyuZeiKbn Then
                UIUtil.SetResultTextState(Me.txtKanpuSeikyuZeigaku, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtKanpuSeikyuZeigaku, .NKampuSeikyuZei)
            Else
                If isPageSelect Then
                    UIUtil.SetResultTextState(Me.txtKanpuSeikyuZeigaku, UIUtil.TextState.Reference)
                End If
                HtsCommon.SetNValue(Me.txtKanpuSeikyuZeigaku, .NKampuSeikyuZei)
            End If

            '名　称１
            If Not .IsJigyoshoName1KbnNull AndAlso .JigyoshoName1Kbn Then
                UIUtil.SetResultTextState(Me.txtMeisho1, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtMeisho1, .NJigyoshoName1)
            ElseIf isPageSelect Then
                UIUtil.SetResultTextState(Me.txtMeisho1, UIUtil.TextState.Reference)
                ' Office names and addresses 1 and 2 fall back to the JigyosyoRendo columns of
                ' this same row rather than to another table, so they need no row-count guard.
                HtsCommon.SetNValue(Me.txtMeisho1, .NJigyoshoName1JigyosyoRendo)
            Else
                HtsCommon.SetNValue(Me.txtMeisho1, .NJigyoshoName1JigyosyoRendo)
            End If

            '所在地　１
            If Not .IsJigyoshoAddress1KbnNull AndAlso .JigyoshoAddress1Kbn Then
                UIUtil.SetResultTextState(Me.txtJimuJigyoShozaiti1, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtJimuJigyoShozaiti1, .NJigyoshoAddress1)
            ElseIf isPageSelect Then
                UIUtil.SetResultTextState(Me.txtJimuJigyoShozaiti1, UIUtil.TextState.Reference)
                HtsCommon.SetNValue(Me.txtJimuJigyoShozaiti1, .NJigyoshoAddress1JigyosyoRendo)
            Else
                HtsCommon.SetNValue(Me.txtJimuJigyoShozaiti1, .NJigyoshoAddress1JigyosyoRendo)
            End If

            '名　称２
            If Not .IsJigyoshoName2KbnNull AndAlso .JigyoshoName2Kbn Then
                UIUtil.SetResultTextState(Me.txtMeisho2, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtMeisho2, .NJigyoshoName2)
            ElseIf isPageSelect Then
                UIUtil.SetResultTextState(Me.txtMeisho2, UIUtil.TextState.Reference)
                HtsCommon.SetNValue(Me.txtMeisho2, .NJigyoshoName2JigyosyoRendo)
            Else
                HtsCommon.SetNValue(Me.txtMeisho2, .NJigyoshoName2JigyosyoRendo)
            End If

            '所在地　2
            If Not .IsJigyoshoAddress2KbnNull AndAlso .JigyoshoAddress2Kbn Then
                UIUtil.SetResultTextState(Me.txtJimuJigyoShozaiti2, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtJimuJigyoShozaiti2, .NJigyoshoAddress2)
            ElseIf isPageSelect Then
                UIUtil.SetResultTextState(Me.txtJimuJigyoShozaiti2, UIUtil.TextState.Reference)
                HtsCommon.SetNValue(Me.txtJimuJigyoShozaiti2, .NJigyoshoAddress2JigyosyoRendo)
            Else
                HtsCommon.SetNValue(Me.txtJimuJigyoShozaiti2, .NJigyoshoAddress2JigyosyoRendo)
            End If

            '翌期中間申告の要否
            Me.cboYokukiTyukanShinkokuYohi.IsOverWrite = .YokukiChukanShinkokuYouhiKbn
            If .YokukiChukanShinkokuYouhi = False Then
                ' False selects the combo item whose text is exactly "0", and True the item whose
                ' text is "1". The IsOverWrite flag set above does not affect which item is
                ' selected.
                Me.cboYokukiTyukanShinkokuYohi.SelectedIndex = Me.cboYokukiTyukanShinkokuYohi.FindStringExact("0")
            Else
                Me.cboYokukiTyukanShinkokuYohi.SelectedIndex = Me.cboYokukiTyukanShinkokuYohi.FindStringExact("1")
            End If

            '還付金の振込先
            '金融機関
            If Not .IsKampuKinyuBankNameKbnNull AndAlso .KampuKinyuBankNameKbn Then
                ' The refund bank fields fall back to the first M_HtsChihoBasicInfo row only when
                ' that table has rows; otherwise they are cleared in Reference state. The branch,
                ' account type and account number fields below repeat this order.
                UIUtil.SetResultTextState(Me.txtGinko, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtGinko, .NKampuKinyuBankName)
            ElseIf 0 < Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                If isPageSelect Then
                    UIUtil.SetResultTextState(Me.txtGinko, UIUtil.TextState.Reference)
                    HtsCommon.SetNValue(Me.txtGinko, Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuBankName)
                Else
                    HtsCommon.SetNValue(Me.txtGinko, Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuBankName)
                End If
            Else
                UIUtil.SetResultTextState(Me.txtGinko, UIUtil.TextState.Reference)
                Me.txtGinko.Clear()
            End If

            '支店
            If Not .IsKampuKinyuShitenNameKbnNull AndAlso .KampuKinyuShitenNameKbn Then
                UIUtil.SetResultTextState(Me.txtShiten, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtShiten, .NKampuKinyuShitenName)
            ElseIf 0 < Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                If isPageSelect Then
                    UIUtil.SetResultTextState(Me.txtShiten, UIUtil.TextState.Reference)
                    HtsCommon.SetNValue(Me.txtShiten, Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName)
                Else
                    HtsCommon.SetNValue(Me.txtShiten, Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName)
                End If
            Else
                UIUtil.SetResultTextState(Me.txtShiten, UIUtil.TextState.Reference)
                Me.txtShiten.Clear()
            End If

            '口座種類
            If Not .IsKampuKinyuYokinNameKbnNull AndAlso .KampuKinyuYokinNameKbn Then
                UIUtil.SetResultTextState(Me.txtKouzaShurui, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtKouzaShurui, .NKampuKinyuYokinName)
            ElseIf 0 < Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                If isPageSelect Then
                    UIUtil.SetResultTextState(Me.txtKouzaShurui, UIUtil.TextState.Reference)
                    HtsCommon.SetNValue(Me.txtKouzaShurui, Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuYokinName)
                Else
                    HtsCommon.SetNValue(Me.txtKouzaShurui, Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuYokinName)
                End If
            Else
                UIUtil.SetResultTextState(Me.txtKouzaShurui, UIUtil.TextState.Reference)
                Me.txtKouzaShurui.Clear()
            End If

            '口座番号
            If Not .IsKampuKinyuKozaNumberKbnNull AndAlso .KampuKinyuKozaNumberKbn Then
                UIUtil.SetResultTextState(Me.txtKouzaBango, UIUtil.TextState.Result)
                HtsCommon.SetNValue(Me.txtKouzaBango, .NKampuKinyuKozaNumber)
            ElseIf 0 < Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                If isPageSelect Then
                    UIUtil.SetResultTextState(Me.txtKouzaBango, UIUtil.TextState.Reference)
                    HtsCommon.SetNValue(Me.txtKouzaBango, Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber)
                Else
                    HtsCommon.SetNValue(Me.txtKouzaBango, Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber)
                End If
            Else
                UIUtil.SetResultTextState(Me.txtKouzaBango, UIUtil.TextState.Reference)
                Me.txtKouzaBango.Clear()
            End If

            '電話番号１
            '2025/4/1以降で、住所出力区分が０の場合
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo _
            AndAlso 0 < Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count _
            AndAlso Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                '法人の納税地の電話番号が上書きされていなければ顧問先の電話番号を表示する
                If (Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).HojinNozeichiTel2Kbn = False) Then
                    ' This branch needs three things: a fiscal year on or after the cut-off, at
                    ' least one basic-info row (checked before row 0 is read), and an
                    ' AddressOutputKbn of "0". It takes precedence over NozeichiTelKbn and sets
                    ' only the value, never the text state.
                    HtsCommon.SetNValue(Me.txtTelNo1, Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NTel1)
                Else
                    ' When the basic-info number is flagged as overwritten, it is read through
                    ' HojinNozeichiTel2 directly rather than through an N-prefixed accessor like
                    ' the other values.
                    HtsCommon.SetNValue(Me.txtTelNo1, Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).HojinNozeichiTel2)
                End If
            ElseIf .NozeichiTelKbn Then
                UIUtil.SetResultTextState(Me.txtTelNo1, UIUtil.TextState.Result)
                ' SettxtTelNo1 supplies the value in both remaining branches. NozeichiTelKbn only
                ' chooses between the Result state and, on page selection, the Reference state.
                SettxtTelNo1()
            Else
                If isPageSelect Then
                    UIUtil.SetResultTextState(Me.txtTelNo1, UIUtil.TextState.Reference)
                End If
                SettxtTelNo1()
            End If
            '電話番号２

            If .KanyoZeirishiTelKbn Then
                UIUtil.SetResultTextState(Me.txtTelNo2, UIUtil.TextState.Result)
                ' The second telephone number works the same way: KanyoZeirishiTelKbn and
                ' isPageSelect decide the state, and SettxtTelNo2 always fills the value.
                SettxtTelNo2()
            Else
                If isPageSelect Then
                    UIUtil.SetResultTextState(Me.txtTelNo2, UIUtil.TextState.Reference)
                End If
                SettxtTelNo2()
            End If

        End With

    End Sub
#End Region

End Class
