' Fills rows 0 and 1 of the M_HtsC06x05 table in a shared DataSet. The plain methods handle row 0
' and the _3go methods handle row 1. Calc1 and Calc1_3go build the additions, deductions and
' provisional totals down to SahihikiShotokuTotal. Calc2 and Calc2_3go carry that figure through
' two loss deductions and a set of special items to ShotokuTotal, reading rows of M_HtsC06x09,
' M_HtsC06x11 and M_HtsIryoHojinKeisansho along the way. CalcControl and CalcBeppyo are the entry
' points; they fix the call order and interleave these stages with other logic classes on the same
' DataSet. A formula normally recomputes an amount only while its paired ...Kbn column is false,
' and the two Clear routines wipe a row's amounts and flags when that row does not apply.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' Every calculation method writes into one M_HtsC06x05 row in place and returns the same
    ''' DataSet, so callers chain calls by reassigning ds. The methods index Rows(0) or Rows(1)
    ''' directly. A table with too few rows therefore raises IndexOutOfRangeException instead of
    ''' being skipped. A true ...Kbn column keeps the stored amount from being overwritten, except
    ''' in the branches noted below that recompute regardless of the flag.
    ''' </summary>
    <ClassVersion("11.1.0")> _
    Public Class HtsC06x05CalcLogic : Inherits BusinessLogicBase

        '課税標準の額の計算
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' HtsChihoBasicCalcLogic.Calc1 runs before this class's Calc1. That method copies
            ' ShotokuGaku, ShotokuKasanShotokuZei, ShotokuToshiKuriireGaku and related columns out
            ' of M_HtsChihoBasicInfo row 0, so anything that logic writes there must already be in
            ' place.
            Dim llogic As New HtsChihoBasicCalcLogic()

            ds = llogic.Calc1(UserContext, ds) '別表一のVER開始,終了年度1なし
            ds = Me.Calc1(UserContext, ds) '開始前
            ds = Me.Calc1_3go(UserContext, ds) '開始第1期

            ' The C06x09 logic runs between the two stages because Calc2 and Calc2_3go read
            ' ToukiKojoTotal from M_HtsC06x09 rows 0 and 1. Whatever that table holds when Calc2
            ' runs is what gets deducted.
            Dim llogic09 As New HtsC06x09CalcLogic()

            ds = llogic09.Calc(UserContext, ds) '開始前
            ds = llogic09.Calc_3go(UserContext, ds) '開始第1期
            ' Calc2 starts from ReKariTotal and HikazeiSubTotal, which Calc1 wrote above. The
            ' stage-one calls therefore cannot move below this point.
            ds = Me.Calc2(UserContext, ds) '開始前
            ds = Me.Calc2_3go(UserContext, ds) '開始第1期

            Return ds

        End Function

        '   別表作成からの再計算
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' This path starts directly with this class's stage-one methods and skips
            ' HtsChihoBasicCalcLogic. Row 0 therefore copies whatever M_HtsChihoBasicInfo already
            ' contains.
            ds = Me.Calc1(UserContext, ds) '開始前
            ds = Me.Calc1_3go(UserContext, ds) '開始第1期

            ' Calc1 above has already read ShakaihokenShotokuKingaku from M_HtsIryoHojinKeisansho
            ' before this logic runs. Calc2, at the end, reads KazeihyojunShotokukingaku from the
            ' same table after the second run below.
            Dim ilogic As New HtsIryoHojinShotokuCalcLogic()

            ds = ilogic.Calc(UserContext, ds) '開始前
            ds = ilogic.Calc_3go(UserContext, ds) '開始第1期

            Dim llogic09 As New HtsC06x09CalcLogic()

            ds = llogic09.Calc(UserContext, ds)
            ds = llogic09.Calc_3go(UserContext, ds)

            ' Calc2 reads TokiKojoGakuJodan from the table this logic works on. The C06x09 and
            ' Iryo logic are then called a second time, after it, so their outputs are produced
            ' again once C06x11 has run.
            Dim llogic11 As New HtsC06x11CalcLogic()

            ds = llogic11.Calc(UserContext, ds) '開始前
            ds = llogic11.Calc_3go(UserContext, ds) '開始第1期

            ds = llogic09.Calc(UserContext, ds) '開始前
            ds = llogic09.Calc_3go(UserContext, ds) '開始第1期

            ds = ilogic.Calc(UserContext, ds) '開始前
            ds = ilogic.Calc_3go(UserContext, ds) '開始第1期

            ' Calc2 runs last so it sees the final state of M_HtsC06x09, M_HtsC06x11 and the Iryo
            ' sheet after all the repeated calls above.
            ds = Me.Calc2(UserContext, ds) '開始前
            ds = Me.Calc2_3go(UserContext, ds) '開始第1期

            Return ds

        End Function

        ''' <summary>
        ''' Stage one for row 0. When DenkiKyokyuGyoKbn is true, the row is wiped by Calc1Clear.
        ''' Otherwise the JigyoYoshikiKbn "0" branch pulls source amounts from other tables and
        ''' recomputes the subtotals without looking at their flags. The other branch keeps the
        ''' stored sources and recomputes each subtotal only while its flag is false. Both branches
        ''' end at SahihikiShotokuTotal, and each step reads the result of the one before it, so the
        ''' assignment order must be kept.
        ''' </summary>
        Public Function Calc1(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim basicInfoRow As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
            Dim c06x05Row As DataRow = ds.Tables("M_HtsC06x05").Rows(0)

            Dim iryoRow As DataRow

            ' FirstOrDefault yields Nothing when no sheet row has JigyoYoshikiKbn "0". iryoRow is
            ' dereferenced only when IryoHojinShotokuKeisanSakuseiKbn is true, so that flag
            ' requires a matching row.
            iryoRow = ds.Tables("M_HtsIryoHojinKeisansho").AsEnumerable().Where(Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()

            'ウ
            If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False Then

                'ア
                If NStr(basicInfoRow("JigyoYoshikiKbn")) = "0" Then

                    '所得金額（同法18③）
                    If NBool(c06x05Row("ShotokuGakuKbn")) = False Then
                        ' ShotokuGaku is refreshed from M_HtsChihoBasicInfo only while
                        ' ShotokuGakuKbn is false. With the flag true, the stored amount is kept
                        ' and still feeds KariTotal below.
                        c06x05Row("ShotokuGaku") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuGaku"))
                    End If

                    '(イ)算出税額
                    c06x05Row("KasanShotokuZeigaku") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuKasanShotokuZei"))

                    '(ロ)加算-２ page 16
                    c06x05Row("KasanReserveKuriireGaku") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuToshiKuriireGaku"))

                    '(ハ)加算-３ page 16
                    '加算-3:0

                    '(ニ)控除対象外国法人税額（法令155条1項に係る部分を除く） gensan 5 page 16
                    If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then

                        ' The sign of the M_HtsB04 total decides its side. A positive total of
                        ' 300,000 becomes an addition of 300,000; zero or a negative total makes
                        ' the addition 0. Both this block and the deduction block run only with
                        ' HojinKojinRendoKbn, so otherwise the previous values stay in the row.
                        If NDec(ds.Tables("M_HtsB04").Rows(0)("ItenShisanJotoRiekiSogaku")) > 0 Then

                            '(ヘ)加算-５　page 16
                            c06x05Row("KasanItenShisanJotoRiekiGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("ItenShisanJotoRiekiSogaku"))
                        Else

                            c06x05Row("KasanItenShisanJotoRiekiGaku") = 0

                        End If

                    End If

                    '「加算部」に記載した額の計（Ａ）
                    c06x05Row("KasanSubTotal") = NDec(c06x05Row("KasanShotokuZeigaku")) + NDec(c06x05Row("KasanBumpaiChoseiForeignGaku")) + NDec(c06x05Row("KasanReserveKuriireGaku")) + NDec(c06x05Row("KasanForeignZeigaku")) + NDec(c06x05Row("KasanItenShisanJotoRiekiGaku"))

                    '(イ)控除する金額 （法19・法88の2）gensan 1page 16
                    c06x05Row("GenzanReserveReinyuGaku") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuToshiModoshiGaku"))

                    '(ロ)控除する外国法人税額 （法令90〜法令95、法令155条1項） gensan page 16
                    c06x05Row("GenzanJigyoShotokuGaiForeignZeigaku") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuGaikokuHojinZei"))

                    ' This mirrors the addition step. A total of -120,000 gives a deduction of
                    ' 120,000, and a positive total gives 0, so at most one side is nonzero. In
                    ' this branch KasanSubTotal above and GenzanSubTotal below are always
                    ' recalculated, even when their Kbn flags are true.
                    If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then

                        If NDec(ds.Tables("M_HtsB04").Rows(0)("ItenShisanJotoRiekiSogaku")) > 0 Then

                            c06x05Row("GenzanItenShisanJotoSonshitsuGaku") = 0

                        Else

                            c06x05Row("GenzanItenShisanJotoSonshitsuGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("ItenShisanJotoRiekiSogaku")) * -1

                        End If

                    End If

                    '「減算部」に記載した額の計（Ｂ）
                    c06x05Row("GenzanSubTotal") = NDec(c06x05Row("GenzanReserveReinyuGaku")) + NDec(c06x05Row("GenzanJigyoShotokuGaiForeignZeigaku")) + NDec(c06x05Row("GenzanJigyoShotokuForeignZeigaku")) + NDec(c06x05Row("GenzanTokuteiHojinHaitoGaku")) + NDec(c06x05Row("GenzanTokuteiShintakuBumpaiGaku")) + NDec(c06x05Row("GenzanItenShisanJotoSonshitsuGaku"))

                    '仮計（１）
                    c06x05Row("KariTotal") = NDec(c06x05Row("ShotokuGaku")) + NDec(c06x05Row("KasanSubTotal")) - NDec(c06x05Row("GenzanSubTotal"))

                    '(ダ)法１４４の次の２の適用を受けた事業所得の金額 
                    '(法１４４の次の２に規定する国外事業場等帰属所得）
                    If NDec(c06x05Row("ForeignKimatsuSoJugyosha")) = 0 Then
                        ' A zero total head count would be a division by zero, so the foreign
                        ' share is forced to 0. This amount has no Kbn flag and is rewritten on
                        ' every call.
                        c06x05Row("ForeignJigyoShotokuGaku") = 0
                    Else
                        ' The foreign share is (KariTotal + GenzanJigyoShotokuGaiForeignZeigaku) ×
                        ' ForeignKimatsuJugyosha ÷ ForeignKimatsuSoJugyosha. For example,
                        ' (1,000,000 + 0) × 1 ÷ 3 = 333,333.33…, which RoundDown to 0 places
                        ' stores as 333,333. ForeignKizokuShotoku follows this value only while
                        ' ForeignKizokuShotokuKbn is false.
                        c06x05Row("ForeignJigyoShotokuGaku") = Math.RoundDown(Math.Divide((NDec(c06x05Row("KariTotal")) + NDec(c06x05Row("GenzanJigyoShotokuGaiForeignZeigaku"))) * NDec(c06x05Row("ForeignKimatsuJugyosha")), NDec(c06x05Row("ForeignKimatsuSoJugyosha")), 10), 0)
                    End If

                    'ロ
                    If NBool(c06x05Row("ForeignKizokuShotokuKbn")) = False Then

                        '外国企業等帰属所得金額（国外資産譲渡事業年度に属する所得に対する事業税相当額を除く。） (4)
                        c06x05Row("ForeignKizokuShotoku") = NDec(c06x05Row("ForeignJigyoShotokuGaku"))

                    End If

                    '再計１（８）
                    c06x05Row("ReKariTotal") = NDec(c06x05Row("KariTotal")) - NDec(c06x05Row("ForeignKizokuShotoku"))

                    '(チ)法１４４の次の２の適用を受けた鉱物の掘採事業の所得の金額（分母が零であるときは、零とする。）
                    '（法１４４の次の２に規定する国外鉱物掘採事業所得）
                    If NDec(c06x05Row("SaikutsuSeisanhinShunyuGaku")) = 0 Then
                        ' Production revenue is the divisor, so a zero revenue sets the mining
                        ' income to 0 instead of dividing. Like the foreign share, it has no Kbn
                        ' flag.
                        c06x05Row("SaikutsuJigyoShotokuGaku") = 0
                    Else
                        ' Income is pro-rated by the mineral share of revenue. For example,
                        ' 900,000 × 200,000 ÷ 600,000 = 300,000, and RoundDown to 0 places drops
                        ' any fraction. In this branch the result is copied into
                        ' HikazeiSaikutsuShotokuGaku without checking
                        ' HikazeiSaikutsuShotokuGakuKbn.
                        c06x05Row("SaikutsuJigyoShotokuGaku") = Math.RoundDown(NDec(c06x05Row("SaikutsuSanteiShotokuGaku")) * NDec(c06x05Row("SaikutsuKobutsuGaku")) / NDec(c06x05Row("SaikutsuSeisanhinShunyuGaku")), 0)
                    End If

                    '非課税所得（１０）(ハ)
                    c06x05Row("HikazeiSaikutsuShotokuGaku") = NDec(c06x05Row("SaikutsuJigyoShotokuGaku"))

                    '非課税所得（１０）(ニ)
                    If NBool(c06x05Row("HikazeiIryoShotokuGakuKbn")) = False Then
                        ' The non-taxable medical amount comes from the sheet only when
                        ' IryoHojinShotokuKeisanSakuseiKbn is set, and is 0 otherwise. Both cases
                        ' are skipped while HikazeiIryoShotokuGakuKbn is true.
                        If NBool(c06x05Row("IryoHojinShotokuKeisanSakuseiKbn")) Then
                            c06x05Row("HikazeiIryoShotokuGaku") = NDec(iryoRow("ShakaihokenShotokuKingaku"))
                        Else
                            c06x05Row("HikazeiIryoShotokuGaku") = 0D
                        End If
                    End If


                    '小計（１０）
                    c06x05Row("HikazeiSubTotal") = NDec(c06x05Row("HikazeiRingyoShotokuGaku")) + NDec(c06x05Row("HikazeiSaikutsuShotokuGaku")) + NDec(c06x05Row("HikazeiIryoShotokuGaku")) + NDec(c06x05Row("HikazeiNogyoShotokuGaku"))

                    '差引所得金額（(11)=(8)-(10)
                    c06x05Row("SahihikiShotokuTotal") = NDec(c06x05Row("ReKariTotal")) - NDec(c06x05Row("HikazeiSubTotal"))

                Else

                    '所得金額（同法18②〜④） gensan 1page 16
                    If NBool(c06x05Row("KasanSubTotalKbn")) = False Then
                        ' Nothing is pulled from other tables in this branch. The five addition
                        ' columns already in the row are summed, e.g. 200,000 + 0 + 50,000 + 0 +
                        ' 30,000 = 280,000. KasanBumpaiChoseiForeignGaku and KasanForeignZeigaku
                        ' are only read or reset in this class, never computed.
                        c06x05Row("KasanSubTotal") = NDec(c06x05Row("KasanShotokuZeigaku")) + NDec(c06x05Row("KasanBumpaiChoseiForeignGaku")) + NDec(c06x05Row("KasanReserveKuriireGaku")) + NDec(c06x05Row("KasanForeignZeigaku")) + NDec(c06x05Row("KasanItenShisanJotoRiekiGaku"))
                    End If

                    ' GenzanJigyoShotokuForeignZeigaku, GenzanTokuteiHojinHaitoGaku and
                    ' GenzanTokuteiShintakuBumpaiGaku are likewise only read or reset in this
                    ' class. The six-column sum is skipped while GenzanSubTotalKbn keeps a stored
                    ' total.
                    If NBool(c06x05Row("GenzanSubTotalKbn")) = False Then
                        c06x05Row("GenzanSubTotal") = NDec(c06x05Row("GenzanReserveReinyuGaku")) + NDec(c06x05Row("GenzanJigyoShotokuGaiForeignZeigaku")) + NDec(c06x05Row("GenzanJigyoShotokuForeignZeigaku")) + NDec(c06x05Row("GenzanTokuteiHojinHaitoGaku")) + NDec(c06x05Row("GenzanTokuteiShintakuBumpaiGaku")) + NDec(c06x05Row("GenzanItenShisanJotoSonshitsuGaku"))
                    End If

                    '所得金額（同法18②〜④） gensan 1page 16
                    If NBool(c06x05Row("KariTotalKbn")) = False Then
                        ' KariTotal = ShotokuGaku + KasanSubTotal − GenzanSubTotal, e.g. 5,000,000
                        ' + 280,000 − 200,000 = 5,080,000. With KariTotalKbn true, the stored
                        ' value stays even if the subtotals changed.
                        c06x05Row("KariTotal") = NDec(c06x05Row("ShotokuGaku")) + NDec(c06x05Row("KasanSubTotal")) - NDec(c06x05Row("GenzanSubTotal"))
                    End If

                    '(ダ)法１４４の次の２の適用を受けた事業所得の金額 
                    '(法１４４の次の２に規定する国外事業場等帰属所得）
                    If NDec(c06x05Row("ForeignKimatsuSoJugyosha")) = 0 Then
                        c06x05Row("ForeignJigyoShotokuGaku") = 0
                    Else
                        ' This is the same pro-rating as in the other branch. It uses whichever
                        ' KariTotal the row now holds, computed or kept.
                        c06x05Row("ForeignJigyoShotokuGaku") = Math.RoundDown(Math.Divide((NDec(c06x05Row("KariTotal")) + NDec(c06x05Row("GenzanJigyoShotokuGaiForeignZeigaku"))) * NDec(c06x05Row("ForeignKimatsuJugyosha")), NDec(c06x05Row("ForeignKimatsuSoJugyosha")), 10), 0)
                    End If

                    'ロ
                    If NBool(c06x05Row("ForeignKizokuShotokuKbn")) = False Then

                        '外国企業等帰属所得金額（国外資産譲渡事業年度に属する所得に対する事業税相当額を除く。） (4)
                        c06x05Row("ForeignKizokuShotoku") = NDec(c06x05Row("ForeignJigyoShotokuGaku"))

                    End If

                    '再計１（８）
                    If NBool(c06x05Row("ReKariTotalKbn")) = False Then
                        ' ReKariTotal = KariTotal − ForeignKizokuShotoku, e.g. 5,080,000 − 0 =
                        ' 5,080,000 when there is no foreign share.
                        c06x05Row("ReKariTotal") = NDec(c06x05Row("KariTotal")) - NDec(c06x05Row("ForeignKizokuShotoku"))
                    End If

                    '(チ)法１４４の次の２の適用を受けた鉱物の掘採事業の所得の金額（分母が零であるときは、零とする。）
                    '（法１４４の次の２に規定する国外鉱物掘採事業所得）
                    If NDec(c06x05Row("SaikutsuSeisanhinShunyuGaku")) = 0 Then
                        c06x05Row("SaikutsuJigyoShotokuGaku") = 0
                    Else
                        c06x05Row("SaikutsuJigyoShotokuGaku") = Math.RoundDown(NDec(c06x05Row("SaikutsuSanteiShotokuGaku")) * NDec(c06x05Row("SaikutsuKobutsuGaku")) / NDec(c06x05Row("SaikutsuSeisanhinShunyuGaku")), 0)
                    End If

                    '非課税所得（１０）(ハ)
                    If NBool(c06x05Row("HikazeiSaikutsuShotokuGakuKbn")) = False Then
                        ' Unlike the JigyoYoshikiKbn "0" branch, this copy honours
                        ' HikazeiSaikutsuShotokuGakuKbn.
                        c06x05Row("HikazeiSaikutsuShotokuGaku") = NDec(c06x05Row("SaikutsuJigyoShotokuGaku"))
                    End If

                    '非課税所得（１０）(ニ)
                    If NBool(c06x05Row("HikazeiIryoShotokuGakuKbn")) = False Then
                        ' iryoRow must be the sheet row with JigyoYoshikiKbn "0". If no such row
                        ' exists, this read fails when the flag is set.
                        If NBool(c06x05Row("IryoHojinShotokuKeisanSakuseiKbn")) Then
                            c06x05Row("HikazeiIryoShotokuGaku") = NDec(iryoRow("ShakaihokenShotokuKingaku"))
                        Else
                            c06x05Row("HikazeiIryoShotokuGaku") = 0D
                        End If
                    End If


                    '小計（１０）
                    If NBool(c06x05Row("HikazeiSubTotalKbn")) = False Then
                        ' The four non-taxable parts are summed, e.g. 0 + 300,000 + 150,000 + 0 =
                        ' 450,000. HikazeiRingyoShotokuGaku and HikazeiNogyoShotokuGaku are only
                        ' read or reset in this class.
                        c06x05Row("HikazeiSubTotal") = NDec(c06x05Row("HikazeiRingyoShotokuGaku")) + NDec(c06x05Row("HikazeiSaikutsuShotokuGaku")) + NDec(c06x05Row("HikazeiIryoShotokuGaku")) + NDec(c06x05Row("HikazeiNogyoShotokuGaku"))
                    End If

                    '差引所得金額（(11)=(8)-(10)
                    If NBool(c06x05Row("SahihikiShotokuTotalKbn")) = False Then
                        ' SahihikiShotokuTotal = ReKariTotal − HikazeiSubTotal, e.g. 5,080,000 −
                        ' 450,000 = 4,630,000. Calc2 continues from this value.
                        c06x05Row("SahihikiShotokuTotal") = NDec(c06x05Row("ReKariTotal")) - NDec(c06x05Row("HikazeiSubTotal"))
                    End If

                End If

            Else

                ' When DenkiKyokyuGyoKbn is true, row 0 gets no stage-one figures. Every amount
                ' becomes DBNull and every flag false, and Calc2 clears its own fields for the
                ' same case.
                Calc1Clear(c06x05Row)

            End If

            Return ds

        End Function

        ''' <summary>
        ''' Stage one for row 1. It is active only when basic-info JigyoYoshikiKbn is "1", and the
        ''' row is cleared otherwise. Unlike Calc1, a true DenkiKyokyuGyoKbn does not clear the row.
        ''' Combined with HojinKojinRendoKbn, it instead pulls ShotokuGaku, the first addition, the
        ''' foreign-tax deduction and both Iten amounts from M_HtsB04 and M_HtsB06x01.
        ''' </summary>
        Public Function Calc1_3go(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Each ウ condition below has the form DenkiKyokyuGyoKbn OrElse DenkiKyokyuGyoKbn =
            ' False AndAlso flag = False. AndAlso binds tighter than OrElse, so it reads A OrElse
            ' (Not A AndAlso flag false). With DenkiKyokyuGyoKbn true, the subtotal is recomputed
            ' and its Kbn flag ignored; otherwise it is recomputed only while the flag is false.
            Dim basicInfoRow As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
            ' Row index 1 must exist, so a single-row M_HtsC06x05 table throws here.
            Dim c06x05Row As DataRow = ds.Tables("M_HtsC06x05").Rows(1)

            Dim iryoRow As DataRow

            ' This is the sheet row for JigyoYoshikiKbn "1". It is read only when
            ' IryoHojinShotokuKeisanSakuseiKbn is true, and then it must exist.
            iryoRow = ds.Tables("M_HtsIryoHojinKeisansho").AsEnumerable().Where(Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()


            'ウ
            If NStr(basicInfoRow("JigyoYoshikiKbn")) = "1" Then

                ''0:再掲通算適用額に含まれる法人数　「1」：再掲通算適用額非適用額に含まれる法人数

                '再掲
                If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = True AndAlso NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then

                    '所得金額（同法18③）
                    If NBool(c06x05Row("ShotokuGakuKbn")) = False Then
                        ' ShotokuGaku comes from TotalSogaku of M_HtsB04 row 0 unless
                        ' ShotokuGakuKbn keeps a stored value. KasanShotokuZeigaku just below is
                        ' written regardless of any flag.
                        c06x05Row("ShotokuGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("TotalSogaku"))
                    End If

                    '(イ)加算-１
                    '控除所得税額等計（１４）加算20種類に控除した。
                    '20種類の控除を追加
                    '加算のもの３種類
                    c06x05Row("KasanShotokuZeigaku") = NDec(ds.Tables("M_HtsB06x01").Rows(0)("KazeiShotokuTotal1")) - NDec(ds.Tables("M_HtsB06x01").Rows(0)("KojoShotokuTotal1"))

                    '(ロ)加算-２ page 16

                    '(ハ)加算-３ page 16
                    '合併等の場合の再調査所得と事業税
                    '加算-3:0

                    '(ニ)控除対象外国法人税額（法令155条1項に係る部分を除く） gensan 5 page 16
                    If NDec(ds.Tables("M_HtsB04").Rows(0)("ItenShisanJotoRiekiSogaku")) > 0 Then

                        '(ヘ)加算-５　page 16
                        c06x05Row("KasanItenShisanJotoRiekiGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("ItenShisanJotoRiekiSogaku"))

                    Else

                        ' KasanShotokuZeigaku above is KazeiShotokuTotal1 − KojoShotokuTotal1,
                        ' e.g. 800,000 − 500,000 = 300,000. A zero or negative B04 Iten total
                        ' gives no addition; the deduction block below takes the negated amount
                        ' instead.
                        c06x05Row("KasanItenShisanJotoRiekiGaku") = 0D

                    End If

                End If

                'ウ
                If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) OrElse NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False AndAlso NBool(c06x05Row("KasanSubTotalKbn")) = False Then

                    '「加算部」に記載した額の計（Ａ）
                    c06x05Row("KasanSubTotal") = NDec(c06x05Row("KasanShotokuZeigaku")) + NDec(c06x05Row("KasanBumpaiChoseiForeignGaku")) + NDec(c06x05Row("KasanReserveKuriireGaku")) + NDec(c06x05Row("KasanForeignZeigaku")) + NDec(c06x05Row("KasanItenShisanJotoRiekiGaku"))

                End If

                '再掲
                If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = True AndAlso NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then

                    '(イ)控除する金額
                    '控除-20:0
                    c06x05Row("GenzanJigyoShotokuGaiForeignZeigaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("KojoForeignHojinZeiSogaku"))

                    '(ロ)控除する外国法人税額
                    '控除-２０のうち、「1」国外事業所得等の金額のうち、当期純利益に加算した金額に対する外国法人税額の金額
                    If NDec(ds.Tables("M_HtsB04").Rows(0)("ItenShisanJotoRiekiSogaku")) > 0 Then

                        c06x05Row("GenzanItenShisanJotoSonshitsuGaku") = 0D

                    Else

                        ' A loss total of -120,000 becomes a deduction of 120,000.
                        ' GenzanJigyoShotokuGaiForeignZeigaku, set just before, comes from
                        ' KojoForeignHojinZeiSogaku and also feeds the foreign share below.
                        c06x05Row("GenzanItenShisanJotoSonshitsuGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("ItenShisanJotoRiekiSogaku")) * -1

                    End If

                End If

                'ウ
                If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) OrElse NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False AndAlso NBool(c06x05Row("GenzanSubTotalKbn")) = False Then

                    '「減算部」に記載した額の計（Ｂ）
                    c06x05Row("GenzanSubTotal") = NDec(c06x05Row("GenzanReserveReinyuGaku")) + NDec(c06x05Row("GenzanJigyoShotokuGaiForeignZeigaku")) + NDec(c06x05Row("GenzanJigyoShotokuForeignZeigaku")) + NDec(c06x05Row("GenzanTokuteiHojinHaitoGaku")) + NDec(c06x05Row("GenzanTokuteiShintakuBumpaiGaku")) + NDec(c06x05Row("GenzanItenShisanJotoSonshitsuGaku"))

                End If

                'ウ
                If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) OrElse NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False AndAlso NBool(c06x05Row("KariTotalKbn")) = False Then

                    '仮計（１）
                    c06x05Row("KariTotal") = NDec(c06x05Row("ShotokuGaku")) + NDec(c06x05Row("KasanSubTotal")) - NDec(c06x05Row("GenzanSubTotal"))

                End If

                '(ダ)法１４４の次の２の適用を受けた事業所得の金額 
                '(法１４４の次の２に規定する国外事業場等帰属所得）
                If NDec(c06x05Row("ForeignKimatsuSoJugyosha")) = 0 Then
                    ' A zero divisor sets the foreign share to 0. This step and the mining step
                    ' run on every call whatever the flags.
                    c06x05Row("ForeignJigyoShotokuGaku") = 0
                Else
                    ' The formula matches Calc1: (KariTotal + GenzanJigyoShotokuGaiForeignZeigaku)
                    ' × ForeignKimatsuJugyosha ÷ ForeignKimatsuSoJugyosha, rounded down to 0
                    ' places, e.g. 2,000,000 × 2 ÷ 5 = 800,000.
                    c06x05Row("ForeignJigyoShotokuGaku") = Math.RoundDown(Math.Divide((NDec(c06x05Row("KariTotal")) + NDec(c06x05Row("GenzanJigyoShotokuGaiForeignZeigaku"))) * NDec(c06x05Row("ForeignKimatsuJugyosha")), NDec(c06x05Row("ForeignKimatsuSoJugyosha")), 10), 0)
                End If

                'ロ
                If NBool(c06x05Row("ForeignKizokuShotokuKbn")) = False Then

                    '外国企業等帰属所得金額（国外資産譲渡事業年度に属する所得に対する事業税相当額を除く。） (4)
                    c06x05Row("ForeignKizokuShotoku") = NDec(c06x05Row("ForeignJigyoShotokuGaku"))

                End If

                'ウ
                If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) OrElse NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False AndAlso NBool(c06x05Row("ReKariTotalKbn")) = False Then

                    '再計１（８）
                    c06x05Row("ReKariTotal") = NDec(c06x05Row("KariTotal")) - NDec(c06x05Row("ForeignKizokuShotoku"))

                End If

                '(チ)法１４４の次の２の適用を受けた鉱物の掘採事業の所得の金額（分母が零であるときは、零とする。）
                '（法１４４の次の２に規定する国外鉱物掘採事業所得）
                If NDec(c06x05Row("SaikutsuSeisanhinShunyuGaku")) = 0 Then
                    ' Zero production revenue is the divisor, so the mining income is forced to 0.
                    c06x05Row("SaikutsuJigyoShotokuGaku") = 0
                Else
                    ' Same pro-rating as Calc1, e.g. 900,000 × 200,000 ÷ 600,000 = 300,000.
                    c06x05Row("SaikutsuJigyoShotokuGaku") = Math.RoundDown(NDec(c06x05Row("SaikutsuSanteiShotokuGaku")) * NDec(c06x05Row("SaikutsuKobutsuGaku")) / NDec(c06x05Row("SaikutsuSeisanhinShunyuGaku")), 0)
                End If

                'ウ
                If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) OrElse NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False AndAlso NBool(c06x05Row("HikazeiSaikutsuShotokuGakuKbn")) = False Then

                    '非課税所得（１０）(ハ)
                    c06x05Row("HikazeiSaikutsuShotokuGaku") = NDec(c06x05Row("SaikutsuJigyoShotokuGaku"))

                End If

                '非課税所得（１０）(ニ)
                If NBool(c06x05Row("HikazeiIryoShotokuGakuKbn")) = False Then
                    ' The medical amount comes from the JigyoYoshikiKbn "1" sheet row. This block
                    ' is not under a ウ condition, so only HikazeiIryoShotokuGakuKbn controls it.
                    If NBool(c06x05Row("IryoHojinShotokuKeisanSakuseiKbn")) Then
                        c06x05Row("HikazeiIryoShotokuGaku") = NDec(iryoRow("ShakaihokenShotokuKingaku"))
                    Else
                        c06x05Row("HikazeiIryoShotokuGaku") = 0D
                    End If
                End If


                'ウ
                If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) OrElse NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False AndAlso NBool(c06x05Row("HikazeiSubTotalKbn")) = False Then

                    '小計（１０）
                    c06x05Row("HikazeiSubTotal") = NDec(c06x05Row("HikazeiRingyoShotokuGaku")) + NDec(c06x05Row("HikazeiSaikutsuShotokuGaku")) + NDec(c06x05Row("HikazeiIryoShotokuGaku")) + NDec(c06x05Row("HikazeiNogyoShotokuGaku"))

                End If

                'ウ
                If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) OrElse NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False AndAlso NBool(c06x05Row("SahihikiShotokuTotalKbn")) = False Then

                    '差引所得金額（(11)=(8)-(10)
                    c06x05Row("SahihikiShotokuTotal") = NDec(c06x05Row("ReKariTotal")) - NDec(c06x05Row("HikazeiSubTotal"))

                End If

            Else

                ' Row 1 is cleared whenever JigyoYoshikiKbn is not "1", whatever DenkiKyokyuGyoKbn
                ' holds.
                Calc1Clear(c06x05Row)

            End If

            Return ds

        End Function

        ''' <summary>
        ''' Stage two for row 0. SahihikiShotokuTotal becomes ReSahihikiShotokuTotal by subtracting
        ''' SaigaiKessonToukiKojoGaku (from M_HtsC06x09 row 0) and SaimuKessonToukiKojoGaku (from
        ''' M_HtsC06x11 row 0). ReSahihikiShotokuTotal then becomes ShotokuTotal through special
        ''' items. The period start selects one of two ShotokuTotal formulas. A true
        ''' DenkiKyokyuGyoKbn clears the stage-two fields. The JigyoYoshikiKbn "0" branch recomputes
        ''' SahihikiShotokuTotal, ReSahihikiShotokuTotal and ShotokuTotal without checking their
        ''' flags.
        ''' </summary>
        Public Function Calc2(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim basicInfoRow As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
            Dim c06x05Row As DataRow = ds.Tables("M_HtsC06x05").Rows(0)


            ' DateValue parses the literal with the current culture settings. Periods starting on
            ' or before that date use separate NogyoKeieiJumbiKinSonkinsannyu and
            ' NoyochiAsshukuGakuSonkinsannyu columns. Later periods use the combined column and
            ' also subtract PatentJotoSpecialKojoSogaku.
            If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
                If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False Then

                    ' Apart from the ShotokuTotal formula and the M_HtsB04 copies, this half and
                    ' the later-period half run the same steps in the same order.
                    If NStr(basicInfoRow("JigyoYoshikiKbn")) = "0" Then
                        '(1)
                        '課税標準額に対する法人税額の計算（別表一(1)〜(29の(3))又は別表一次葉(1)

                        '（9）ー（17）
                        c06x05Row("SahihikiShotokuTotal") = NDec(c06x05Row("ReKariTotal")) - NDec(c06x05Row("HikazeiSubTotal"))
                        '（９）
                        '再掲-14
                        '（14）

                        '(2)の(3)−(4)
                        ''(3)の(9))それ以外
                        If NBool(c06x05Row("SaigaiKessonToukiKojoGakuKbn")) = False Then

                            ' This is taken from ToukiKojoTotal of M_HtsC06x09 row 0 unless
                            ' SaigaiKessonToukiKojoGakuKbn keeps a stored figure.
                            c06x05Row("SaigaiKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x09").Rows(0)("ToukiKojoTotal"))
                        End If

                        '２０のうち、（14）（＊１）
                        '（14）
                        If NBool(c06x05Row("SaimuKessonToukiKojoGakuKbn")) = False Then
                            ' The C06x11 TokiKojoGakuJodan amount applies only when
                            ' KessonkinSonkinSannyuKbn in M_HtsB07x01 row 0 is the string "2". Any
                            ' other value gives 0.
                            If NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn")).Equals("2") Then
                                c06x05Row("SaimuKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x11").Rows(0)("TokiKojoGakuJodan"))
                            Else
                                c06x05Row("SaimuKessonToukiKojoGaku") = 0D
                            End If
                        End If

                        'ウ
                        '再掲-1
                        If NBool(c06x05Row("IryoHojinShotokuKeisanSakuseiKbn")) Then
                            ' With IryoHojinShotokuKeisanSakuseiKbn true, the value is taken whole
                            ' from KazeihyojunShotokukingaku on the JigyoYoshikiKbn "0" sheet row.
                            ' The two loss deductions above do not enter it, and the row must
                            ' exist or the read fails.
                            Dim c06Iryo20eRow As DataRow
                            c06Iryo20eRow = ds.Tables("M_HtsIryoHojinKeisansho").AsEnumerable().Where(Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()
                            '（20ロ）
                            c06x05Row("ReSahihikiShotokuTotal") = NDec(c06Iryo20eRow("KazeihyojunShotokukingaku"))
                        Else
                            ' Otherwise ReSahihikiShotokuTotal = SahihikiShotokuTotal −
                            ' SaigaiKessonToukiKojoGaku − SaimuKessonToukiKojoGaku, e.g. 4,630,000
                            ' − 1,000,000 − 630,000 = 3,000,000.
                            c06x05Row("ReSahihikiShotokuTotal") = NDec(c06x05Row("SahihikiShotokuTotal")) - NDec(c06x05Row("SaigaiKessonToukiKojoGaku")) - NDec(c06x05Row("SaimuKessonToukiKojoGaku"))
                        End If

                        '（16-13）

                        ''再掲-1
                        ''医療法人等に係る特別控除額(租税特別措置法第67条の2)
                        ''20ー4
                        ''想定25年から
                        ''非常に前に住民税が分離した場合、再掲がなくなった

                        '(黒)
                        If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                            ' ShinKoshoTankoSpecialKojo is copied from M_HtsB04 only with
                            ' HojinKojinRendoKbn; otherwise the stored amount is subtracted below.
                            c06x05Row("ShinKoshoTankoSpecialKojo") = NDec(ds.Tables("M_HtsB04").Rows(0)("ShinKoshoTankoSpecialKojoSogaku"))
                        End If

                        ' Seven columns are subtracted and TokubetsuJigyoEkikinsannyu is added,
                        ' e.g. 3,000,000 − 100,000 + 50,000 = 2,950,000 with the rest zero. Apart
                        ' from ShinKoshoTankoSpecialKojo, these columns are only read or reset in
                        ' this class.
                        c06x05Row("ShotokuTotal") = NDec(c06x05Row("ReSahihikiShotokuTotal")) - NDec(c06x05Row("ShinKoshoTankoSpecialKojo")) - NDec(c06x05Row("NogyoKeieiJumbiKinSonkinsannyu")) - NDec(c06x05Row("NoyochiAsshukuGakuSonkinsannyu")) - NDec(c06x05Row("KukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("ChubuKukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("SaitoshiJumbiKinSonkinsannyu")) + NDec(c06x05Row("TokubetsuJigyoEkikinsannyu")) - NDec(c06x05Row("TokubetsuJigyoSonkinsannyu"))
                        '最後の行

                    Else

                        '非課税
                        If NBool(c06x05Row("SahihikiShotokuTotalKbn")) = False Then

                            ' In this branch each step honours its Kbn flag, so an overridden
                            ' value is carried into the later steps instead of being replaced.
                            c06x05Row("SahihikiShotokuTotal") = NDec(c06x05Row("ReKariTotal")) - NDec(c06x05Row("HikazeiSubTotal"))

                        End If

                        If NBool(c06x05Row("SaigaiKessonToukiKojoGakuKbn")) = False Then

                            c06x05Row("SaigaiKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x09").Rows(0)("ToukiKojoTotal"))

                        End If

                        '２０のうち、（14）（＊１）
                        '(２)
                        '改正方針
                        If NBool(c06x05Row("SaimuKessonToukiKojoGakuKbn")) = False Then
                            '(３)貸倒引当金繰入限度額（法５２①、８０①、８１の６）
                            '（補正後）   

                            If NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn")).Equals("2") Then

                                ' This follows the same "2" switch as the JigyoYoshikiKbn "0"
                                ' branch, still reading M_HtsB07x01 row 0 and M_HtsC06x11 row 0.
                                c06x05Row("SaimuKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x11").Rows(0)("TokiKojoGakuJodan"))
                            Else

                                c06x05Row("SaimuKessonToukiKojoGaku") = 0D
                            End If

                        End If

                        'エ

                        If NBool(c06x05Row("ReSahihikiShotokuTotalKbn")) = False Then

                            ' The sheet row is looked up by JigyoYoshikiKbn "0" here as well, and
                            ' must exist when the flag is set.
                            If NBool(c06x05Row("IryoHojinShotokuKeisanSakuseiKbn")) Then
                                Dim c06Iryo20eRow As DataRow
                                c06Iryo20eRow = ds.Tables("M_HtsIryoHojinKeisansho").AsEnumerable().Where(Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()
                                c06x05Row("ReSahihikiShotokuTotal") = NDec(c06Iryo20eRow("KazeihyojunShotokukingaku"))
                            Else
                                c06x05Row("ReSahihikiShotokuTotal") = NDec(c06x05Row("SahihikiShotokuTotal")) - NDec(c06x05Row("SaigaiKessonToukiKojoGaku")) - NDec(c06x05Row("SaimuKessonToukiKojoGaku"))
                            End If

                        End If

                        'オ

                        If NBool(c06x05Row("ShotokuTotalKbn")) = False Then

                            ' This is the same formula as in the "0" branch, skipped while
                            ' ShotokuTotalKbn is true.
                            c06x05Row("ShotokuTotal") = NDec(c06x05Row("ReSahihikiShotokuTotal")) - NDec(c06x05Row("ShinKoshoTankoSpecialKojo")) - NDec(c06x05Row("NogyoKeieiJumbiKinSonkinsannyu")) - NDec(c06x05Row("NoyochiAsshukuGakuSonkinsannyu")) - NDec(c06x05Row("KukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("ChubuKukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("SaitoshiJumbiKinSonkinsannyu")) + NDec(c06x05Row("TokubetsuJigyoEkikinsannyu")) - NDec(c06x05Row("TokubetsuJigyoSonkinsannyu"))

                        End If

                    End If

                Else

                    ' When DenkiKyokyuGyoKbn is true, row 0's stage-two values and flags are
                    ' cleared.
                    Calc2Clear(c06x05Row)

                End If

            Else

                ' This half handles later periods and mirrors the half above step for step.
                If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False Then

                    If NStr(basicInfoRow("JigyoYoshikiKbn")) = "0" Then
                        '(1)
                        '課税標準額に対する法人税額の計算（別表一(1)〜(29の(3))又は別表一次葉(1)

                        '（9）ー（17）
                        c06x05Row("SahihikiShotokuTotal") = NDec(c06x05Row("ReKariTotal")) - NDec(c06x05Row("HikazeiSubTotal"))

                        '（９）
                        '再掲-14
                        '（14）

                        '(2)の(3)−(4)
                        ''(3)の(9))それ以外
                        If NBool(c06x05Row("SaigaiKessonToukiKojoGakuKbn")) = False Then

                            c06x05Row("SaigaiKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x09").Rows(0)("ToukiKojoTotal"))

                        End If

                        '２０のうち、（14）（＊１）
                        '（14）
                        If NBool(c06x05Row("SaimuKessonToukiKojoGakuKbn")) = False Then

                            If NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn")).Equals("2") Then

                                c06x05Row("SaimuKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x11").Rows(0)("TokiKojoGakuJodan"))

                            Else

                                c06x05Row("SaimuKessonToukiKojoGaku") = 0D

                            End If

                        End If

                        'ウ
                        '再掲-1
                        If NBool(c06x05Row("IryoHojinShotokuKeisanSakuseiKbn")) Then
                            Dim c06Iryo20eRow As DataRow
                            c06Iryo20eRow = ds.Tables("M_HtsIryoHojinKeisansho").AsEnumerable().Where(Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()
                            '（20ロ）
                            c06x05Row("ReSahihikiShotokuTotal") = NDec(c06Iryo20eRow("KazeihyojunShotokukingaku"))
                        Else
                            c06x05Row("ReSahihikiShotokuTotal") = NDec(c06x05Row("SahihikiShotokuTotal")) - NDec(c06x05Row("SaigaiKessonToukiKojoGaku")) - NDec(c06x05Row("SaimuKessonToukiKojoGaku"))
                        End If

                        '（16-13）

                        ''再掲-1
                        ''医療法人等に係る特別控除額(租税特別措置法第67条の2)
                        ''20ー4
                        ''想定25年から
                        ''非常に前に住民税が分離した場合、再掲がなくなった

                        '(黒)
                        If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                            ' With HojinKojinRendoKbn, three amounts come from M_HtsB04:
                            ' ShinKoshoTankoSpecialKojo, the combined reserve column and
                            ' PatentJotoSpecialKojoSogaku.
                            c06x05Row("ShinKoshoTankoSpecialKojo") = NDec(ds.Tables("M_HtsB04").Rows(0)("ShinKoshoTankoSpecialKojoSogaku"))
                            c06x05Row("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu") = NDec(ds.Tables("M_HtsB04").Rows(0)("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku"))
                            c06x05Row("PatentJotoSpecialKojoSogaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("PatentJotoSpecialKojoSogaku"))
                        End If

                        ' ShotokuTotal = ReSahihikiShotokuTotal − ShinKoshoTankoSpecialKojo −
                        ' combined column − three reserve columns + TokubetsuJigyoEkikinsannyu −
                        ' TokubetsuJigyoSonkinsannyu − PatentJotoSpecialKojoSogaku. For example,
                        ' 3,000,000 − 100,000 − 200,000 + 50,000 − 150,000 = 2,600,000 with the
                        ' rest zero.
                        c06x05Row("ShotokuTotal") = NDec(c06x05Row("ReSahihikiShotokuTotal")) - NDec(c06x05Row("ShinKoshoTankoSpecialKojo")) - NDec(c06x05Row("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu")) - NDec(c06x05Row("KukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("ChubuKukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("SaitoshiJumbiKinSonkinsannyu")) + NDec(c06x05Row("TokubetsuJigyoEkikinsannyu")) - NDec(c06x05Row("TokubetsuJigyoSonkinsannyu")) - NDec(c06x05Row("PatentJotoSpecialKojoSogaku"))
                        '最後の行

                    Else

                        '非課税
                        If NBool(c06x05Row("SahihikiShotokuTotalKbn")) = False Then

                            ' Flag-checked like the earlier-period branch. From here on the only
                            ' difference is the ShotokuTotal formula.
                            c06x05Row("SahihikiShotokuTotal") = NDec(c06x05Row("ReKariTotal")) - NDec(c06x05Row("HikazeiSubTotal"))

                        End If

                        If NBool(c06x05Row("SaigaiKessonToukiKojoGakuKbn")) = False Then

                            c06x05Row("SaigaiKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x09").Rows(0)("ToukiKojoTotal"))

                        End If

                        '２０のうち、（14）（＊１）
                        '(２)
                        '改正方針
                        If NBool(c06x05Row("SaimuKessonToukiKojoGakuKbn")) = False Then
                            '(３)貸倒引当金繰入限度額（法５２①、８０①、８１の６）
                            '①×
                            '（補正後）   

                            If NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn")).Equals("2") Then

                                c06x05Row("SaimuKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x11").Rows(0)("TokiKojoGakuJodan"))

                            Else

                                c06x05Row("SaimuKessonToukiKojoGaku") = 0D
                            End If

                        End If

                        'エ

                        If NBool(c06x05Row("ReSahihikiShotokuTotalKbn")) = False Then

                            If NBool(c06x05Row("IryoHojinShotokuKeisanSakuseiKbn")) Then
                                Dim c06Iryo20eRow As DataRow
                                c06Iryo20eRow = ds.Tables("M_HtsIryoHojinKeisansho").AsEnumerable().Where(Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()
                                c06x05Row("ReSahihikiShotokuTotal") = NDec(c06Iryo20eRow("KazeihyojunShotokukingaku"))
                            Else
                                c06x05Row("ReSahihikiShotokuTotal") = NDec(c06x05Row("SahihikiShotokuTotal")) - NDec(c06x05Row("SaigaiKessonToukiKojoGaku")) - NDec(c06x05Row("SaimuKessonToukiKojoGaku"))
                            End If

                        End If

                        'オ

                        If NBool(c06x05Row("ShotokuTotalKbn")) = False Then

                            ' This is the later-period formula again, skipped while
                            ' ShotokuTotalKbn is true. The separate NogyoKeiei and Noyochi columns
                            ' are not used.
                            c06x05Row("ShotokuTotal") = NDec(c06x05Row("ReSahihikiShotokuTotal")) - NDec(c06x05Row("ShinKoshoTankoSpecialKojo")) - NDec(c06x05Row("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu")) - NDec(c06x05Row("KukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("ChubuKukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("SaitoshiJumbiKinSonkinsannyu")) + NDec(c06x05Row("TokubetsuJigyoEkikinsannyu")) - NDec(c06x05Row("TokubetsuJigyoSonkinsannyu")) - NDec(c06x05Row("PatentJotoSpecialKojoSogaku"))

                        End If

                    End If


                Else

                    Calc2Clear(c06x05Row)

                End If

            End If


            Return ds

        End Function


        ''' <summary>
        ''' Stage two for row 1, used when JigyoYoshikiKbn is "1". It reads row 1 of M_HtsC06x09 and
        ''' M_HtsC06x11, row 0 of M_HtsB07x01 and M_HtsB04, and the JigyoYoshikiKbn "1" sheet row.
        ''' Unlike Calc2, a true DenkiKyokyuGyoKbn does not clear the row. Together with
        ''' HojinKojinRendoKbn it enables the M_HtsB04 copies, and it forces ShotokuTotal to be
        ''' recomputed regardless of ShotokuTotalKbn.
        ''' </summary>
        Public Function Calc2_3go(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim basicInfoRow As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
            ' Row 1 must exist, as in Calc1_3go.
            Dim c06x05Row As DataRow = ds.Tables("M_HtsC06x05").Rows(1)

            ' This is the same period comparison as Calc2, selecting between the same two
            ' ShotokuTotal formulas.
            If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then


                ''0:再掲通算適用額に含まれる法人数　「1」：再掲通算適用額非適用額に含まれる法人数

                '再掲
                If NStr(basicInfoRow("JigyoYoshikiKbn")) = "1" Then
                    '(1)
                    '課税標準額に対する法人税額の計算（別表一(1)〜(29の(3))又は別表一次葉(1)

                    '（9）ー（17）
                    If NBool(c06x05Row("SahihikiShotokuTotalKbn")) = False Then
                        ' Unlike the JigyoYoshikiKbn "0" branch of Calc2, this step honours
                        ' SahihikiShotokuTotalKbn.
                        c06x05Row("SahihikiShotokuTotal") = NDec(c06x05Row("ReKariTotal")) - NDec(c06x05Row("HikazeiSubTotal"))
                    End If


                    '（９）
                    '再掲-14
                    '（14）

                    '(2)の(3)−(4)
                    ''(3)の(9))それ以外
                    If NBool(c06x05Row("SaigaiKessonToukiKojoGakuKbn")) = False Then
                        ' The row index 1 pairs M_HtsC06x09 row 1 with M_HtsC06x05 row 1.
                        c06x05Row("SaigaiKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x09").Rows(1)("ToukiKojoTotal"))
                    End If


                    '２０のうち、（14）（＊１）
                    '（14）
                    If NBool(c06x05Row("SaimuKessonToukiKojoGakuKbn")) = False Then
                        '(2)既収益計上前事業年度の欠損金の額の合計額（負の場合は零）。既収益計上前事業年度がない場合は零

                        If NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn")).Equals("2") Then

                            ' Row 1 of M_HtsC06x11 supplies the amount, while the "2" switch is
                            ' still read from M_HtsB07x01 row 0.
                            c06x05Row("SaimuKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x11").Rows(1)("TokiKojoGakuJodan"))

                        Else

                            c06x05Row("SaimuKessonToukiKojoGaku") = 0D

                        End If

                    End If

                    'ウ
                    If NBool(c06x05Row("ReSahihikiShotokuTotalKbn")) = False Then

                        '再掲-1
                        If NBool(c06x05Row("IryoHojinShotokuKeisanSakuseiKbn")) Then
                            Dim c06Iryo20eRow As DataRow
                            ' The lookup uses JigyoYoshikiKbn "1", and Nothing here would fail on
                            ' the next read.
                            c06Iryo20eRow = ds.Tables("M_HtsIryoHojinKeisansho").AsEnumerable().Where(Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()
                            '（20ロ）
                            c06x05Row("ReSahihikiShotokuTotal") = NDec(c06Iryo20eRow("KazeihyojunShotokukingaku"))
                        Else
                            ' This is the same subtraction as in Calc2, applied to row 1's own
                            ' loss deductions.
                            c06x05Row("ReSahihikiShotokuTotal") = NDec(c06x05Row("SahihikiShotokuTotal")) - NDec(c06x05Row("SaigaiKessonToukiKojoGaku")) - NDec(c06x05Row("SaimuKessonToukiKojoGaku"))

                        End If

                    End If

                    '（16-13）

                    ''再掲-1
                    '１）医療法人等に係る特別控除額(租税特別措置法第67条の2)
                    '7)
                    '２０ー4
                    '想定25年から
                    '非常に前に住民税が分離した場合、再掲がなくなった
                    '第25条 ２ 

                    '(黒)
                    If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = True AndAlso NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                        c06x05Row("ShinKoshoTankoSpecialKojo") = NDec(ds.Tables("M_HtsB04").Rows(0)("ShinKoshoTankoSpecialKojoSogaku"))
                    End If

                    If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) OrElse NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False AndAlso NBool(c06x05Row("ShotokuTotalKbn")) = False Then
                        ' This groups as DenkiKyokyuGyoKbn OrElse (not DenkiKyokyuGyoKbn AndAlso
                        ' ShotokuTotalKbn = False). It uses the earlier-period formula with seven
                        ' subtractions and one addition.
                        c06x05Row("ShotokuTotal") = NDec(c06x05Row("ReSahihikiShotokuTotal")) - NDec(c06x05Row("ShinKoshoTankoSpecialKojo")) - NDec(c06x05Row("NogyoKeieiJumbiKinSonkinsannyu")) - NDec(c06x05Row("NoyochiAsshukuGakuSonkinsannyu")) - NDec(c06x05Row("KukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("ChubuKukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("SaitoshiJumbiKinSonkinsannyu")) + NDec(c06x05Row("TokubetsuJigyoEkikinsannyu")) - NDec(c06x05Row("TokubetsuJigyoSonkinsannyu"))
                    End If

                Else

                    ' Row 1 is cleared only by JigyoYoshikiKbn, never by DenkiKyokyuGyoKbn.
                    Calc2Clear(c06x05Row)

                End If

            Else

                ' This later-period half matches the one above except for the M_HtsB04 copies and
                ' the ShotokuTotal formula.
                If NStr(basicInfoRow("JigyoYoshikiKbn")) = "1" Then

                    '(1)
                    '課税標準額に対する法人税額の計算（別表一(1)〜(29の(3))又は別表一次葉(1)

                    '（9）ー（17）
                    If NBool(c06x05Row("SahihikiShotokuTotalKbn")) = False Then
                        c06x05Row("SahihikiShotokuTotal") = NDec(c06x05Row("ReKariTotal")) - NDec(c06x05Row("HikazeiSubTotal"))
                    End If


                    '（９）
                    '再掲-14
                    '（14）

                    '(2)の(3)−(4)
                    ''(3)の(9))それ以外
                    If NBool(c06x05Row("SaigaiKessonToukiKojoGakuKbn")) = False Then
                        c06x05Row("SaigaiKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x09").Rows(1)("ToukiKojoTotal"))
                    End If


                    '２０のうち、（14）（＊１）
                    '（14）
                    If NBool(c06x05Row("SaimuKessonToukiKojoGakuKbn")) = False Then
                        '(2)既収益計上前事業年度の欠損金の額の合計額（負の場合は零）。既収益計上前事業年度がない場合は零

                        If NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn")).Equals("2") Then

                            c06x05Row("SaimuKessonToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x11").Rows(1)("TokiKojoGakuJodan"))

                        Else

                            c06x05Row("SaimuKessonToukiKojoGaku") = 0D

                        End If

                    End If

                    'ウ
                    If NBool(c06x05Row("ReSahihikiShotokuTotalKbn")) = False Then

                        '再掲-1
                        If NBool(c06x05Row("IryoHojinShotokuKeisanSakuseiKbn")) Then
                            Dim c06Iryo20eRow As DataRow
                            c06Iryo20eRow = ds.Tables("M_HtsIryoHojinKeisansho").AsEnumerable().Where(Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()
                            '（20ロ）
                            c06x05Row("ReSahihikiShotokuTotal") = NDec(c06Iryo20eRow("KazeihyojunShotokukingaku"))
                        Else
                            c06x05Row("ReSahihikiShotokuTotal") = NDec(c06x05Row("SahihikiShotokuTotal")) - NDec(c06x05Row("SaigaiKessonToukiKojoGaku")) - NDec(c06x05Row("SaimuKessonToukiKojoGaku"))

                        End If

                    End If

                    '（16-13）

                    ''再掲-1
                    '１）医療法人等に係る特別控除額(租税特別措置法第67条の2)
                    '7)
                    '２０ー4
                    '想定25年から
                    '非常に前に住民税が分離した場合、再掲がなくなった
                    '第25条 ２ 

                    '(黒)
                    If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = True AndAlso NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                        c06x05Row("ShinKoshoTankoSpecialKojo") = NDec(ds.Tables("M_HtsB04").Rows(0)("ShinKoshoTankoSpecialKojoSogaku"))

                        ' The combined reserve column is copied only under the same
                        ' DenkiKyokyuGyoKbn and HojinKojinRendoKbn condition as
                        ' ShinKoshoTankoSpecialKojo.
                        c06x05Row("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu") = NDec(ds.Tables("M_HtsB04").Rows(0)("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku"))

                        c06x05Row("PatentJotoSpecialKojoSogaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("PatentJotoSpecialKojoSogaku"))

                    End If

                    If NBool(basicInfoRow("DenkiKyokyuGyoKbn")) OrElse NBool(basicInfoRow("DenkiKyokyuGyoKbn")) = False AndAlso NBool(c06x05Row("ShotokuTotalKbn")) = False Then
                        ' This is the later-period formula from Calc2, with nine terms including
                        ' PatentJotoSpecialKojoSogaku, under the same precedence as the condition
                        ' above.
                        c06x05Row("ShotokuTotal") = NDec(c06x05Row("ReSahihikiShotokuTotal")) - NDec(c06x05Row("ShinKoshoTankoSpecialKojo")) - NDec(c06x05Row("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu")) - NDec(c06x05Row("KukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("ChubuKukoSeibiJumbiKinSonkinsannyu")) - NDec(c06x05Row("SaitoshiJumbiKinSonkinsannyu")) + NDec(c06x05Row("TokubetsuJigyoEkikinsannyu")) - NDec(c06x05Row("TokubetsuJigyoSonkinsannyu")) - NDec(c06x05Row("PatentJotoSpecialKojoSogaku"))
                    End If
                Else

                    Calc2Clear(c06x05Row)

                End If
            End If


            Return ds

        End Function

        ''' <summary>
        ''' Resets every stage-one column of the given row to DBNull and every stage-one Kbn flag to
        ''' False, so nothing stays pinned for a later run. Pure inputs such as the head counts and
        ''' mining amounts are reset too. IryoHojinShotokuKeisanSakuseiKbn is not touched.
        ''' </summary>
        Private Sub Calc1Clear(ByVal row As DataRow)

            '所得金額（同法18③）
            row("ShotokuGaku") = DBNull.Value
            row("ShotokuGakuKbn") = False

            '加算
            row("KasanShotokuZeigaku") = DBNull.Value
            row("KasanBumpaiChoseiForeignGaku") = DBNull.Value
            row("KasanReserveKuriireGaku") = DBNull.Value
            row("KasanForeignZeigaku") = DBNull.Value
            row("KasanItenShisanJotoRiekiGaku") = DBNull.Value
            row("KasanSubTotal") = DBNull.Value
            row("KasanSubTotalKbn") = False

            '減算
            row("GenzanReserveReinyuGaku") = DBNull.Value
            row("GenzanJigyoShotokuGaiForeignZeigaku") = DBNull.Value
            row("GenzanJigyoShotokuForeignZeigaku") = DBNull.Value
            row("GenzanTokuteiHojinHaitoGaku") = DBNull.Value
            row("GenzanTokuteiShintakuBumpaiGaku") = DBNull.Value
            row("GenzanItenShisanJotoSonshitsuGaku") = DBNull.Value
            row("GenzanSubTotal") = DBNull.Value
            row("GenzanSubTotalKbn") = False

            '仮計
            row("KariTotal") = DBNull.Value
            row("KariTotalKbn") = False

            'イ
            row("ForeignKizokuShotoku") = DBNull.Value
            row("ForeignKizokuShotokuKbn") = False

            '再掲
            row("ReKariTotal") = DBNull.Value
            row("ReKariTotalKbn") = False

            '非課税所得（１０）(イ)
            row("HikazeiRingyoShotokuGaku") = DBNull.Value
            '(チ)法１４４の次の２の適用を受けた鉱物の掘採事業の所得の金額（分母が零であるときは、零とする。）
            '（法１４４の次の２に規定する国外鉱物掘採事業所得）
            row("HikazeiSaikutsuShotokuGaku") = DBNull.Value
            'チ
            row("HikazeiSaikutsuShotokuGakuKbn") = False
            'ホ
            row("HikazeiIryoShotokuGaku") = DBNull.Value
            row("HikazeiIryoShotokuGakuKbn") = False
            '非課税所得（１０）(ト)
            row("HikazeiNogyoShotokuGaku") = DBNull.Value
            'ナ
            row("HikazeiSubTotal") = DBNull.Value
            row("HikazeiSubTotalKbn") = False
            '差引所得金額（(11)=(8)-(10)
            row("SahihikiShotokuTotal") = DBNull.Value
            row("SahihikiShotokuTotalKbn") = False


            ' The pro-rating inputs are cleared along with the results, so they have to be entered
            ' again before a later run yields a nonzero foreign or mining share.
            row("ForeignKimatsuJugyosha") = DBNull.Value
            row("ForeignKimatsuSoJugyosha") = DBNull.Value
            row("ForeignJigyoShotokuGaku") = DBNull.Value
            row("SaikutsuSanteiShotokuGaku") = DBNull.Value
            row("SaikutsuSeisanhinShunyuGaku") = DBNull.Value
            row("SaikutsuKobutsuGaku") = DBNull.Value
            row("SaikutsuJigyoShotokuGaku") = DBNull.Value

        End Sub

        ''' <summary>
        ''' Resets the stage-two columns from SahihikiShotokuTotal through ShotokuTotal, with their
        ''' Kbn flags set to False. SahihikiShotokuTotal and its flag are also reset by Calc1Clear.
        ''' </summary>
        Private Sub Calc2Clear(ByVal row As DataRow)

            '差引所得金額（(11)=(8)-(10)
            row("SahihikiShotokuTotal") = DBNull.Value
            row("SahihikiShotokuTotalKbn") = False

            '再掲
            '（９）
            row("SaigaiKessonToukiKojoGaku") = DBNull.Value
            row("SaigaiKessonToukiKojoGakuKbn") = False

            '２０のうち、（14）（＊１）
            row("SaimuKessonToukiKojoGaku") = DBNull.Value
            row("SaimuKessonToukiKojoGakuKbn") = False

            'エ
            row("ReSahihikiShotokuTotal") = DBNull.Value
            row("ReSahihikiShotokuTotalKbn") = False

            '再掲
            '（黒）
            row("ShinKoshoTankoSpecialKojo") = DBNull.Value

            '再掲
            '（白）
            row("NogyoKeieiJumbiKinSonkinsannyu") = DBNull.Value
            row("NoyochiAsshukuGakuSonkinsannyu") = DBNull.Value
            ' Both the separate and the combined reserve columns are cleared, so either period's
            ' formula starts from empty values.
            row("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu") = DBNull.Value
            row("KukoSeibiJumbiKinSonkinsannyu") = DBNull.Value
            row("ChubuKukoSeibiJumbiKinSonkinsannyu") = DBNull.Value
            row("SaitoshiJumbiKinSonkinsannyu") = DBNull.Value
            row("TokubetsuJigyoEkikinsannyu") = DBNull.Value
            row("TokubetsuJigyoSonkinsannyu") = DBNull.Value
            row("PatentJotoSpecialKojoSogaku") = DBNull.Value

            'オ
            row("ShotokuTotal") = DBNull.Value
            row("ShotokuTotalKbn") = False

        End Sub

    End Class


End Namespace
