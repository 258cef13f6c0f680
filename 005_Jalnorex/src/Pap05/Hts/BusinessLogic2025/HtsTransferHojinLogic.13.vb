' Resets the copy-destination tables in a HtsTransferHojinLogicResultData so that records copied
' forward start a new period with current-period entries blanked, running totals rolled forward,
' and derived dates and codes recomputed. Each Clear method works on one table. Most reset only
' the first row, the detail-table methods loop over every row, and the WB methods pass the whole
' data set to InitializeWordProcesserNewRow. The methods read class-level members such as the
' Komon and NewKomon period bounds, KbnTransferShijiHojin, JigyoNendoTsukiRoundUp,
' mBeforeTransData, MyUserContext.JimushoID and NewNaibuID. ClearHtsB16x10Meisai also rolls its
' numbered detail rows up by one through two private helpers, and the order of its passes matters.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.Data2025
Namespace Pap05.Hts.BusinessLogic2025
    Partial Public Class HtsTransferHojinLogic

#Region "　▽　　プロパティ　　▽　"
#End Region
#Region "　▽　　HtsBasicInfo　　▽　"
        ''' <summary>
        ''' コピー先 初期化処理(HtsBasicInfo 基本情報)
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsBasicInfo(ByVal transdata As HtsTransferHojinLogicResultData)
            ' Only the first row is reset. An empty table leaves nothing to do, and the guard
            ' keeps the index 0 access below from throwing on an empty typed table.
            If 0 = transdata.HtsBasicInfoData.M_HtsBasicInfo.Count Then
                Exit Sub
            End If

            Dim HtsBasicInfo As HtsBasicInfoData.M_HtsBasicInfoRow

            ' Row 0 is a reference to the row inside transdata, so every assignment below changes
            ' the result data in place.
            HtsBasicInfo = transdata.HtsBasicInfoData.M_HtsBasicInfo(0)

            ' jigyoNendo holds Komon's period end and is the base for both interim-period
            ' calculations below. The confirmed payment deadline further down uses NewKomon's
            ' period end instead.
            Dim jigyoNendo As DateTime = Komon.ToJigyoNendo

            ' 申告区分
            If KbnTransferShijiHojin = False Then
                ' －
                HtsBasicInfo.ShinkokuKbn = "0"
            Else
                ' ShinkokuKbn is "0" when the transfer flag is off or the corporation is
                ' SeisanKbnKaisan or SeisanKbnSeisan. It is "2" when the flag is on and the
                ' corporation is SeisanKbnNashi. Any other SeisanHojinKbn value matches neither
                ' branch and leaves the copied code untouched.
                If HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnKaisan) OrElse HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnSeisan) Then
                    ' 連結親・子法人、連結骨格以外の場合
                    HtsBasicInfo.ShinkokuKbn = "0"
                ElseIf HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnNashi) Then
                    HtsBasicInfo.ShinkokuKbn = "2"
                End If
            End If

            ' 中間算出期間FROM
            If KbnTransferShijiHojin = False Then
                ' ー
                HtsBasicInfo.SetChukanCalcDateFromNull()
            Else
                ' The interim period FROM and TO follow the same three-way choice as ShinkokuKbn.
                ' They are filled in only when the transfer flag is on and the corporation is
                ' SeisanKbnNashi. Otherwise they are nulled, or kept as copied for an unmatched
                ' SeisanHojinKbn.
                If HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnKaisan) OrElse HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnSeisan) Then
                    ' 連結親・子法人、連結骨格以外の場合
                    HtsBasicInfo.SetChukanCalcDateFromNull()
                ElseIf HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnNashi) Then
                    ' FROM and TO come from two separate JigyoNendoCalc calls with identical
                    ' arguments (Komon's period end and 6). FromJigyoNendo is taken from one
                    ' result and ToJigyoNendo from the other.
                    HtsBasicInfo.ChukanCalcDateFrom = TsukisuUtil.JigyoNendoCalc(jigyoNendo, 6).FromJigyoNendo
                End If
            End If

            ' 中間算出期間TO
            If KbnTransferShijiHojin = False Then
                ' ー
                HtsBasicInfo.SetChukanCalcDateToNull()
            Else
                If HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnKaisan) OrElse HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnSeisan) Then
                    ' 連結親・子法人、連結骨格以外の場合
                    HtsBasicInfo.SetChukanCalcDateToNull()
                ElseIf HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnNashi) Then
                    ' The ChukanCalcDateTo value set here is read again when the interim payment
                    ' deadline is derived, so this block must stay before that step.
                    HtsBasicInfo.ChukanCalcDateTo = TsukisuUtil.JigyoNendoCalc(jigyoNendo, 6).ToJigyoNendo
                End If
            End If

            '前期欠損金額
            If HtsBasicInfo.HojinKbn.Equals(HojinKbnFutsu) OrElse HtsBasicInfo.HojinKbn.Equals(HojinKbnIryo) Then
                ' The prior-period amount applies only to HojinKbnFutsu and HojinKbnIryo
                ' corporations that are SeisanKbnNashi. The non-zero check on
                ' JigyoNendoTsukiRoundUp keeps the division below from getting a zero divisor.
                ' Every other combination nulls the field.
                If HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnNashi) AndAlso JigyoNendoTsukiRoundUp <> 0 Then
                    ' Takes the first HtsB01 row of the previous transfer data and subtracts
                    ' KazeiTochiRiekiZei and HojinZeiTotalSoto from SashihikiShotokuZei. It
                    ' divides the result by JigyoNendoTsukiRoundUp through Math.Divide (with an
                    ' extra argument of 10), passes it through Math.RoundDown with 0, and
                    ' multiplies by 6. Example: 1,500,000 - 200,000 - 100,000 = 1,200,000; divided
                    ' by 12 that is 100,000; times 6 gives 600,000. mBeforeTransData must hold at
                    ' least one HtsB01 row.
                    HtsBasicInfo.Zenkikijungaku = Math.RoundDown(Math.Divide(mBeforeTransData.HtsB01Data.M_HtsB01(0).SashihikiShotokuZei - mBeforeTransData.HtsB01Data.M_HtsB01(0).KazeiTochiRiekiZei - mBeforeTransData.HtsB01Data.M_HtsB01(0).HojinZeiTotalSoto, JigyoNendoTsukiRoundUp, 10), 0) * 6
                Else
                    HtsBasicInfo.SetZenkikijungakuNull()
                End If
            Else
                HtsBasicInfo.SetZenkikijungakuNull()
            End If

            ''課税事業年度換算
            HtsBasicInfo.JigyoNendoTsukiRoundUpKbn = False

            '　端数処理　事業年度月
            HtsBasicInfo.JigyoNendoTsukiRoundDownKbn = False

            '　外形標準課税区分（前期）　
            HtsBasicInfo.ZenkiGaikeiKazeiKbn = HtsBasicInfo.GaikeiKazeiKbn

            '更正税額確定　開始資本金額・基金の額
            If HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnKaisan) Then '連結親法人，連結中間
                ' This copy of ShihonJoyokinGaku runs before SeisanKbnKaisan is rewritten to
                ' SeisanKbnSeisan further down. Moving that rewrite above this line would skip the
                ' copy, because the check here would no longer see Kaisan.
                HtsBasicInfo.KaisanShihonJoyokinGaku = HtsBasicInfo.ShihonJoyokinGaku
            End If

            ''納付年度選択
            HtsBasicInfo.NofuNendoKbn = False
            '納期限　確定
            HtsBasicInfo.NokigenKakutei = GetChoseiDate(NewKomon.ToJigyoNendo)
            '納期限　中間予定
            If HtsBasicInfo.IsChukanCalcDateToNull Then
                ' The interim payment deadline is null whenever ChukanCalcDateTo is null, which
                ' after the blocks above covers the transfer flag being off and the Kaisan and
                ' Seisan cases. Otherwise GetChoseiDate is applied to ChukanCalcDateTo, the same
                ' way the confirmed deadline just above is derived from NewKomon's period end.
                HtsBasicInfo.SetNokigenChukanYoteiNull()
            Else
                HtsBasicInfo.NokigenChukanYotei = GetChoseiDate(HtsBasicInfo.ChukanCalcDateTo)
            End If
            '納期限　修正・更正・決定
            HtsBasicInfo.SetNokigenShuseiKoseiKetteiNull()
            '納期限　その他
            HtsBasicInfo.SetNokigenOtherNull()
            ''納付申告区分
            If KbnTransferShijiHojin = False Then
                ' ー
                HtsBasicInfo.NofuShinkokuKbn = "2"
            Else
                ' NofuShinkokuKbn uses the same branching as ShinkokuKbn with the codes swapped:
                ' "2" where ShinkokuKbn got "0", and "0" where it got "2". An unmatched
                ' SeisanHojinKbn again leaves it as copied.
                If HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnKaisan) OrElse HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnSeisan) Then
                    ' 連結親・子法人、連結骨格以外の場合
                    HtsBasicInfo.NofuShinkokuKbn = "2"
                ElseIf HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnNashi) Then
                    HtsBasicInfo.NofuShinkokuKbn = "0"
                End If
            End If

            ''納付申告時の申告名
            HtsBasicInfo.SetNofuShinkokuNameNull()

            ''被合併法人の税率適用区分
            If Komon.FromJigyoNendo < DateValue("2017/04/01") AndAlso _
                DateValue("2017/04/01") <= NewKomon.FromJigyoNendo Then
                ' Set only when the fixed date falls after Komon's period start and on or before
                ' NewKomon's period start. There is no Else branch, so in every other case
                ' B06x08Kbn keeps its copied value.
                HtsBasicInfo.B06x08Kbn = "2"
            End If

            ''前期資産超　32条１項あり
            HtsBasicInfo.ZenkiShisanOverKbn = False
            ''前期資産超　第32条第１項第２号の計算額
            HtsBasicInfo.NZenkiShisanUnder = transdata.HtsB05x01Data.M_HtsB05x01(0).NShihonShusshiSashihikiTsumitate
            ''前期資産超　積立金額の減少額
            HtsBasicInfo.NZenkiShisanTsumitate = transdata.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NShihonTsumitatekin
            ''前期資産超　前期末の資本金等の額
            HtsBasicInfo.NZenKimatsuShihonGassan = transdata.HtsB05x01Data.M_HtsB05x01(0).ShihonShusshiSashihikiTsumitate + transdata.HtsB05x01Data.M_HtsB05x01(0).ShihonReserveSashihikiTsumitate
            ''前期資産超　前期末の資産の帳簿価額の総額 
            HtsBasicInfo.NZenkiShisanTotal = mBeforeTransData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKimatsuShihonto
            '試験研究費（試験研究費の総額に係る調整前法人税額の特別控除額）
            HtsBasicInfo.SetShikenKenkyuhiNull()
            ' 特別試験研究費（特別試験研究費の額に係る税額控除額　－　その対象となった試験研究費の額）
            HtsBasicInfo.SetTokubetsuKenkyuhiIgaiNull()
            ' 国内設備投資額（II）
            HtsBasicInfo.SetKokunaiSetsubiToshiGakuNull()

            'I.基本情報
            '(1)法人の種類
            If HtsBasicInfo.SeisanHojinKbn.Equals(SeisanKbnKaisan) Then
                ' The first-row reads just above from transdata.HtsB05x01Data,
                ' CmmKomonsakiInfoData and mBeforeTransData.HtsChihoBasicInfoData have no count
                ' guard, so each of those tables needs a row. NZenKimatsuShihonGassan is the sum
                ' of two B05x01 amounts, for example 1,000,000 + 200,000 = 1,200,000. The
                ' Kaisan-to-Seisan rewrite comes after every branch that tests for Kaisan, so
                ' those branches still see the copied value.
                HtsBasicInfo.SeisanHojinKbn = SeisanKbnSeisan
            End If
            '得税額控除に関する調整額（外国の法人税を納付することとなる場合に適用）
            HtsBasicInfo.ReserveBitField1 = False
            '7日目-Remain-AX-134
            If HtsBasicInfo.JigyoZeiritsuHenkoFlg2.Equals(True) Then
                ' The flag is written only when it is True, so after this step it is never True.
                HtsBasicInfo.JigyoZeiritsuHenkoFlg2 = False
            End If

            ''B05-5　事業税率変更　R072
            ' 事業税率変更
            If Komon.FromJigyoNendo <= DateValue("2019/09/30") AndAlso _
                DateValue("2019/10/01") <= NewKomon.FromJigyoNendo Then
                ' Flg3 is False only when Komon's period starts on or before the first fixed date
                ' and NewKomon's period starts on or after the second, which is the next day.
                ' Every other pair of starts sets it True.
                HtsBasicInfo.JigyoZeiritsuHenkoFlg3 = False
            Else
                HtsBasicInfo.JigyoZeiritsuHenkoFlg3 = True
            End If
            ''申告時の申告書選択
            If #10/1/2014# <= NewKomon.FromJigyoNendo Then
                ' HojinYoshikiSelectKbn depends only on NewKomon's period start: True on or after
                ' the fixed date, False before it. Unlike B06x08Kbn it is always written.
                HtsBasicInfo.HojinYoshikiSelectKbn = True
            Else
                HtsBasicInfo.HojinYoshikiSelectKbn = False
            End If
            ''19日目・直前Remain＆01/02（SubTask 543）
            HtsBasicInfo.ChihoYoshikiSelectKbn = False
            '資本金と従業員数＆計上がない場合、メッセージを表示するかどうかの判定用区分(SubTask 528)
            HtsBasicInfo.FukinitsuMessageFlg = False
        End Sub
