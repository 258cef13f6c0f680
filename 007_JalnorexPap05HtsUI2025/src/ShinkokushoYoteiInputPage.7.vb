Option Explicit On
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Strings
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports GrapeCity.Win.Input

#Region "ShinkokushoYoteiInputPage のクラス宣言部"
Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "コンボボックスの操作"

    ''' <summary>
    ''' 市区町村の変更時処理です。
    ''' </summary>
    Private Sub cboShikuTyosonChanged()

        '市区町村が存在する場合
        If HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.Count > 0 Then

            '市区町村が選択されていなければ処理を抜ける
            If cboShikuTyoson.SelectedIndex = -1 Then
                ' Nothing is cleared on this early exit: with no selection every box keeps
                ' whatever the previous municipality put there. The same holds when M_HtsC20x03
                ' has no rows, because the whole body sits inside the Count > 0 test.
                Return
            End If

            ' The lookup key is the current office ID, the client's NaibuID and the code from
            ' arrListCode at the combo's selected index, so arrListCode must hold one code per
            ' combo item in the same order. Every later step reads from the single row returned
            ' here, htsc20x03Rows, and several steps write back into it.
            Dim htsc20x03Rows = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID,
                                                                                                                               UserContext.Komonsaki.NaibuID,
                                                                                                                               CStr(arrListCode(cboShikuTyoson.SelectedIndex)))

            ''選択した市区町村が属する都道府県名を取得する
            Dim todofukenName As String = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03(cboShikuTyoson.SelectedIndex).TodofukenName

            ' The full municipality code is kept both for the prefecture code below and for the
            ' office-table filter in the phone-number branch. MidB takes the first two bytes, so a
            ' code "123456" gives selectedTodoufukenCode "12", which then selects the eLTAX
            ' destinations for that prefecture.
            Dim shikuchosonCode As String = htsc20x03Rows.ShikuchosonCode
            ''市区町村が属する都道府県のコードを取得する
            selectedTodoufukenCode = MidB(shikuchosonCode, 1, 2)

            ' 提出先表示処理
            If Not htsc20x03Rows.IsTeishutsusakiNameNull Then                                                                                                          '20201102
                ' The submission destination combo shows the row's stored name as text; a null
                ' name clears it to an empty string rather than keeping the previous
                ' municipality's destination.
                cboTeishutsusakiName.Text = htsc20x03Rows.TeishutsusakiName
            Else
                cboTeishutsusakiName.Text = ""
            End If

            'ガイドオブジェクト作成（地方税共同機構取得）
            Dim result As New GuideResultData
            ' The guide data is built from the eLTAX payer tax-item info, the eLTAX tax office
            ' data, ZeimokuKbn and the two-byte prefecture code just derived, so
            ' selectedTodoufukenCode must be set before this call. Here only the row count of its
            ' first table is used, to decide below how the destination codes are filled.
            result.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(HtsShinkokushoYoteiInputData.DssELtaxNozeishaZeimokuInfo,
                                                                                  HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData,
                                                                                  ZeimokuKbn, selectedTodoufukenCode)

            ' --- 202006 障害対応（268）
            Dim _row As HtsC20x03Data.M_HtsC20x03Row = htsc20x03Rows

            'NULLは空白で設定する
            If Trim(HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" AndAlso result.GuideView.Tables(0).Rows.Count = 1 Then
                ' Both destination codes become empty when the first CmmKomonsakiInfo row has a
                ' RiyoshaID that is not blank after Trim and the guide lists exactly one
                ' destination. For example RiyoshaID " X1 " with one guide row gives empty codes,
                ' while a blank RiyoshaID, or two guide rows, takes the other branch.
                selectedTeishutsusaki.chihoKokyoCode = String.Empty : selectedTeishutsusaki.zeimuJimushoCode = String.Empty
            Else
                ' Otherwise the codes come from the row's eLTAX local-body code and tax office
                ' code, with NStr turning their nullable forms into strings.
                selectedTeishutsusaki.chihoKokyoCode = NStr(_row.NEltaxChihoKokyoCode) : selectedTeishutsusaki.zeimuJimushoCode = NStr(_row.NEltaxZeimuJimushoCode)
            End If
            ' The displayed destination name is looked up from the eLTAX tax office data using
            ' ZeimokuKbn and the two codes just set, so it reflects selectedTeishutsusaki exactly
            ' as chosen above, including the empty-code case.
            Dim selectTeishutsusakiName As String = HtsGuideObserver.GetEltaxTeishutsusakiName(HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData, ZeimokuKbn, selectedTeishutsusaki.chihoKokyoCode, selectedTeishutsusaki.zeimuJimushoCode)
            txtEltaxTeishutsusaki.Text = selectTeishutsusakiName
            ' --- 202006 ここまで

            '整理番号(txtSeiriNo)
            If Not htsc20x03Rows.IsSeiriNumberNull Then
                ' Text fields such as this one copy a non-null string straight across and set an
                ' empty string on null, so a municipality with no stored number does not keep
                ' showing the previous one's.
                txtSeiriNo.Text = htsc20x03Rows.SeiriNumber
            Else
                txtSeiriNo.Text = ""
            End If

            '事業所整理番号(txtJimusho)
            If Not htsc20x03Rows.IsJimushoCodeNull Then
                txtJimusho.Text = htsc20x03Rows.JimushoCode
            Else
                txtJimusho.Text = ""
            End If

            '届出者整理番号(txtHojinNo)
            If Not htsc20x03Rows.IsHojinNumberNull Then
                txtHojinNo.Text = htsc20x03Rows.HojinNumber
            Else
                txtHojinNo.Text = ""
            End If

            '申告区分
            If Not htsc20x03Rows.IsShinkokuKbnNull Then
                txtShinkokuKbn.Text = htsc20x03Rows.ShinkokuKbn
            Else
                txtShinkokuKbn.Text = ""
            End If

            '前年実績額 法人税割額(txtHojinzeiWarigaku1)
            If Not htsc20x03Rows.IsZennenHojinWarigakuNull Then
                ' Amount fields share one three-way pattern: null sets Value to Nothing, zero
                ' writes the text "0" directly, and any other amount passes through
                ' DecimalUtil.CutDecimal with bounds 99999999999 and -99999999999, eleven digits
                ' each way. For example 0 shows "0", 1500000 is handed to CutDecimal with those
                ' bounds, and a null column empties the box.
                If htsc20x03Rows.ZennenHojinWarigaku = 0 Then
                    txtHojinzeiWarigaku1.Text = "0"
                Else
                    txtHojinzeiWarigaku1.Value = DecimalUtil.CutDecimal(htsc20x03Rows.ZennenHojinWarigaku, 99999999999D, -99999999999D)
                End If
            Else
                txtHojinzeiWarigaku1.Value = Nothing
            End If

            '予定申告額 地方法人税(txtYoteiShinkokuZeigaku)
            If Not htsc20x03Rows.IsYoteiShinkokuZeigakuNull Then
                ' Same pattern for the planned filing amount; right after it, the box's
                ' IsOverWrite is copied from YoteiShinkokuZeigakuKbn, so its override state
                ' follows the stored flag of the selected municipality.
                If htsc20x03Rows.YoteiShinkokuZeigaku = 0 Then
                    txtYoteiShinkokuZeigaku.Text = "0"
                Else
                    txtYoteiShinkokuZeigaku.Value = DecimalUtil.CutDecimal(htsc20x03Rows.YoteiShinkokuZeigaku, 99999999999D, -99999999999D)
                End If
            Else
                txtYoteiShinkokuZeigaku.Value = Nothing
            End If

            '予定申告額の上書き設定　20150223
            txtYoteiShinkokuZeigaku.IsOverWrite = htsc20x03Rows.YoteiShinkokuZeigakuKbn

            '前事業年度月数(txtZenJigyoNendoTsuki)
            If Not htsc20x03Rows.IsZenTsukisuNull Then
                ' ZenTsukisu is held as a string and converted with CDec only for the comparison.
                ' A value above 12 is replaced by the number 12; otherwise the trimmed string is
                ' shown as is, so " 6 " shows "6" and "14" shows 12.
                If CDec(htsc20x03Rows.ZenTsukisu) > 12 Then
                    txtZenJigyoNendoTsuki.Value = 12
                Else
                    txtZenJigyoNendoTsuki.Text = htsc20x03Rows.ZenTsukisu.Trim
                End If

            Else
                txtZenJigyoNendoTsuki.Value = Nothing
            End If

            '適時法人税額(txtTokiHojinZeiWarigaku)
            If Not htsc20x03Rows.IsShuseiShinkokuHojinzeiGakuNull Then
                If htsc20x03Rows.ShuseiShinkokuHojinzeiGaku = 0 Then
                    txtTokiHojinZeiWarigaku.Text = "0"
                Else
                    txtTokiHojinZeiWarigaku.Value = DecimalUtil.CutDecimal(htsc20x03Rows.ShuseiShinkokuHojinzeiGaku, 99999999999D, -99999999999D)
                End If
            Else
                txtTokiHojinZeiWarigaku.Value = Nothing
            End If

            '納付法人税(txtNofuHojinZeiWarigaku)
            If Not htsc20x03Rows.IsHojinzeiGakuNull Then
                If htsc20x03Rows.HojinzeiGaku = 0 Then
                    txtNofuHojinZeiWarigaku.Text = "0"
                Else
                    txtNofuHojinZeiWarigaku.Value = DecimalUtil.CutDecimal(htsc20x03Rows.HojinzeiGaku, 99999999999D, -99999999999D)
                End If
            Else
                txtNofuHojinZeiWarigaku.Value = Nothing
            End If

            '均等割額 前事業年度月数(txtJimushoTsukisu)
            If Not htsc20x03Rows.IsKintoWarigakuJimushoTsukisuNull Then
                ' Same cap of 12 for KintoWarigakuJimushoTsukisu, but the in-range value is shown
                ' through ToString without trimming.
                If CDec(htsc20x03Rows.KintoWarigakuJimushoTsukisu) > 12 Then
                    txtJimushoTsukisu.Value = 12
                Else
                    txtJimushoTsukisu.Text = htsc20x03Rows.KintoWarigakuJimushoTsukisu.ToString
                End If
            Else
                txtJimushoTsukisu.Value = Nothing
            End If

            '均等割額 法人税割額(txtKintoWarigakuCalc)
            If Not htsc20x03Rows.IsKintoWarigakuKingakuNull Then
                If htsc20x03Rows.KintoWarigakuKingaku = 0 Then
                    txtKintoWarigakuCalc.Text = "0"
                Else
                    txtKintoWarigakuCalc.Value = DecimalUtil.CutDecimal(htsc20x03Rows.KintoWarigakuKingaku, 99999999999D, -99999999999D)
                End If
            Else
                txtKintoWarigakuCalc.Value = Nothing
            End If

            '均等割額法人税割額の上書き設定　20150223
            txtKintoWarigakuCalc.IsOverWrite = htsc20x03Rows.KintoWarigakuKingakuKbn

            '均等割額 法人税割額[適用](txtKintoWarigaku)
            If Not htsc20x03Rows.IsKintoWarigakuKingakuTekiyouNull Then
                ' This amount allows one digit more than the others: its non-zero branch passes
                ' bounds 999999999999 and -999999999999, twelve digits each way, instead of
                ' eleven.
                If htsc20x03Rows.KintoWarigakuKingakuTekiyou = 0 Then
                    txtKintoWarigaku.Text = "0"
                Else
                    '         【2014年度】 税額計算書e-Tax対応        
                    txtKintoWarigaku.Value = DecimalUtil.CutDecimal(htsc20x03Rows.KintoWarigakuKingakuTekiyou, 999999999999D, -999999999999D)
                End If
            Else
                txtKintoWarigaku.Value = Nothing
            End If

            '【2015年度】 納付地方法人税額の追加
            '均等割額 法人住民税額(txtNofuShichosonZei)
            If Not htsc20x03Rows.IsShichousonminzeiNull Then
                If htsc20x03Rows.Shichousonminzei = 0 Then
                    txtNofuShichosonZei.Text = "0"
                Else
                    txtNofuShichosonZei.Value = DecimalUtil.CutDecimal(htsc20x03Rows.Shichousonminzei, 99999999999D, -99999999999D)
                End If
            Else
                txtNofuShichosonZei.Value = Nothing
            End If

            '均等割の課税標準となる従業者数 本店所在地事業所の従業者数に分割して申告する場合(txtJugyoshaSuTotal)
            If Not htsc20x03Rows.IsJimushoJigyoushoJugyoinTotalNull Then
                If htsc20x03Rows.JimushoJigyoushoJugyoinTotal = 0 Then
                    txtJugyoshaSuTotal.Text = "0"
                Else
                    ' Employee counts use bounds 9999999 and 0, so the lower bound is zero rather
                    ' than negative, unlike the tax amounts.
                    txtJugyoshaSuTotal.Value = DecimalUtil.CutDecimal(htsc20x03Rows.JimushoJigyoushoJugyoinTotal, 9999999D, 0)
                End If
            Else
                txtJugyoshaSuTotal.Value = Nothing
            End If

            '前事業年度期間.開始年月日(txtZenJigyoNendoFrom)
            If Not htsc20x03Rows.IsZennenFromNull Then
                ' A stored start date goes in through DBValue from the nullable NZennenFrom; a
                ' null date sets Value to DateTime.MinValue rather than Nothing, unlike the amount
                ' boxes. The end date below follows the same rule.
                txtZenJigyoNendoFrom.DBValue = htsc20x03Rows.NZennenFrom
            Else
                txtZenJigyoNendoFrom.Value = System.DateTime.MinValue
            End If

            '前事業年度期間.終了年月日(txtZenJigyoNendoTo)
            If Not htsc20x03Rows.IsZennenToNull Then
                txtZenJigyoNendoTo.DBValue = htsc20x03Rows.NZennenTo
            Else
                txtZenJigyoNendoTo.Value = System.DateTime.MinValue
            End If

            '中間申告期間From
            If Not HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsChukanCalcDateFromNull Then
                ' The interim period dates come from the first M_HtsBasicInfo row, not from the
                ' municipality row, so they are the same whichever municipality is selected; each
                ' is wrapped in a new DateTimeEx, and null sets Value to Nothing.
                txtShinkokuKikanFrom.Value = New DateTimeEx(HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ChukanCalcDateFrom)
            Else
                txtShinkokuKikanFrom.Value = Nothing
            End If

            '中間申告期間To
            If Not HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsChukanCalcDateToNull Then
                txtShinkokuKikanTo.Value = New DateTimeEx(HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ChukanCalcDateTo)
            Else
                txtShinkokuKikanTo.Value = Nothing
            End If

            '所得税の額の計算に関する明細書 別表６（６） 差引法人税額  前事業年度   明細 法人税額(前事業年度)(txtZennenMeisaiHojinzeiGakuKakko)
            If Not htsc20x03Rows.IsZennenMeisaiHojinzeiGakuKakkoNull Then
                ' txtShitoHitokuKin receives ZennenMeisaiHojinzeiGakuKakko here, and below
                ' txtHo15Jo4 receives ChoushuYuyogaku; the column and box names do not line up, so
                ' any change must follow these pairings as coded.
                If htsc20x03Rows.ZennenMeisaiHojinzeiGakuKakko = 0 Then
                    txtShitoHitokuKin.Text = "0"
                Else
                    txtShitoHitokuKin.Value = DecimalUtil.CutDecimal(htsc20x03Rows.ZennenMeisaiHojinzeiGakuKakko, 99999999999D, -99999999999D)
                End If
            Else
                txtShitoHitokuKin.Value = Nothing
            End If

            '所得税の額の計算に関する明細書 別表６（６）    法人税額の計算  前事業年度  明細 法人税額(前事業年度)(txtHo15Jo4)
            If Not htsc20x03Rows.IsChoushuYuyogakuNull Then
                If htsc20x03Rows.ChoushuYuyogaku = 0 Then
                    txtHo15Jo4.Text = "0"
                Else
                    txtHo15Jo4.Value = DecimalUtil.CutDecimal(htsc20x03Rows.ChoushuYuyogaku, 99999999999D, -99999999999D)
                End If
            Else
                txtHo15Jo4.Value = Nothing
            End If

            '中間納付、還付特例あり   [前年実績]法人税額(txtCalcHojinzei)
            If Not htsc20x03Rows.IsZennenMeisaiHojinzeiGakuNull Then
                If htsc20x03Rows.ZennenMeisaiHojinzeiGaku = 0 Then
                    txtCalcHojinzei.Text = "0"
                Else
                    txtCalcHojinzei.Value = DecimalUtil.CutDecimal(htsc20x03Rows.ZennenMeisaiHojinzeiGaku, 99999999999D, -99999999999D)
                End If
            Else
                txtCalcHojinzei.Value = Nothing
            End If

            '[前年実績]法人税割額  法人税割額(txtHojinzeiWarigaku)
            If Not htsc20x03Rows.IsZennenMeisaiHojinWarigakuNull Then
                If htsc20x03Rows.ZennenMeisaiHojinWarigaku = 0 Then
                    txtHojinzeiWarigaku.Text = "0"
                Else
                    txtHojinzeiWarigaku.Value = DecimalUtil.CutDecimal(htsc20x03Rows.ZennenMeisaiHojinWarigaku, 99999999999D, -99999999999D)
                End If
            Else
                txtHojinzeiWarigaku.Value = Nothing
            End If

            '所得税額の特別控除(txtZennenMeisaiShichosonTokuteiKifuKojo)
            SetNValue(txtZennenMeisaiShichosonTokuteiKifuKojo, htsc20x03Rows.NZennenMeisaiShichosonTokuteiKifuKojo)

            '外国源泉所得税額 当期中控除外国源泉所得税額(txtZennenMeisaiForeignShotokuKojoGaku)
            SetNValue(txtZennenMeisaiForeignShotokuKojoGaku, htsc20x03Rows.NZennenMeisaiForeignShotokuKojoGaku) '20100820

            '差引所得に対する法人税額 外国税額（別表六（二の二））
            If Not htsc20x03Rows.IsZennenMeisaiGaikokuKojoNull Then
                If htsc20x03Rows.ZennenMeisaiGaikokuKojo = 0 Then
                    txtGaikokuHojinKojo.Text = "0"
                Else
                    txtGaikokuHojinKojo.Value = DecimalUtil.CutDecimal(htsc20x03Rows.ZennenMeisaiGaikokuKojo, 99999999999D, -99999999999D)
                End If
            Else
                txtGaikokuHojinKojo.Value = Nothing
            End If

            '所得税額の控除額 課税留保金額 税額(txtKasoKeiriKojo)
            If Not htsc20x03Rows.IsZennenMeisaiKasouKeiriKojoNull Then
                If htsc20x03Rows.ZennenMeisaiKasouKeiriKojo = 0 Then
                    txtKasoKeiriKojo.Text = "0"
                Else
                    txtKasoKeiriKojo.Value = DecimalUtil.CutDecimal(htsc20x03Rows.ZennenMeisaiKasouKeiriKojo, 99999999999D, -99999999999D)
                End If
            Else
                txtKasoKeiriKojo.Value = Nothing
            End If

            '所得税額の控除額 外国税額控除額（別表六（八）） 外国税額（別表六（二の二））若しくは当期控除対象外国法人税額合計額(txtSozeiJoyakuKojo)
            If Not htsc20x03Rows.IsZennenMeisaiSozeiJouyakuNull Then
                If htsc20x03Rows.ZennenMeisaiSozeiJouyaku = 0 Then
                    txtSozeiJoyakuKojo.Text = "0"
                Else
                    txtSozeiJoyakuKojo.Value = DecimalUtil.CutDecimal(htsc20x03Rows.ZennenMeisaiSozeiJouyaku, 99999999999D, -99999999999D)
                End If
            Else
                txtSozeiJoyakuKojo.Value = Nothing
            End If

            '所得税額の控除額 税額控除額（別表六（六））  所得税額(txtZennenMeisaiNoufuHojinzeiKbn) '01810
            SetNValue(txtZennenMeisaiNoufuHojinzeiKbn, htsc20x03Rows.NZennenMeisaiNoufuHojinzei)
            ' Unlike the nearby amounts, this box takes its value through SetNValue from the
            ' nullable column and its override state straight from ZennenMeisaiNoufuHojinzeiKbn.
            txtZennenMeisaiNoufuHojinzeiKbn.IsOverWrite = htsc20x03Rows.ZennenMeisaiNoufuHojinzeiKbn

            '所得税額の控除額 [ロ]  準備金方式による繰入額 計  当期分 19-27(txtShitoHitokuKinWarigaku)
            If Not htsc20x03Rows.IsZennenMeisaiShitoHitokukinNull Then
                If htsc20x03Rows.ZennenMeisaiShitoHitokukin = 0 Then
                    txtShitoHitokuKinWarigaku.Text = "0"
                Else
                    txtShitoHitokuKinWarigaku.Value = DecimalUtil.CutDecimal(htsc20x03Rows.ZennenMeisaiShitoHitokukin, 99999999999D, -99999999999D)
                End If
            Else
                txtShitoHitokuKinWarigaku.Value = Nothing
            End If

            '所得税額の控除額 差引所得税額(txtSashihikiHojinzei)
            If Not htsc20x03Rows.IsZennenMeisaiSashihikiHojinzeiNull Then
                If htsc20x03Rows.ZennenMeisaiSashihikiHojinzei = 0 Then
                    txtSashihikiHojinzei.Text = "0"
                Else
                    txtSashihikiHojinzei.Value = DecimalUtil.CutDecimal(htsc20x03Rows.ZennenMeisaiSashihikiHojinzei, 99999999999D, -99999999999D)
                End If
            Else
                txtSashihikiHojinzei.Value = Nothing
            End If

            '納税地 電話番号 納税地市外局番(txtNozeichiTelShigai) 納税地 電話番号 納税地市内局番(txtNozeichiTelShinai)
            '納税地 電話番号 納税地番号(txtNozeichiTelBango)
            If htsc20x03Rows.IsNozeichiTelKbnNull Then
                ' A null NozeichiTelKbn is written back into the row as False, so the phone branch
                ' below, and anything that later saves the row, treats it as not overridden.
                htsc20x03Rows.NozeichiTelKbn = False
            End If

            '電話番号欄(txtTelNo)
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso TblHtsChihoBasicInfo.Item(0).AddressOutputKbn = "0" Then

                'e-Tax対応
                If TblHtsChihoBasicInfo.Item(0).HojinNozeichiTel2Kbn = False Then
                    ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応 
                    SetNValue(txtTelNo, TblCmmKomonsakiInfo(0).NTel1)
                Else
                    ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応 
                    SetNValue(txtTelNo, TblHtsChihoBasicInfo.Item(0).HojinNozeichiTel2)
                End If

            Else

                ' This branch runs when the cutover test above fails, that is, the fiscal year
                ' starts before the DateValue date or AddressOutputKbn is not "0". With
                ' NozeichiTelKbn False the phone number comes from the matching office record and
                ' IsOverWrite is cleared; with True it is rebuilt from the three stored phone
                ' parts and IsOverWrite is set.
                If htsc20x03Rows.NozeichiTelKbn = False Then
                    'DBの内容をテキスト欄に反映
                    Dim where As String = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID.ToString & " AND ShichosonCode = '" & shikuchosonCode & "'"
                    ' The filter limits M_HtsJigyoshoInfo to this office ID, NaibuID and the
                    ' municipality code taken from the selected row, so only offices in that
                    ' municipality are compared with the linked branch address.
                    Dim htsc20x03Row As DataRow()
                    ' 20220706 オンライン化DB変更対応
                    htsc20x03Row = HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Select(where)   '20140415 2013年度修正(No.262)の追加改造で追加（削除したのは20111110）
                    ' An office row matches when its prefecture, municipality and address,
                    ' joined with the first two trimmed at the end, agree with the stored
                    ' linked branch address over the first 6 * 8 = 48 positions taken by
                    ' MidB2. Only the first match supplies the phone number. If no row
                    ' matches, txtTelNo is left empty.
                    txtTelNo.DBValue = ""
                    For Each row As DataRow In htsc20x03Row
                        '事業所（連動）をテキスト欄に反映
                        If htsc20x03Rows.ShitenAddressJigyosyoRendo = MidB2(NStr(row.Item("Todoufuken")).TrimEnd + NStr(row.Item("Shichoson")).TrimEnd + NStr(row.Item("Address")), 1, 6 * 8).Value Then
                            ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応 
                            SetNValue(txtTelNo, row("Tel"))
                            Exit For
                        End If
                    Next
                    'e-Tax対応
                    txtTelNo.IsOverWrite = False

                Else

                    ' If at least one of the three parts is non-null they are joined with hyphens
                    ' and passed to FormatTel; for example "012", "345" and "6789" give
                    ' "012-345-6789" before formatting. When all three are null the box is cleared
                    ' to an empty string.
                    If (htsc20x03Rows.IsNozeichiTelShigaiNull = False OrElse
                            htsc20x03Rows.IsNozeichiTelShinaiNull = False) OrElse
                            htsc20x03Rows.IsNozeichiTelBangoNull = False Then
                        txtTelNo.DBValue = FormatTel(htsc20x03Rows.NozeichiTelShigai + "-" + htsc20x03Rows.NozeichiTelShinai + "-" + htsc20x03Rows.NozeichiTelBango)  'e-Tax対応
                    Else
                        txtTelNo.DBValue = ""
                    End If

                    '納税地 電話番号 上書き設定
                    txtTelNo.IsOverWrite = True                                                                                                                'e-Tax対応

                End If
            End If

            '本店所在地事業所の従業者数(txtJugyoshaSu1)
            If Not htsc20x03Rows.IsJimushoJigyoushoJugyoin1Null Then
                ' Head-office and branch employee counts use the same 0 to 9999999 bounds as the
                ' total above.
                If htsc20x03Rows.JimushoJigyoushoJugyoin1 = 0 Then
                    txtJugyoshaSu1.Text = "0"
                Else
                    txtJugyoshaSu1.Value = DecimalUtil.CutDecimal(htsc20x03Rows.JimushoJigyoushoJugyoin1, 9999999D, 0)
                End If
            Else
                txtJugyoshaSu1.Value = Nothing
            End If

            ': 支店の従業者数(txtJugyoshaSu2)
            If Not htsc20x03Rows.IsJimushoJigyoushoJugyoin2Null Then
                If htsc20x03Rows.JimushoJigyoushoJugyoin2 = 0 Then
                    txtJugyoshaSu2.Text = "0"
                Else
                    txtJugyoshaSu2.Value = DecimalUtil.CutDecimal(htsc20x03Rows.JimushoJigyoushoJugyoin2, 9999999D, 0)
                End If
            Else
                txtJugyoshaSu2.Value = Nothing
            End If

            '支店所在地 事業所（連動）
            '支店所在地 事業所
            '----------------------------------上書き処理-----------------------------------             ＜＜--
            If htsc20x03Rows.IsShitenAddressKbnNull Then
                ' A null ShitenAddressKbn is stored as False in the row first, so the branch test
                ' below never reads a null flag.
                htsc20x03Rows.ShitenAddressKbn = False
            End If
            ' False means linked mode: the box shows ShitenAddressJigyosyoRendo, or empty when
            ' that is null, and IsOverWrite is cleared. True means override mode: the stored
            ' ShitenAddress is shown and IsOverWrite is set.
            If htsc20x03Rows.ShitenAddressKbn = False Then
                '連動データを設定
                If Not htsc20x03Rows.IsShitenAddressJigyosyoRendoNull Then
                    txtShozaichi1.Text = htsc20x03Rows.ShitenAddressJigyosyoRendo
                Else
                    txtShozaichi1.Text = ""
                End If
                'e-Tax対応
                txtShozaichi1.IsOverWrite = False
            Else
                'DBの値を設定

                'DBがnothingで連動データがある場合
                '保存するために連動データを入れる
                If htsc20x03Rows.IsShitenAddressNull Then
                    If Not htsc20x03Rows.IsShitenAddressJigyosyoRendoNull Then
                        txtShozaichi1.Text = htsc20x03Rows.ShitenAddressJigyosyoRendo
                        ' With override on but nothing stored, the linked address is shown and
                        ' also copied into ShitenAddress. For example a null ShitenAddress and a
                        ' linked value "A" leave both the box and the row holding "A", so the row
                        ' no longer has a null here.
                        htsc20x03Rows.ShitenAddress = txtShozaichi1.Text
                    Else
                        txtShozaichi1.Text = ""
                    End If
                Else
                    txtShozaichi1.Text = htsc20x03Rows.ShitenAddress
                End If
                txtShozaichi1.IsOverWrite = True                                                                                                                  'e-Tax対応
            End If
            '----------------------------------上書き処理-----------------------------------             ＜＜--


            ' 事業所(txtHojinNozeichiAddress2)
            If TblHtsChihoBasicInfo.Item(0).HojinNozeichiAddress2Kbn = False Then
                ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応 
                SetNValue(txtHojinNozeichiAddress2, TblCmmKomonsakiInfo(0).Address1 + TblCmmKomonsakiInfo(0).Address2)
            Else
                ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応 
                SetNValue(txtHojinNozeichiAddress2, TblHtsChihoBasicInfo.Item(0).NHojinNozeichiAddress2)
            End If


            '---------------------------------- ＞＞-- '20120216 IF文内記述のままでは本店のデータ欄に何も入らない
            If htsc20x03Rows.IsHontenAddressKbnNull Then
                ' The flag default sits outside the date test below, so the row's HontenAddressKbn
                ' becomes False even in the case where the head-office box is disabled and the
                ' flag is never read.
                htsc20x03Rows.HontenAddressKbn = False
            End If

            '本店所在地のテキストの入力制御
            If DateTime.Compare(DateValue("2025/04/01"), UserContext.Komonsaki.FromJigyoNendo) <= 0 AndAlso
                    htsc20x03Rows.ShitenAddressJigyosyoRendo = htsc20x03Rows.HontenAddressJigyosyoRendo Then

                ' From the DateValue cutover onward, when the branch and head-office linked
                ' addresses are equal, the box is enabled and then disabled, so it ends disabled
                ' with TextState.NotSet, and its value is cleared to DBNull. In this case
                ' HontenAddressKbn is not consulted.
                SetEnable(txtShozaichi2, True, UIUtil.TextState.NotSet)

                SetEnable(txtShozaichi2, False, UIUtil.TextState.NotSet)

                ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応 
                txtShozaichi2.DBValue = DBNull.Value
            Else

                ' In every other case the box is enabled as Required and then filled by the same
                ' linked-versus-override rule as the branch address, using HontenAddressKbn,
                ' HontenAddressJigyosyoRendo and HontenAddress.
                SetEnable(txtShozaichi2, True, UIUtil.TextState.Required)                          'e-Tax対応

                '----------------------------------上書き処理-----------------------------------             ＜＜--
                If htsc20x03Rows.HontenAddressKbn = False Then
                    '連動データを設定
                    If Not htsc20x03Rows.IsHontenAddressJigyosyoRendoNull Then
                        txtShozaichi2.Text = htsc20x03Rows.HontenAddressJigyosyoRendo
                    Else
                        txtShozaichi2.Text = ""
                    End If
                    'e-Tax対応
                    txtShozaichi2.IsOverWrite = False
                Else
                    'DBの値を設定

                    'DBがnothingで連動データがある場合
                    '保存するために連動データを入れる
                    If htsc20x03Rows.IsHontenAddressNull Then
                        If Not htsc20x03Rows.IsHontenAddressJigyosyoRendoNull Then
                            txtShozaichi2.Text = htsc20x03Rows.HontenAddressJigyosyoRendo
                            ' As with the branch address, an empty override column is filled from
                            ' the linked value so the row holds what the box shows.
                            htsc20x03Rows.HontenAddress = txtShozaichi2.Text
                        Else
                            txtShozaichi2.Text = ""
                        End If
                    Else
                        txtShozaichi2.Text = htsc20x03Rows.HontenAddress
                    End If
                    txtShozaichi2.IsOverWrite = True
                End If
                '----------------------------------上書き処理-----------------------------------             ＜＜--
            End If

            '本店所在地の提出者名称初期化
            '---------------------------------- ＞＞--
            If htsc20x03Rows.IsJimushoJigyoushoName1KbnNull Then
                htsc20x03Rows.JimushoJigyoushoName1Kbn = False
            End If
            ' The first office name repeats the branch-address rule: a null flag becomes False,
            ' False shows JimushoJigyoushoName1JigyosyoRendo with IsOverWrite off, and True shows
            ' the stored name, falling back to the linked name and writing it into the row when
            ' the stored name is null.
            If htsc20x03Rows.JimushoJigyoushoName1Kbn = False Then
                '連動データを設定
                If Not htsc20x03Rows.IsJimushoJigyoushoName1JigyosyoRendoNull Then
                    txtJimushoMeisho1.Text = htsc20x03Rows.JimushoJigyoushoName1JigyosyoRendo
                Else
                    txtJimushoMeisho1.Text = ""
                End If
                txtJimushoMeisho1.IsOverWrite = False
            Else
                'DBの値を設定

                'DBがnothingで連動データがある場合
                '保存するために連動データを入れる
                If htsc20x03Rows.IsJimushoJigyoushoName1Null Then
                    If Not htsc20x03Rows.IsJimushoJigyoushoName1JigyosyoRendoNull Then
                        txtJimushoMeisho1.Text = htsc20x03Rows.JimushoJigyoushoName1JigyosyoRendo
                        htsc20x03Rows.JimushoJigyoushoName1 = txtJimushoMeisho1.Text
                    Else
                        txtJimushoMeisho1.Text = ""
                    End If
                Else
                    txtJimushoMeisho1.Text = htsc20x03Rows.JimushoJigyoushoName1
                End If
                txtJimushoMeisho1.IsOverWrite = True
            End If
            '---------------------------------- ＞＞-- 20120216

            '支店の提出者名称初期化
            If htsc20x03Rows.IsJimushoJigyoushoName2KbnNull Then
                htsc20x03Rows.JimushoJigyoushoName2Kbn = False
            End If
            ' Same rule for the second office name, using the JimushoJigyoushoName2 columns and
            ' txtJimushoMeisho2.
            If htsc20x03Rows.JimushoJigyoushoName2Kbn = False Then
                '連動データを設定
                If Not htsc20x03Rows.IsJimushoJigyoushoName2JigyosyoRendoNull Then
                    txtJimushoMeisho2.Text = htsc20x03Rows.JimushoJigyoushoName2JigyosyoRendo
                Else
                    txtJimushoMeisho2.Text = ""
                End If
                txtJimushoMeisho2.IsOverWrite = False
            Else
                'DBの値を設定

                'DBがnothingで連動データがある場合
                '保存するために連動データを入れる
                If htsc20x03Rows.IsJimushoJigyoushoName2Null Then
                    If Not htsc20x03Rows.IsJimushoJigyoushoName2JigyosyoRendoNull Then
                        txtJimushoMeisho2.Text = htsc20x03Rows.JimushoJigyoushoName2JigyosyoRendo
                        htsc20x03Rows.JimushoJigyoushoName2 = txtJimushoMeisho2.Text
                    Else
                        txtJimushoMeisho2.Text = ""
                    End If
                Else
                    txtJimushoMeisho2.Text = htsc20x03Rows.JimushoJigyoushoName2
                End If
                txtJimushoMeisho2.IsOverWrite = True
            End If
            '20120214 ここまで

            '本事業所所在地
            If htsc20x03Rows.IsJimushoJigyoushoAddress1KbnNull Then
                htsc20x03Rows.JimushoJigyoushoAddress1Kbn = False
            End If
            ' Same rule for the first office location, using the JimushoJigyoushoAddress1 columns
            ' and txtJimushoShozaichi1.
            If htsc20x03Rows.JimushoJigyoushoAddress1Kbn = False Then
                '連動データを設定
                If Not htsc20x03Rows.IsJimushoJigyoushoAddress1JigyosyoRendoNull Then
                    txtJimushoShozaichi1.Text = htsc20x03Rows.JimushoJigyoushoAddress1JigyosyoRendo
                Else
                    txtJimushoShozaichi1.Text = ""
                End If
                txtJimushoShozaichi1.IsOverWrite = False
            Else
                'DBの値を設定

                'DBがnothingで連動データがある場合
                '保存するために連動データを入れる
                If htsc20x03Rows.IsJimushoJigyoushoAddress1Null Then
                    If Not htsc20x03Rows.IsJimushoJigyoushoAddress1JigyosyoRendoNull Then
                        txtJimushoShozaichi1.Text = htsc20x03Rows.JimushoJigyoushoAddress1JigyosyoRendo
                        htsc20x03Rows.JimushoJigyoushoAddress1 = txtJimushoShozaichi1.Text
                    Else
                        txtJimushoShozaichi1.Text = ""
                    End If
                Else
                    txtJimushoShozaichi1.Text = htsc20x03Rows.JimushoJigyoushoAddress1
                End If
                txtJimushoShozaichi1.IsOverWrite = True
            End If


            '支店所在地
            If htsc20x03Rows.IsJimushoJigyoushoAddress2KbnNull Then
                htsc20x03Rows.JimushoJigyoushoAddress2Kbn = False
            End If
            ' Same rule for the second office location, using the JimushoJigyoushoAddress2 columns
            ' and txtJimushoShozaichi2.
            If htsc20x03Rows.JimushoJigyoushoAddress2Kbn = False Then
                '連動データを設定
                If Not htsc20x03Rows.IsJimushoJigyoushoAddress2JigyosyoRendoNull Then
                    txtJimushoShozaichi2.Text = htsc20x03Rows.JimushoJigyoushoAddress2JigyosyoRendo
                Else
                    txtJimushoShozaichi2.Text = ""
                End If
                txtJimushoShozaichi2.IsOverWrite = False
            Else
                'DBの値を設定

                'DBがnothingで連動データがある場合
                '保存するために連動データを入れる
                If htsc20x03Rows.IsJimushoJigyoushoAddress2Null Then
                    If Not htsc20x03Rows.IsJimushoJigyoushoAddress2JigyosyoRendoNull Then
                        txtJimushoShozaichi2.Text = htsc20x03Rows.JimushoJigyoushoAddress2JigyosyoRendo
                        htsc20x03Rows.JimushoJigyoushoAddress2 = txtJimushoShozaichi2.Text
                    Else
                        txtJimushoShozaichi2.Text = ""
                    End If
                Else
                    txtJimushoShozaichi2.Text = htsc20x03Rows.JimushoJigyoushoAddress2
                End If
                txtJimushoShozaichi2.IsOverWrite = True
            End If

            '前期の貸借対照表 株式数上書き区分
            If HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsZenkiShisanOverKbnNull Then
                ' The override flag for the previous-term balance figures lives on the first
                ' M_HtsBasicInfo row, not on the municipality row; a null flag is written back
                ' there as False.
                HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanOverKbn = False
            End If

            '前期の貸借対照表 資本金等の額 当期の（別表五（一））
            If HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanOverKbn = False Then
                'ベースの連動情報を表示するモード

                '資本金上書き設定
                If Not HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).IsShihonkinNull Then
                    ' In linked mode the capital amount comes from the first CmmKomonsakiInfo
                    ' row's Shihonkin. A zero capital leaves the box empty, the same as null,
                    ' unlike most amounts in this method, which show "0" for zero.
                    If HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin = 0 Then
                        txtShihonShutsushiKingaku1.Value = Nothing
                    Else
                        txtShihonShutsushiKingaku1.Value = DecimalUtil.CutDecimal(HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin, 99999999999D, -99999999999D)
                    End If
                Else
                    txtShihonShutsushiKingaku1.Value = Nothing
                End If

                txtShihonShutsushiKingaku1.IsOverWrite = False
            Else
                'DBの値を設定するモード
                '貸借対象表　20131212
                If HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsZenkiShisanOverNull Then
                    ' In override mode a null ZenkiShisanOver is replaced by 0 in the basic info
                    ' row; a stored zero leaves the box empty and any other value goes through
                    ' CutDecimal with the eleven-digit bounds. IsOverWrite is set afterwards in
                    ' every override case.
                    HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanOver = 0
                ElseIf HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanOver = 0 Then


                    txtShihonShutsushiKingaku1.Value = Nothing
                Else
                    ' 2022 オンライン化DB変更対応
                    txtShihonShutsushiKingaku1.Value = DecimalUtil.CutDecimal(HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanOver, 99999999999D, -99999999999D)

                End If
                txtShihonShutsushiKingaku1.IsOverWrite = True

            End If


            '前期の貸借対照表 資本金等の額 差引に下の項目以外のもの[2]（別表五（一））
            If Not HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsZenkiShisanUnderNull Then
                ' These previous-term figures come from the first M_HtsBasicInfo row and have no
                ' override flag of their own; they use the usual null, zero and CutDecimal
                ' pattern.
                If HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanUnder = 0 Then
                    txtShihonShutsushiKingaku2.Text = "0"
                Else
                    txtShihonShutsushiKingaku2.Value = DecimalUtil.CutDecimal(HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanUnder, 99999999999D, -99999999999D)
                End If
            Else
                txtShihonShutsushiKingaku2.Value = Nothing
            End If

            '前期の貸借対照表 資本金等の額 本年積立金額 金額（別表五（二の二））
            If Not HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsZenkiShisanTsumitateNull Then
                If HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanTsumitate = 0 Then
                    txtShihonTsumitateKingaku.Text = "0"
                Else
                    txtShihonTsumitateKingaku.Value = DecimalUtil.CutDecimal(HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanTsumitate, 99999999999D, -99999999999D)
                End If
            Else
                txtShihonTsumitateKingaku.Value = Nothing
            End If

            '前期の貸借対照表 資本金等の額 計（別表五（二の二））
            If Not HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsZenkiShisanTotalNull Then
                If HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanTotal = 0 Then
                    txtKimatsuShihonGokei.Text = "0"
                Else
                    txtKimatsuShihonGokei.Value = DecimalUtil.CutDecimal(HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanTotal, 99999999999D, -99999999999D)
                End If
            Else
                txtKimatsuShihonGokei.Value = Nothing
            End If

            'サマリ情報の以下のtextに設定する　20150427

            '提出事業所確認タブ '[期首資本金等の額 1]  資本金等の額の計算に関する明細書 1 資本金等の額 差引に下の項目以外のもの[3]  期首現在資本金等の額
            If Not HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).IsShihonkinNull Then
                ' The header boxes on the office-confirmation tab repeat values already used
                ' above: Shihonkin here, then ZenkiShisanUnder and ZenkiShisanTotal. Unlike
                ' txtShihonShutsushiKingaku1, this header shows "0" for a zero Shihonkin and does
                ' not look at ZenkiShisanOverKbn.
                If HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin = 0 Then
                    txtHeadZenKimatsuShihonKingaku1.Text = "0"
                Else
                    txtHeadZenKimatsuShihonKingaku1.Value = DecimalUtil.CutDecimal(HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin, 99999999999D, -99999999999D)
                End If
            Else
                txtHeadZenKimatsuShihonKingaku1.Value = Nothing
            End If

            ' 提出事業所確認タブ　期首資本 2,3
            If Not HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsZenkiShisanUnderNull Then
                If HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanUnder = 0 Then
                    txtHeadZenKimatsuShihonKingaku2.Text = "0"
                Else
                    txtHeadZenKimatsuShihonKingaku2.Value = DecimalUtil.CutDecimal(HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanUnder, 99999999999D, -99999999999D)
                End If
            Else
                txtHeadZenKimatsuShihonKingaku2.Value = Nothing
            End If

            ' ---------------------------------
            ' 前期末資本金・資本剰余金の額の計　前期の貸借対照表 のデータを表示する
            ' ---------------------------------
            SetNValue(txtZenKimatsuShihonGassan, HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).NZenKimatsuShihonGassan)

            ' 提出事業所確認タブ　期首資本金等の額
            If Not HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsZenkiShisanTotalNull Then
                If HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanTotal = 0 Then
                    txtHeadZenKimatsuKobetsuShihonKingaku.Text = "0"
                Else
                    txtHeadZenKimatsuKobetsuShihonKingaku.Value = DecimalUtil.CutDecimal(HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiShisanTotal, 99999999999D, -99999999999D)
                End If
            Else
                txtHeadZenKimatsuKobetsuShihonKingaku.Value = Nothing

            End If


            '中間申告期間(txtShinkokuFrom)
            If Not HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).IsFromJigyoNendoNull Then
                ' The null checks use FromJigyoNendo and ToJigyoNendo on the first
                ' CmmKomonsakiInfo row, while the values shown come from UserContext.Komonsaki and
                ' are cast to DateTimeEx.
                txtShinkokuFrom.Value = CType(UserContext.Komonsaki.FromJigyoNendo, DateTimeEx)
            Else
                txtShinkokuFrom.Value = Nothing
            End If
            '中間申告期間(txtShinkokuTo)
            If Not HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).IsToJigyoNendoNull Then
                txtShinkokuTo.Value = CType(UserContext.Komonsaki.ToJigyoNendo, DateTimeEx)
            Else
                txtShinkokuTo.Value = Nothing
            End If

            '事業所名称上書き設定 20201005
            txtJimushoName.IsOverWrite = htsc20x03Rows.HtsJimushoNameKbn       ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応 
            ' The name box's override state is copied from HtsJimushoNameKbn first and then read
            ' back: False takes the office name from FwkKomonsakiUtil for the current UserContext,
            ' True takes the stored HtsJimushoName.
            If txtJimushoName.IsOverWrite = False Then
                SetNValue(txtJimushoName, FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext))    ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
            ElseIf txtJimushoName.IsOverWrite = True Then
                SetNValue(txtJimushoName, htsc20x03Rows.HtsJimushoName)     ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
            End If

            '納税管理人上書き設定 20201007
            txtKanyoZeirishi.IsOverWrite = htsc20x03Rows.KanyoZeirishiNameKbn  ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応 
            ' Same two-way rule for txtKanyoZeirishi: KanyoZeirishiNameKbn sets IsOverWrite, False
            ' takes the name from FwkKomonsakiUtil, True takes the stored KanyoZeirishiName.
            If txtKanyoZeirishi.IsOverWrite = False Then
                SetNValue(txtKanyoZeirishi, FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext))   ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
            ElseIf txtKanyoZeirishi.IsOverWrite = True Then
                SetNValue(txtKanyoZeirishi, htsc20x03Rows.KanyoZeirishiName)     ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
            End If

            '納税管理人電話番号上書き設定 20201007
            Dim m_CmmKomonsakiInfoData As CmmKomonsakiInfoData.M_CmmKomonsakiInfoDataTable = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo
            If htsc20x03Rows.IsKanyoZeirishiTelKbnNull Then
                ' The tel flag is defaulted to False in the row; False shows the tel from the
                ' first CmmKomonsakiInfo row and True shows the row's stored tel, and unlike the
                ' address fields nothing is copied back when the stored tel is null.
                htsc20x03Rows.KanyoZeirishiTelKbn = False
            End If
            If htsc20x03Rows.KanyoZeirishiTelKbn = False Then
                SetNValue(txtKanyoZeirishiTel, m_CmmKomonsakiInfoData(0).NKanyoZeirishiTel)             ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                txtKanyoZeirishiTel.IsOverWrite = False
            Else
                SetNValue(txtKanyoZeirishiTel, htsc20x03Rows.NKanyoZeirishiTel)     ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                txtKanyoZeirishiTel.IsOverWrite = True
            End If

            '事業内容上書き設定 20201006
            If htsc20x03Rows.IsJigyoShumokuKbnNull Then
                htsc20x03Rows.JigyoShumokuKbn = False
            End If

            If htsc20x03Rows.JigyoShumokuKbn = False Then
                txtJugyoShumoku.Text = m_CmmKomonsakiInfoData(0).JigyoShumoku    ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                txtJugyoShumoku.IsOverWrite = False
            Else

                ' In override mode a null stored JigyoShumoku is first filled from
                ' CmmKomonsakiInfo, so the box and the row end with the same text; in linked mode
                ' the row's column is left untouched.
                If htsc20x03Rows.IsJigyoShumokuNull Then
                    htsc20x03Rows.JigyoShumoku = m_CmmKomonsakiInfoData(0).JigyoShumoku
                End If

                txtJugyoShumoku.Text = htsc20x03Rows.JigyoShumoku
                txtJugyoShumoku.IsOverWrite = True
            End If

            '納税者(法人)フリガナの上書き  20201007
            If htsc20x03Rows.IsHojinFuriganaKbnNull Then
                htsc20x03Rows.HojinFuriganaKbn = False
            End If
            If htsc20x03Rows.HojinFuriganaKbn = False Then
                txtHojinFurigana.Text = m_CmmKomonsakiInfoData(0).KomonsakiNameFurigana   ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                txtHojinFurigana.IsOverWrite = False
            Else

                ' The furigana, company name, representative furigana and representative name
                ' below all follow this same pattern: default the flag to False, show the
                ' CmmKomonsakiInfo value in linked mode, and in override mode fill a null stored
                ' column from CmmKomonsakiInfo before showing it.
                If htsc20x03Rows.IsHojinFuriganaNull Then
                    htsc20x03Rows.HojinFurigana = m_CmmKomonsakiInfoData(0).KomonsakiNameFurigana    ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                End If

                txtHojinFurigana.Text = htsc20x03Rows.HojinFurigana
                txtHojinFurigana.IsOverWrite = True
            End If

            '納税者(法人)名称の上書き　20201007
            If htsc20x03Rows.IsHojinNameKbnNull Then
                htsc20x03Rows.HojinNameKbn = False
            End If
            If htsc20x03Rows.HojinNameKbn = False Then
                txtHojinName.Text = m_CmmKomonsakiInfoData(0).KomonsakiName  ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                txtHojinName.IsOverWrite = False
            Else

                If htsc20x03Rows.IsHojinNameNull Then
                    htsc20x03Rows.HojinName = m_CmmKomonsakiInfoData(0).KomonsakiName  ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                End If

                txtHojinName.Text = htsc20x03Rows.HojinName
                txtHojinName.IsOverWrite = True
            End If

            '代表者フリガナの上書き　20201007
            If htsc20x03Rows.IsDaihyoshaFuriganaKbnNull Then
                htsc20x03Rows.DaihyoshaFuriganaKbn = False
            End If
            If htsc20x03Rows.DaihyoshaFuriganaKbn = False Then
                txtDaihyoFrigana.Text = m_CmmKomonsakiInfoData(0).DaihyoshaNameFurigana  ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                txtDaihyoFrigana.IsOverWrite = False
            Else

                If htsc20x03Rows.IsDaihyoshaFuriganaNull Then
                    htsc20x03Rows.DaihyoshaFurigana = m_CmmKomonsakiInfoData(0).DaihyoshaNameFurigana  ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                End If

                txtDaihyoFrigana.Text = htsc20x03Rows.DaihyoshaFurigana
                txtDaihyoFrigana.IsOverWrite = True
            End If

            '代表者名の上書き　20201007
            If htsc20x03Rows.IsDaihyoshaNameKbnNull Then
                htsc20x03Rows.DaihyoshaNameKbn = False
            End If
            If htsc20x03Rows.DaihyoshaNameKbn = False Then
                txtDaihyoName.Text = m_CmmKomonsakiInfoData(0).DaihyoshaName   ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                txtDaihyoName.IsOverWrite = False
            Else

                If htsc20x03Rows.IsDaihyoshaNameNull Then
                    htsc20x03Rows.DaihyoshaName = m_CmmKomonsakiInfoData(0).DaihyoshaName   ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                End If

                txtDaihyoName.Text = htsc20x03Rows.DaihyoshaName
                txtDaihyoName.IsOverWrite = True
            End If

            Dim keiriTantoshaTable = HtsShinkokushoYoteiInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha
            '経理担当者の上書き設定
            If htsc20x03Rows.IsKeiriSekininshaNameKbnNull Then
                htsc20x03Rows.KeiriSekininshaNameKbn = False
            End If
            '経理責任者のデータのNothingをチェック追加
            '経理担当者の上書きチェック
            If htsc20x03Rows.KeiriSekininshaNameKbn = False Then
                ' Rows.Count is checked before reading keiriTantoshaTable(0), so a client with no
                ' row in M_CmmKomonsakiKeiriTantosha gets an empty box instead of an index error.
                ' Only the first row is used when there are several.
                If HtsShinkokushoYoteiInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Rows.Count > 0 Then
                    SetNValue(txtKeiriSekininshaName, keiriTantoshaTable(0).NKeiriTantoshaName)  ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                Else
                    txtKeiriSekininshaName.Text = String.Empty
                End If
                txtKeiriSekininshaName.IsOverWrite = False
            Else
                If htsc20x03Rows.IsKeiriSekininshaNameNull Then
                    If HtsShinkokushoYoteiInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Rows.Count > 0 Then
                        SetNValue(txtKeiriSekininshaName, keiriTantoshaTable(0).NKeiriTantoshaName)  ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                        ' The name just shown is written back into KeiriSekininshaName only when
                        ' the person table has a row; with no row the stored name stays null and
                        ' the box is set empty.
                        htsc20x03Rows.KeiriSekininshaName = txtKeiriSekininshaName.Text
                    Else
                        txtKeiriSekininshaName.Text = String.Empty
                    End If
                Else
                    txtKeiriSekininshaName.Text = htsc20x03Rows.KeiriSekininshaName
                End If
                txtKeiriSekininshaName.IsOverWrite = True
            End If

            '経理担当者フリガナの上書きチェック
            If htsc20x03Rows.KeiriSekininshaFuriganaKbn = False Then
                ' The furigana flag is read without a null default; in linked mode it takes the
                ' first person row's furigana when the table has one, else an empty string.
                If HtsShinkokushoYoteiInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Rows.Count > 0 Then
                    SetNValue(txtKeiriSekininshaFurigana, keiriTantoshaTable(0).NKeiriTantoshaNameFurigana)  ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                Else
                    txtKeiriSekininshaFurigana.Text = String.Empty
                End If
                txtKeiriSekininshaFurigana.IsOverWrite = False
            Else
                ' Override mode shows the stored furigana via SetNValue and is the only branch
                ' here that sets ReadOnly to False; linked mode leaves ReadOnly as it was.
                SetNValue(txtKeiriSekininshaFurigana, htsc20x03Rows.NKeiriSekininshaFurigana)   ' 2022 オンライン化対応(DE-0022_1)に伴う疎通確認 No.1(1).xls No.504対応
                txtKeiriSekininshaFurigana.IsOverWrite = True
                txtKeiriSekininshaFurigana.ReadOnly = False
            End If

        End If
    End Sub
#End Region
End Class
#End Region
