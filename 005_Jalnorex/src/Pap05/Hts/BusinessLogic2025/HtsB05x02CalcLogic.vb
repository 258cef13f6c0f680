Option Strict On

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    '''  申告別表５（二）計算クラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersionAttribute("10.1.0")>
    Public Class HtsB05x02CalcLogic
        Inherits BusinessLogicBase

#Region "後続の計算を呼び出す場合"

        ''' <summary>
        ''' コントロール用計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">計算対象のデータセット</param>
        ''' <returns>計算結果データセット</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '①法人税額の計算
            ds = Me.Calc1(UserContext, ds)

            '別表５(一)
            Dim calcB05x01 As New HtsB05x01CalcLogic
            ' Schedule 5(1) part one runs right after Calc1, and its part two only after Calc2, so
            ' each part sees the figures of the step before it.
            ds = calcB05x01.Calc1(UserContext, ds)

            '別表一
            Dim calcB01 As New HtsB01CalcLogic
            ' The ten schedule-one steps run in numeric order, each replacing ds with its result.
            ' Calc2 reads M_HtsB01, so these steps stay ahead of it.
            ds = calcB01.Calc1(UserContext, ds)
            ' Calc2 onward each receive the dataset that the previous schedule-one step handed
            ' back. Because of that, taking one step out or swapping two of them changes the input
            ' of every step that follows, even if that step's own code is untouched.
            ds = calcB01.Calc2(UserContext, ds)
            ds = calcB01.Calc3(UserContext, ds)
            ds = calcB01.Calc4(UserContext, ds)
            ds = calcB01.Calc5(UserContext, ds)
            ds = calcB01.Calc6(UserContext, ds)
            ds = calcB01.Calc7(UserContext, ds)
            ds = calcB01.Calc8(UserContext, ds)
            ds = calcB01.Calc9(UserContext, ds)
            ' Calc10 is the last schedule-one step. The prefectural rate setting, schedule 6(6)
            ' and every later step see the dataset exactly as this call returns it.
            ds = calcB01.Calc10(UserContext, ds)

            '税率の設定
            Dim zeiritsuInyo As New HtsZeiritsuInyo
            ' Prefectural rates are set before schedule 6(6) and its part two. Municipal rates are
            ' set only after them, just before schedule twenty, and the same HtsZeiritsuInyo
            ' instance serves both calls.
            ds = zeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, False)

            '別表六(六)
            Dim calcC06 As New HtsC06CalcLogic
            ' Schedule 6(6) runs once the prefectural rates are set and before the municipal rates
            ' are set. Its returned dataset is the input of the part-two calculation on the next
            ' step.
            ds = calcC06.Calc(UserContext, ds)

            '別表六(六)その２
            Dim calcC06Sono2 As New HtsC06Sono2CalcLogic
            ' Part two takes the dataset just returned by schedule 6(6). It still runs before
            ' ShichosonZeiritsuInyo, so the municipal rate setting comes after both parts of
            ' schedule 6(6).
            ds = calcC06Sono2.Calc(UserContext, ds)

            '税率の設定
            ds = zeiritsuInyo.ShichosonZeiritsuInyo(UserContext, ds, False)

            '別表二十
            Dim calcC20 As New HtsC20CalcLogic
            ' Schedule twenty is the last step before Calc2, so it is also the last step that runs
            ' after both rate settings. Calc2, schedule 5(1) part two and both reserve parts all
            ' work on the dataset it returns.
            ds = calcC20.Calc(UserContext, ds)

            '租税公課の納付状況等
            ds = Me.Calc2(UserContext, ds)

            '別表五(一)
            ds = calcB05x01.Calc2(UserContext, ds)

            '納税充当金繰入額計算
            Dim otherCalcLogic As New HtsOtherCalcLogic
            ' Part one of the reserve-addition calculation runs after Calc2 and schedule 5(1) part
            ' two. Its part two runs only after schedule four.
            ds = otherCalcLogic.NozeiJutoKuriireCalc1(UserContext, ds)

            '別表四　所得金額及び欠損金額の計算に関する明細書
            Dim calcB04 As New HtsB04CalcLogic
            '所得金額の計算個所
            If NullReplace.NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
                ' Only a code of 0 selects Calc1Seishiki; any other value selects Calc1Kani.
                ds = calcB04.Calc1Seishiki(UserContext, ds)
            Else
                ' Any code other than 0 reaches Calc1Kani, including codes other than 1. Both
                ' branches assign ds, so the reserve step below reads whichever schedule-four
                ' result came back.
                ds = calcB04.Calc1Kani(UserContext, ds)
            End If

            ' The flag is read after schedule four has run, and row 0 of M_HtsBeppyoRelation must
            ' exist.
            Dim bNozeiJuto As Boolean = NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcNozeiJutoKbn"))
            ' Part two of the reserve calculation receives the flag read just above as its third
            ' argument. The value that counts is the one stored in row 0 after schedule four has
            ' returned, not the value present when CalcControl started.
            ds = otherCalcLogic.NozeiJutoKuriireCalc2(UserContext, ds, bNozeiJuto)

            ' Every call above replaces ds with its own return value. Callers should therefore use
            ' this return value and not keep relying on the dataset reference they passed in.
            Return ds
        End Function
#End Region