#End Region
#Region "    HtsC22x02         "
        ''' <summary>
        ''' コピー先 初期化処理(C22-2　仮装経理の修正)
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsC22x02(ByVal transdata As HtsTransferHojinLogicResultData)
            ' Uses the same first-row pattern as ClearHtsBasicInfo. An empty table is skipped, and
            ' only row 0 has BunkatsuStandardTotal nulled.
            If 0 = transdata.HtsC22x02Data.M_HtsC22x02.Count Then
                Exit Sub
            End If

            Dim htsC22x02 As HtsC22x02Data.M_HtsC22x02Row

            htsC22x02 = transdata.HtsC22x02Data.M_HtsC22x02(0)

            htsC22x02.SetBunkatsuStandardTotalNull()
        End Sub
#End Region
#Region "●　HtsIryoHojinKeisansho　●"
        ''' <summary>
        ''' コピー先 初期化処理(HtsIryoHojinKeisansho 所得等の金額の計算に関する明細書（第７号様式）)
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsIryoHojinKeisansho(ByVal transdata As HtsTransferHojinLogicResultData)
            ' Every row is reset: each listed income amount is nulled and the two Kbn flags are
            ' set False. Columns not named in the loop keep the values copied from the source.
            If 0 = transdata.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Count Then
                Exit Sub
            End If
            Dim htsIryoHojinKeisansho As HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow
            For Each htsIryoHojinKeisansho In transdata.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho

                ''該当金額（その他）
                htsIryoHojinKeisansho.SetSonotaShotokuKingakuNull()
                ''該当金額（土地譲渡）
                htsIryoHojinKeisansho.SetTochiJotoNull()
                ' (一)　所得金額（社会保険診療関係）
                htsIryoHojinKeisansho.ShakaihokenShotokuKingakuKbn = False
                ' (一)　前期からの繰越欠損金の損金算入額
                htsIryoHojinKeisansho.KurikoshikessonTokiKojogakuKbn = False
                '(二)　所得金額の計上がある法人で上記の割合が８割を超える法人の場合
                '収入金額（健康保険）
                htsIryoHojinKeisansho.SetShakaiHokenKenkoHokenNull()
                '収入金額（国民健康保険）
                htsIryoHojinKeisansho.SetShakaiHokenKokuminKenkoHokenNull()
                '収入金額（老人保健）
                htsIryoHojinKeisansho.SetShakaiHokenKoreishaIryoKakuhoNull()
                '収入金額（船員保険）
                htsIryoHojinKeisansho.SetShakaiHokenSeninHokenNull()
                '収入金額（国家公務員共済組合）
                htsIryoHojinKeisansho.SetShakaiHokenKokkaKomuinKyosaiKumiaiNull()
                '収入金額（防衛庁職員給与）
                htsIryoHojinKeisansho.SetShakaiHokenBoeishoShokuinKyuyoNull()
                '収入金額（地方公務員共済組合）
                htsIryoHojinKeisansho.SetShakaiHokenChihoKomuinKyosaiKumiaiNull()
                '収入金額（私学教職員共済組合）
                htsIryoHojinKeisansho.SetShakaiHokenShigakuKyoshokuinKyosaiNull()
                '収入金額　戦傷病者特別援護
                htsIryoHojinKeisansho.SetShakaiHokenSenshobyoshaTokubetsuNull()
                '母子保健
                htsIryoHojinKeisansho.SetShakaiHokenBoshiHogoNull()
                '児童福祉
                htsIryoHojinKeisansho.SetShakaiHokenJidoFukushiNull()
                '原爆被爆者援護
                htsIryoHojinKeisansho.SetShakaiHokenGenbakuHibakushaEngoNull()
                '生活保護
                htsIryoHojinKeisansho.SetShakaiHokenSeikatsuHogoNull()
                '中国残留邦人等支援給付
                htsIryoHojinKeisansho.SetShakaiHokenChugokuZanryuJiritsuShienNull()
                '精神保健
                htsIryoHojinKeisansho.SetShakaiHokenSeishinHokenNull()
                '麻薬診療業務に係るもの
                htsIryoHojinKeisansho.SetShakaiHokenMayakuTorishimariNull()
                '感染症予防
                htsIryoHojinKeisansho.SetShakaiHokenKansenYoboNull()
                '心神喪失者医療
                htsIryoHojinKeisansho.SetShakaiHokenShinshinSoshitsuNull()
                '介護保険法
                htsIryoHojinKeisansho.SetShakaiHokenKaigoHokenNull()
                '障害者自立支援法
                htsIryoHojinKeisansho.SetShakaiHokenShogaishaNichijoseikatsuNull()
                '難病患者医療等
                htsIryoHojinKeisansho.SetShakaiHokenNanbyoKanjaNull()
                '収入金額（その他)　
                htsIryoHojinKeisansho.SetShakaiHokenKingakuNull()
                '収入金額（労働者災害補償保険）
                htsIryoHojinKeisansho.SetSonotaRodoshaSaigaiHoshoHokenNull()
                '収入金額（介護保険）
                htsIryoHojinKeisansho.SetSonotaKaigoHokenNull()
                '収入金額（その他の診療　自費診療（法第81条の28参照））
                htsIryoHojinKeisansho.SetSonotaJihiShinryoNull()
                '収入金額（その他の診療　入院料差額（法第81条の28参照））
                htsIryoHojinKeisansho.SetSonotaNyuinryoSagakuNull()
                '収入金額（その他の診療　人間ドック（法第81条の28参照））
                htsIryoHojinKeisansho.SetSonotaKenkoShindanJutakuIryoNull()
                '収入金額（その他の診療　その他の診療）
                htsIryoHojinKeisansho.SetSonotaSonotaIryoNull()
                '収入金額（その他の診療　事務取扱手数料（法第81条の28参照））	
                htsIryoHojinKeisansho.SetSonotaJimuToriatsukaiTesuryoNull()
                '収入金額（その他の診療　医薬品等の材料(その費用が包括されるものに限る)	
                htsIryoHojinKeisansho.SetSonotaKanjaShokujidaiNull()
                '収入金額（その他の診療　病気によらない健康診断書等の発行に係るもの	
                htsIryoHojinKeisansho.SetSonotaKenkoShindanShomeiNull()
                '収入金額（その他の診療　市場調査のための治験	
                htsIryoHojinKeisansho.SetSonotaJutakuGikoNull()
                '収入金額（その他の診療　引渡し後のメンテナンスに係る役務の提供（法第81条の28参照）	
                htsIryoHojinKeisansho.SetSonotaShokutakuNull()
                '収入金額（租税法関係　鑑定）
                htsIryoHojinKeisansho.SetSonotaRishiNull()
                '収入金額（租税法関係　電話）
                htsIryoHojinKeisansho.SetSonotaDenwaShiyoryoNull()
                '収入金額（租税法関係　商品等の販売に関するもの）
                htsIryoHojinKeisansho.SetSonotaSeisanhinHanbaiNull()
                '収入金額（不動産貸付関係 その他）	
                htsIryoHojinKeisansho.SetSonotaKingaku1Null()
                '収入金額（統直適用事業年度開始前に固定資産について適格利子費用の計上をした場合　開始事業年度の収入額）	
                htsIryoHojinKeisansho.SetSonotaKingaku2Null()
                '収入金額（統直適用事業年度開始前にした逆基準　適格外利子負担額）	
                htsIryoHojinKeisansho.SetSonotaFuzuiShunyuNull()
                '収入金額（雑　商品等の販売に関するもの　その他　商品等の販売に関するもの）	
                htsIryoHojinKeisansho.SetSonotaZigyoShohinHanbaiNull()
                '収入金額（雑　商品等の販売に関するもの　その他　その他）
                htsIryoHojinKeisansho.SetSonotaZigyoBuppinShisanKashitsukeNull()
                '収入金額（雑　建設補助金圧縮額	
                htsIryoHojinKeisansho.SetSonotaZigyoKingakuNull()
            Next
        End Sub
#End Region
#Region "●　HtsNoufuListMeisai　●"
        ''' <summary>
        ''' コピー先 初期化処理(HtsNoufuListMeisai 納付一覧表 明細)
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsNoufuListMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
            ' No empty check is needed, since For Each over an empty table runs zero times. Each
            ' row has its amounts nulled, and any amount that has a companion Kbn flag has that
            ' flag set False in the same pass.
            Dim HtsNoufuListMeisai As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            For Each HtsNoufuListMeisai In transdata.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai


                ' (3)年税額
                HtsNoufuListMeisai.SetNenzeiNull()
                ' 6日目-Remain-AX022
                'The "予定中間納付額" and 世格差（期中報告納付額）field and checkbox value must delete:Remain-Ax-022.
                '   (4)予定中間納付額    
                HtsNoufuListMeisai.SetYoteichukanNofuNull()
                ' Only YoteichukanNofu, ShinkokuNofuDown, SashihikiNofuUp, SashihikiNofuDown and
                ' RaikiyoteiNofu have a companion flag here. Nenzei, ShinkokuNofuUp and MikomiNofu
                ' are nulled without one.
                HtsNoufuListMeisai.YoteichukanNofuKbn = False
                '   (5)申告納付時に加算する額 (4)がマイナスの場合
                HtsNoufuListMeisai.SetShinkokuNofuUpNull()
                '   (6)申告納付時に減算する額 (4)がプラスで（5）より多い場合  
                HtsNoufuListMeisai.SetShinkokuNofuDownNull()
                HtsNoufuListMeisai.ShinkokuNofuDownKbn = False
                '   (7)税務署から届いた見込額
                HtsNoufuListMeisai.SetMikomiNofuNull()
                '   (8)差引納付額（今回）　（5）－（6）＋（7）　(5)>(7)   
                HtsNoufuListMeisai.SetSashihikiNofuUpNull()
                HtsNoufuListMeisai.SashihikiNofuUpKbn = False
                '   (8)差引納付額（今回）　（5）－（6）＋（7）　(5)>(7)   
                HtsNoufuListMeisai.SetSashihikiNofuDownNull()
                HtsNoufuListMeisai.SashihikiNofuDownKbn = False
                '   (10)来期予定納付額（予定納付額で入力したもの）
                HtsNoufuListMeisai.SetRaikiyoteiNofuNull()
                HtsNoufuListMeisai.RaikiyoteiNofuKbn = False
            Next
        End Sub