#Region "後続の計算を呼び出さない場合"

        ''' <summary>
        ''' 別表計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">計算対象のデータセット</param>
        ''' <returns>計算結果データセット</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '①法人税額の計算
            ds = Me.Calc1(UserContext, ds)

            '租税公課の納付状況等
            ds = Me.Calc2(UserContext, ds)

            '納税充当金繰入額計算
            Dim otherCalcLogic As New HtsOtherCalcLogic
            ' This entry point skips schedule 5(1), schedule one, the rate settings, schedule 6(6)
            ' and schedule twenty. Calc2 therefore uses whatever M_HtsB01 values are already in
            ' ds.
            ds = otherCalcLogic.NozeiJutoKuriireCalc1(UserContext, ds)

            '別表四　所得金額及び欠損金額の計算に関する明細書
            Dim calcB04 As New HtsB04CalcLogic
            '所得金額の計算個所
            If NullReplace.NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
                ' The same code test as in CalcControl decides which schedule-four calculation
                ' runs.
                ds = calcB04.Calc1Seishiki(UserContext, ds)
            Else
                ' As in CalcControl, every non-zero code comes here, not only the value 1.
                ds = calcB04.Calc1Kani(UserContext, ds)
            End If

            ' In this entry point no schedule-twenty, rate or schedule-one step runs between
            ' schedule four and this read. The flag therefore reflects only what schedule four and
            ' the steps before it left in row 0 of M_HtsBeppyoRelation, which must exist or the
            ' indexer throws.
            Dim bNozeiJuto As Boolean = NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcNozeiJutoKbn"))
            ' This is the last step of CalcBeppyo. Both reserve parts run here too, part one
            ' before schedule four and part two after it, in the same order as in CalcControl.
            ds = otherCalcLogic.NozeiJutoKuriireCalc2(UserContext, ds, bNozeiJuto)

            ' CalcBeppyo makes five calls on ds in all: Calc1, Calc2, reserve part one, one of the
            ' two schedule-four calculations and reserve part two. Each call's return value
            ' replaces ds before the next call.
            Return ds
        End Function
#End Region

#Region "共通して計算を行う場所。"

        ''' <summary>
        ''' ①法人税額の計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">計算対象のデータセット</param>
        ''' <returns>計算結果データセット</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Calc1(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '事業年度終了日が2006/05/01以降か判定する
            If UserContext.Komonsaki.ToJigyoNendo >= DateValue("2006/05/01") Then
                ' Periods ending on or after the cutoff use AfterKaiseiCalc1, and earlier ones use
                ' BeforKaiseiCalc1. The two branches differ in the DofukenRishi columns, which
                ' only the earlier branch adds. They also differ in the flags that let the later
                ' branch keep typed national and enterprise drawdown amounts.
                ds = Me.AfterKaiseiCalc1(UserContext, ds)
            Else
                ' Both branches write the opening and payment totals of the four taxes,
                ' KuriireTotal, the drawdown amounts, TorikuzushiTotal and KimatsuNozeiJutoKin on
                ' row 0 of M_HtsB05x02. Calc2 later subtracts from those tax totals.
                ds = Me.BeforKaiseiCalc1(UserContext, ds)
            End If

            ' Calc1 does no work of its own beyond choosing the branch. It returns ds exactly as
            ' the chosen branch handed it back.
            Return ds
        End Function

        ''' <summary>
        ''' 租税公課の納付状況等
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">計算対象のデータセット</param>
        ''' <returns>計算結果データセット</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function Calc2(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' トランザクションデータの取得
            Dim drHtsB05x02 As DataRow = ds.Tables("M_HtsB05x02").Rows(0)
            ' This method subtracts the Total opening and payment columns that Calc1 writes, and
            ' reads schedule-one figures from M_HtsB01. Both entry points call Calc1 first. Row 0
            ' of M_HtsB05x02, M_HtsBasicInfo and M_HtsB01 must exist, or the indexer throws.
            Dim bHokenGaisha As Boolean
            ' This row supplies HojinKbn, ShinkokuKbn and the two Koeki flags for every test
            ' below. bHokenGaisha is declared without a value, but the Select Case on HojinKbn
            ' assigns it on every path, Case Else included, before any test reads it.
            Dim drHtsBasicInfo As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            ' 百円未満の端数切捨て
            drHtsB05x02("HojinChukanToukiHasseiZeiHojin") = Math.RoundDown(NullReplace.NDec(drHtsB05x02("HojinChukanToukiHasseiZeiHojin")), -2)
            ' Both parts are truncated to hundreds before types "0" and "1" add them, so that sum
            ' is already a multiple of 100.
            drHtsB05x02("HojinChukanToukiHasseiZeiChihoHojin") = Math.RoundDown(NullReplace.NDec(drHtsB05x02("HojinChukanToukiHasseiZeiChihoHojin")), -2)

            '中間分計算区分[0:計算する]の時
            If Not NullReplace.NBool(drHtsB05x02("HojinChukanToukiHasseiZeiKbn")) Then
                '法人区分が0(普通法人)または4の時
                If NullReplace.NStr(drHtsBasicInfo("HojinKbn")).Equals("0") _
                 OrElse NullReplace.NStr(drHtsBasicInfo("HojinKbn")).Equals("4") Then
                    ' Filing type "2" reads the confirmed national and local parts as they stand
                    ' on entry. Both are overwritten from M_HtsB01 further down in this method, so
                    ' this sum uses the stored values. Types "0" and "1" add the interim parts
                    ' truncated just above. Any other type leaves the interim total untouched.
                    Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                        ' Types "0" and "1" add the interim national and local parts. The result
                        ' overwrites HojinChukanToukiHasseiZei, which HojinTotalToukiHasseiZei and
                        ' HojinChukanKimatsuMinouZei read further down in this method.
                        Case "0", "1"
                            ' For example, interim parts of 1,200,000 and 123,400 give an interim
                            ' total of 1,323,400.
                            drHtsB05x02("HojinChukanToukiHasseiZei") = NullReplace.NDec(drHtsB05x02("HojinChukanToukiHasseiZeiHojin")) + NullReplace.NDec(drHtsB05x02("HojinChukanToukiHasseiZeiChihoHojin"))
                        ' Reaching this case needs the interim flag at 0 and HojinKbn "0" or "4".
                        ' With the flag set, or with any other HojinKbn, the stored interim total
                        ' is kept whatever the filing type is.
                        Case "2"
                            ' For example, stored confirmed parts of 900,000 and 92,700 make an
                            ' interim total of 992,700. That holds even if the blocks below
                            ' replace both parts with schedule-one figures.
                            drHtsB05x02("HojinChukanToukiHasseiZei") = NullReplace.NDec(drHtsB05x02("HojinKakuteiToukiHasseiZeiHojin")) + NullReplace.NDec(drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojin"))
                    End Select
                End If
            End If

            '確定還付分計算区分[0:計算する]の時
            If Not NullReplace.NBool(drHtsB05x02("HojinKakuteiToukiHasseiZeiKampuKbn")) Then
                ' The refund tests below all check this value for non-zero, so it must be filled
                ' before them. While the flag is set, the typed value is tested instead.
                drHtsB05x02("HojinKakuteiToukiHasseiZeiKampu") = NullReplace.NDec(drHtsB05x02("HojinKakuteiToukiHasseiZeiHojinKampu")) + NullReplace.NDec(drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojinKampu"))
            End If

            '法人区分による判定
            Select Case NullReplace.NStr(drHtsBasicInfo("HojinKbn"))
                ' HojinKbn "0" and "4" always set bHokenGaisha. Code "1" sets it only when
                ' KoekiHojinIppanShadanKbn or KoekiHojinKoekiShadanKbn is on. Every other code
                ' leaves it False.
                Case "0", "4"
                    ' These are the same two codes the interim test above checks. Every row that
                    ' can get a calculated interim total therefore also takes the
                    ' filing-type-specific paths in the national, local and combined blocks below.
                    bHokenGaisha = True
                Case "1"
                    ' For HojinKbn "1", either Koeki flag being on is enough, and with both off
                    ' the result is False. The If expression yields the same value as its own
                    ' condition.
                    bHokenGaisha = If(NullReplace.NBool(drHtsBasicInfo("KoekiHojinIppanShadanKbn")) OrElse NullReplace.NBool(drHtsBasicInfo("KoekiHojinKoekiShadanKbn")), True, False)
                Case Else
                    ' A False value sends every later bHokenGaisha test to its Else branch. Those
                    ' branches copy KakuteiHojinZei, ChihoKakuteiHojinZei or their sum, whatever
                    ' the filing type or refund state.
                    bHokenGaisha = False
            End Select

            '法人税
            If NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn")).Equals("2") Then
                '修正後法人税額
                drHtsB05x02("HojinKakuteiToukiHasseiZeiHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei"))
            Else
                ' A non-zero refund amount selects this branch. For bHokenGaisha rows only filing
                ' types "0" and "1" assign a value; any other type keeps the stored national part.
                If NullReplace.NDec(drHtsB05x02("HojinKakuteiToukiHasseiZeiKampu")) <> 0 Then
                    ' Only the refund case with filing type other than "2" reaches this test. Type
                    ' "2" was already handled by the outer If, which copies KakuteiHojinZei.
                    If bHokenGaisha Then
                        Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                            ' For example, a ChukanHojinZei of 400,000 against a ShuseiKampuGaku
                            ' of 600,000 stores SashihikiShotokuZei. Two values of 600,000 store
                            ' ShuseiNofuZei.
                            Case "1"
                                ' When the interim corporate tax is below ShuseiKampuGaku,
                                ' SashihikiShotokuZei is used. Otherwise, including when the two
                                ' are equal, ShuseiNofuZei is used.
                                If (NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChukanHojinZei")) < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ShuseiKampuGaku"))) Then
                                    '差引所得に対する法人税額
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("SashihikiShotokuZei"))
                                Else
                                    '修正納付法人税額
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ShuseiNofuZei"))
                                End If

                            ' For type "0" in the refund case, no schedule-one national figure is
                            ' read at all. The national part becomes zero whatever M_HtsB01 holds.
                            Case "0"
                                ' Filing type "0" with a refund puts zero in the national part.
                                ' The combined figure later carries only the local part.
                                drHtsB05x02("HojinKakuteiToukiHasseiZeiHojin") = 0
                        End Select
                    Else
                        '修正後法人税額
                        drHtsB05x02("HojinKakuteiToukiHasseiZeiHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei"))
                    End If
                Else
                    ' Without a refund, bHokenGaisha rows again split by filing type. Rows with
                    ' bHokenGaisha False go to the Else and copy KakuteiHojinZei unchanged.
                    If bHokenGaisha Then
                        Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                            ' For example, a KakuteiHojinZei of 250,000 is copied as 250,000. A
                            ' KakuteiHojinZei of -20,000 with a ChukanNofuGaku of 600,000 stores
                            ' -600,000, and the confirmed figure itself is discarded.
                            Case "1"
                                ' A zero or negative confirmed tax is shown as the interim payment
                                ' negated. For example, an interim payment of 500,000 gives
                                ' -500,000.
                                If (0 < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei"))) Then
                                    '修正後法人税額
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei"))
                                Else
                                    '中間納付額をマイナス表記
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChukanNofuGaku")) * (-1)
                                End If

                            ' Type "0" compares two schedule-one figures instead of testing a
                            ' sign. For example, a SashihikiShotokuZei of 300,000 against a
                            ' ChukanHojinZei of 500,000 stores ChukanNofuGaku negated, while
                            ' 500,000 against 500,000 stores KakuteiHojinZei.
                            Case "0"
                                ' Equal amounts take the confirmed-tax side. Only a strictly
                                ' smaller SashihikiShotokuZei shows the negated interim payment.
                                If (NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("SashihikiShotokuZei")) < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChukanHojinZei"))) Then
                                    '中間納付額をマイナス表記
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChukanNofuGaku")) * (-1)
                                Else
                                    '修正後法人税額
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei"))
                                End If
                        End Select
                    Else
                        '修正後法人税額
                        drHtsB05x02("HojinKakuteiToukiHasseiZeiHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei"))
                    End If
                End If
            End If

            '地方法人税
            If NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn")).Equals("2") Then
                '修正後地方法人税額
                drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
            Else
                ' This block has the same structure as the national block and is keyed on the same
                ' refund column. A row is therefore in the refund branch for both parts or for
                ' neither.
                If NullReplace.NDec(drHtsB05x02("HojinKakuteiToukiHasseiZeiKampu")) <> 0 Then
                    ' The local refund branch reads only Chiho-prefixed schedule-one columns. No
                    ' national figure enters the local part, even though the branch was chosen by
                    ' the combined refund amount.
                    If bHokenGaisha Then
                        Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                            ' The national type "1" test compares two figures, but this local test
                            ' only checks the sign of ChihoShuseiKampuJiyo. For example, 10,000
                            ' picks ChihoSashihikiHojinZei, and 0 picks ChihoShuseiNofuZeiJiyo.
                            Case "1"
                                ' A positive ChihoShuseiKampuJiyo selects ChihoSashihikiHojinZei.
                                ' Zero or less selects ChihoShuseiNofuZeiJiyo.
                                If (0 < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoShuseiKampuJiyo"))) Then
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoSashihikiHojinZei"))
                                Else
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoShuseiNofuZeiJiyo"))
                                End If

                            ' In the refund case, type "0" copies the confirmed local tax
                            ' unchanged, while the national part for the same case is set to zero.
                            ' The combined refund figure for type "0" relies on this pairing.
                            Case "0"
                                drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                        End Select
                    Else
                        ' Rows with bHokenGaisha False copy ChihoKakuteiHojinZei here. The
                        ' non-refund Else below does the same, so for these rows the local part
                        ' never depends on the refund amount.
                        drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                    End If
                Else
                    ' Without a refund, bHokenGaisha rows split by filing type as in the national
                    ' block. Each case has a two-way choice between the confirmed local tax and a
                    ' negated figure.
                    If bHokenGaisha Then
                        Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                            Case "1"
                                ' The negated local figure is ChihoKampuZei, not an interim local
                                ' payment, although the national type "1" case negates
                                ' ChukanNofuGaku. A confirmed local tax of exactly 0 also takes
                                ' the negated branch.
                                If (0 < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))) Then
                                    '修正後地方法人税額
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                                Else
                                    ' The local refund is negated, so a refund of 30,000 is stored
                                    ' as -30,000.
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKampuZei")) * (-1)
                                End If

                            ' For example, a ChihoSashihikiHojinZei of 20,000 against a
                            ' ChihoChukanHojinZei of 30,000 stores ChihoKampuZei negated. Two
                            ' values of 30,000 store ChihoKakuteiHojinZei.
                            Case "0"
                                ' As in the national part, equal amounts keep the confirmed local
                                ' tax.
                                If (NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoSashihikiHojinZei")) < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoChukanHojinZei"))) Then
                                    ' The test compares against ChihoChukanHojinZei, yet the value
                                    ' stored is ChihoKampuZei negated. A ChihoKampuZei of 25,000
                                    ' therefore gives -25,000.
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKampuZei")) * (-1)
                                Else
                                    '修正後地方法人税額
                                    drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                                End If
                        End Select
                    Else
                        drHtsB05x02("HojinKakuteiToukiHasseiZeiChihoHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                    End If
                End If
            End If

            '確定分計算区分[0:計算する]の時
            If Not NullReplace.NBool(drHtsB05x02("HojinKakuteiToukiHasseiZeiKbn")) Then
                ' Filing type "2" sets this combined figure to zero, even though both parts above
                ' were set to the amended taxes. For types "0" and "1", and for rows where
                ' bHokenGaisha is False, the value written below equals the national part plus the
                ' local part.
                If NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn")) = "2" Then
                    ' This test comes first, so type "2" never reaches the refund or bHokenGaisha
                    ' branches, whatever HojinKakuteiToukiHasseiZeiKampu holds. The confirmed
                    ' closing copied later from this column is zero too, unless its own flag keeps
                    ' a typed value.
                    drHtsB05x02("HojinKakuteiToukiHasseiZei") = 0
                ElseIf NullReplace.NDec(drHtsB05x02("HojinKakuteiToukiHasseiZeiKampu")) <> 0 Then
                    ' The refund amount tested here is the same column the national and local
                    ' blocks tested, and nothing changes it in between. Each row therefore takes
                    ' matching branches in all three blocks.
                    If bHokenGaisha Then
                        Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                            Case "1"
                                ' In the refund case for filing type "1", this combined figure
                                ' always equals the national part plus the local part set above.
                                ' The national side follows the interim-versus-ShuseiKampuGaku
                                ' test and the local side follows the ChihoShuseiKampuJiyo test,
                                ' so these four branches pair those two tests. Changing either
                                ' test in the blocks above without matching it here makes the
                                ' total stop equalling its parts.
                                If NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChukanHojinZei")) < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ShuseiKampuGaku")) Then
                                    ' For example, a SashihikiShotokuZei of 200,000 and a
                                    ' ChihoSashihikiHojinZei of 20,600 give 220,600. That is the
                                    ' sum of the national and local parts written above for the
                                    ' same row.
                                    If 0 < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoShuseiKampuJiyo")) Then
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("SashihikiShotokuZei")) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoSashihikiHojinZei"))
                                    Else
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("SashihikiShotokuZei")) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoShuseiNofuZeiJiyo"))
                                    End If
                                Else
                                    ' When ChukanHojinZei is not below ShuseiKampuGaku, the
                                    ' national side of the sum is ShuseiNofuZei. The inner test
                                    ' only decides which local figure joins it.
                                    If 0 < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoShuseiKampuJiyo")) Then
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ShuseiNofuZei")) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoSashihikiHojinZei"))
                                    Else
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ShuseiNofuZei")) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoShuseiNofuZeiJiyo"))
                                    End If
                                End If
                            Case "0"
                                ' For filing type "0" in the refund case, the national part above
                                ' is set to zero. The combined figure is therefore the local part
                                ' alone, which is ChihoKakuteiHojinZei.
                                drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                        End Select
                    Else
                        '修正後法人税額＋修正後地方法人税額
                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei")) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                    End If
                Else
                    ' Non-refund rows with bHokenGaisha set split by filing type. The nested Ifs
                    ' under each case rebuild the national choice and the local choice made in the
                    ' blocks above and add the two.
                    If bHokenGaisha Then
                        Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                            Case "1"
                                ' Without a refund, filing type "1" again adds the two parts. Each
                                ' part is either the positive confirmed tax or a negated amount:
                                ' ChukanNofuGaku for the national side and ChihoKampuZei for the
                                ' local side. The two inner tests mirror the national and local
                                ' tests above.
                                If 0 < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei")) Then
                                    ' The outer test is the national type "1" sign test and the
                                    ' inner one is the local type "1" sign test. Each of the four
                                    ' assignments therefore adds one national choice to one local
                                    ' choice.
                                    If 0 < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei")) Then
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei")) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                                    Else
                                        ' For example, a KakuteiHojinZei of 400,000 and a
                                        ' ChihoKampuZei of 15,000 give 385,000 when the confirmed
                                        ' local tax is zero or less.
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei")) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKampuZei")) * (-1)
                                    End If
                                Else
                                    If 0 < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei")) Then
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChukanNofuGaku")) * (-1) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                                    Else
                                        ' For example, a ChukanNofuGaku of 500,000 and a
                                        ' ChihoKampuZei of 30,000 give -530,000 when both
                                        ' confirmed taxes are zero or less.
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChukanNofuGaku")) * (-1) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKampuZei")) * (-1)
                                    End If
                                End If
                            Case "0"
                                ' For filing type "0" the two tests mirror the national and local
                                ' blocks above, where an equal amount keeps the confirmed-tax
                                ' side. The result is the national part plus the local part.
                                If NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("SashihikiShotokuZei")) < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChukanHojinZei")) Then
                                    If NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoSashihikiHojinZei")) < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoChukanHojinZei")) Then
                                        ' For example, a ChukanNofuGaku of 500,000 and a
                                        ' ChihoKampuZei of 20,000 store -520,000 when both strict
                                        ' comparisons hold.
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChukanNofuGaku")) * (-1) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKampuZei")) * (-1)
                                    Else
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChukanNofuGaku")) * (-1) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                                    End If
                                Else
                                    If NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoSashihikiHojinZei")) < NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoChukanHojinZei")) Then
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei")) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKampuZei")) * (-1)
                                    Else
                                        ' When neither strict comparison holds, the two confirmed
                                        ' taxes are added. That is the same sum the Else for rows
                                        ' without bHokenGaisha writes.
                                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei")) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                                    End If
                                End If
                        End Select
                    Else
                        '修正後法人税額＋修正後地方法人税額
                        drHtsB05x02("HojinKakuteiToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei")) + NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))
                    End If
                End If
            End If

            ' With the link flag on, the prefectural, municipal and enterprise accrual columns are
            ' replaced from M_HtsChihoBasicInfo. This call must stay ahead of the totals below,
            ' which read those columns.
            If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                ' The link step writes only the prefectural, municipal and enterprise interim and
                ' confirmed columns and JigyoZei. The national parts and the combined confirmed
                ' figure set above are left as they are.
                ds = BehyoRendo_HojinZeiTihoZeiRendo(ds)
            End If

            '法人税額計
            drHtsB05x02("HojinTotalToukiHasseiZei") = NullReplace.NDec(drHtsB05x02("HojinChukanToukiHasseiZei")) +
                                                      NullReplace.NDec(drHtsB05x02("HojinKakuteiToukiHasseiZei")) +
                                                      NullReplace.NDec(drHtsB05x02("HojinKakuteiToukiHasseiZeiKampu"))
            '期末現在未納税額
            drHtsB05x02("Hojin1KimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("Hojin1KishuMinouZei")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin1KaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin1SonkinKeiriNofu")) +
                                                          NullReplace.NDec(drHtsB05x02("Hojin1KishuMinouZeiKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin1KaribaraiKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin1SonkinKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin1KimatsuMinouZeiKampu"))
            ' Rows 1 and 2 share this formula. The opening unpaid amount is reduced by the three
            ' kinds of payment. The refund-side opening is added, its payments are subtracted, and
            ' the stored refund-side closing column is subtracted. With refund columns at zero:
            ' 1,000,000 opening, 700,000 paid from the reserve and 300,000 expensed leaves 0.
            drHtsB05x02("Hojin2KimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("Hojin2KishuMinouZei")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin2KaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin2SonkinKeiriNofu")) +
                                                          NullReplace.NDec(drHtsB05x02("Hojin2KishuMinouZeiKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin2KaribaraiKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin2SonkinKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Hojin2KimatsuMinouZeiKampu"))
            ' The interim line has no opening amount, so its closing is this period's interim
            ' accrual less its payments. For example, 800,000 accrued and 800,000 paid from the
            ' reserve leaves 0.
            drHtsB05x02("HojinChukanKimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("HojinChukanToukiHasseiZei")) -
                                                          NullReplace.NDec(drHtsB05x02("HojinChukanJutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("HojinChukanKaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("HojinChukanSonkinKeiriNofu"))
            '確定還付欄計算区分[0:計算する]の時
            If Not NullReplace.NBool(drHtsB05x02("HojinKakuteiKimatsuMinouZeiKampuKbn")) Then
                ' The confirmed closing amounts equal their accruals, with no payments deducted.
                ' Each one is recalculated only while its flag is 0; otherwise the typed value
                ' stays.
                drHtsB05x02("HojinKakuteiKimatsuMinouZeiKampu") = NullReplace.NDec(drHtsB05x02("HojinKakuteiToukiHasseiZeiKampu"))
            End If
            '確定計算区分[0:計算する]の時
            If Not NullReplace.NBool(drHtsB05x02("HojinKakuteiKimatsuMinouZeiKbn")) Then
                ' HojinKakuteiToukiHasseiZei was set by the combined-figure block, or kept as
                ' typed while that block's flag was set. For example, a combined 992,700 gives a
                ' confirmed closing of 992,700 unless this column's own flag keeps a typed value.
                drHtsB05x02("HojinKakuteiKimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("HojinKakuteiToukiHasseiZei"))
            End If
            ' 法人税額計
            drHtsB05x02("HojinTotalKimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("HojinTotalKishuMinouZei")) +
                                                          NullReplace.NDec(drHtsB05x02("HojinTotalToukiHasseiZei")) -
                                                          NullReplace.NDec(drHtsB05x02("HojinTotalJutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("HojinTotalKaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("HojinTotalSonkinKeiriNofu"))

            '道府県民税額
            drHtsB05x02("DofukenTotalToukiHasseiZei") = NullReplace.NDec(drHtsB05x02("DofukenChukanToukiHasseiZei")) +
                                                      NullReplace.NDec(drHtsB05x02("DofukenKakuteiToukiHasseiKampuZei")) +
                                                      NullReplace.NDec(drHtsB05x02("DofukenKakuteiToukiHasseiNoufuZei"))
            '期末現在未納税額
            drHtsB05x02("Dofuken1KimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("Dofuken1KishuMinouZei")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken1KaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken1SonkinKeiriNofu")) +
                                                          NullReplace.NDec(drHtsB05x02("Dofuken1KishuMinouZeiKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken1KaribaraiKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken1SonkinKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken1KimatsuMinouZeiKampu"))
            ' Prefectural rows 1 and 2 use the same shape as the national rows. For example, an
            ' opening of 70,000, 70,000 paid from the reserve and all refund-side columns at zero
            ' give 0.
            drHtsB05x02("Dofuken2KimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("Dofuken2KishuMinouZei")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken2KaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken2SonkinKeiriNofu")) +
                                                          NullReplace.NDec(drHtsB05x02("Dofuken2KishuMinouZeiKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken2KaribaraiKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken2SonkinKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Dofuken2KimatsuMinouZeiKampu"))
            ' DofukenChukanToukiHasseiZei may have been replaced from DofuChukanNofu by the link
            ' step earlier in this method, so this closing starts from that figure when the link
            ' flag is on.
            drHtsB05x02("DofukenChukanKimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("DofukenChukanToukiHasseiZei")) -
                                                          NullReplace.NDec(drHtsB05x02("DofukenChukanJutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("DofukenChukanKaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("DofukenChukanSonkinKeiriNofu"))

            ' The prefectural confirmed closing amounts equal their accruals. No flag guards them,
            ' so any typed value is always overwritten.
            drHtsB05x02("DofukenKakuteiKimatsuMinouKampuZei") = NullReplace.NDec(drHtsB05x02("DofukenKakuteiToukiHasseiKampuZei"))
            ' These copies come after the link step. With the link flag on and filing type "2",
            ' both prefectural confirmed accruals were zeroed, so both closing amounts become zero
            ' as well.
            drHtsB05x02("DofukenKakuteiKimatsuMinouNoufuZei") = NullReplace.NDec(drHtsB05x02("DofukenKakuteiToukiHasseiNoufuZei"))
            '道府県民税の計
            drHtsB05x02("DofukenTotalKimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("DofukenTotalKishuMinouZei")) +
                                                          NullReplace.NDec(drHtsB05x02("DofukenTotalToukiHasseiZei")) -
                                                          NullReplace.NDec(drHtsB05x02("DofukenTotalJutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("DofukenTotalKaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("DofukenTotalSonkinKeiriNofu"))

            '市町村民税額
            drHtsB05x02("ShichosonTotalToukiHasseiZei") = NullReplace.NDec(drHtsB05x02("ShichosonChukanToukiHasseiZei")) +
                                                      NullReplace.NDec(drHtsB05x02("ShichosonKakuteiToukiHasseiKampuZei")) +
                                                      NullReplace.NDec(drHtsB05x02("ShichosonKakuteiToukiHasseiNoufuZei"))
            '期末現在未納税額
            drHtsB05x02("Shichoson1KimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("Shichoson1KishuMinouZei")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson1KaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson1SonkinKeiriNofu")) +
                                                          NullReplace.NDec(drHtsB05x02("Shichoson1KishuMinouZeiKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson1KaribaraiKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson1SonkinKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson1KimatsuMinouZeiKampu"))
            ' Municipal rows 1 and 2 follow the same pattern as the national and prefectural rows.
            ' The refund-side opening is added, and the refund-side payments and the stored
            ' refund-side closing are subtracted.
            drHtsB05x02("Shichoson2KimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("Shichoson2KishuMinouZei")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson2KaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson2SonkinKeiriNofu")) +
                                                          NullReplace.NDec(drHtsB05x02("Shichoson2KishuMinouZeiKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson2KaribaraiKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson2SonkinKeiriNofuKampu")) -
                                                          NullReplace.NDec(drHtsB05x02("Shichoson2KimatsuMinouZeiKampu"))
            ' When the link step ran, ShichosonChukanToukiHasseiZei holds ShichosonChukanNofu from
            ' row 0 of M_HtsChihoBasicInfo, so this closing reflects that figure.
            drHtsB05x02("ShichosonChukanKimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("ShichosonChukanToukiHasseiZei")) -
                                                          NullReplace.NDec(drHtsB05x02("ShichosonChukanJutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("ShichosonChukanKaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("ShichosonChukanSonkinKeiriNofu"))
            ' The municipal confirmed closing amounts follow the same rule and are likewise always
            ' overwritten.
            drHtsB05x02("ShichosonKakuteiKimatsuMinouKampuZei") = NullReplace.NDec(drHtsB05x02("ShichosonKakuteiToukiHasseiKampuZei"))
            ' With the link flag on and filing type "2", both municipal confirmed accruals were
            ' zeroed, so these two closings become zero.
            drHtsB05x02("ShichosonKakuteiKimatsuMinouNoufuZei") = NullReplace.NDec(drHtsB05x02("ShichosonKakuteiToukiHasseiNoufuZei"))
            '市町村民税の計
            drHtsB05x02("ShichosonTotalKimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("ShichosonTotalKishuMinouZei")) +
                                                          NullReplace.NDec(drHtsB05x02("ShichosonTotalToukiHasseiZei")) -
                                                          NullReplace.NDec(drHtsB05x02("ShichosonTotalJutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("ShichosonTotalKaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("ShichosonTotalSonkinKeiriNofu"))

            '事業税額
            drHtsB05x02("JigyoTotalToukiHasseiZei") = NullReplace.NDec(drHtsB05x02("Jigyo1ToukiHasseiZei")) +
                                                      NullReplace.NDec(drHtsB05x02("Jigyo2ToukiHasseiZei")) +
                                                      NullReplace.NDec(drHtsB05x02("JigyoChukanToukiHasseiZei"))
            '期末現在未納税額
            drHtsB05x02("Jigyo1KimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("Jigyo1KishuMinouZei")) +
                                                          NullReplace.NDec(drHtsB05x02("Jigyo1ToukiHasseiZei")) -
                                                          NullReplace.NDec(drHtsB05x02("Jigyo1JutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Jigyo1KaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Jigyo1SonkinKeiriNofu"))
            ' Enterprise rows 1 and 2 add the current accrual to the opening amount. The national,
            ' prefectural and municipal rows above start from the opening amount alone.
            drHtsB05x02("Jigyo2KimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("Jigyo2KishuMinouZei")) +
                                                          NullReplace.NDec(drHtsB05x02("Jigyo2ToukiHasseiZei")) -
                                                          NullReplace.NDec(drHtsB05x02("Jigyo2JutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Jigyo2KaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("Jigyo2SonkinKeiriNofu"))
            ' The enterprise interim closing is its accrual less the three kinds of payment, with
            ' no opening amount.
            drHtsB05x02("JigyoChukanKimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("JigyoChukanToukiHasseiZei")) -
                                                          NullReplace.NDec(drHtsB05x02("JigyoChukanJutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("JigyoChukanKaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("JigyoChukanSonkinKeiriNofu"))

            '事業税額計
            drHtsB05x02("JigyoTotalKimatsuMinouZei") = NullReplace.NDec(drHtsB05x02("JigyoTotalKishuMinouZei")) +
                                                          NullReplace.NDec(drHtsB05x02("JigyoTotalToukiHasseiZei")) -
                                                          NullReplace.NDec(drHtsB05x02("JigyoTotalJutoTorikuzushiNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("JigyoTotalKaribaraiKeiriNofu")) -
                                                          NullReplace.NDec(drHtsB05x02("JigyoTotalSonkinKeiriNofu"))

            'その他（損金算入のもの）
            drHtsB05x02("OtherSannyuRishiKimatsuGaku") = NullReplace.NDec(drHtsB05x02("OtherSannyuRishiKishuGaku")) +
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuRishiToukiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuRishiJutoGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuRishiKaribaraiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuRishiSonkinGaku"))

            ' Each other-tax row is opening plus accrued, minus paid from the reserve, provisional
            ' payments and expensed amounts. For example, 10,000 + 5,000 - 5,000 - 0 - 0 = 10,000.
            drHtsB05x02("OtherSannyuEntaiKimatsuGaku") = NullReplace.NDec(drHtsB05x02("OtherSannyuEntaiKishuGaku")) +
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuEntaiToukiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuEntaiJutoGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuEntaiKaribaraiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuEntaiSonkinGaku"))

            ' Tax-item rows 1 and 2 use the same five-column formula as the two rows above them.
            ' For example, an opening of 0, 12,000 accrued and 12,000 expensed gives 0.
            drHtsB05x02("OtherSannyuZeimoku1KimatsuGaku") = NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku1KishuGaku")) +
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku1ToukiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku1JutoGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku1KaribaraiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku1SonkinGaku"))

            ' A negative result is stored as it is. For example, 0 opening, 0 accrued and 3,000
            ' paid from the reserve give -3,000.
            drHtsB05x02("OtherSannyuZeimoku2KimatsuGaku") = NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku2KishuGaku")) +
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku2ToukiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku2JutoGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku2KaribaraiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku2SonkinGaku"))

            'その他（損金不算入のもの）
            drHtsB05x02("OtherFusannyuKasanKimatsuGaku") = NullReplace.NDec(drHtsB05x02("OtherFusannyuKasanKishuGaku")) +
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuKasanToukiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuKasanJutoGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuKasanKaribaraiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuKasanSonkinGaku"))

            ' The non-deductible rows use the same five-column formula as the deductible ones.
            ' None of them depends on the link step, the filing type or HojinKbn.
            drHtsB05x02("OtherFusannyuEntaiZeiKimatsuGaku") = NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiZeiKishuGaku")) +
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiZeiToukiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiZeiJutoGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiZeiKaribaraiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiZeiSonkinGaku"))

            ' For example, an opening of 0, 8,000 accrued, 2,000 paid provisionally and 6,000
            ' expensed give 0.
            drHtsB05x02("OtherFusannyuEntaiKinKimatsuGaku") = NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiKinKishuGaku")) +
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiKinToukiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiKinJutoGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiKinKaribaraiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiKinSonkinGaku"))

            ' Each row reads only its own five columns, so the order of these other-tax rows does
            ' not matter to their results.
            drHtsB05x02("OtherFusannyuKataiZeiKimatsuGaku") = NullReplace.NDec(drHtsB05x02("OtherFusannyuKataiZeiKishuGaku")) +
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuKataiZeiToukiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuKataiZeiJutoGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuKataiZeiKaribaraiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuKataiZeiSonkinGaku"))

            drHtsB05x02("OtherFusannyuZeimoku1ZeiKimatsuGaku") = NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku1ZeiKishuGaku")) +
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku1ZeiToukiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku1ZeiJutoGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku1ZeiKaribaraiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku1ZeiSonkinGaku"))

            ' This is the last closing Calc2 computes. No total across the other-tax rows is built
            ' in this method.
            drHtsB05x02("OtherFusannyuZeimoku2ZeiKimatsuGaku") = NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku2ZeiKishuGaku")) +
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku2ZeiToukiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku2ZeiJutoGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku2ZeiKaribaraiGaku")) -
                                                          NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku2ZeiSonkinGaku"))

            ' Only the local reference is cleared; the row itself stays in ds.
            drHtsBasicInfo = Nothing
            ' Calc2 returns the ds it was given, or the one returned by the link step when the
            ' link flag is on.
            Return ds
        End Function

#End Region

        ''' <summary>
        ''' 地方税申告の金額と連動
        ''' </summary>
        ''' <param name="ds">計算対象のデータセット</param>
        ''' <returns>計算結果データセット</returns>
        ''' <remarks></remarks>
        Private Function BehyoRendo_HojinZeiTihoZeiRendo(ByVal ds As DataSet) As DataSet
            ' トランザクションデータの取得
            Dim drHtsB05x02 As DataRow = ds.Tables("M_HtsB05x02").Rows(0)
            ' Row 0 of both M_HtsBasicInfo and M_HtsChihoBasicInfo is required.
            Dim drHtsBasicInfo As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            '道府県民税
            drHtsB05x02("DofukenChukanToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("DofuChukanNofu"))
            ' Interim amounts are copied for every filing type. Filing type "2" zeroes the
            ' confirmed refund and payment amounts.
            Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                ' Type "2" clears the confirmed refund figure instead of copying it. With both
                ' confirmed columns cleared, the prefectural total accrual that Calc2 builds
                ' afterwards holds only the interim amount.
                Case "2"
                    drHtsB05x02("DofukenKakuteiToukiHasseiKampuZei") = 0
                Case Else
                    ' Every other filing type, including an empty or unrecognised code, copies
                    ' DofuKakuteiKanpu from row 0 of M_HtsChihoBasicInfo.
                    drHtsB05x02("DofukenKakuteiToukiHasseiKampuZei") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("DofuKakuteiKanpu"))
            End Select
            ' ShinkokuKbn is tested again for each column, and all these Select blocks use the
            ' same test. The refund and payment columns of each tax are therefore cleared together
            ' or copied together.
            Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                Case "2"
                    drHtsB05x02("DofukenKakuteiToukiHasseiNoufuZei") = 0
                Case Else
                    drHtsB05x02("DofukenKakuteiToukiHasseiNoufuZei") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("DofuKakuteiNofu"))
            End Select
            '市町村民税
            drHtsB05x02("ShichosonChukanToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonChukanNofu"))
            ' The municipal columns repeat the prefectural pattern. The interim amount is copied
            ' for every filing type, and type "2" zeroes both confirmed columns.
            Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                Case "2"
                    drHtsB05x02("ShichosonKakuteiToukiHasseiKampuZei") = 0
                Case Else
                    drHtsB05x02("ShichosonKakuteiToukiHasseiKampuZei") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonKakuteiKanpu"))
            End Select
            Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                Case "2"
                    drHtsB05x02("ShichosonKakuteiToukiHasseiNoufuZei") = 0
                Case Else
                    drHtsB05x02("ShichosonKakuteiToukiHasseiNoufuZei") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonKakuteiNofu"))
            End Select
            '事業税
            drHtsB05x02("JigyoChukanToukiHasseiZei") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyoChukanZei"))
            ' The confirmed enterprise amount is written to JigyoZei, and filing type "2" zeroes
            ' it.
            Select Case NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn"))
                ' The confirmed enterprise figure goes to JigyoZei, which is not one of the
                ' columns Calc2 adds into JigyoTotalToukiHasseiZei. That total reads only Jigyo1,
                ' Jigyo2 and the interim line.
                Case "2"
                    drHtsB05x02("JigyoZei") = 0
                Case Else
                    drHtsB05x02("JigyoZei") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("JgyokakuteiNofu"))
            End Select

            drHtsBasicInfo = Nothing

            ' The link step returns the ds it edited, and Calc2 assigns this return value back to
            ' ds before it computes its totals.
            Return ds
        End Function

        ''' <summary>
        ''' ①－２法人税額の計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">計算対象のデータセット</param>
        ''' <returns>計算結果データセット</returns>
        ''' <remarks></remarks>
        Private Function BeforKaiseiCalc1(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Decimal locals start at zero, so each drawdown sum begins empty.
            Dim NTorikuzushiHojinZei As Decimal
            Dim NTorikuzushiJigyoZei As Decimal
            ' トランザクションデータの取得
            Dim drHtsB05x02 As DataRow = ds.Tables("M_HtsB05x02").Rows(0)
            Dim NTorikuzushiSonkinSannyu As Decimal
            Dim NTorikuzushiSonkinFusannyu As Decimal
            ' This row is needed only for HojinKbn and ShinkokuKbn in the interim block, and the
            ' reference is cleared straight after that block.
            Dim drHtsBasicInfo As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            ' HojinKbn "0" and "4" keep the stored interim national tax, truncated to hundreds
            ' except under filing type "2", where it stays as entered. For every other kind, all
            ' interim columns of all four taxes are zeroed, so the totals below add zero for them.
            If NullReplace.NStr(drHtsBasicInfo("HojinKbn")) = "0" OrElse NullReplace.NStr(drHtsBasicInfo("HojinKbn")) = "4" Then    ' 0:普通法人　4:協同組合等
                ' Calc2 truncates only the separate national and local interim parts, not this
                ' combined column. Under type "2" this column is therefore not truncated by either
                ' Calc1 branch.
                If NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn")) <> "2" Then
                    ' 百円未満の端数切捨て
                    drHtsB05x02("HojinChukanToukiHasseiZei") = Math.RoundDown(NullReplace.NDec(drHtsB05x02("HojinChukanToukiHasseiZei")), -2)
                End If
            Else
                '法人税
                drHtsB05x02("HojinChukanToukiHasseiZei") = 0
                ' Zeroing the interim payment columns before the totals below keeps the interim
                ' line out of every payment total and every drawdown sum for these kinds.
                drHtsB05x02("HojinChukanJutoTorikuzushiNofu") = 0
                drHtsB05x02("HojinChukanKaribaraiKeiriNofu") = 0
                drHtsB05x02("HojinChukanSonkinKeiriNofu") = 0
                ' The closing column is cleared here. Calc2 later recomputes
                ' HojinChukanKimatsuMinouZei from the zeroed inputs, and for these kinds Calc2's
                ' interim block does not refill the accrual, so the result stays zero.
                drHtsB05x02("HojinChukanKimatsuMinouZei") = 0

                '道府県民税
                drHtsB05x02("DofukenChukanToukiHasseiZei") = 0
                ' The prefectural interim columns are cleared in the same way. With the link flag
                ' on, the link step in Calc2 can still refill DofukenChukanToukiHasseiZei for any
                ' HojinKbn, because it does not test HojinKbn.
                drHtsB05x02("DofukenChukanJutoTorikuzushiNofu") = 0
                drHtsB05x02("DofukenChukanKaribaraiKeiriNofu") = 0
                drHtsB05x02("DofukenChukanSonkinKeiriNofu") = 0
                drHtsB05x02("DofukenChukanKimatsuMinouZei") = 0

                '市町村民税
                drHtsB05x02("ShichosonChukanToukiHasseiZei") = 0
                ' The municipal interim columns follow the same rule. The link step can likewise
                ' refill ShichosonChukanToukiHasseiZei later in Calc2.
                drHtsB05x02("ShichosonChukanJutoTorikuzushiNofu") = 0
                drHtsB05x02("ShichosonChukanKaribaraiKeiriNofu") = 0
                drHtsB05x02("ShichosonChukanSonkinKeiriNofu") = 0
                drHtsB05x02("ShichosonChukanKimatsuMinouZei") = 0

                '事業税
                drHtsB05x02("JigyoChukanToukiHasseiZei") = 0
                ' The enterprise interim columns are cleared last. JigyoChukanToukiHasseiZei can
                ' also be refilled by the link step when its flag is on.
                drHtsB05x02("JigyoChukanJutoTorikuzushiNofu") = 0
                drHtsB05x02("JigyoChukanKaribaraiKeiriNofu") = 0
                drHtsB05x02("JigyoChukanSonkinKeiriNofu") = 0
                drHtsB05x02("JigyoChukanKimatsuMinouZei") = 0
            End If
            ' From here on only row 0 of M_HtsB05x02 is read and written.
            drHtsBasicInfo = Nothing

            '法人税額計
            drHtsB05x02("HojinTotalKishuMinouZei") = NullReplace.NDec(drHtsB05x02("Hojin1KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Hojin1KishuMinouZei")) +
                NullReplace.NDec(drHtsB05x02("Hojin2KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Hojin2KishuMinouZei"))

            ' The payment totals add the refund-side columns and the interim line. The opening
            ' total leaves out the interim line, which has no opening column.
            drHtsB05x02("HojinTotalJutoTorikuzushiNofu") = NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofu")) +
                NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofu")) + NullReplace.NDec(drHtsB05x02("HojinChukanJutoTorikuzushiNofu"))

            ' For example, refund-side entries of 0, rows 1 and 2 at 100,000 and 50,000, and an
            ' interim 30,000 give a provisional-payment total of 180,000.
            drHtsB05x02("HojinTotalKaribaraiKeiriNofu") = NullReplace.NDec(drHtsB05x02("Hojin1KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin1KaribaraiKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Hojin2KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin2KaribaraiKeiriNofu")) + NullReplace.NDec(drHtsB05x02("HojinChukanKaribaraiKeiriNofu"))

            ' The expensed-payment total takes the same five columns as the two totals above it,
            ' so the three payment totals stay aligned term for term.
            drHtsB05x02("HojinTotalSonkinKeiriNofu") = NullReplace.NDec(drHtsB05x02("Hojin1SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin1SonkinKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Hojin2SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin2SonkinKeiriNofu")) + NullReplace.NDec(drHtsB05x02("HojinChukanSonkinKeiriNofu"))

            '道府県民税の計
            drHtsB05x02("DofukenTotalKishuMinouZei") = NullReplace.NDec(drHtsB05x02("Dofuken1KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken1KishuMinouZei")) +
                NullReplace.NDec(drHtsB05x02("Dofuken2KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken2KishuMinouZei"))
            ' This earlier-period branch adds the DofukenRishi columns to the prefectural payment
            ' totals and to the drawdown sum below. The later-period branch leaves them out of
            ' both.
            drHtsB05x02("DofukenTotalJutoTorikuzushiNofu") = NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofu")) +
                NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofu")) + NullReplace.NDec(drHtsB05x02("DofukenRishiJutoTorikuzushiNofu")) +
                NullReplace.NDec(drHtsB05x02("DofukenChukanJutoTorikuzushiNofu"))
            ' The provisional and expensed prefectural totals take the same six columns as the
            ' reserve total, with DofukenRishi included.
            drHtsB05x02("DofukenTotalKaribaraiKeiriNofu") = NullReplace.NDec(drHtsB05x02("Dofuken1KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken1KaribaraiKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Dofuken2KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken2KaribaraiKeiriNofu")) + NullReplace.NDec(drHtsB05x02("DofukenRishiKaribaraiKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("DofukenChukanKaribaraiKeiriNofu"))
            drHtsB05x02("DofukenTotalSonkinKeiriNofu") = NullReplace.NDec(drHtsB05x02("Dofuken1SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken1SonkinKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Dofuken2SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken2SonkinKeiriNofu")) + NullReplace.NDec(drHtsB05x02("DofukenRishiSonkinKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("DofukenChukanSonkinKeiriNofu"))

            '市町村民税の計
            drHtsB05x02("ShichosonTotalKishuMinouZei") = NullReplace.NDec(drHtsB05x02("Shichoson1KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson1KishuMinouZei")) +
                NullReplace.NDec(drHtsB05x02("Shichoson2KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson2KishuMinouZei"))
            ' The municipal totals have no Rishi column. They add the refund-side and normal
            ' entries of rows 1 and 2 plus the interim line.
            drHtsB05x02("ShichosonTotalJutoTorikuzushiNofu") = NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofu")) +
                NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofu")) + NullReplace.NDec(drHtsB05x02("ShichosonChukanJutoTorikuzushiNofu"))
            drHtsB05x02("ShichosonTotalKaribaraiKeiriNofu") = NullReplace.NDec(drHtsB05x02("Shichoson1KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson1KaribaraiKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Shichoson2KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson2KaribaraiKeiriNofu")) + NullReplace.NDec(drHtsB05x02("ShichosonChukanKaribaraiKeiriNofu"))
            drHtsB05x02("ShichosonTotalSonkinKeiriNofu") = NullReplace.NDec(drHtsB05x02("Shichoson1SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson1SonkinKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Shichoson2SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson2SonkinKeiriNofu")) + NullReplace.NDec(drHtsB05x02("ShichosonChukanSonkinKeiriNofu"))

            '事業税額計
            drHtsB05x02("JigyoTotalKishuMinouZei") = NullReplace.NDec(drHtsB05x02("Jigyo1KishuMinouZei")) + NullReplace.NDec(drHtsB05x02("Jigyo2KishuMinouZei"))
            ' The enterprise accrual total includes the interim line. Calc2 sums it again after
            ' the link step may have replaced that interim figure.
            drHtsB05x02("JigyoTotalToukiHasseiZei") = NullReplace.NDec(drHtsB05x02("Jigyo1ToukiHasseiZei")) + NullReplace.NDec(drHtsB05x02("Jigyo2ToukiHasseiZei")) +
                NullReplace.NDec(drHtsB05x02("JigyoChukanToukiHasseiZei"))
            ' The enterprise totals have no refund-side columns. Each adds rows 1 and 2 and the
            ' interim line, and no DofukenRishi-like column exists for them.
            drHtsB05x02("JigyoTotalJutoTorikuzushiNofu") = NullReplace.NDec(drHtsB05x02("Jigyo1JutoTorikuzushiNofu")) + NullReplace.NDec(drHtsB05x02("Jigyo2JutoTorikuzushiNofu")) +
                NullReplace.NDec(drHtsB05x02("JigyoChukanJutoTorikuzushiNofu"))
            drHtsB05x02("JigyoTotalKaribaraiKeiriNofu") = NullReplace.NDec(drHtsB05x02("Jigyo1KaribaraiKeiriNofu")) + NullReplace.NDec(drHtsB05x02("Jigyo2KaribaraiKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("JigyoChukanKaribaraiKeiriNofu"))
            drHtsB05x02("JigyoTotalSonkinKeiriNofu") = NullReplace.NDec(drHtsB05x02("Jigyo1SonkinKeiriNofu")) + NullReplace.NDec(drHtsB05x02("Jigyo2SonkinKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("JigyoChukanSonkinKeiriNofu"))

            '繰入額計
            drHtsB05x02("KuriireTotal") = NullReplace.NDec(drHtsB05x02("KuriireNozeiJutoKin")) + NullReplace.NDec(drHtsB05x02("KuriireKamokuKin"))

            ' 法人税額等の取崩額（充当金取崩しによる納付）
            If NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofu")) > 0 Then
                ' Only positive entries count; zero or negative entries are skipped. For example,
                ' 300,000 and -50,000 give 300,000. The sum takes in the prefectural and municipal
                ' columns, including their refund-side entries, as well as the national ones.
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("HojinChukanJutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("HojinChukanJutoTorikuzushiNofu"))
            End If
            ' Prefectural payments from the reserve go into the same NTorikuzushiHojinZei sum as
            ' the national ones. This method keeps no separate prefectural drawdown amount.
            If NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofu"))
            End If
            ' DofukenRishiJutoTorikuzushiNofu enters the drawdown sum only in this earlier-period
            ' branch, so the same data can give a larger drawdown here than in the later branch.
            If NullReplace.NDec(drHtsB05x02("DofukenRishiJutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("DofukenRishiJutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("DofukenChukanJutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("DofukenChukanJutoTorikuzushiNofu"))
            End If
            ' Municipal payments from the reserve are added to the same sum, again only when
            ' positive.
            If NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("ShichosonChukanJutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("ShichosonChukanJutoTorikuzushiNofu"))
            End If
            ' The refund-side entries follow. Each one is tested on its own, so a negative
            ' refund-side entry never reduces the sum.
            If NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofuKampu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofuKampu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofuKampu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofuKampu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofuKampu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofuKampu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofuKampu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofuKampu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofuKampu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofuKampu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofuKampu")) > 0 Then
                ' For example, a Hojin1 of 400,000, a Dofuken1 of 60,000, a Shichoson1 of 20,000
                ' and a refund-side Hojin1 of -10,000 give 480,000. This sum takes sixteen
                ' columns.
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofuKampu"))
            End If
            ' In this branch the drawdown sum always overwrites the stored value. The later-period
            ' branch keeps a typed value while TorikuzushiHojinZeiKbn is set.
            drHtsB05x02("TorikuzushiHojinZei") = NTorikuzushiHojinZei

            ' 事業税額の取崩額
            If NullReplace.NDec(drHtsB05x02("Jigyo1JutoTorikuzushiNofu")) > 0 Then
                ' The enterprise drawdown adds only positive entries from rows 1 and 2 and the
                ' interim line. The enterprise tax has no refund-side column to add.
                NTorikuzushiJigyoZei += NullReplace.NDec(drHtsB05x02("Jigyo1JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Jigyo2JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiJigyoZei += NullReplace.NDec(drHtsB05x02("Jigyo2JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("JigyoChukanJutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiJigyoZei += NullReplace.NDec(drHtsB05x02("JigyoChukanJutoTorikuzushiNofu"))
            End If
            ' This value is likewise always overwritten here. The later-period branch guards it
            ' with TorikuzushiJigyoZeiKbn.
            drHtsB05x02("TorikuzushiJigyoZei") = NTorikuzushiJigyoZei

            ' その他（損金算入のもの）
            If Not NullReplace.NBool(drHtsB05x02("TorikuzushiOtherSonkinSannyuKbn")) Then '0：計算する時
                ' With the flag at 0, the sum starts from zero. Entries that are all zero or
                ' negative therefore store 0 and replace any earlier value.
                If NullReplace.NDec(drHtsB05x02("OtherSannyuRishiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinSannyu += NullReplace.NDec(drHtsB05x02("OtherSannyuRishiJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherSannyuEntaiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinSannyu += NullReplace.NDec(drHtsB05x02("OtherSannyuEntaiJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku1JutoGaku")) > 0 Then
                    NTorikuzushiSonkinSannyu += NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku1JutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku2JutoGaku")) > 0 Then
                    NTorikuzushiSonkinSannyu += NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku2JutoGaku"))
                End If
                ' The sum is written only while the flag is 0. Otherwise the stored amount stays
                ' and still enters TorikuzushiTotal.
                drHtsB05x02("TorikuzushiOtherSonkinSannyu") = NTorikuzushiSonkinSannyu
            End If

            ' その他（損金不算入のもの）
            If Not NullReplace.NBool(drHtsB05x02("TorikuzushiOtherSonkinFusannyuKbn")) Then '0：計算する時
                ' The non-deductible drawdown checks six columns and adds each one only when it is
                ' positive. For example, 5,000, 0 and -2,000 give 5,000.
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuKasanJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuKasanJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiZeiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiZeiJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiKinJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiKinJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuKataiZeiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuKataiZeiJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku1ZeiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku1ZeiJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku2ZeiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku2ZeiJutoGaku"))
                End If
                ' As with the deductible sum, a set flag skips the whole block, and the stored
                ' amount stays for TorikuzushiTotal to read.
                drHtsB05x02("TorikuzushiOtherSonkinFusannyu") = NTorikuzushiSonkinFusannyu
            End If

            ' TorikuzushiOtherKin and TorikuzushiOtherKaribarai are not computed in this class.
            ' Their stored values go straight into the total.
            drHtsB05x02("TorikuzushiTotal") = NullReplace.NDec(drHtsB05x02("TorikuzushiHojinZei")) + NullReplace.NDec(drHtsB05x02("TorikuzushiJigyoZei")) +
                NullReplace.NDec(drHtsB05x02("TorikuzushiOtherSonkinSannyu")) + NullReplace.NDec(drHtsB05x02("TorikuzushiOtherSonkinFusannyu")) +
                NullReplace.NDec(drHtsB05x02("TorikuzushiOtherKin")) + NullReplace.NDec(drHtsB05x02("TorikuzushiOtherKaribarai"))

            ' Closing reserve is opening plus additions minus drawdowns. For example, 2,000,000 +
            ' 1,500,000 - 1,800,000 = 1,700,000. A negative result is stored as it is.
            drHtsB05x02("KimatsuNozeiJutoKin") = NullReplace.NDec(drHtsB05x02("KishuNozeiJutoKin")) + NullReplace.NDec(drHtsB05x02("KuriireTotal")) - NullReplace.NDec(drHtsB05x02("TorikuzushiTotal"))

            ' This ds goes back to Calc1, which returns it unchanged to its caller.
            Return ds
        End Function

        ''' <summary>
        ''' ①法人税額の計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">計算対象のデータセット</param>
        ''' <returns>計算結果データセット</returns>
        ''' <remarks></remarks>
        Private Function AfterKaiseiCalc1(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' These sums also start at zero on every call, so nothing carries over between runs.
            Dim NTorikuzushiHojinZei As Decimal
            Dim NTorikuzushiJigyoZei As Decimal
            ' トランザクションデータの取得
            Dim drHtsB05x02 As DataRow = ds.Tables("M_HtsB05x02").Rows(0)
            Dim NTorikuzushiSonkinSannyu As Decimal
            Dim NTorikuzushiSonkinFusannyu As Decimal
            Dim drHtsBasicInfo As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            ' Same interim handling as the earlier-period branch: kinds "0" and "4" keep the
            ' truncated interim tax, and all others have every interim column zeroed.
            If NullReplace.NStr(drHtsBasicInfo("HojinKbn")) = "0" OrElse NullReplace.NStr(drHtsBasicInfo("HojinKbn")) = "4" Then    ' 0:普通法人　4:協同組合等
                ' Like the earlier branch, type "2" skips truncation of the combined interim
                ' national tax, and Calc2 does not truncate it later.
                If NullReplace.NStr(drHtsBasicInfo("ShinkokuKbn")) <> "2" Then
                    ' 百円未満の端数切捨て
                    drHtsB05x02("HojinChukanToukiHasseiZei") = Math.RoundDown(NullReplace.NDec(drHtsB05x02("HojinChukanToukiHasseiZei")), -2)
                End If
            Else
                '法人税
                drHtsB05x02("HojinChukanToukiHasseiZei") = 0
                ' For kinds other than "0" and "4", the interim payments are zeroed before the
                ' totals and drawdown sums are built, so they count as nothing in either.
                drHtsB05x02("HojinChukanJutoTorikuzushiNofu") = 0
                drHtsB05x02("HojinChukanKaribaraiKeiriNofu") = 0
                drHtsB05x02("HojinChukanSonkinKeiriNofu") = 0
                drHtsB05x02("HojinChukanKimatsuMinouZei") = 0

                '道府県民税
                drHtsB05x02("DofukenChukanToukiHasseiZei") = 0
                drHtsB05x02("DofukenChukanJutoTorikuzushiNofu") = 0
                drHtsB05x02("DofukenChukanKaribaraiKeiriNofu") = 0
                drHtsB05x02("DofukenChukanSonkinKeiriNofu") = 0
                drHtsB05x02("DofukenChukanKimatsuMinouZei") = 0

                '市町村民税
                drHtsB05x02("ShichosonChukanToukiHasseiZei") = 0
                drHtsB05x02("ShichosonChukanJutoTorikuzushiNofu") = 0
                drHtsB05x02("ShichosonChukanKaribaraiKeiriNofu") = 0
                drHtsB05x02("ShichosonChukanSonkinKeiriNofu") = 0
                drHtsB05x02("ShichosonChukanKimatsuMinouZei") = 0

                '事業税
                drHtsB05x02("JigyoChukanToukiHasseiZei") = 0
                drHtsB05x02("JigyoChukanJutoTorikuzushiNofu") = 0
                drHtsB05x02("JigyoChukanKaribaraiKeiriNofu") = 0
                drHtsB05x02("JigyoChukanSonkinKeiriNofu") = 0
                drHtsB05x02("JigyoChukanKimatsuMinouZei") = 0
            End If
            ' Only row 0 of M_HtsB05x02 is used after this point. The basic-info reference has
            ' served its single purpose.
            drHtsBasicInfo = Nothing

            '法人税額計
            drHtsB05x02("HojinTotalKishuMinouZei") = NullReplace.NDec(drHtsB05x02("Hojin1KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Hojin1KishuMinouZei")) +
                NullReplace.NDec(drHtsB05x02("Hojin2KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Hojin2KishuMinouZei"))

            ' The national payment totals match the earlier-period branch term for term. Only the
            ' prefectural totals and the drawdown sum differ between the two branches.
            drHtsB05x02("HojinTotalJutoTorikuzushiNofu") = NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofu")) +
                NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofu")) + NullReplace.NDec(drHtsB05x02("HojinChukanJutoTorikuzushiNofu"))

            drHtsB05x02("HojinTotalKaribaraiKeiriNofu") = NullReplace.NDec(drHtsB05x02("Hojin1KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin1KaribaraiKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Hojin2KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin2KaribaraiKeiriNofu")) + NullReplace.NDec(drHtsB05x02("HojinChukanKaribaraiKeiriNofu"))

            drHtsB05x02("HojinTotalSonkinKeiriNofu") = NullReplace.NDec(drHtsB05x02("Hojin1SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin1SonkinKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Hojin2SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Hojin2SonkinKeiriNofu")) + NullReplace.NDec(drHtsB05x02("HojinChukanSonkinKeiriNofu"))

            '道府県民税の計
            drHtsB05x02("DofukenTotalKishuMinouZei") = NullReplace.NDec(drHtsB05x02("Dofuken1KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken1KishuMinouZei")) +
                NullReplace.NDec(drHtsB05x02("Dofuken2KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken2KishuMinouZei"))
            ' Unlike the earlier-period branch, the prefectural payment totals here contain no
            ' DofukenRishi columns.
            drHtsB05x02("DofukenTotalJutoTorikuzushiNofu") = NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofu")) +
                NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofu")) + NullReplace.NDec(drHtsB05x02("DofukenChukanJutoTorikuzushiNofu"))
            ' The prefectural provisional and expensed totals also leave out DofukenRishi and have
            ' five terms each instead of six.
            drHtsB05x02("DofukenTotalKaribaraiKeiriNofu") = NullReplace.NDec(drHtsB05x02("Dofuken1KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken1KaribaraiKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Dofuken2KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken2KaribaraiKeiriNofu")) + NullReplace.NDec(drHtsB05x02("DofukenChukanKaribaraiKeiriNofu"))
            drHtsB05x02("DofukenTotalSonkinKeiriNofu") = NullReplace.NDec(drHtsB05x02("Dofuken1SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken1SonkinKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Dofuken2SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Dofuken2SonkinKeiriNofu")) + NullReplace.NDec(drHtsB05x02("DofukenChukanSonkinKeiriNofu"))

            '市町村民税の計
            drHtsB05x02("ShichosonTotalKishuMinouZei") = NullReplace.NDec(drHtsB05x02("Shichoson1KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson1KishuMinouZei")) +
                NullReplace.NDec(drHtsB05x02("Shichoson2KishuMinouZeiKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson2KishuMinouZei"))
            ' The municipal totals are identical to the earlier branch, since neither branch has a
            ' municipal Rishi column.
            drHtsB05x02("ShichosonTotalJutoTorikuzushiNofu") = NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofu")) +
                NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofu")) + NullReplace.NDec(drHtsB05x02("ShichosonChukanJutoTorikuzushiNofu"))
            drHtsB05x02("ShichosonTotalKaribaraiKeiriNofu") = NullReplace.NDec(drHtsB05x02("Shichoson1KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson1KaribaraiKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Shichoson2KaribaraiKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson2KaribaraiKeiriNofu")) + NullReplace.NDec(drHtsB05x02("ShichosonChukanKaribaraiKeiriNofu"))
            drHtsB05x02("ShichosonTotalSonkinKeiriNofu") = NullReplace.NDec(drHtsB05x02("Shichoson1SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson1SonkinKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("Shichoson2SonkinKeiriNofuKampu")) + NullReplace.NDec(drHtsB05x02("Shichoson2SonkinKeiriNofu")) + NullReplace.NDec(drHtsB05x02("ShichosonChukanSonkinKeiriNofu"))

            '事業税額計
            drHtsB05x02("JigyoTotalKishuMinouZei") = NullReplace.NDec(drHtsB05x02("Jigyo1KishuMinouZei")) + NullReplace.NDec(drHtsB05x02("Jigyo2KishuMinouZei"))
            ' For example, a Jigyo1 of 300,000, a Jigyo2 of 0 and an interim 150,000 give 450,000
            ' here.
            drHtsB05x02("JigyoTotalToukiHasseiZei") = NullReplace.NDec(drHtsB05x02("Jigyo1ToukiHasseiZei")) + NullReplace.NDec(drHtsB05x02("Jigyo2ToukiHasseiZei")) +
                NullReplace.NDec(drHtsB05x02("JigyoChukanToukiHasseiZei"))
            drHtsB05x02("JigyoTotalJutoTorikuzushiNofu") = NullReplace.NDec(drHtsB05x02("Jigyo1JutoTorikuzushiNofu")) + NullReplace.NDec(drHtsB05x02("Jigyo2JutoTorikuzushiNofu")) +
                NullReplace.NDec(drHtsB05x02("JigyoChukanJutoTorikuzushiNofu"))
            drHtsB05x02("JigyoTotalKaribaraiKeiriNofu") = NullReplace.NDec(drHtsB05x02("Jigyo1KaribaraiKeiriNofu")) + NullReplace.NDec(drHtsB05x02("Jigyo2KaribaraiKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("JigyoChukanKaribaraiKeiriNofu"))
            drHtsB05x02("JigyoTotalSonkinKeiriNofu") = NullReplace.NDec(drHtsB05x02("Jigyo1SonkinKeiriNofu")) + NullReplace.NDec(drHtsB05x02("Jigyo2SonkinKeiriNofu")) +
                NullReplace.NDec(drHtsB05x02("JigyoChukanSonkinKeiriNofu"))

            '繰入額計
            drHtsB05x02("KuriireTotal") = NullReplace.NDec(drHtsB05x02("KuriireNozeiJutoKin")) + NullReplace.NDec(drHtsB05x02("KuriireKamokuKin"))

            ' 法人税額等の取崩額（充当金取崩しによる納付）
            If NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofu")) > 0 Then
                ' This branch sums fifteen columns, one fewer than the earlier branch, which also
                ' adds DofukenRishiJutoTorikuzushiNofu. Each column is added only when positive.
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("HojinChukanJutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("HojinChukanJutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofu"))
            End If
            ' The prefectural part of the sum comes from rows 1 and 2 and the interim line here.
            ' The refund-side prefectural entries are added further down.
            If NullReplace.NDec(drHtsB05x02("DofukenChukanJutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("DofukenChukanJutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("ShichosonChukanJutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("ShichosonChukanJutoTorikuzushiNofu"))
            End If
            ' The refund-side entries start here, and each is tested for a positive value on its
            ' own, as in the earlier branch.
            If NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofuKampu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Hojin1JutoTorikuzushiNofuKampu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofuKampu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Hojin2JutoTorikuzushiNofuKampu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofuKampu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Dofuken1JutoTorikuzushiNofuKampu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofuKampu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Dofuken2JutoTorikuzushiNofuKampu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofuKampu")) > 0 Then
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Shichoson1JutoTorikuzushiNofuKampu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofuKampu")) > 0 Then
                ' For example, a Hojin2 of 250,000, a DofukenChukan of 15,000 and a
                ' Shichoson2JutoTorikuzushiNofuKampu of 5,000 sum to 270,000.
                NTorikuzushiHojinZei += NullReplace.NDec(drHtsB05x02("Shichoson2JutoTorikuzushiNofuKampu"))
            End If
            ' While TorikuzushiHojinZeiKbn is set, the typed amount is kept and the sum just built
            ' is discarded. The total below reads whichever value is stored.
            If Not NullReplace.NBool(drHtsB05x02("TorikuzushiHojinZeiKbn")) Then '0：計算する時
                ' With the flag set, TorikuzushiTotal below adds the stored TorikuzushiHojinZei,
                ' which can differ from the sum of the positive entries just built.
                drHtsB05x02("TorikuzushiHojinZei") = NTorikuzushiHojinZei
            End If

            ' 事業税額の取崩額
            If NullReplace.NDec(drHtsB05x02("Jigyo1JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiJigyoZei += NullReplace.NDec(drHtsB05x02("Jigyo1JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("Jigyo2JutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiJigyoZei += NullReplace.NDec(drHtsB05x02("Jigyo2JutoTorikuzushiNofu"))
            End If
            If NullReplace.NDec(drHtsB05x02("JigyoChukanJutoTorikuzushiNofu")) > 0 Then
                NTorikuzushiJigyoZei += NullReplace.NDec(drHtsB05x02("JigyoChukanJutoTorikuzushiNofu"))
            End If
            ' The same rule applies to the enterprise drawdown: a set flag keeps the typed amount,
            ' and the total uses it.
            If Not NullReplace.NBool(drHtsB05x02("TorikuzushiJigyoZeiKbn")) Then '0：計算する時
                ' For example, positive enterprise entries of 70,000 and 30,000 store 100,000
                ' while the flag is 0. A set flag keeps the typed figure instead.
                drHtsB05x02("TorikuzushiJigyoZei") = NTorikuzushiJigyoZei
            End If

            ' その他（損金算入のもの）
            If Not NullReplace.NBool(drHtsB05x02("TorikuzushiOtherSonkinSannyuKbn")) Then '0：計算する時
                If NullReplace.NDec(drHtsB05x02("OtherSannyuRishiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinSannyu += NullReplace.NDec(drHtsB05x02("OtherSannyuRishiJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherSannyuEntaiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinSannyu += NullReplace.NDec(drHtsB05x02("OtherSannyuEntaiJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku1JutoGaku")) > 0 Then
                    NTorikuzushiSonkinSannyu += NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku1JutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku2JutoGaku")) > 0 Then
                    NTorikuzushiSonkinSannyu += NullReplace.NDec(drHtsB05x02("OtherSannyuZeimoku2JutoGaku"))
                End If
                ' The deductible sum is written only inside the flag block, so a set flag leaves
                ' the typed TorikuzushiOtherSonkinSannyu for the total.
                drHtsB05x02("TorikuzushiOtherSonkinSannyu") = NTorikuzushiSonkinSannyu
            End If

            ' その他（損金不算入のもの）
            If Not NullReplace.NBool(drHtsB05x02("TorikuzushiOtherSonkinFusannyuKbn")) Then '0：計算する時
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuKasanJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuKasanJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiZeiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiZeiJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiKinJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuEntaiKinJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuKataiZeiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuKataiZeiJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku1ZeiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku1ZeiJutoGaku"))
                End If
                If NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku2ZeiJutoGaku")) > 0 Then
                    NTorikuzushiSonkinFusannyu += NullReplace.NDec(drHtsB05x02("OtherFusannyuZeimoku2ZeiJutoGaku"))
                End If
                ' The non-deductible sum follows the same rule: it is written only while its flag
                ' is 0.
                drHtsB05x02("TorikuzushiOtherSonkinFusannyu") = NTorikuzushiSonkinFusannyu
            End If

            ' For example, a national drawdown of 480,000, an enterprise drawdown of 120,000, a
            ' deductible other amount of 10,000 and the rest at zero give 610,000.
            ' TorikuzushiOtherKin and TorikuzushiOtherKaribarai are read as stored.
            drHtsB05x02("TorikuzushiTotal") = NullReplace.NDec(drHtsB05x02("TorikuzushiHojinZei")) + NullReplace.NDec(drHtsB05x02("TorikuzushiJigyoZei")) +
                NullReplace.NDec(drHtsB05x02("TorikuzushiOtherSonkinSannyu")) + NullReplace.NDec(drHtsB05x02("TorikuzushiOtherSonkinFusannyu")) +
                NullReplace.NDec(drHtsB05x02("TorikuzushiOtherKin")) + NullReplace.NDec(drHtsB05x02("TorikuzushiOtherKaribarai"))

            ' Same formula as the earlier branch. For example, 500,000 opening, 300,000 added and
            ' 900,000 drawn down gives -100,000.
            drHtsB05x02("KimatsuNozeiJutoKin") = NullReplace.NDec(drHtsB05x02("KishuNozeiJutoKin")) + NullReplace.NDec(drHtsB05x02("KuriireTotal")) - NullReplace.NDec(drHtsB05x02("TorikuzushiTotal"))

            ' ds goes back through Calc1 to CalcControl or CalcBeppyo, which pass it on to the
            ' next step.
            Return ds
        End Function

    End Class
End Namespace