#End Region
#Region "●　HtsNoufuList　●"
        ''' <summary>
        ''' コピー先 初期化処理(HtsNoufuList 納付一覧表)
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsNoufuList(ByVal transdata As HtsTransferHojinLogicResultData)
            ' On the first row only, the confirmed deadline and the two next-period deadline
            ' fields are nulled. Other columns on the row are left as copied.
            If 0 = transdata.HtsNoufuListData.M_HtsNoufuList.Count Then
                Exit Sub
            End If

            Dim HtsNoufuList As HtsNoufuListData.M_HtsNoufuListRow

            HtsNoufuList = transdata.HtsNoufuListData.M_HtsNoufuList(0)

            HtsNoufuList.SetKakuteishinkokuNofukigenNull()

            HtsNoufuList.SetRaikiYoteishinkokuNofukigenNull()

            HtsNoufuList.SetRaikiYoteishinkokuNofukigenShohizeiNull()
        End Sub
#End Region
#Region "●　HtsJigyoListMeisai　●"
        ''' <summary>
        ''' コピー先 初期化処理(HtsJigyoListMeisai 事業所税前年度課税標準額・課税事務所数一覧 明細)
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsJigyoListMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
            ' Each row carries four next-period payment amounts, each paired with a Kbn flag. Both
            ' halves of every pair are cleared, and an empty table simply skips the loop.
            Dim HtsJigyoListMeisai As HtsJigyoListMeisaiData.M_HtsJigyoListMeisaiRow

            For Each HtsJigyoListMeisai In transdata.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai


                'Ⅱ．納税地が２以上の都道府県にわたる場合
                ' 6日目-Remain-AX022
                'The "合計納付額" and 予定納付額 field and checkbox value must delete:Remain-Ax-022.
                ''  (2)予定納付額（予定納付額で入力したもの）	
                HtsJigyoListMeisai.SetJigyoRaikiyoteiNofuNull()
                HtsJigyoListMeisai.JigyoRaikiyoteiNofuKbn = False
                HtsJigyoListMeisai.SetChihohojinRaikiyoteiNofuNull()
                HtsJigyoListMeisai.ChihohojinRaikiyoteiNofuKbn = False
                HtsJigyoListMeisai.SetHojinRaikiyoteiNofuNull()
                HtsJigyoListMeisai.HojinRaikiyoteiNofuKbn = False
                HtsJigyoListMeisai.SetKintoRaikiyoteiNofuNull()
                HtsJigyoListMeisai.KintoRaikiyoteiNofuKbn = False


            Next
        End Sub
#End Region
#Region "●　HtsShityoListMeisai　●"
        ''' <summary>
        ''' コピー先 初期化処理(HtsShityoListMeisai 市町村民税前年度課税標準額・課税事務所数一覧 明細)
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsShityoListMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
            ' Uses the same pairing as ClearHtsJigyoListMeisai, but only the Hojin and Kinto
            ' amounts are reset here, each nulled with its Kbn flag set False.
            Dim HtsShityoListMeisai As HtsShityoListMeisaiData.M_HtsShityoListMeisaiRow
            For Each HtsShityoListMeisai In transdata.HtsShityoListMeisaiData.M_HtsShityoListMeisai


                ' 6日目-Remain-AX022
                'The "総合計" and 予定納付額	 field and checkbox value must delete:Remain-Ax-022.
                '  (2)予定納付額（予定納付額で入力したもの）	
                HtsShityoListMeisai.SetHojinRaikiyoteiNofuNull()
                HtsShityoListMeisai.HojinRaikiyoteiNofuKbn = False
                '  (2)予定納付額（予定納付額で入力したもの）	
                HtsShityoListMeisai.SetKintoRaikiyoteiNofuNull()
                HtsShityoListMeisai.KintoRaikiyoteiNofuKbn = False
            Next
        End Sub
#End Region
#Region "●　HtsTekiyogakuMeisaiMeisai　●"
        ''' <summary>
        ''' コピー先 初期化処理(HtsTekiyogakuMeisaiKyotsu 適用額明細書(副表)明細)
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsTekiyogakuMeisaiKyotsu(ByVal transdata As HtsTransferHojinLogicResultData)
            ' Only TeishutsuKbn on the first row is reset, to "0". The detail rows of this form
            ' live in a separate table handled by ClearHtsTekiyogakuMeisaiMeisai.
            If 0 = transdata.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Count Then
                Exit Sub
            End If
            Dim HtsTekiyogakuMeisai As HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsuRow
            HtsTekiyogakuMeisai = transdata.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu(0)

            HtsTekiyogakuMeisai.TeishutsuKbn = "0"
        End Sub


        ''' <summary>
        ''' コピー先 初期化処理(HtsTekiyogakuMeisaiMeisai 適用額明細書(副表)明細)
        ''' </summary>
        ''' <param name="transdata"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsTekiyogakuMeisaiMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
            ' Every detail row has its Tekiyogaku amount nulled. Nothing else on the rows changes.
            If 0 = transdata.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Count Then
                Exit Sub
            End If
            Dim HtsTekiyogakuMeisaiMeisai As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow
            For Each HtsTekiyogakuMeisaiMeisai In transdata.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai
                ''該当額（1）
                HtsTekiyogakuMeisaiMeisai.SetTekiyogakuNull()

            Next
        End Sub

#End Region
#Region "●　HtsB16x10●"
        ''' <summary>
        ''' コピー先 初期化処理(HtsB16x10 寄附金の損金算入に関する明細書)
        ''' </summary>
        ''' <param name="transData"></param>
        ''' <remarks></remarks>
        Private Sub ClearHtsB16x10(ByVal transData As HtsTransferHojinLogicResultData)

            ' Single-row reset of the HtsB16x10 header: ten columns on row 0 are nulled, and no
            ' Kbn flags are touched.
            If transData.HtsB16x10Data.M_HtsB16x10.Count = 0 Then
                Exit Sub
            End If

            Dim clearRow As HtsB16x10Data.M_HtsB16x10Row = transData.HtsB16x10Data.M_HtsB16x10(0)
            '法人税の課税所得金額
            clearRow.SetKazeiHyojyunShohiZeigakuNull()
            '法人税の額
            clearRow.SetKazeiShireZeigakuNull()
            '同族判定用所得金額への加算額
            clearRow.SetDojyoShohizeiKojoTaishogaiNull()
            '土地及び株式等に係る譲渡所得等の課税の特例の適用を受ける場合の法人税課税の特記事項の欄に記載すべき金額（土地及び株式等に係る譲渡所得等の課税の特例の金額から当該金額の計算の基礎とした実績取得価額に相当する金額を控除した金額）
            clearRow.SetDojyoShisanKingakuNull()
            '土地譲渡利益金額
            clearRow.SetKazeiUriageWariaiNull()
            '短期陶産食産予保国と労母言の実績得価額相当額の計算の基礎となった措置の適用を受けた金額
            clearRow.SetTokiSonkinSanyugakuNull()
            '同族判定用所得金額への加算額（同族会社である協同組合等の所得の金額の百分の八十に相当する金額を超える金額）
            clearRow.SetDojyo80perIjyoKojoTaishogaiNull()
            '連結納税の場合の加算額
            clearRow.SetDojyoTanaoroshiKojoTaishogaiNull()
            '同族判定用所得金額への加算額（特別控除額(法人税法上の特別税額控除額を控除しないで計算した法人税額）
            clearRow.SetDojyoSpecialKazeishireKojoTaishogaiNull()
            '同族判定用所得金額への加算額（同族会社等の特殊支配同族会社に係る所得の金額の計算上生じた損失の金額のうち加算された20 %相当額）
            clearRow.SetDojyo20perMimanKojoTaishogaiNull()

        End Sub

#End Region

#Region "▼　HtsB16x10Meisai　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsB16x10Meisai 寄附金の損金算入に関する明細書)
        ''' </summary>
        ''' <param name="transData"></param>
        ''' <remarks>
        ''' 事業年度期間よりコピー先の過去事業年度を求め、該当データの各必要な項目に初期値を設定する。
        ''' </remarks>
        Private Sub ClearHtsB16x10Meisai(ByVal transData As HtsTransferHojinLogicResultData)
            ' Rolls the detail rows into a new period in four passes. First it accumulates and
            ' blanks every row, then fully clears rows with nothing left to carry, then merges row
            ' "4" into row "5", and finally shifts rows "0" to "3" up by one and clears row "0".
            ' The passes must run in this order because each reads what the previous one wrote.
            If transData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Count = 0 Then
                Exit Sub
            End If

            Dim clearRow As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow
            Dim clearRowKaitori As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow
            Dim clearRowDatas As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow
            Dim RowKurinobeTokusho As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow
            Dim RowKurinobeShotei As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow
            Dim sourceRow As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow
            Dim priveRow As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow

            For Each clearRow In transData.HtsB16x10MeisaiData.M_HtsB16x10Meisai
                ' Row "0" receives Komon's period bounds here, and the shift further down moves
                ' them into row "1".
                If "0".Equals(clearRow.MeisaiID) Then
                    clearRow.JigyoNendoFrom = Komon.FromJigyoNendo
                    clearRow.JigyoNendoTo = Komon.ToJigyoNendo
                End If
                ' The next-period carryover becomes this row's prior-period carryover.
                clearRow.SonkinChokaZenkiKurikoshigaku = clearRow.SonkinChokaYokukiKurikoshigaku
                ' Adds this period's net amount to the running total: TokiSonkinKeirigaku minus
                ' SashihikiSonkinSanyuChokagaku plus SonkinChokaNinyogaku. Example: prior total
                ' 300, current 100, excess 40 and allowed 10 give 300 + 100 - 40 + 10 = 370. This
                ' must run before the Set...Null calls below, which blank the very fields it
                ' reads.
                clearRow.ZenkiSonkinSanyuGaku = clearRow.TokiSonkinKeirigaku - clearRow.SashihikiSonkinSanyuChokagaku + clearRow.SonkinChokaNinyogaku + clearRow.ZenkiSonkinSanyuGaku
                ' Blanks the current-period fields and drops their Kbn flags. The two prior-period
                ' fields just computed are kept.
                clearRow.SetTokiSonkinSanyuGendogakuNull()
                clearRow.SetTokiSonkinKeirigakuNull()
                clearRow.SetSashihikiSonkinSanyuFusokugakuNull()
                clearRow.SetSashihikiSonkinSanyuChokagakuNull()
                clearRow.SetSonkinChokaNinyogakuNull()
                clearRow.SetSonkinChokaYokukiKurikoshigakuNull()
                clearRow.TokiSonkinSanyuGendogakuKbn = False
                clearRow.SashihikiSonkinSanyuFusokugakuKbn = False
                clearRow.SashihikiSonkinSanyuChokagakuKbn = False
                clearRow.SonkinChokaNinyogakuKbn = False
                clearRow.SonkinChokaYokukiKurikoshigakuKbn = False
            Next

            For Each clearRowDatas In transData.HtsB16x10MeisaiData.M_HtsB16x10Meisai
                ' A row is fully cleared when it has no carried excess and its KurinobeShohizegaku
                ' equals the accumulated total. Example: carryover 0 with KurinobeShohizegaku 370
                ' and ZenkiSonkinSanyuGaku 370 clears the row, while a carryover of 5 or a total
                ' of 369 keeps it. This runs after the first loop, so it compares the
                ' rolled-forward values.
                If clearRowDatas.SonkinChokaZenkiKurikoshigaku = 0 AndAlso clearRowDatas.KurinobeShohizegaku = clearRowDatas.ZenkiSonkinSanyuGaku Then
                    ClearB16x10MeisaiRow(clearRowDatas)
                End If
            Next

            '20250730_Qt_Feature_15846_Start
            RowKurinobeTokusho = transData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, "4")
            ' Rows "4" and "5" are looked up by office ID, NewNaibuID and MeisaiID. The merge
            ' below reads fields from both.
            RowKurinobeShotei = transData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, "5")

            ' If row "5" still has a period start, row "4" is added into it field by field; if the
            ' start is null, row "4" is copied over row "5" instead. Example: KurinobeShohizegaku
            ' 200 in row "5" and 50 in row "4" give 250 in row "5".
            If Not RowKurinobeShotei.IsJigyoNendoFromNull Then
                RowKurinobeShotei.KurinobeShohizegaku = RowKurinobeShotei.KurinobeShohizegaku + RowKurinobeTokusho.KurinobeShohizegaku
                RowKurinobeShotei.ZenkiSonkinSanyuGaku = RowKurinobeShotei.ZenkiSonkinSanyuGaku + RowKurinobeTokusho.ZenkiSonkinSanyuGaku
                RowKurinobeShotei.SonkinChokaZenkiKurikoshigaku = RowKurinobeShotei.SonkinChokaZenkiKurikoshigaku + RowKurinobeTokusho.SonkinChokaZenkiKurikoshigaku
                RowKurinobeShotei.SonkinChokaNinyogaku = RowKurinobeShotei.SonkinChokaNinyogaku + RowKurinobeTokusho.SonkinChokaNinyogaku
                RowKurinobeShotei.SonkinChokaYokukiKurikoshigaku = RowKurinobeShotei.SonkinChokaYokukiKurikoshigaku + RowKurinobeTokusho.SonkinChokaYokukiKurikoshigaku
                RowKurinobeShotei.TokiSonkinSanyuGendogaku = RowKurinobeShotei.TokiSonkinSanyuGendogaku + RowKurinobeTokusho.TokiSonkinSanyuGendogaku
                RowKurinobeShotei.TokiSonkinKeirigaku = RowKurinobeShotei.TokiSonkinKeirigaku + RowKurinobeTokusho.TokiSonkinKeirigaku
                RowKurinobeShotei.SashihikiSonkinSanyuFusokugaku = RowKurinobeShotei.SashihikiSonkinSanyuFusokugaku + RowKurinobeTokusho.SashihikiSonkinSanyuFusokugaku
                RowKurinobeShotei.SashihikiSonkinSanyuChokagaku = RowKurinobeShotei.SashihikiSonkinSanyuChokagaku + RowKurinobeTokusho.SashihikiSonkinSanyuChokagaku
                RowKurinobeShotei.NJigyoNendoFrom = RowKurinobeShotei.NJigyoNendoFrom
                ' Only the period end comes from row "4", so the merged row spans from row "5"'s
                ' own start to row "4"'s end.
                RowKurinobeShotei.NJigyoNendoTo = RowKurinobeTokusho.NJigyoNendoTo
            Else
                ' In this case row "5" takes row "4"'s values by overwriting, not by adding.
                MoveB16x10MeisaiRow(RowKurinobeTokusho, RowKurinobeShotei)
            End If

            priveRow = Nothing
            sourceRow = Nothing
            ' Shifts rows from i = 3 down to 0, copying row i into row i + 1; priveRow is passed
            ' as the source and sourceRow as the destination. Counting down means each row is
            ' copied before it is overwritten, whereas counting up would copy row "0" into every
            ' row. Row "4" was already folded into row "5" above, so its old contents survive when
            ' row "3" lands on it.
            For i As Integer = 3 To 0 Step -1
                sourceRow = transData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, (i + 1).ToString())
                priveRow = transData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i.ToString())
                MoveB16x10MeisaiRow(priveRow, sourceRow)
            Next

            ' After the shift, row "0" still holds its old data, now duplicated in row "1", so it
            ' is cleared for the new period.
            clearRowKaitori = transData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, "0")
            ClearB16x10MeisaiRow(clearRowKaitori)
        End Sub
        ''' <summary>
        ''' コピー先クリア(HtsB16x10Meisai 寄附金の損金算入に関する明細書)
        ''' </summary>
        ''' <param name="clearRow">寄附金の損金算入に関する明細書</param>
        ''' <remarks>
        ''' 初期値の事業年度期間、寄附金累計額、損金の額に算入された寄附金累計額、
        ''' 当期の寄附金支出額のTRUE（NULLを含む）以外の項目をクリアする。
        ''' </remarks>
        Private Sub ClearB16x10MeisaiRow(ByVal clearRow As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow)
            'クリアデータのクリア
            clearRow.SetKurinobeShohizegakuNull() 'ｸﾘｰﾝﾍﾞｰﾄ消費税額(0.63)
            ' Nulls every amount and the period on the row and sets each companion Kbn flag False.
            ' Key columns such as MeisaiID are not touched, so the row can still be found by
            ' FindByJimushoIDNaibuIDMeisaiID.
            clearRow.SetJigyoNendoFromNull() '事業年度期間FROM
            clearRow.SetJigyoNendoToNull() '事業年度期間TO
            clearRow.SetTokiSonkinSanyuGendogakuNull() '寄附当期中损金参入额（T）
            clearRow.TokiSonkinSanyuGendogakuKbn = False
            clearRow.SetTokiSonkinKeirigakuNull() '寄附所得计算额
            clearRow.SetSashihikiSonkinSanyuFusokugakuNull() '寄附损金参入不足额（S）
            clearRow.SashihikiSonkinSanyuFusokugakuKbn = False
            clearRow.SetSashihikiSonkinSanyuChokagakuNull() '寄附损金参入超过额
            clearRow.SashihikiSonkinSanyuChokagakuKbn = False
            clearRow.SetSonkinChokaZenkiKurikoshigakuNull() '損金算入超過額の前期繰越額
            clearRow.SetSonkinChokaNinyogakuNull() '寄附超过认容额
            clearRow.SonkinChokaNinyogakuKbn = False
            clearRow.SetSonkinChokaYokukiKurikoshigakuNull() '損金算入超過額の翌期繰越額
            clearRow.SonkinChokaYokukiKurikoshigakuKbn = False
            clearRow.SetZenkiSonkinSanyuGakuNull() '前期末までの寄付累計額
        End Sub
        ''' <summary>
        ''' データ移行元からデータ移行先へ寄附金の損金算入に関する明細書の１行分を移行する
        ''' </summary>
        ''' <param name="sourceRow">データ移行元のデータ行</param>
        ''' <param name="destinationRow">データ移行先のデータ行</param>
        ''' <remarks></remarks>
        Private Sub MoveB16x10MeisaiRow(ByVal sourceRow As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow, _
                                        ByVal destinationRow As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow)
            ' Copies the N-prefixed form of eleven fields from sourceRow to destinationRow,
            ' overwriting rather than adding. Kbn flags and key columns are not copied, so the
            ' destination keeps its own.
            destinationRow.NKurinobeShohizegaku = sourceRow.NKurinobeShohizegaku
            destinationRow.NJigyoNendoFrom = sourceRow.NJigyoNendoFrom '事業年度期間FROM
            destinationRow.NJigyoNendoTo = sourceRow.NJigyoNendoTo '事業年度期間TO
            destinationRow.NSonkinChokaZenkiKurikoshigaku = sourceRow.NSonkinChokaZenkiKurikoshigaku
            destinationRow.NZenkiSonkinSanyuGaku = sourceRow.NZenkiSonkinSanyuGaku
            destinationRow.NSonkinChokaNinyogaku = sourceRow.NSonkinChokaNinyogaku
            destinationRow.NSonkinChokaYokukiKurikoshigaku = sourceRow.NSonkinChokaYokukiKurikoshigaku
            destinationRow.NTokiSonkinSanyuGendogaku = sourceRow.NTokiSonkinSanyuGendogaku
            destinationRow.NTokiSonkinKeirigaku = sourceRow.NTokiSonkinKeirigaku
            destinationRow.NSashihikiSonkinSanyuFusokugaku = sourceRow.NSashihikiSonkinSanyuFusokugaku
            destinationRow.NSashihikiSonkinSanyuChokagaku = sourceRow.NSashihikiSonkinSanyuChokagaku
        End Sub
#End Region

#Region "▼　HtsWB06x05x02　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB06x05x02 別表十二(六)繰戻額等の計算に関する明細書（第五号様式付表）)
        ''' </summary>
        ''' <param name="transData">別表十二(六)繰戻額等の計算に関する明細書（第五号様式付表）</param>
        ''' <remarks>
        ''' 行の中の分割先法人NO、分割先法人名、付表5　3、付表5　9、付表5　19以外の項目の値をクリアする。
        ''' </remarks>
        Private Sub ClearHtsWB06x05x02(ByVal transData As HtsTransferHojinLogicResultData)
            ' Because of the empty-table guard, InitializeWordProcesserNewRow only receives this
            ' data set when its main table has at least one row.
            If transData.HtsWB06x05x02Data.M_HtsWB06x05x02.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB06x05x02Data)
        End Sub
#End Region

#Region "▼　HtsWB06x22　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB06x22 別表十二(六)(22)の二相続税額の加算額に関する明細書)
        ''' </summary>
        ''' <param name="transData">別表十二(六)(22)の二相続税額の加算額に関する明細書</param>
        ''' <remarks>
        ''' 利子税の委譲法算入相続税額、株式等の譲渡承継相続税額以外の項目の値をクリアする。
        ''' </remarks>
        Private Sub ClearHtsWB06x22(ByVal transData As HtsTransferHojinLogicResultData)
            ' Uses the same guard-then-delegate pattern as ClearHtsWB06x05x02, passing the whole
            ' HtsWB06x22Data set.
            If transData.HtsWB06x22Data.M_HtsWB06x22.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB06x22Data)
        End Sub
#End Region

#Region "▼　HtsWB08x02　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB08x02 別表十二(八)欠損金額又は災害損失金額等の計算に関する明細書)
        ''' </summary>
        ''' <param name="transData">別表十二(八)欠損金額又は災害損失金額等の計算に関する明細書</param>
        ''' <remarks>
        ''' 災害による損失の生じた資産の種類、生じた年月日、災害の種類（＊）、損失の発生した事業所等の所在地、
        ''' 震災による被害額（税込金額）、震災による被害額（税抜金額、（百万円単位））
        ''' 使用不可能となった年月日、原状回復費用（税込）（百万円）、原状回復費用（税抜）（百万円）
        ''' 青色欠損金の額または災害損失金額に算入する額（100万円単位）、合計  以外の項目の値をクリアする。
        ''' </remarks>
        Private Sub ClearHtsWB08x02(ByVal transData As HtsTransferHojinLogicResultData)
            ' Same guard-then-delegate pattern, applied to HtsWB08x02Data.
            If transData.HtsWB08x02Data.M_HtsWB08x02.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB08x02Data)
        End Sub
#End Region

#Region "▼　HtsWB09x01　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB09x01 別表十二（九）寄付金の損金算入及び交際費の課税の特例額の計算に関する明細書)
        ''' </summary>
        ''' <param name="transData">別表十二（九）寄付金の損金算入及び交際費の課税の特例額の計算に関する明細書</param>
        ''' <remarks>
        ''' 寄付金に係る課税所得金額、交際費等の課税所得金額、特例適用後税額、
        ''' ４行目の課税留保金対象税額、課税留保金に係る所得の金額、課税留保金額に対して（2.5%）以外の項目の値をクリアする。
        ''' </remarks>
        Private Sub ClearHtsWB09x01(ByVal transData As HtsTransferHojinLogicResultData)
            ' Same guard-then-delegate pattern, applied to HtsWB09x01Data.
            If transData.HtsWB09x01Data.M_HtsWB09x01.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB09x01Data)
        End Sub
#End Region

#Region "▼　HtsWB09x02　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB09x02 別表十二（九）寄付金の損金算入額及び交際費の課税の特例額の計算に関する明細書)
        ''' </summary>
        ''' <param name="transData">別表十二（九）寄付金の損金算入額及び交際費の課税の特例額の計算に関する明細書</param>
        ''' <remarks>
        ''' 寄付金に係る課税所得金額、交際費に係る課税所得金額、特定同族会社等に対する租税特別措置法及び地方税法の
        ''' 規定の適用が無かったものとした場合の法人税額（＊）（その(１)）、特定同族会社等に対する租税特別措置法及び地方税法の
        ''' 規定の適用が無かったものとした場合の法人税額（＊）（その(２)）以外の項目の値をクリアする。
        ''' </remarks>
        Private Sub ClearHtsWB09x02(ByVal transData As HtsTransferHojinLogicResultData)
            ' Same guard-then-delegate pattern, applied to HtsWB09x02Data.
            If transData.HtsWB09x02Data.M_HtsWB09x02.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB09x02Data)
        End Sub
#End Region

#Region "▼　HtsWB10x06　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB10x06 法第118条1項に該当する外国子会社・孫会社配当の明細書)
        ''' </summary>
        ''' <param name="transData">法第118条1項に該当する外国子会社・孫会社配当の明細書</param>
        ''' <remarks>
        ''' 配当受領日、配当等の額、source　country　of　income　on　which　foreign　tax　was　imposed、
        ''' 振替納税税額、控除対象外国法人税額、（⑨）の金額合計   以外の項目の値をクリアする。
        ''' </remarks>
        Private Sub ClearHtsWB10x06(ByVal transData As HtsTransferHojinLogicResultData)
            ' Same guard-then-delegate pattern, applied to HtsWB10x06Data.
            If transData.HtsWB10x06Data.M_HtsWB10x06.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB10x06Data)
        End Sub
#End Region

#Region "▼　HtsWB12x13　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB12x13 租税特別措置法第40条の２の規定による外国法人の課税標準額等の計算に関する明細書（第５号様式）)
        ''' </summary>
        ''' <param name="transData">租税特別措置法第40条の２の規定による外国法人の課税標準額等の計算に関する明細書（第５号様式）</param>
        ''' <remarks>
        ''' 取得の時期 　以外の項目の値をクリアする。
        ''' </remarks>
        Private Sub ClearHtsWB12x13(ByVal transData As HtsTransferHojinLogicResultData)
            ' Same guard-then-delegate pattern, applied to HtsWB12x13Data.
            If transData.HtsWB12x13Data.M_HtsWB12x13.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB12x13Data)
        End Sub
#End Region

#Region "▼　HtsWB13x01　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB13x01 法人税額から控除される特別控除額の計算に関する明細書)
        ''' </summary>
        ''' <param name="transData">法人税額から控除される特別控除額の計算に関する明細書</param>
        ''' <remarks>
        ''' 適用される控除の種類、控除の対象となる法人の種類  等、事業の種類別新規雇用者数等の「使用の対象とされる事業」「雇用者数」「（Ｄ）の額」、
        ''' （Ｑ）又は（Ｒ）又は（Ｗ）の金額、                                           以外の項目を初期値にする。
        ''' </remarks>
        Private Sub ClearHtsWB13x01(ByVal transData As HtsTransferHojinLogicResultData)
            ' Same guard-then-delegate pattern, applied to HtsWB13x01Data.
            If transData.HtsWB13x01Data.M_HtsWB13x01.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB13x01Data)
        End Sub
#End Region

#Region "▼　HtsWB13x02　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB13x02 法人税額の特別控除額の計算に関する明細書)
        ''' </summary>
        ''' <param name="transData">法人税額の特別控除額の計算に関する明細書</param>
        ''' <remarks>
        ''' 適用される控除の種類、控除の対象となる法人の種類  等、事業の種類別新規雇用者数等の「使用の対象とされる事業」「雇用者数」「（Ｄ）の額」（百万円）、
        ''' （Ｑ）又は（Ｒ）又は（Ｗ）の金額、                                                         以外の項目を初期値にする。
        ''' </remarks>
        Private Sub ClearHtsWB13x02(ByVal transData As HtsTransferHojinLogicResultData)
            ' Same guard-then-delegate pattern, applied to HtsWB13x02Data.
            If transData.HtsWB13x02Data.M_HtsWB13x02.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB13x02Data)
        End Sub
#End Region

#Region "▼　HtsWB13x03　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB13x03 外国税額の控除額の計算に関する明細書)
        ''' </summary>
        ''' <param name="transData">外国税額の控除額の計算に関する明細書</param>
        ''' <remarks>
        ''' 源泉地国（該当する地域に○）、所得の種類及び源泉地国における課税標準、課税所得金額又はその所得の種類の種類分割基準の比率、
        ''' (Ａ）のうち試験研究費の額に係る外国法人税の額、（A)のうち調整国外所得金額に対応する額、
        ''' (F）の金額のうち試験研究費の額に係る額、外国法人税のうちに納税者以外の者が納付することとなる金額、
        ''' （Ｔ）の金額のうち試験研究費の額に係る額、外国法人税のうちに納税者以外の者が納付することとなる金額 以外の項目を初期値にする。
        ''' </remarks>
        Private Sub ClearHtsWB13x03(ByVal transData As HtsTransferHojinLogicResultData)
            ' Same guard-then-delegate pattern, applied to HtsWB13x03Data.
            If transData.HtsWB13x03Data.M_HtsWB13x03.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB13x03Data)
        End Sub
#End Region

#Region "▼　HtsWB13x04　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB13x04 内国法人の所得の特別控除額の計算に関する明細書)
        ''' </summary>
        ''' <param name="transData">内国法人の所得の特別控除額の計算に関する明細書</param>
        ''' <remarks>
        ''' 国外事業所等において独立中小企業者で発明等を行った場合（51）の特別税額控除額、
        ''' 国外事業所等において外国法人税を課された場合（52）の特別税額控除額以外の項目の値をクリアする。
        ''' </remarks>
        Private Sub ClearHtsWB13x04(ByVal transData As HtsTransferHojinLogicResultData)
            ' Same guard-then-delegate pattern, applied to HtsWB13x04Data.
            If transData.HtsWB13x04Data.M_HtsWB13x04.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB13x04Data)
        End Sub
#End Region

#Region "▼　HtsWB13x05　▼"
        ''' <summary>
        ''' コピー先 初期化処理(HtsWB13x05 組合等の法人税額の特別控除額の計算に関する明細書)
        ''' </summary>
        ''' <param name="transData">組合等の法人税額の特別控除額の計算に関する明細書</param>
        ''' <remarks>
        ''' 第2号税額控除に関する確認の規定の適用の有無、
        ''' 年少扶養親族の数、特定扶養親族の数、老人扶養親族（同居老親等）の数、老人扶養親族（同居老親等以外）の数
        ''' 以外の項目の値をクリアする。
        ''' </remarks>
        Private Sub ClearHtsWB13x05(ByVal transData As HtsTransferHojinLogicResultData)
            ' Same guard-then-delegate pattern, applied to HtsWB13x05Data. The row-level reset is
            ' left entirely to InitializeWordProcesserNewRow.
            If transData.HtsWB13x05Data.M_HtsWB13x05.Count = 0 Then
                Exit Sub
            End If

            InitializeWordProcesserNewRow(transData.HtsWB13x05Data)
        End Sub
#End Region

    End Class
End Namespace
