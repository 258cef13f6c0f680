' Works out per-area tax amounts for every M_HtsC06Sono2 row of a DataSet. For each row it sets
' payable and refundable results, rounding each by its sign, and adds interim and final-return
' amounts into totals on the first M_HtsChihoBasicInfo row. CalcControl and CalcBeppyo run other
' calculation classes in a fixed order, passing the DataSet from each step to the next, and both
' end with Calc. Calc loops over the rows and picks matching allocation rows from M_HtsC10xSeizo
' or M_HtsC10xHiSeizo. It hands each row to private helpers that write their results straight into
' that row. The DataSet is the only shared state, and Calc clears the header totals before its
' loop so each run's per-row additions start from empty.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' Declares no fields: every result is written into the DataSet passed to each method. Each private
''' helper returns the DataSet it received, and the public methods reassign ds from every call they
''' make.
''' </summary>
Public Class HtsC06Sono2CalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Nothing is set up here, so an instance can run CalcControl, CalcBeppyo or Calc in any order;
    ''' all inputs are read from the DataSet argument.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' 消費税押印計算後其他計算（法人税割額・事業税税額計算（都道府県用））
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '//////////////////////////////////////////////////////////////////
        '// 特別控除税率按分
        '//////////////////////////////////////////////////////////////////
        Dim TokubetsuZeiritsuInyoCalcLogic As New HtsZeiritsuInyo()
        ds = TokubetsuZeiritsuInyoCalcLogic.TokubetsukuZeiritsuInyo(userContext, ds, False)

        '//////////////////////////////////////////////////////////////////
        '// 寄付金額
        '//////////////////////////////////////////////////////////////////
        Dim htsC06x04x03CalcLogic As New HtsC06x04x03CalcLogic()
        ' The C06x04x03 step runs after the rate allocation above and before the special deduction
        ' step below, following the order CalcBeppyo also uses for its closing steps.
        ds = htsC06x04x03CalcLogic.Calc(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// 特別控除額・999
        '//////////////////////////////////////////////////////////////////
        Dim tokubetsuKojoCalcLogic As New HtsTokubetsuKojoCalcLogic()
        ' Steps run strictly in the order written; moving one changes which results the following
        ' steps see in ds.
        ds = tokubetsuKojoCalcLogic.Calc(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// 中間申告の場合の中間課税所得
        '// 課税資本金等の額の計算処理
        '// c06x05
        '//////////////////////////////////////////////////////////////////
        Dim otherCalcLogic As New HtsOtherCalcLogic()
        Dim tyukanShihonkin As Decimal = otherCalcLogic.TyukanShihonkinCalc(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// 法人税割額・事業税税額計算（都道府県用）
        '//////////////////////////////////////////////////////////////////
        Dim chihoBasicCalcLogic As New HtsChihoBasicCalcLogic()
        ' Calc1 and Calc2 of this one HtsChihoBasicCalcLogic instance bracket the C06x05 steps;
        ' keep that order when adding steps between them.
        ds = chihoBasicCalcLogic.Calc1(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// 付表６－５
        '//////////////////////////////////////////////////////////////////
        Dim c06x05CalcLogic As New HtsC06x05CalcLogic()
        ' Calc1 runs before Calc1_3go on the same HtsC06x05CalcLogic instance, and both results
        ' are threaded through ds.
        ds = c06x05CalcLogic.Calc1(userContext, ds)
        '1-3号
        ds = c06x05CalcLogic.Calc1_3go(userContext, ds)
        '//////////////////////////////////////////////////////////////////
        '// 特別分事業税額の計算に必要な中間納付額を計算
        '// 法人税割額・事業税の中間納付額（都道府県用）
        '//////////////////////////////////////////////////////////////////
        ds = chihoBasicCalcLogic.Calc2(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// 特別分事業税額の計算
        '// 付表10(5)
        '// 付表10(6)
        '// 付表10(7)
        '//////////////////////////////////////////////////////////////////
        Dim c10CalcLogic As New HtsC10CalcLogic()
        ' Calc and Calc_3go are called in that order on one HtsC10CalcLogic instance, after Calc2
        ' of HtsChihoBasicCalcLogic has run.
        ds = c10CalcLogic.Calc(userContext, ds)
        ds = c10CalcLogic.Calc_3go(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// 消費税事業税の場合の消費税額の加算
        '//////////////////////////////////////////////////////////////////
        ds = TokubetsuZeiritsuInyoCalcLogic.TodofukenZeiritsuInyo(userContext, ds, False)

        '//////////////////////////////////////////////////////////////////
        '// C06空２
        '//////////////////////////////////////////////////////////////////
        ds = Calc(userContext, ds)

        ' Returns the DataSet from the final Calc pass, which is the last step in this sequence to
        ' write the M_HtsC06Sono2 amounts.
        Return ds

    End Function

    ''' <summary>
    ''' 消費税押印計算後控除額計算（附表7（2））
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '//////////////////////////////////////////////////////////////////
        '// C06空２
        '//////////////////////////////////////////////////////////////////
        Dim zeiritsuInyoLogic As New HtsZeiritsuInyo()
        ' A rate allocation followed by a first Calc pass fills the M_HtsC06Sono2 rows before the
        ' chain of form calculations below runs.
        ds = zeiritsuInyoLogic.TodofukenZeiritsuInyo(userContext, ds, False)
        ds = Calc(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// C06x04空２
        '// 
        '//////////////////////////////////////////////////////////////////
        '法人税割額
        Dim c06x04x02CalcLogic As New HtsB06x03CalcLogic()
        ' Starts the chain of form calculations; each one receives the DataSet returned by the one
        ' before it.
        ds = c06x04x02CalcLogic.Calc(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// 付表7(2)②
        '//////////////////////////////////////////////////////////////////
        Dim c07x02x02CalcLogic As New HtsC07x02x02CalcLogic()
        ' Runs after the step above and before C20x04x02; the chain order is fixed by the sequence
        ' written here.
        ds = c07x02x02CalcLogic.Calc(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// C20x04x02
        '//////////////////////////////////////////////////////////////////
        Dim c20x04x02CalcLogic As New HtsC20x04x02CalcLogic()
        ' Runs between the C07x02x02 and C07x02x01 steps of the chain.
        ds = c20x04x02CalcLogic.Calc(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// 付表7(2)①(1)
        '//////////////////////////////////////////////////////////////////
        Dim c07x02x01CalcLogic As New HtsC07x02x01CalcLogic()
        ' C07x02x01 runs ahead of the combined C07x02 step below.
        ds = c07x02x01CalcLogic.Calc(userContext, ds)


        '//////////////////////////////////////////////////////////////////
        '// 付表7(2)
        '//////////////////////////////////////////////////////////////////
        Dim c07x02CalcLogic As New HtsC07x02CalcLogic()
        ' Tokyo and TokyoIgai, called from Calc, read M_HtsC07x02 and M_HtsC07x02Sono2Meisai, and
        ' Calc reads M_HtsC06x04x03. The second Calc pass at the end therefore sees those tables
        ' as this chain and the steps after it left them.
        ds = c07x02CalcLogic.Calc(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// C06x04空２
        '// 
        '//////////////////////////////////////////////////////////////////
        ds = zeiritsuInyoLogic.TokubetsukuZeiritsuInyo(userContext, ds, False)
        Dim c06x4Logic As New HtsC06x04x03CalcLogic()
        ' Rate allocation and the C06x04x03 step are repeated here in the same order as in
        ' CalcControl, before the closing rate allocation and Calc.
        ds = c06x4Logic.Calc(userContext, ds)

        '//////////////////////////////////////////////////////////////////
        '// C06空２
        '//////////////////////////////////////////////////////////////////
        ds = zeiritsuInyoLogic.TodofukenZeiritsuInyo(userContext, ds, False)
        ' Second Calc pass. Calc clears the six header totals before its loop, so amounts added by
        ' the first pass are not counted twice.
        ds = Calc(userContext, ds)

        ' Returns the DataSet as left by the second Calc pass.
        Return ds

    End Function

    ''' <summary>
    ''' 消費税押印計算後その他計算（都道府県・市町村）
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '//////////////////////////////////////////////////////////////////
        '// 法人税割額・事業税税額計算（都道府県用）
        '//////////////////////////////////////////////////////////////////
        If Not NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then

            '//////////////////////////////////////////////////////////////////
            '// 共有変数部
            '//////////////////////////////////////////////////////////////////
            Dim HtsC06Sonoinfo As DataRow
            Dim honsyaTbl As DataRow
            Dim c15ShueRow As DataRow
            Dim c15ShueRowHibunkatsu As DataRow
            Dim HtsC10x04Honsya As DataRow
            Dim HtsC10x04FukakachiHonsya As DataRow

            Dim ShuEigyoRemarks As String

            Dim HonshaSettingbl As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)

            ' DenkiKyokyuGyoKbn decides whether the JigyoYoshikiKbn "1" allocation row or the "0"
            ' row becomes honsyaTbl, and which JigyoYoshikiKbn value the c15 lookups filter on.
            Dim userSettingHiseizoUse As Boolean = NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn"))

            '//////////////////////////////////////////////////////////////////
            '// C06
            '//////////////////////////////////////////////////////////////////
            'ｼｽﾃﾑ超過額は最初に初期化する
            '仮払の法人都道府県民税
            '仮払の法人市町村民税
            '仮払の事業税
            '仮払の特別法人事業税
            HonshaSettingbl.Item("DofukakuteiNofu") = DBNull.Value    '法人都道府県民税額の中間納付額 合計１
            ' These six totals are cleared before the loop because the loop and ChuKanShinkokuIgai
            ' only ever add to them. Without the reset, a second Calc run such as the one in
            ' CalcBeppyo would add each row's amounts on top of the previous run.
            HonshaSettingbl.Item("Dofukakuteikanpu") = DBNull.Value    '法人都道府県民税額の中間還付額 差引計１（還付額）
            HonshaSettingbl.Item("JgyokakuteiNofu") = DBNull.Value    '事業税額の中間納付額 合計２
            HonshaSettingbl.Item("DofuChukanNofu") = DBNull.Value    '法人都道府県民税額の中間納付額 合計１に計上（税務署提出分）
            HonshaSettingbl.Item("JgyoChukanzei") = DBNull.Value    '事業税額の中間納付額 合計２に計上（税務署提出分）
            HonshaSettingbl.Item("TokubetsukakuteiNofu") = DBNull.Value    '特別法人事業税額の中間納付額 合計３

            ' Stops at the first match, so when several rows have Shurui "0" only the earliest in
            ' table order counts; Left takes up to two characters of the code.
            For i As Integer = 0 To ds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
                If NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(i)("Shurui")).Equals("0") Then '0:S_HtsBasicInfo.HonshaShikuchosonCode
                    '本社所在地の市区町村・都道府県（カテゴリ：■所在地の市区町村・都道府県表示）
                    ShuEigyoRemarks = Left(NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(i)("ShichosonCode")), 2)
                    Exit For
                End If
            Next

            Dim c06x04x01TableName As String
            If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("Gyoshukbn")) AndAlso ((NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn")).Equals("1")) OrElse (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn")).Equals("3"))) AndAlso NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("TekiyoJigyoBunkatsuKijunKbn")).Equals("0") Then
                c06x04x01TableName = "M_HtsC10xHiSeizo"
            Else
                c06x04x01TableName = "M_HtsC10xSeizo"
            End If
            ' One pass per M_HtsC06Sono2 row. Each pass writes results into that row and adds its
            ' share into the header totals on HonshaSettingbl, so rows interact only through those
            ' shared sums.
            For i As Integer = 0 To ds.Tables("M_HtsC06Sono2").Rows.Count - 1      ' 個別事業所データ分繰り返す

                HtsC06Sonoinfo = ds.Tables("M_HtsC06Sono2").Rows(i)

                ' When the chosen table is absent from ds, none of the allocation rows is looked
                ' up or replaced in this pass.
                If ds.Tables.Contains(c06x04x01TableName) Then
                    '所在地毎付表１０－８データを取得
                    If ds.Tables(c06x04x01TableName).Rows.Count > 0 Then
                        '本社
                        HtsC10x04Honsya = (From d In ds.Tables(c06x04x01TableName) Where NullReplace.NStr(d("TodofukenCode")) = NullReplace.NStr(HtsC06Sonoinfo("TodofukenCode")) AndAlso NullReplace.NStr(d("MeisaiKbn")) = "1" AndAlso NullReplace.NStr(d("JigyoYoshikiKbn")) = "0").FirstOrDefault()
                        '本社(課税標準の合算金額を含む)
                        HtsC10x04FukakachiHonsya = (From d In ds.Tables(c06x04x01TableName) Where NullReplace.NStr(d("TodofukenCode")) = NullReplace.NStr(HtsC06Sonoinfo("TodofukenCode")) AndAlso NullReplace.NStr(d("MeisaiKbn")) = "1" AndAlso NullReplace.NStr(d("JigyoYoshikiKbn")) = "1").FirstOrDefault()

                        '課税標準となる金額
                        If userSettingHiseizoUse Then
                            '連結納税からの科税標準を利用にチェックを付けている場合
                            '所在地毎付表１０－４（法人課税方式）への「課税標準となる金額」の金額
                            honsyaTbl = HtsC10x04FukakachiHonsya
                        Else
                            '所在地毎付表１０－４（法人課税方式）への「課税標準となる金額」の金額
                            honsyaTbl = HtsC10x04Honsya
                        End If
                        If NullReplace.NStr(HtsC06Sonoinfo("TodofukenCode")).Equals("13") Then
                            '控除法人税額に加算する金額カテゴリから表示を取得する(課税標準の合算金額を含む)
                            c15ShueRow = (From d In ds.Tables(c06x04x01TableName) Where NullReplace.NStr(d("ShikuchosonCode")).StartsWith("131") AndAlso NullReplace.NStr(d("JigyoYoshikiKbn")) = If(userSettingHiseizoUse, "1", "0") Order By d("MeisaiID") Descending).FirstOrDefault()
                            '控除法人税額に加算する金額カテゴリから表示を取得する(課税標準の合算金額を含まない)
                            c15ShueRowHibunkatsu = (From d In ds.Tables(c06x04x01TableName) Where (NullReplace.NStr(d("ShikuchosonCode")).StartsWith("132") OrElse NullReplace.NStr(d("ShikuchosonCode")).StartsWith("133") OrElse NullReplace.NStr(d("ShikuchosonCode")).StartsWith("134")) AndAlso NullReplace.NStr(d("JigyoYoshikiKbn")) = If(userSettingHiseizoUse, "1", "0") Order By d("MeisaiID") Descending).FirstOrDefault()
                        End If
                    End If
                    '帳票空２の７(1)
                    If HtsC10x04Honsya Is Nothing Then
                        ' A row that was not found is replaced by a new row of the same table, so
                        ' later helpers can read its columns by name. NewRow builds the row with
                        ' the table's columns without adding it, so the table itself is not
                        ' changed.
                        HtsC10x04Honsya = ds.Tables(c06x04x01TableName).NewRow
                    End If
                    If HtsC10x04FukakachiHonsya Is Nothing Then
                        HtsC10x04FukakachiHonsya = ds.Tables(c06x04x01TableName).NewRow
                    End If
                    If honsyaTbl Is Nothing Then
                        honsyaTbl = ds.Tables(c06x04x01TableName).NewRow
                    End If
                    If c15ShueRow Is Nothing Then
                        c15ShueRow = ds.Tables(c06x04x01TableName).NewRow
                    End If
                    If c15ShueRowHibunkatsu Is Nothing Then
                        c15ShueRowHibunkatsu = ds.Tables(c06x04x01TableName).NewRow
                    End If
                End If

                '帳票空２の５(1)
                '--------------------------------------------------------------------------------
                ' 「粗付表５」
                '--------------------------------------------------------------------------------

                Dim isHonsha As Boolean
                '事業所本社判定
                If NullReplace.NStr(HtsC06Sonoinfo("TodofukenCode")) = ShuEigyoRemarks Then
                    isHonsha = True
                Else
                    isHonsha = False
                End If

                ' GaikeiKazeiKbn is read once per row. GaikeiHyojunKeigenFlag mirrors it and is
                ' passed to the D1 helpers, while gaikourentou decides below which D1 income tax
                ' goes into JigyoZeiTotal.
                Dim gaikourentou As Boolean = NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) '外形標準課税区分

                Dim GaikeiHyojunKeigenFlag As Boolean
                '外形標準課税を採用する場合、法人計税所得、既納付額、環付額を0とする
                '外形標準課税を採用しない場合、法人税額を0とする
                If gaikourentou Then
                    GaikeiHyojunKeigenFlag = True
                Else
                    GaikeiHyojunKeigenFlag = False
                End If

                '//////////////////////////////////////////////////////////////////
                '// C06x05
                '//////////////////////////////////////////////////////////////////
                'システム超過額は最初に初期化する
                '本社にセット
                If NullReplace.NBool(HonshaSettingbl.Item("KimatsuShihontoKbn")) = False Then
                    ' KimatsuShihonto is copied from KimatsuShihonTotal only while
                    ' KimatsuShihontoKbn is false; with the flag set the stored value stays. The
                    ' copy repeats for every row but always writes the same value.
                    HonshaSettingbl.Item("KimatsuShihonto") = ds.Tables("M_HtsBasicInfo").Rows(0)("KimatsuShihonTotal")    '期末資本金等の額
                End If

                '２－(1)－イ　課税標準法人税額
                HtsC06Sonoinfo("KazeiHojinZei") = Math.RoundDown((NullReplace.NDec(HonshaSettingbl.Item("KazeiStandardZeigaku")) +    ' ａの金額
                 NullReplace.NDec(HonshaSettingbl.Item("KazeiStandardSpecialKojoGaku")) -    ' ｂ控除額(法人税法81条の15第1項の規定により適用されるものを除き...)
                 NullReplace.NDec(HonshaSettingbl.Item("KazeiStandardKampuKojoGaku")) -    ' ｃ控除額　マイナス分
                 NullReplace.NDec(HonshaSettingbl.Item("KazeiStandardTaishokuNenkinHojinZei"))), -3) '退職年金の掛金に係る税額控除額

                ' KazeiHojinZei above adds the second header amount to the first, subtracts the
                ' last two, then applies RoundDown with -3. For example, 5,000,500 + 100,000 −
                ' 20,000 − 0 = 5,080,500 before rounding. The same header values serve every row,
                ' and Tokyo and TokyoIgai test whether the result is positive. Below, only
                ' HojinKbn "0" or "4" builds interim business-tax amounts; every other value
                ' zeroes them.
                If (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")).Equals("0")) OrElse (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")).Equals("4")) Then
                    ' With ShinkokuKbn "0" or "2", the seven interim components are summed into
                    ' KakuteiToukiJigyoZeiChukanGaku unless KakuteiToukiJigyoZeiGakuKbn is set, in
                    ' which case the stored sum is kept. With any other ShinkokuKbn nothing is
                    ' written here.
                    If (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("0")) OrElse (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("2")) Then
                        'ハ-①　
                        '　　中間連結確定法人税額の妥当性の検証を行う
                        If Not (NullReplace.NBool(HtsC06Sonoinfo("KakuteiToukiJigyoZeiGakuKbn"))) Then
                            HtsC06Sonoinfo("KakuteiToukiJigyoZeiChukanGaku") = Math.RoundDown(
                                              NullReplace.NDec(HtsC06Sonoinfo("D1ChukanShotokuwariGaku")) +
                                          NullReplace.NDec(HtsC06Sonoinfo("D1ChukanFukakachiGaku")) +
                                              NullReplace.NDec(HtsC06Sonoinfo("D1ChukanShihonGaku")) +
                                          NullReplace.NDec(HtsC06Sonoinfo("D3ChukanShotokuwariGaku")) +
                                              NullReplace.NDec(HtsC06Sonoinfo("D3ChukanFukakachiGaku")) +
                                             NullReplace.NDec(HtsC06Sonoinfo("D3ChukanShihonGaku")) +
                                             NullReplace.NDec(HtsC06Sonoinfo("D3ChukanShunyuGaku")), 0)
                        End If
                    End If
                Else
                    '中間法人税額の妥当性の検証を行う
                    HtsC06Sonoinfo("KakuteiToukiHojinZeiwariChukanGaku") = 0
                    '帳票空２の９では使用しないカテゴリとなるが消費税押印計算後、法人税割計算、事業税計算から参照されるため0クリアする
                    HtsC06Sonoinfo("KintowariKakuteiKintowariChukanGaku") = 0
                    ' For HojinKbn other than "0" or "4", the three interim amounts are forced to
                    ' zero, so the later copies and subtractions that use them work with zero.
                    HtsC06Sonoinfo("KakuteiToukiJigyoZeiChukanGaku") = 0
                End If

                '中間申告の判定
                '「確定・仮決算」の場合、ysm＊計算はカテゴリ合算計算で行うためスキップする
                If Not (NullReplace.NBool(HtsC06Sonoinfo("YokukiChukanShinkokuYouhiKbn"))) Then '中間申告の容易性区分=1
                    ' YokukiChukanShinkokuYouhi is set only when YokukiChukanShinkokuYouhiKbn is
                    ' false, and SeisanHojinKbn other than "0" gives False. Otherwise, outside
                    ' ShinkokuKbn "2", a true GaikeiKazeiKbn or a nonzero ShunyuGaku gives True
                    ' and jumps past the default. In every remaining case the header's
                    ' YokukiChukanShinkokuKbn is copied.
                    If Not NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")).Equals("0") Then
                        HtsC06Sonoinfo("YokukiChukanShinkokuYouhi") = False   '中間申告の適用有無＝「無し」
                    Else
                        If Not (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("2")) Then
                            If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) OrElse NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShunyuGaku")) <> 0 Then '収入金額が入力されている場合に中間申告の適用有無＝「有り」にする
                                HtsC06Sonoinfo("YokukiChukanShinkokuYouhi") = True   '中間申告の適用有無＝「有り」
                                ' The jump to l1 only skips the copy of YokukiChukanShinkokuKbn,
                                ' which would otherwise overwrite the True just set.
                                GoTo l1
                            End If
                        End If
                        HtsC06Sonoinfo("YokukiChukanShinkokuYouhi") = ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YokukiChukanShinkokuKbn")  '中間申告の適用有無
                    End If
                End If
' Tokyo or TokyoIgai then fill BunkatsuKazeiGaku, HojinZeiwariGaku and, unless its flag is set,
' ForeignHojinKojoGaku, which the subtraction for SashihikiHojinZeiwariGaku below reads.
l1:

                '//////////////////////////////////////////////////////////////////
                '//
                '//#出力共通　付表１計算の結果を代入後、本来代入されるべき情報を追加で代入
                '//
                '//////////////////////////////////////////////////////////////////
                If NullReplace.NStr(HtsC06Sonoinfo("TodofukenCode")).Equals("13") Then
                    'C06x05を東京都参照に変換
                    ds = Tokyo(HtsC06Sonoinfo, honsyaTbl, c15ShueRow, c15ShueRowHibunkatsu, ds)
                Else
                    ' Every code other than "13" goes to TokyoIgai, which gets only honsyaTbl and
                    ' uses the row's stored HojinZeiwariRitsu as its rate.
                    ds = TokyoIgai(HtsC06Sonoinfo, honsyaTbl, ds)
                End If

                ' For ShinkokuKbn "0" or "2", the amounts counted as already assessed are taken
                ' straight from the interim columns. With ShinkokuKbn "0", ChuKanShinkokuIgai's
                ' differences between these pairs therefore come out as 0.
                If (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("0")) OrElse (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("2")) Then
                    HtsC06Sonoinfo("KakuteiToukiHojinZeiwariGaku") = NullReplace.NDec(HtsC06Sonoinfo("KakuteiToukiHojinZeiwariChukanGaku"))

                    '　　中間連結確定法人税額の妥当性の検証を行う
                    HtsC06Sonoinfo("KintowariKakuteiKintowariGaku") = NullReplace.NDec(HtsC06Sonoinfo("KintowariKakuteiKintowariChukanGaku"))
                End If

                '２－(6)-14⑨　法人税額
                HtsC06Sonoinfo("SashihikiHojinZeiwariGaku") = Math.RoundDown(NullReplace.NDec(HtsC06Sonoinfo("HojinZeiwariGaku")) -    '１にニを加算して減額した控除前所得に対する法人税の額
                 NullReplace.NDec(HtsC06Sonoinfo("TokuteiKifuKojoGaku")) -    '特定寄附金に係る法人税額の特別控除額
                 NullReplace.NDec(HtsC06Sonoinfo("ForeignShotokuKojoGaku")) -    '所得に係る控除対象外国法人税額
                 NullReplace.NDec(HtsC06Sonoinfo("ForeignHojinKojoGaku")) -    '法人税に係る控除対象外国法人税額
                 NullReplace.NDec(HtsC06Sonoinfo("KasoKeiriHojinZeiwariKojoGaku")), -2) 'の金額のうち適用額（控除対象の所得の金額等に係る額）

                '２－(6)-14⑩　差引法人税額
                Dim sashihikiHojinZeiwariGakuDec As Decimal = NullReplace.NDec(HtsC06Sonoinfo("SashihikiHojinZeiwariGaku"))      '２－(6)-14⑨　法人税額
                ' SashihikiHojinZeiwariGaku above is HojinZeiwariGaku less four deductions,
                ' rounded with -2. The payable amount below subtracts the assessed amount and
                ' SozeiHojinZeiwariKojoGaku from it.
                Dim KakuteiToukiHojinZeiwariGakuDec As Decimal = NullReplace.NDec(HtsC06Sonoinfo("KakuteiToukiHojinZeiwariGaku"))    '法人税額
                Dim sozeiHojinZeiwariKojoGakuDec As Decimal = NullReplace.NDec(HtsC06Sonoinfo("SozeiHojinZeiwariKojoGaku"))      ' 租税条約適用額
                Dim SashihikiHonsyaGakuDec As Decimal
                SashihikiHonsyaGakuDec = sashihikiHojinZeiwariGakuDec - KakuteiToukiHojinZeiwariGakuDec - sozeiHojinZeiwariKojoGakuDec
                ' A negative difference is a refund and is rounded with -1, a zero or positive one
                ' with -2; for example, 12,340 − 20,000 − 0 = −7,660 takes the -1 path. The
                ' Kintowari, business-tax and NofusubekiTokubetsuzeigaku results below use the
                ' same sign-dependent rounding.
                If SashihikiHonsyaGakuDec < 0 Then
                    HtsC06Sonoinfo("NofuHojinZeiwariGaku") = Math.RoundDown(SashihikiHonsyaGakuDec, -1)
                Else
                    HtsC06Sonoinfo("NofuHojinZeiwariGaku") = Math.RoundDown(SashihikiHonsyaGakuDec, -2)
                End If

                If Not (NullReplace.NBool(HtsC06Sonoinfo("KintowariNenKintowariGakuKbn"))) Then
                    If NullReplace.NStr(HtsC06Sonoinfo("TodofukenCode")).Equals("13") Then '東京1
                        '東京都不均一課税の場合
                        '■付表6-4x3-①
                        If NullReplace.NDec(ds.Tables("M_HtsC06x04x03").Rows(0)("KintowariGaku")) > 0 Then
                            HtsC06Sonoinfo("KintowariNenKintowariGaku") = Math.RoundDown(NullReplace.NDec(ds.Tables("M_HtsC06x04x03").Rows(0)("KintowariGaku")), -2)
                        Else
                            HtsC06Sonoinfo("KintowariNenKintowariGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(HtsC06Sonoinfo("KintowariNenGaku")) * NullReplace.NDec(HtsC06Sonoinfo("KintowariJimushoTsuki")), 12, 10), -2)
                        End If
                    Else
                        '法人税額の金額に（事務所等の数(月数に按分した数)）を乗じて計算した金額
                        HtsC06Sonoinfo("KintowariNenKintowariGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(HtsC06Sonoinfo("KintowariNenGaku")) * NullReplace.NDec(HtsC06Sonoinfo("KintowariJimushoTsuki")), 12, 10), -2)
                    End If
                End If

                '■２－(13)-10⑪　差引均等割額
                '２－(13)-10⑨　均等割額
                Dim kintowariNenKintowari As Decimal = NullReplace.NDec(HtsC06Sonoinfo("KintowariNenKintowariGaku"))
                '２－(13)－9⑥　法人税額の６月中間納付額
                Dim kintowariKakuteiKintowari As Decimal = NullReplace.NDec(HtsC06Sonoinfo("KintowariKakuteiKintowariGaku"))

                '■２－(13)-10⑫－ハ　④（差引均等割額）がマイナスの場合のみ値が入力される。
                Dim NofuKintowariKintowariGakuDec As Decimal
                ' Current Kintowari amount minus the already assessed one; for example, 35,000 −
                ' 50,000 = −15,000 is a refund and is rounded with -1 below.
                NofuKintowariKintowariGakuDec = kintowariNenKintowari - kintowariKakuteiKintowari

                '④（差引均等割額）がマイナスの場合
                If NofuKintowariKintowariGakuDec < 0 Then
                    HtsC06Sonoinfo("KintowariNofuKintowariGaku") = Math.RoundDown(NofuKintowariKintowariGakuDec, -1)
                Else
                    HtsC06Sonoinfo("KintowariNofuKintowariGaku") = Math.RoundDown(NofuKintowariKintowariGakuDec, -2)
                End If

                ' Unless KanpuchukanNofuGakuKbn is set, KanpuchukanNofuGaku is rebuilt from zero.
                ' It becomes the sum of the absolute values of whichever of NofuHojinZeiwariGaku
                ' and KintowariNofuKintowariGaku are negative, so −7,660 and 3,000 give 7,660.
                ' Business-tax refunds are added to it further down in the same pass.
                If Not (NullReplace.NBool(HtsC06Sonoinfo("KanpuchukanNofuGakuKbn"))) Then
                    HtsC06Sonoinfo("KanpuchukanNofuGaku") = 0 '還付または中間納付額マイナス数値
                    'フラグが立っていない場合、初期化後再計算
                    If (NullReplace.NDec(HtsC06Sonoinfo("NofuHojinZeiwariGaku")) < 0) OrElse (NullReplace.NDec(HtsC06Sonoinfo("KintowariNofuKintowariGaku")) < 0) Then
                        If NullReplace.NDec(HtsC06Sonoinfo("NofuHojinZeiwariGaku")) < 0 Then
                            HtsC06Sonoinfo("KanpuchukanNofuGaku") = NullReplace.NDec(HtsC06Sonoinfo("KanpuchukanNofuGaku")) + NullReplace.NDec(HtsC06Sonoinfo("NofuHojinZeiwariGaku")) * -1
                        End If
                        If NullReplace.NDec(HtsC06Sonoinfo("KintowariNofuKintowariGaku")) < 0 Then
                            HtsC06Sonoinfo("KanpuchukanNofuGaku") = NullReplace.NDec(HtsC06Sonoinfo("KanpuchukanNofuGaku")) + NullReplace.NDec(HtsC06Sonoinfo("KintowariNofuKintowariGaku")) * -1
                        End If
                    Else
                        HtsC06Sonoinfo("KanpuchukanNofuGaku") = 0
                    End If
                End If


                ' Unless NofuDofukenminZeiKbn is set, NofuDofukenminZei becomes the sum of
                ' whichever of the same two amounts are non-negative. With −7,660 and 3,000 it is
                ' 3,000, and with both negative it is 0. It starts from DBNull so each pass
                ' rebuilds it instead of adding to an old value.
                If Not NullReplace.NBool(HtsC06Sonoinfo("NofuDofukenminZeiKbn")) Then

                    HtsC06Sonoinfo("NofuDofukenminZei") = DBNull.Value '都道府県民税合計額（所得割）
                    'フラグが立っていない場合、初期化し再計算
                    If (NullReplace.NDec(HtsC06Sonoinfo("NofuHojinZeiwariGaku")) >= 0) OrElse (NullReplace.NDec(HtsC06Sonoinfo("KintowariNofuKintowariGaku")) >= 0) Then
                        If NullReplace.NDec(HtsC06Sonoinfo("NofuHojinZeiwariGaku")) >= 0 Then
                            HtsC06Sonoinfo("NofuDofukenminZei") = NullReplace.NDec(HtsC06Sonoinfo("NofuDofukenminZei")) + NullReplace.NDec(HtsC06Sonoinfo("NofuHojinZeiwariGaku"))
                        End If
                        If NullReplace.NDec(HtsC06Sonoinfo("KintowariNofuKintowariGaku")) >= 0 Then
                            HtsC06Sonoinfo("NofuDofukenminZei") = NullReplace.NDec(HtsC06Sonoinfo("NofuDofukenminZei")) + NullReplace.NDec(HtsC06Sonoinfo("KintowariNofuKintowariGaku"))
                        End If
                    Else
                        HtsC06Sonoinfo("NofuDofukenminZei") = 0
                    End If

                End If
                '（２－(13)－9①の金額）（２－(13)－9⑥の金額×⑱の合計金額）
                HtsC06Sonoinfo("SashihikiDofukenminZei") = NullReplace.NDec(HtsC06Sonoinfo("NofuDofukenminZei")) - NullReplace.NDec(HtsC06Sonoinfo("MikomiNofuZei"))

                '２－(6)-9　A　事業所所在の都道府県が選択されていること                    　→東京以外の都道府県
                '２－(6)-9　B　申告区分が「2:中間」であること　　　　　　　　　　　　　　→中間申告
                '２－(6)-9　C　本社所在の都道府県の「道府県の行う不均一課税の区分」が「0:適用しない」   → 0
                '２－(6)-9　D　所在区分が「0:道府県内所在を含む」かつ選択された所在ｃの事業所所在地が、本社所在地ではない　→適用有り
                '２－(6)-9　E　本社所在の都道府県の「地方法人税額に係る中間納付税額の損金算入の選択の有無」が「0:適用する」  → 適用する
                '２－(6)-9　F　「２－(6)-14⑨　法人税額」の金額がプラスある場合に計上する。                             → ならば計上
                'A～Fを全て満たした場合に計上する。
                'CとFの場合
                If (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("1")) AndAlso Not (NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn")).Equals("0")) AndAlso (NullReplace.NBool(HonshaSettingbl.Item("ChoshuYuyoTekiyoKbn"))) AndAlso (NullReplace.NDec(HtsC06Sonoinfo("NofuHojinZeiwariGaku")) > 0) Then
                    HtsC06Sonoinfo("ChoshuYuyoZeiGaku") = NullReplace.NDec(HtsC06Sonoinfo("NofuHojinZeiwariGaku"))
                Else
                    HtsC06Sonoinfo("ChoshuYuyoZeiGaku") = 0
                End If

                '東京都の利用しない欄を計算
                HtsC06Sonoinfo("D1Shotokuwari400UnderKazeiGaku") = 0
                HtsC06Sonoinfo("D1Shotokuwari400UnderZeiGaku") = 0
                HtsC06Sonoinfo("D1Shotokuwari800UnderKazeiGaku") = 0
                HtsC06Sonoinfo("D1Shotokuwari800UnderZeiGaku") = 0
                HtsC06Sonoinfo("D1Shotokuwari800OverKazeiGaku") = 0
                HtsC06Sonoinfo("D1Shotokuwari800OverZeiGaku") = 0
                HtsC06Sonoinfo("D1ShotokuwariKazeiTotalGaku") = 0
                HtsC06Sonoinfo("D1ShotokuwariZeiTotal") = 0
                HtsC06Sonoinfo("D1ShotokuwariKeigenKazeiGaku") = 0
                HtsC06Sonoinfo("D1ShotokuwariKeigenZeiGaku") = 0
                '-------
                '東京都不均一課税 -あるとき
                If NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn")).Equals("0") Then
                    ds = D1Calc_Hibunkatsu(HtsC06Sonoinfo, HtsC10x04Honsya, ds, GaikeiHyojunKeigenFlag)
                Else
                    If NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn")).Equals("3") Then
                        '東京都不均一課税 -適用無し
                        ds = D1Calc_BunkatsuFutekiyo(HtsC06Sonoinfo, HtsC10x04Honsya, ds)
                    Else
                        '道府県の区分 2.6以外
                        '1.5
                        ds = D1Calc_BunkatsuTekiyo(HtsC06Sonoinfo, HtsC10x04Honsya, ds, GaikeiHyojunKeigenFlag)
                    End If

                    '(1)課税資本金等の額と(2)課税資本金等の額
                    ds = D1BunkatsuKyotsu(HtsC06Sonoinfo, HtsC10x04Honsya, ds)
                End If

                '東京都不均一課税 - 不均一課税 適用無し
                HtsC06Sonoinfo("D3ShotokuwariKazeiGaku") = 0
                ' Same reason as the D1 reset: the D3 helpers write each part only when its total
                ' is positive, so these zeros are what a non-positive total leaves behind.
                HtsC06Sonoinfo("D3ShotokuwariZeiGaku") = 0
                HtsC06Sonoinfo("D3ShunyuKazeiGaku") = 0
                HtsC06Sonoinfo("D3ShunyuZeiGaku") = 0
                HtsC06Sonoinfo("D3FukakachiKazeiGaku") = 0
                HtsC06Sonoinfo("D3FukakachiZeiGaku") = 0
                HtsC06Sonoinfo("D3ShihonKazeiGaku") = 0
                HtsC06Sonoinfo("D3ShihonZeiGaku") = 0
                If NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn")).Equals("0") Then
                    ds = D3BusinessCalc_Hibunkatsu(HtsC06Sonoinfo, ds)
                Else
                    ' Outside "0", the D3 amounts come from the allocation row looked up with
                    ' JigyoYoshikiKbn "1", not from honsyaTbl, whatever DenkiKyokyuGyoKbn says.
                    ds = D3BusinessCalc(HtsC06Sonoinfo, HtsC10x04FukakachiHonsya, ds)
                End If

                '■2－(12)－6⑧　事業税額 負担の欄
                '税額 負担の欄　事業所所在の都道府県の「道府県の行う不均一課税の区分」が「1道府県の意思統一または強い要請による不均一課税」または「2 道府県の意思統一または強い要請による不均一課税から導入を取りやめて不均一課税の適用を廃止した道府県」の場合。
                If (gaikourentou) OrElse (NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn")).Equals("3")) Then
                    HtsC06Sonoinfo("JigyoZeiTotal") = Math.RoundDown(
                                           NullReplace.NDec(HtsC06Sonoinfo("D1ShotokuwariKeigenZeiGaku")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D1FukakachiZeiGaku")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D1ShihonZeiGaku")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D3ShotokuwariZeiGaku")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D3FukakachiZeiGaku")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D3ShihonZeiGaku")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D3ShunyuZeiGaku")), -2)
                Else
                    HtsC06Sonoinfo("JigyoZeiTotal") = Math.RoundDown(
                                           NullReplace.NDec(HtsC06Sonoinfo("D1ShotokuwariZeiTotal")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D1FukakachiZeiGaku")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D1ShihonZeiGaku")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D3ShotokuwariZeiGaku")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D3FukakachiZeiGaku")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D3ShihonZeiGaku")) +
                                           NullReplace.NDec(HtsC06Sonoinfo("D3ShunyuZeiGaku")), -2)
                End If

                '■2－(12)－ハ　⑦：⑧（差引事業税額）計算・出力
                HtsC06Sonoinfo("SashihikiJigyoZeiGaku") = Math.RoundDown(
                                                          NullReplace.NDec(HtsC06Sonoinfo("JigyoZeiTotal")) -
                                                          NullReplace.NDec(HtsC06Sonoinfo("JigyoTokuteiKifuKojoGaku")) -
                                                          NullReplace.NDec(HtsC06Sonoinfo("KasoKeiriJigyoZeiKojoGaku")), -2)

                ' SashihikiJigyoZeiGaku above is JigyoZeiTotal less two deductions, rounded with
                ' -2. For HojinKbn "0" or "4", KakuteiToukiJigyoZeiGaku is copied from the interim
                ' sum, except for ShinkokuKbn "1". There it is re-added from the seven interim
                ' parts unless KakuteiToukiJigyoZeiGakuKbn is set. Other HojinKbn values keep the
                ' stored value.
                If (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")).Equals("0")) OrElse (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")).Equals("4")) Then
                    '普通法人・連結の場合
                    If Not (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("1")) Then
                        HtsC06Sonoinfo("KakuteiToukiJigyoZeiGaku") = NullReplace.NDec(HtsC06Sonoinfo("KakuteiToukiJigyoZeiChukanGaku"))

                    Else '　　中間連結確定法人税額の妥当性の検証を行う
                        If Not (NullReplace.NBool(HtsC06Sonoinfo("KakuteiToukiJigyoZeiGakuKbn"))) Then

                            HtsC06Sonoinfo("KakuteiToukiJigyoZeiGaku") = NullReplace.NDec(HtsC06Sonoinfo("D1ChukanShotokuwariGaku")) +
                                                                 NullReplace.NDec(HtsC06Sonoinfo("D1ChukanFukakachiGaku")) +
                                                                 NullReplace.NDec(HtsC06Sonoinfo("D1ChukanShihonGaku")) +
                                                                 NullReplace.NDec(HtsC06Sonoinfo("D3ChukanShotokuwariGaku")) +
                                                                 NullReplace.NDec(HtsC06Sonoinfo("D3ChukanFukakachiGaku")) +
                                                                 NullReplace.NDec(HtsC06Sonoinfo("D3ChukanShihonGaku")) +
                                                                 NullReplace.NDec(HtsC06Sonoinfo("D3ChukanShunyuGaku"))
                        End If
                    End If

                End If

                '中間法人税額の妥当性の検証を行う
                Dim NofuJigyoZeiGakuDec As Decimal

                '■２－(12)－7⑪　差引事業税額
                NofuJigyoZeiGakuDec = NullReplace.NDec(HtsC06Sonoinfo("SashihikiJigyoZeiGaku")) -
                                      NullReplace.NDec(HtsC06Sonoinfo("KakuteiToukiJigyoZeiGaku")) -
                                      NullReplace.NDec(HtsC06Sonoinfo("SozeiJigyoZeiKojoGaku"))
                '２－(12)－7⑩　事業税額のうち適用額（租税条約適用額）
                If NofuJigyoZeiGakuDec < 0 Then
                    ' Same sign-dependent rounding: 120,000 − 150,000 − 0 = −30,000 is a refund
                    ' and takes the -1 path.
                    HtsC06Sonoinfo("NofuJigyoZeiGaku") = Math.RoundDown(NofuJigyoZeiGakuDec, -1)
                Else
                    HtsC06Sonoinfo("NofuJigyoZeiGaku") = Math.RoundDown(NofuJigyoZeiGakuDec, -2)
                End If

                ' These two locals save the D1 income taxes before C06Sono2_UChiwakeCalc and write
                ' them back after it. That helper only reads these two columns, so the write-back
                ' keeps them as the D1 step left them.
                Dim D1ShotokuwariZeiTotalDecT As Decimal = 0
                Dim D1ShotokuwariKeigenZeiGakuDecT As Decimal = 0

                '■附表10　本社課税標準
                D1ShotokuwariZeiTotalDecT = NullReplace.NDec(HtsC06Sonoinfo("D1ShotokuwariZeiTotal"))
                D1ShotokuwariKeigenZeiGakuDecT = NullReplace.NDec(HtsC06Sonoinfo("D1ShotokuwariKeigenZeiGaku"))
                ' C06Sono2_UChiwakeCalc spreads deductions, interim amounts and
                ' SozeiJigyoZeiKojoGaku over the D1 and D3 components and writes the per-component
                ' payable columns. It must run after the D1 and D3 helpers and after the deduction
                ' columns it reads are final.
                ds = C06Sono2_UChiwakeCalc(HtsC06Sonoinfo, ds)

                HtsC06Sonoinfo("D1ShotokuwariZeiTotal") = D1ShotokuwariZeiTotalDecT
                HtsC06Sonoinfo("D1ShotokuwariKeigenZeiGaku") = D1ShotokuwariKeigenZeiGakuDecT

                '■２－(12)-16③　差引事業税額
                HtsC06Sonoinfo("SashihikiJigyoZei") = NullReplace.NDec(HtsC06Sonoinfo("NofuJigyoZeiGaku")) -
                                                      NullReplace.NDec(HtsC06Sonoinfo("NofuJigyoZeiMikomiGaku"))

                '------------------------------------------------------------------------------
                '----- SpecialBusinessTax()赤本10-5
                Dim c06x14_RowIndex As Integer = 0

                '真の場合
                If (NullReplace.NBool(HtsC06Sonoinfo("ChohyoSakuseiKbn"))) Then

                    While (c06x14_RowIndex < ds.Tables("M_HtsC06x14").Rows.Count)

                        '表示を求める
                        If NullReplace.NStr(HtsC06Sonoinfo("TodofukenCode")) = NullReplace.NStr(ds.Tables("M_HtsC06x14").Rows(c06x14_RowIndex)("TodofukenCode")) Then
                            Exit While
                        End If
                        c06x14_RowIndex = c06x14_RowIndex + 1
                    End While
                End If

                ' SpecialBusinessTax reads c06x14View only when ChohyoSakuseiKbn is true;
                ' otherwise it takes its bases from the row's own D1 and D3 results.
                Dim c06x14View As DataRow = ds.Tables("M_HtsC06x14").Rows(c06x14_RowIndex)
                '------------------------------------------------------------------------------
                ds = SpecialBusinessTax(HtsC06Sonoinfo, c06x14View, ds)
                '------------------------------------------------------------------------------


                '■２－(9)-6③　都道府県民税　法人税割　２－(6)-14⑩　差引法人税額
                '■２－(9)-6①　都道府県民税の標準税額　法人税割　差引⑨　法人税額
                HtsC06Sonoinfo("TotalChihohojin") = Math.RoundDown(
                                NullReplace.NDec(HtsC06Sonoinfo("ShotokuwariZeigaku")) +    '②　（控除法）所得割額
                                 NullReplace.NDec(HtsC06Sonoinfo("ShunyuwariZeigaku")), -2)     '⑥　（控除法）収入割額

                '⑦　都道府県民税額のうち課税標準額の特別控除額
                HtsC06Sonoinfo("SashihikiTokubetsuZeiGaku") = Math.RoundDown(
                                NullReplace.NDec(HtsC06Sonoinfo("TotalChihohojin")) -
                                 NullReplace.NDec(HtsC06Sonoinfo("KasokeiriKojogaku")), -2)

                '２－(9)-6④　⑨　法人税額
                Dim ChihohojinHonsyaKari As Decimal

                '２－(13)-4②－(6)　②－(3)が還付額の場合　マイナスの場合は０　（中間申告・確定申告の場合）
                '２－(13)-4②－(4)　本確定申告の場合(2) 本確定申告の場合
                '⑨　法人税額
                If (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("0")) OrElse (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("2")) Then
                    '確定⑪ & 非連結⑨
                    HtsC06Sonoinfo("TokiChihohojin") = NullReplace.NDec(HtsC06Sonoinfo("TokiChihohojinUp"))
                End If
                ' TotalChihohojin is ShotokuwariZeigaku plus ShunyuwariZeigaku from
                ' SpecialBusinessTax, and SashihikiTokubetsuZeiGaku subtracts KasokeiriKojogaku;
                ' both are rounded with -2. For ShinkokuKbn "0" or "2", TokiChihohojin has just
                ' been copied from TokiChihohojinUp. The difference then takes the sign-dependent
                ' rounding, so 50,000 − 80,000 − 0 = −30,000 is a refund.
                ChihohojinHonsyaKari = NullReplace.NDec(HtsC06Sonoinfo("SashihikiTokubetsuZeiGaku")) -
                                       NullReplace.NDec(HtsC06Sonoinfo("TokiChihohojin")) -
                                       NullReplace.NDec(HtsC06Sonoinfo("SozeiJoyakuKojogaku"))

                '２－(9)-6⑩　差引都道府県民税額
                If ChihohojinHonsyaKari < 0 Then
                    HtsC06Sonoinfo("NofusubekiTokubetsuzeigaku") = Math.RoundDown(ChihohojinHonsyaKari, -1)
                Else
                    HtsC06Sonoinfo("NofusubekiTokubetsuzeigaku") = Math.RoundDown(ChihohojinHonsyaKari, -2)
                End If

                ' Sashihiki is the rounded NofusubekiTokubetsuzeigaku less MikomiNofuGaku, with no
                ' further rounding.
                HtsC06Sonoinfo("Sashihiki") = NullReplace.NDec(HtsC06Sonoinfo("NofusubekiTokubetsuzeigaku")) - NullReplace.NDec(HtsC06Sonoinfo("MikomiNofuGaku"))

                '還付または中間納付額マイナス数値
                If Not (NullReplace.NBool(HtsC06Sonoinfo("KanpuchukanNofuGakuKbn"))) Then
                    ' Still only while KanpuchukanNofuGakuKbn is false, a negative sum of
                    ' NofuJigyoZeiGaku and NofusubekiTokubetsuzeigaku is added as a positive
                    ' amount to the KanpuchukanNofuGaku built earlier. For example, 7,660 and a
                    ' sum of −30,000 give 37,660. Because the two amounts are summed first, a
                    ' positive one can offset a negative one here.
                    If NullReplace.NDec(HtsC06Sonoinfo("NofuJigyoZeiGaku")) + NullReplace.NDec(HtsC06Sonoinfo("NofusubekiTokubetsuzeigaku")) < 0 Then
                        HtsC06Sonoinfo("KanpuchukanNofuGaku") = NullReplace.NDec(HtsC06Sonoinfo("KanpuchukanNofuGaku")) + (NullReplace.NDec(HtsC06Sonoinfo("NofuJigyoZeiGaku")) + NullReplace.NDec(HtsC06Sonoinfo("NofusubekiTokubetsuzeigaku"))) * -1
                    End If
                End If

                '２－(9)-6②③　確定申告の場合①：②(1)　④：⑤：⑥(2)
                If (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("1")) Then
                    If Not (NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn")).Equals("0")) AndAlso (NullReplace.NBool(HonshaSettingbl.Item("ChoshuYuyoTekiyoKbn"))) Then
                        '２－(9)-6④　その都道府県に納付すべき事業税額がある場合
                        If NullReplace.NDec(HtsC06Sonoinfo("NofuJigyoZeiGaku")) > 0 Then

                            '⑥（２）事業税額及び特別法人事業税額 の「納付すべき」金額がある場合
                            If NullReplace.NDec(HtsC06Sonoinfo("NofusubekiTokubetsuzeigaku")) > 0 Then
                                HtsC06Sonoinfo("ChoshuYuyoZeiGaku") = NullReplace.NDec(HtsC06Sonoinfo("ChoshuYuyoZeiGaku")) + NullReplace.NDec(HtsC06Sonoinfo("NofuJigyoZeiGaku")) + NullReplace.NDec(HtsC06Sonoinfo("NofusubekiTokubetsuzeigaku"))
                            Else
                                HtsC06Sonoinfo("ChoshuYuyoZeiGaku") = NullReplace.NDec(HtsC06Sonoinfo("ChoshuYuyoZeiGaku")) + NullReplace.NDec(HtsC06Sonoinfo("NofuJigyoZeiGaku"))
                            End If
                            ' ⑥（２）事業税額及び特別法人事業税額の「還付すべき」金額がある場合
                        ElseIf NullReplace.NDec(HtsC06Sonoinfo("NofusubekiTokubetsuzeigaku")) > 0 Then
                            '⑥（１）係る還付すべき事業税額に特別法人事業税額がある場合
                            HtsC06Sonoinfo("ChoshuYuyoZeiGaku") = NullReplace.NDec(HtsC06Sonoinfo("ChoshuYuyoZeiGaku")) + NullReplace.NDec(HtsC06Sonoinfo("NofusubekiTokubetsuzeigaku"))
                        End If
                    End If
                End If

                'MEMO
                '■２－(6)－11②　仮決算の場合の中間納付額
                '■２－(9)－3③　仮決算の場合の中間納付額
                '■２－(12)－3⑧　仮決算の場合の中間納付額
                'それぞれ本社の合計を計算し総合計に表現する。
                If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("2") Then
                    ' DofuChukanNofu and JgyoChukanzei collect every row's amounts into the
                    ' header. With ShinkokuKbn "2" the row's payable results are added, negative
                    ' ones included; otherwise the interim columns are added. The header was
                    ' cleared before the loop, so after the last row each holds the sum over all
                    ' rows.
                    HonshaSettingbl.Item("DofuChukanNofu") = NullReplace.NDec(HonshaSettingbl.Item("DofuChukanNofu")) + NullReplace.NDec(HtsC06Sonoinfo("NofuHojinZeiwariGaku")) + NullReplace.NDec(HtsC06Sonoinfo("KintowariNofuKintowariGaku"))
                Else
                    HonshaSettingbl.Item("DofuChukanNofu") = NullReplace.NDec(HonshaSettingbl.Item("DofuChukanNofu")) + NullReplace.NDec(HtsC06Sonoinfo("KakuteiToukiHojinZeiwariChukanGaku")) + NullReplace.NDec(HtsC06Sonoinfo("KintowariKakuteiKintowariChukanGaku"))
                End If

                If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("2") Then
                    ' For ShinkokuKbn "2", JgyoChukanzei pairs NofuJigyoZeiGaku with
                    ' NofusubekiTokubetsuzeigaku. Otherwise it pairs the interim business-tax sum
                    ' with TokiChihohojinUp.
                    HonshaSettingbl.Item("JgyoChukanzei") = NullReplace.NDec(HonshaSettingbl.Item("JgyoChukanzei")) + NullReplace.NDec(HtsC06Sonoinfo("NofuJigyoZeiGaku")) + NullReplace.NDec(HtsC06Sonoinfo("NofusubekiTokubetsuzeigaku"))
                Else
                    HonshaSettingbl.Item("JgyoChukanzei") = NullReplace.NDec(HonshaSettingbl.Item("JgyoChukanzei")) + NullReplace.NDec(HtsC06Sonoinfo("KakuteiToukiJigyoZeiChukanGaku")) + NullReplace.NDec(HtsC06Sonoinfo("TokiChihohojinUp"))
                End If

                If Not (NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("2")) Then
                    ' ChuKanShinkokuIgai runs for every ShinkokuKbn except "2" and adds this row's
                    ' differences to four header totals. It comes last in the pass because it
                    ' reads the assessed, payable and NofusubekiTokubetsuzeigaku values finished
                    ' above.
                    ds = ChuKanShinkokuIgai(HtsC06Sonoinfo, isHonsha, ds, userContext)
                End If

            Next

        End If
        ' The same ds is returned whether or not the loop ran; all results have been written into
        ' its rows.
        Return ds
    End Function

    Private Function Tokyo(ByVal row As DataRow,
                           ByVal seizo_HiseizoRow As DataRow,
                           ByVal tokubetsuRow As DataRow,
                           ByVal shichosonRow As DataRow,
                           ByVal ds As DataSet
    ) As DataSet

        ' All settings come from the first M_HtsChihoBasicInfo row; the reads through
        ' ds.Tables(...).Rows(0) later in this method refer to that same row.
        Dim honsyabl As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)

        '2-(6)-12③　法人税割
        '法人税額の標準税率の取扱い
        '1.05を含む税率　東京都設定税率100	東京都超過課税中小法人税率100	東京都超過課税大法人税率100	東京都超過課税新法人税率100	東京都消費税率100
        If NullReplace.NInt(honsyabl.Item("TokubetukuNinzu")) > 0 AndAlso NullReplace.NInt(honsyabl.Item("TokubetukuIgaiNinzu")) = 0 Then
            ' Only TokubetukuNinzu positive gives TokyoSpecialKazeiRitsu, only TokubetukuIgaiNinzu
            ' positive gives TokyoshichosonlKazeiRitsu, and both positive gives 0. Both zero
            ' leaves HojinZeiwariRitsu as stored. The parts below use their own rate columns, not
            ' HojinZeiwariRitsu.
            row.Item("HojinZeiwariRitsu") = NullReplace.NDec(row.Item("TokyoSpecialKazeiRitsu"))
        ElseIf NullReplace.NInt(honsyabl.Item("TokubetukuNinzu")) = 0 AndAlso NullReplace.NInt(honsyabl.Item("TokubetukuIgaiNinzu")) > 0 Then
            '1.05以外の税率
            '東京都区部設定税率100	東京都超過課税中小法人税率100	東京都超過課税大法人税率100	東京都超過課税新法人税率100	東京都消費税率100
            row.Item("HojinZeiwariRitsu") = NullReplace.NDec(row.Item("TokyoshichosonlKazeiRitsu"))
        ElseIf NullReplace.NInt(honsyabl.Item("TokubetukuNinzu")) > 0 AndAlso NullReplace.NInt(honsyabl.Item("TokubetukuIgaiNinzu")) > 0 Then
            '1-4号のみの連結グループの場合
            row.Item("HojinZeiwariRitsu") = 0
        End If

        '●課税標準法人税額の計算
        '２－(6)-8①　分割法人等　法人税割額	BunkatsuKazeiGaku
        '２－(6)-8②　標準税率を適用するものルール　法人税割額	BunkatsuKazeiGaku
        If NullReplace.NDec(row.Item("KazeiHojinZei")) <= 0 Then
            row.Item("BunkatsuKazeiGaku") = 0
        ElseIf (NullReplace.NStr(honsyabl.Item("TodofukenBunkatukbn"))).Equals("0") Then
            row.Item("BunkatsuKazeiGaku") = 0
        ElseIf NullReplace.NStr(honsyabl.Item("TodofukenBunkatukbn")).Equals("4") Then
            row.Item("BunkatsuKazeiGaku") = 0
        Else
            row.Item("BunkatsuKazeiGaku") = Math.RoundDown(NullReplace.NDec(seizo_HiseizoRow.Item("DofukenBunkatsuStandard")) * 1000, -3)
        End If

        '●外国税額控除
        '２－(6)-14⑱　⑨の金額のうち、適用額（適用額あり）	 HojinKojoForeignZei
        '２－(6)-14⑱　⑨の金額のうち、適用額（適用額なし）	 HojinKojoForeignZei
        If Not NullReplace.NBool(row.Item("ForeignHojinKojoGakuKbn")) Then
            If (NullReplace.NInt(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuNinzu")) = 0) AndAlso (NullReplace.NInt(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuIgaiNinzu")) = 0) Then
                row("ForeignHojinKojoGaku") = 0
            ElseIf (NullReplace.NStr(honsyabl.Item("TodofukenBunkatukbn")).Equals("0")) OrElse (NullReplace.NStr(honsyabl.Item("TodofukenBunkatukbn")).Equals("4")) Then
                row("ForeignHojinKojoGaku") = ds.Tables("M_HtsC07x02").Rows(0).Item("TokiKojoForeignZeiJodan")
            Else
                '超過課税の場合
                '超特定の満１－２－(21)３－[２－(14)－１４①海外若しくは道府県超過課税の対象となる事業所
                Dim C07X02Sono2Meisai() As DataRow = ds.Tables("M_HtsC07x02Sono2Meisai").Select(String.Format("TodofukenCode = '13'"), "MeisaiID ASC")
                row.Item("ForeignHojinKojoGaku") = NullReplace.NDec(ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialTodofukenKojoForeignZei")) + NullReplace.NDec(ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialShichosonKojoForeignZei")) + NullReplace.NDec(If(C07X02Sono2Meisai.Length = 0, 0, NullReplace.NDec(C07X02Sono2Meisai(0).Item("TodofukenKojoForeignZei"))))
            End If
        End If

        '●法人税割額
        row.Item("HojinZeiwariGaku") = 0

        ' HojinZeiwariGaku has just been reset to 0 and is built only by the two additions below,
        ' so a part with a zero headcount, or a non-positive KazeiHojinZei, adds nothing.
        If NullReplace.NInt(honsyabl.Item("TokubetukuNinzu")) = 0 Then
            '特別区に事業所等がない場合
            row.Item("TokyoSpecialKazeiGaku") = 0
            row.Item("TokyoSpecialKazeiZei") = 0
        Else
            ' When TokubetukuNinzu equals JyuminzeiBunkatuKijyunSoninzu, the whole
            ' KazeiStandardHojinSashihikiTotal is the base. Otherwise the base is tokubetsuRow's
            ' DofukenBunkatsuStandard × 1000. Both are rounded with -3.
            If NullReplace.NInt(honsyabl.Item("TokubetukuNinzu")) = NullReplace.NDec(honsyabl.Item("JyuminzeiBunkatuKijyunSoninzu")) Then
                row.Item("TokyoSpecialKazeiGaku") = Math.RoundDown(NullReplace.NDec(honsyabl.Item("KazeiStandardHojinSashihikiTotal")), -3)
            Else
                row.Item("TokyoSpecialKazeiGaku") = Math.RoundDown(NullReplace.NDec(tokubetsuRow.Item("DofukenBunkatsuStandard")) * 1000, -3)
            End If

            ' The part's tax is base × TokyoSpecialKazeiRitsu / 100, rounded with 0 digits, so
            ' 10,000,000 × 7 / 100 = 700,000. It is stored even when KazeiHojinZei is not
            ' positive, but added to HojinZeiwariGaku only when it is.
            row.Item("TokyoSpecialKazeiZei") = Math.RoundDown(NullReplace.NDec(row.Item("TokyoSpecialKazeiGaku")) * NullReplace.NDec(row.Item("TokyoSpecialKazeiRitsu")) / 100, 0)

            '2-(6)-12④　３	課税標準法人額（東京特別区分）×税率
            If (NullReplace.NDec(row.Item("KazeiHojinZei"))) > 0 Then
                row.Item("HojinZeiwariGaku") = NullReplace.NDec(row.Item("HojinZeiwariGaku")) + NullReplace.NDec(row.Item("TokyoSpecialKazeiZei"))
            End If
        End If

        ' Mirrors the block above for TokubetukuIgaiNinzu, using shichosonRow,
        ' TokyoshichosonKazeiGaku and TokyoshichosonlKazeiRitsu.
        If NullReplace.NInt(honsyabl.Item("TokubetukuIgaiNinzu")) = 0 Then
            ' 東京都超過課税大法人税額の加算	'２－(6)-12②−(2)
            ' ―　２－(6)-12②-⑤　6	 課税標準法人額（東京都区部分）

            row.Item("TokyoshichosonKazeiGaku") = 0
            row.Item("TokyoshichosonlKazeiZei") = 0
        Else
            '個別入力欄：分割法人等に該当する場合に入力する

            ' ２－(6)-12②　Ｂ	5	０分割法人等の場合
            ' ２－(6)-12②　Ｂ	7	２－(6)-12②　 課税標準法人額（東京都区部分）

            If NullReplace.NInt(honsyabl.Item("TokubetukuIgaiNinzu")) = NullReplace.NInt(honsyabl.Item("JyuminzeiBunkatuKijyunSoninzu")) Then

                ' For example, TokubetukuIgaiNinzu 30 out of a total of 30 uses the header total,
                ' while 30 out of 50 uses shichosonRow's allocated amount.
                row.Item("TokyoshichosonKazeiGaku") = Math.RoundDown(NullReplace.NDec(honsyabl.Item("KazeiStandardHojinSashihikiTotal")), -3)
            Else
                row.Item("TokyoshichosonKazeiGaku") = Math.RoundDown(NullReplace.NDec(shichosonRow.Item("DofukenBunkatsuStandard")) * 1000, -3)
            End If
            ' Rounded with 0 digits like the special part, then added to HojinZeiwariGaku only
            ' when KazeiHojinZei is positive.
            row.Item("TokyoshichosonlKazeiZei") = Math.RoundDown(NullReplace.NDec(row.Item("TokyoshichosonKazeiGaku")) * NullReplace.NDec(row.Item("TokyoshichosonlKazeiRitsu")) / 100, 0)

            If NullReplace.NDec(row.Item("KazeiHojinZei")) > 0 Then
                row.Item("HojinZeiwariGaku") = NullReplace.NDec(row.Item("HojinZeiwariGaku")) + NullReplace.NDec(row.Item("TokyoshichosonlKazeiZei"))
            End If

        End If
        Return ds
    End Function

    Private Function TokyoIgai(ByVal row As DataRow,
                           ByVal seizo_HiseizoRow As DataRow,
                           ByVal ds As DataSet
    ) As DataSet

        Dim HonshaSettingbl As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)
        '法人税割額

        '●課税標準法人税額の計算
        '２－(6)-8①　分割法人等　法人税割額	BunkatsuKazeiGaku
        '２－(6)-8②　標準税率を適用するものルール　法人税割額	BunkatsuKazeiGaku

        If NullReplace.NDec((row.Item("KazeiHojinZei"))) <= 0 Then
            row.Item("BunkatsuKazeiGaku") = 0
        ElseIf (NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn"))).Equals("0") Then
            row.Item("BunkatsuKazeiGaku") = 0
        ElseIf (NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn"))).Equals("4") Then
            row.Item("BunkatsuKazeiGaku") = 0
        Else
            row.Item("BunkatsuKazeiGaku") = Math.RoundDown(NullReplace.NDec(seizo_HiseizoRow.Item("DofukenBunkatsuStandard")) * 1000, -3)
        End If

        '------------------------------------
        Dim JigyoshoInfoAll() As DataRow = ds.Tables("M_HtsJigyoshoInfo").Select("", "ShichosonCode Asc")
        ' A Decimal local starts at 0 in VB, so no matching row leaves the sum at 0. Substring(0,
        ' 2) needs every ShichosonCode to have at least two characters, and the sort order given
        ' to Select does not change the sum.
        Dim GaikeiTeki800overOver_JigyoshoSyozaiCodeSum As Decimal
        For Each JigyoshoInfoAllRow As DataRow In JigyoshoInfoAll
            If (NullReplace.NStr(row.Item("TodofukenCode"))).Equals(NullReplace.NStr(JigyoshoInfoAllRow.Item("ShichosonCode")).Substring(0, 2)) Then
                GaikeiTeki800overOver_JigyoshoSyozaiCodeSum = GaikeiTeki800overOver_JigyoshoSyozaiCodeSum + NullReplace.NDec(JigyoshoInfoAllRow.Item("Juminzei"))
            End If
        Next

        '●法人税割額
        If (NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn")).Equals("0")) OrElse (NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn")).Equals("4")) Then

            If GaikeiTeki800overOver_JigyoshoSyozaiCodeSum = 0 Then
                row.Item("HojinZeiwariGaku") = 0
            Else
                row.Item("HojinZeiwariGaku") = Math.RoundDown(NullReplace.NDec(row.Item("KazeiHojinZei")) * NullReplace.NDec(row.Item("HojinZeiwariRitsu")) / 100, 0)

            End If
        Else
            row.Item("HojinZeiwariGaku") = Math.RoundDown(NullReplace.NDec(row.Item("BunkatsuKazeiGaku")) * NullReplace.NDec(row.Item("HojinZeiwariRitsu")) / 100, 0)
        End If

        '//////////////////////////////////////////////////////////////////
        '//
        '//#出力共通　付表４計算の結果を代入後、本来代入されるべき情報を追加で代入
        '//
        '//////////////////////////////////////////////////////////////////
        If Not NullReplace.NBool(row("ForeignHojinKojoGakuKbn")) Then
            '２－(6)-14⑱　⑨の金額のうち、適用額（⑨の金額が無い・適用無し(該当無しの場合。）の場合）	ForeignHojinKojoGaku	0
            If NullReplace.NDec(GaikeiTeki800overOver_JigyoshoSyozaiCodeSum) = 0 Then
                row("ForeignHojinKojoGaku") = 0
            ElseIf (NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn"))).Equals("0") OrElse
                      (NullReplace.NStr(HonshaSettingbl.Item("TodofukenBunkatukbn"))).Equals("4") Then
                row("ForeignHojinKojoGaku") = ds.Tables("M_HtsC07x02").Rows(0).Item("TokiKojoForeignZeiJodan")
            Else
                Dim C07X02Sono2MeisaiGaikeitekiWaribikiGaku() As DataRow = ds.Tables("M_HtsC07x02Sono2Meisai").Select(String.Format("TodofukenCode = '{0}'", NullReplace.NStr(row.Item("TodofukenCode"))), "MeisaiID ASC")
                row("ForeignHojinKojoGaku") = NullReplace.NDec(If(C07X02Sono2MeisaiGaikeitekiWaribikiGaku.Length = 0, 0, NullReplace.NDec(C07X02Sono2MeisaiGaikeitekiWaribikiGaku(0).Item("TodofukenKojoForeignZei"))))
            End If
        End If

        Return ds
    End Function

    Private Function D1Calc_Hibunkatsu(ByVal row As DataRow, ByVal seizo_HiseizoRow As DataRow, ByVal ds As DataSet, ByVal GaikeiHyojunKeigenFlag As Boolean) As DataSet

        Dim keySeizo As String
        Dim keyHiseizo As String

        Dim seigenkingakuwariDec As Decimal
        Dim seigenkingakuwari800Dec As Decimal
        Dim seigenkingakuwari800overDec As Decimal

        If seizo_HiseizoRow.Table.TableName = "M_HtsC10xSeizo" Then
            keySeizo = "JigyoFukakachi"
            keyHiseizo = "JigyoShihonkin"
        Else
            keySeizo = "JigyoFukakachiTotal"
            keyHiseizo = "JigyoShihonkinTotal"
        End If

        '事業年度の月数による限定	法人設立開始　4000万円以下	　４－(13)-6④を参照
        seigenkingakuwariDec = Math.Divide(4000000 * NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundUp")), 12, 10)


        '２－(6)-22　１　	8000万円の場合	
        seigenkingakuwari800Dec = Math.Divide(8000000 * NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundUp")), 12, 10)

        '２－(6)-22　１　	10億円の場合	
        '２－(6)-22　１	1-10	２－(6)-19⑨−2	0	10億円>＝0　　→10行（除外①〜）	

        seigenkingakuwari800overDec = Math.Divide(1000000000 * NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundUp")), 12, 10)

        ' Each limit is its base × months / 12: with JigyoNendoTsukiRoundUp 12 they are 4,000,000,
        ' 8,000,000 and 1,000,000,000, and with 6 they are 2,000,000, 4,000,000 and 500,000,000.
        ' The income block below runs only when D1ShotokuwariSogakuKazeiGaku is positive;
        ' otherwise the zeros set in Calc stand.
        If NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku")) > 0 Then
            If (GaikeiHyojunKeigenFlag) Then
                '外形標準課税を採用する場合、０を設定する。２－(6)-14⑥―（1)、２－(6)-14⑥―（2)、２－(6)-14⑥ー(3)
                row.Item("D1Shotokuwari400UnderKazeiGaku") = 0
                row.Item("D1Shotokuwari800UnderKazeiGaku") = 0
                row.Item("D1Shotokuwari800OverKazeiGaku") = 0
            Else

                ' First band: the total capped at the first limit, so 10,000,000 over 12 months
                ' gives 4,000,000.
                If NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku")) > seigenkingakuwariDec Then
                    row.Item("D1Shotokuwari400UnderKazeiGaku") = Math.RoundDown(seigenkingakuwariDec, -3)
                Else
                    row.Item("D1Shotokuwari400UnderKazeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku")), -3)
                End If

                '２－(6)-22　１	1-4ロ	4000万円以下 - 8000万円 超の場合	'２－(6)-19⑨−2		8000万円>n>=4000万	'４－(13)-6④を参照							
                '２－(6)-22　１	1-5	4000万円以下					'４－(13)-6④を参照							

                '１－		D1Shotokuwari400UnderKazeiGaku	400万円以下	'２－(6)-20⑤	
                '１－		D1Shotokuwari400UnderZeiGaku	400万円以下	'２－(6)-20⑥	
                '２－	D1Shotokuwari800UnderKazeiGaku	400万円超 - 800万円以下	'２－(6)-20⑦	
                '２－	D1Shotokuwari800UnderZeiGaku	400万円超 - 800万円以下	'２－(6)-20⑧	
                '３－	D1Shotokuwari800OverKazeiGaku	800万円  超のもの	'２－(6)-20⑨	
                '３－	D1Shotokuwari800OverZeiGaku	800万円超のもの	'２－(6)-20⑩	

                Dim jigyoSyutok_kijunIgai As String = NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn"))
                ' HojinKbn "0" or "1" puts the amount up to the second limit in the second band
                ' and the rest in the third, so 10,000,000 over 12 months gives 4,000,000,
                ' 4,000,000 and 2,000,000. HojinKbn "2" or "4" puts everything above the first
                ' limit in the second band. HojinKbn "3" lets the second band reach the
                ' 1,000,000,000 limit. Any other HojinKbn leaves the second and third bands as
                ' Calc zeroed them.
                If jigyoSyutok_kijunIgai = "0" OrElse jigyoSyutok_kijunIgai = "1" Then

                    '普通法人、協業組合等の場合
                    If (NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku"))) > seigenkingakuwari800Dec Then
                        row.Item("D1Shotokuwari800UnderKazeiGaku") = Math.RoundDown(seigenkingakuwari800Dec - seigenkingakuwariDec, -3)
                        row.Item("D1Shotokuwari800OverKazeiGaku") = Math.RoundDown((NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku"))) - seigenkingakuwari800Dec, -3)
                    Else

                        If (NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku"))) > seigenkingakuwariDec Then
                            row.Item("D1Shotokuwari800UnderKazeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku")) - seigenkingakuwariDec, -3)
                        Else
                            row.Item("D1Shotokuwari800UnderKazeiGaku") = 0
                        End If

                        row.Item("D1Shotokuwari800OverKazeiGaku") = 0
                    End If
                ElseIf (jigyoSyutok_kijunIgai = "4") OrElse
                      (jigyoSyutok_kijunIgai = "2") Then
                    '２－(6)-22　１	1-4イ					'２－(6)-19⑨−2		n>=4000万	'４－(13)-6④を参照							
                    '２－(6)-22　１	1-8					'２－(6)-19⑨−2		n>=4000万	'４－(13)-6④を参照							

                    If (NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku"))) > seigenkingakuwariDec Then
                        row.Item("D1Shotokuwari800UnderKazeiGaku") = Math.RoundDown((NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku"))) - seigenkingakuwariDec, -3)
                    Else
                        row.Item("D1Shotokuwari800UnderKazeiGaku") = 0
                    End If
                    row.Item("D1Shotokuwari800OverKazeiGaku") = 0

                ElseIf (jigyoSyutok_kijunIgai = "3") Then
                    '２－(6)-22　１	1-9	10億円を基準とする場合

                    If (NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku"))) > seigenkingakuwari800overDec Then
                        ' With HojinKbn "3", 10,000,000 over 12 months gives 4,000,000 in the
                        ' first band, 6,000,000 in the second and 0 in the third.
                        row.Item("D1Shotokuwari800UnderKazeiGaku") = Math.RoundDown(seigenkingakuwari800overDec - seigenkingakuwariDec, -3)
                        row.Item("D1Shotokuwari800OverKazeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku")) - seigenkingakuwari800overDec, -3)
                    Else
                        If (NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku"))) > seigenkingakuwariDec Then
                            row.Item("D1Shotokuwari800UnderKazeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku")) - seigenkingakuwariDec, -3)
                        Else
                            row.Item("D1Shotokuwari800UnderKazeiGaku") = 0
                        End If
                        row.Item("D1Shotokuwari800OverKazeiGaku") = 0
                    End If
                End If
            End If

            ' Each band's tax is band × its rate / 100, rounded with -2. With the flag set the
            ' bands are 0, so these taxes and D1ShotokuwariZeiTotal come out 0.
            row.Item("D1Shotokuwari400UnderZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1Shotokuwari400UnderKazeiGaku")) * NullReplace.NDec(row.Item("D1Shotokuwari400UnderZeiRitsu")) / 100, -2)
            row.Item("D1Shotokuwari800UnderZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1Shotokuwari800UnderKazeiGaku")) * NullReplace.NDec(row.Item("D1Shotokuwari800UnderZeiRitsu")) / 100, -2)
            row.Item("D1Shotokuwari800OverZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1Shotokuwari800OverKazeiGaku")) * NullReplace.NDec(row.Item("D1Shotokuwari800OverZeiRitsu")) / 100, -2)

            ' D1ShotokuwariKazeiTotalGaku is forced to 0 with the flag set; otherwise it is the
            ' three bands summed and rounded with -3.
            If GaikeiHyojunKeigenFlag Then
                row.Item("D1ShotokuwariKazeiTotalGaku") = 0 '２－(6)-14⑥　A＋Ｂ＋Ｃ
            Else
                row.Item("D1ShotokuwariKazeiTotalGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1Shotokuwari400UnderKazeiGaku")) +
                                                                       NullReplace.NDec(row.Item("D1Shotokuwari800UnderKazeiGaku")) +
                                                                       NullReplace.NDec(row.Item("D1Shotokuwari800OverKazeiGaku")), -3)
            End If

            row.Item("D1ShotokuwariZeiTotal") = Math.RoundDown(NullReplace.NDec(row.Item("D1Shotokuwari400UnderZeiGaku")) +
                                                                    NullReplace.NDec(row.Item("D1Shotokuwari800UnderZeiGaku")) +
                                                                    NullReplace.NDec(row.Item("D1Shotokuwari800OverZeiGaku")), -2)
            ' With the flag set the whole total is taxed in the Keigen columns, for example
            ' 10,000,000 × 1 / 100 = 100,000. Without it both Keigen columns are 0, so at most one
            ' of the band total and the Keigen tax is nonzero.
            If GaikeiHyojunKeigenFlag Then
                row.Item("D1ShotokuwariKeigenKazeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku")), -3)
                row.Item("D1ShotokuwariKeigenZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShotokuwariKeigenKazeiGaku")) * NullReplace.NDec(row.Item("D1ShotokuwariKeigenZeiRitsu")) / 100, -2)
            Else

                row.Item("D1ShotokuwariKeigenKazeiGaku") = 0
                row.Item("D1ShotokuwariKeigenZeiGaku") = 0

            End If
        End If

        ' The Fukakachi and Shihon bases are set whether or not the income total is positive. With
        ' GaikeiKazeiKbn true they come from the first M_HtsC06x05x02 row with JigyoYoshikiKbn
        ' '0', which must exist; otherwise both are 0.
        If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then
            '２－(6)-15②　（２）	の　②	資本金等の額及び付加価値額の計算
            '課税方式=外形標準課税を採用する場合
            '課税標準額となる付加価値額
            row.Item("D1FukakachiSogaku") = NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '0'")(0).Item("KazeiStandardFukakachiGaku"))
            '課税標準額となる資本金等の額
            row.Item("D1ShihonSogaku") = NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '0'")(0).Item("KazeiStandardShihonkin"))
        Else
            row.Item("D1FukakachiSogaku") = 0
            row.Item("D1ShihonSogaku") = 0
        End If

        ' 付加価値額	
        row.Item("D1FukakachiKazeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1FukakachiSogaku")), -3)

        '２－(6)-15②　（２）	の　②	資本金等の額及び付加価値額の計算
        '資本金等の額
        row.Item("D1ShihonKazeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShihonSogaku")), -3)

        ' Each base is rounded with -3, then multiplied by its rate / 100 and rounded with -2, so
        ' a zero base gives zero tax.
        row.Item("D1FukakachiZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1FukakachiKazeiGaku")) * NullReplace.NDec(row.Item("D1FukakachiZeiRitsu")) / 100, -2)
        row.Item("D1ShihonZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShihonKazeiGaku")) * NullReplace.NDec(row.Item("D1ShihonZeiRitsu")) / 100, -2)

        Return ds
    End Function

    Private Function D1Calc_BunkatsuTekiyo(ByVal row As DataRow, ByVal seizo_HiseizoRow As DataRow, ByVal ds As DataSet, ByVal GaikeiHyojunKeigenFlag As Boolean) As DataSet
        Dim keySeizo400Under As String
        Dim keySeizo800Under As String
        Dim keySeizo800Over As String

        ' M_HtsC10xSeizo rows use the plain column names; the M_HtsC10xHiSeizo rows passed by Calc
        ' use the same names with a Total suffix.
        If seizo_HiseizoRow.Table.TableName = "M_HtsC10xSeizo" Then
            keySeizo400Under = "JigyoShotoku400Under"
            keySeizo800Under = "JigyoShotoku800Under"
            keySeizo800Over = "JigyoShotoku800Over"

        Else

            keySeizo400Under = "JigyoShotoku400UnderTotal"
            keySeizo800Under = "JigyoShotoku800UnderTotal"
            keySeizo800Over = "JigyoShotoku800OverTotal"
        End If

        ' Nothing is written unless D1ShotokuwariSogakuKazeiGaku is positive, in which case the
        ' zeros Calc set stand.
        If NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku")) > 0 Then

            '-------------------------------------
            If (GaikeiHyojunKeigenFlag) Then
                '外形標準課税を採用する場合、０を設定する。２－(6)-14⑥―（1)、２－(6)-14⑥―（2)、２－(6)-14⑥ー(3)
                row.Item("D1Shotokuwari400UnderKazeiGaku") = 0
                row.Item("D1Shotokuwari800UnderKazeiGaku") = 0
                row.Item("D1Shotokuwari800OverKazeiGaku") = 0
            Else
                ' Allocated amounts are multiplied by 1000 before rounding with -3, so an
                ' allocated 3,210 becomes 3,210,000.
                row.Item("D1Shotokuwari400UnderKazeiGaku") = Math.RoundDown(NullReplace.NDec(seizo_HiseizoRow.Item(keySeizo400Under)) * 1000, -3) '２－(6)-14⑥	A	課税標準の都道府県の所得の計算に関する明細書		D.１該当なし以外	※　はGetRronsより値取得	

                row.Item("D1Shotokuwari800UnderKazeiGaku") = Math.RoundDown(NullReplace.NDec(seizo_HiseizoRow.Item(keySeizo800Under)) * 1000, -3) '２－(6)-14⑥	Ｂ	課税標準の都道府県の所得の計算に関する明細書		D.１該当なし以外	※　はGetRronsより値取得	
                row.Item("D1Shotokuwari800OverKazeiGaku") = Math.RoundDown(NullReplace.NDec(seizo_HiseizoRow.Item(keySeizo800Over)) * 1000, -3) '２－(6)-14⑥  Ｃ	課税標準の都道府県の所得の計算に関する明細書		D.１該当なし以外	※　はGetRronsより値取得	
            End If

            row.Item("D1Shotokuwari400UnderZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1Shotokuwari400UnderKazeiGaku")) * NullReplace.NDec(row.Item("D1Shotokuwari400UnderZeiRitsu")) / 100, -2) '２－(6)-14⑥	Ａ	課税標準の都道府県の所得の計算に関する明細書		D.１該当なし以外	※　はGetRronsより値取得	
            row.Item("D1Shotokuwari800UnderZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1Shotokuwari800UnderKazeiGaku")) * NullReplace.NDec(row.Item("D1Shotokuwari800UnderZeiRitsu")) / 100, -2) '２－(6)-14⑥	Ｂ	課税標準の都道府県の所得の計算に関する明細書		D.１該当なし以外	※　はGetRronsより値取得	
            row.Item("D1Shotokuwari800OverZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1Shotokuwari800OverKazeiGaku")) * NullReplace.NDec(row.Item("D1Shotokuwari800OverZeiRitsu")) / 100, -2) '２－(6)-14⑥  Ｃ	課税標準の都道府県の所得の計算に関する明細書		D.１該当なし以外	※　はGetRronsより値取得	

            If GaikeiHyojunKeigenFlag Then
                row.Item("D1ShotokuwariKazeiTotalGaku") = 0
            Else
                ' Unlike D1Calc_Hibunkatsu, the band and tax totals here are plain sums with no
                ' further RoundDown.
                row.Item("D1ShotokuwariKazeiTotalGaku") = NullReplace.NDec(row.Item("D1Shotokuwari400UnderKazeiGaku")) +
                                                              NullReplace.NDec(row.Item("D1Shotokuwari800UnderKazeiGaku")) +
                                                              NullReplace.NDec(row.Item("D1Shotokuwari800OverKazeiGaku"))

            End If

            row.Item("D1ShotokuwariZeiTotal") = NullReplace.NDec(row.Item("D1Shotokuwari400UnderZeiGaku")) +
                                                 NullReplace.NDec(row.Item("D1Shotokuwari800UnderZeiGaku")) +
                                                 NullReplace.NDec(row.Item("D1Shotokuwari800OverZeiGaku"))

            If GaikeiHyojunKeigenFlag Then
                ' With the flag set, the Keigen base is the allocated top-band column × 1000
                ' without rounding. It is then taxed at D1ShotokuwariKeigenZeiRitsu and rounded
                ' with -2.
                row.Item("D1ShotokuwariKeigenKazeiGaku") = NullReplace.NDec(seizo_HiseizoRow.Item(keySeizo800Over)) * 1000
                row.Item("D1ShotokuwariKeigenZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShotokuwariKeigenKazeiGaku")) * NullReplace.NDec(row.Item("D1ShotokuwariKeigenZeiRitsu")) / 100, -2)
            Else
                row.Item("D1ShotokuwariKeigenKazeiGaku") = 0
                row.Item("D1ShotokuwariKeigenZeiGaku") = 0
            End If
        End If

        Return ds
    End Function

    Private Function D1Calc_BunkatsuFutekiyo(ByVal row As DataRow, ByVal seizo_HiseizoRow As DataRow, ByVal ds As DataSet) As DataSet

        Dim keySeizo As String

        If seizo_HiseizoRow.Table.TableName = "M_HtsC10xSeizo" Then
            keySeizo = "JigyoShotoku800Over"
        Else
            keySeizo = "JigyoShotoku800OverTotal"
        End If

        If NullReplace.NDec(row.Item("D1ShotokuwariSogakuKazeiGaku")) > 0 Then
            '東京都不均一課税 - 按分	"不均一課税 採用する場合
            '２－(6)-14⑥	３－	２－(6)-14⑥−Ｃ	Ｃ	課税標準の都道府県の所得の計算に関する明細書	D.国税部分	※　はGetRronsより値取得	
            row.Item("D1ShotokuwariKeigenKazeiGaku") = NullReplace.NDec(seizo_HiseizoRow.Item(keySeizo)) * 1000
            '２－(6)-14⑥	３－	２－(6)-14⑥−Ｃ	Ｃ	課税標準の都道府県の所得の計算に関する明細書	D.国税部分	※　はGetRronsより値取得	
            row.Item("D1ShotokuwariKeigenZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShotokuwariKeigenKazeiGaku")) * NullReplace.NDec(row.Item("D1ShotokuwariKeigenZeiRitsu")) / 100, -2)
        End If
        Return ds
    End Function


    ''' <summary>
    ''' Runs after D1Calc_BunkatsuTekiyo or D1Calc_BunkatsuFutekiyo. It records the Fukakachi and
    ''' Shihon totals from M_HtsC06x05x02, or 0 without GaikeiKazeiKbn. The taxed bases come from
    ''' the allocation row's columns × 1000, so the recorded totals and the taxed bases can differ.
    ''' </summary>
    Private Function D1BunkatsuKyotsu(ByVal row As DataRow, ByVal seizo_HiseizoRow As DataRow, ByVal ds As DataSet) As DataSet
        Dim keySeizo As String
        Dim keyHiseizo As String

        If seizo_HiseizoRow.Table.TableName = "M_HtsC10xSeizo" Then
            keySeizo = "JigyoFukakachi"
            keyHiseizo = "JigyoShihonkin"
        Else
            keySeizo = "JigyoFukakachiTotal"
            keyHiseizo = "JigyoShihonkinTotal"
        End If

        ' With GaikeiKazeiKbn true, the first M_HtsC06x05x02 row with JigyoYoshikiKbn '0' must
        ' exist, since Select(...)(0) is read.
        If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then
            '２－(6)-15②　（２）	の　②	課税標準額となる付加価値額
            '２－(6)-15②　（２）	の　②	課税標準額となる資本金等の額
            row.Item("D1FukakachiSogaku") = NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '0'")(0).Item("KazeiStandardFukakachiGaku"))
            row.Item("D1ShihonSogaku") = NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '0'")(0).Item("KazeiStandardShihonkin"))
        Else
            row.Item("D1FukakachiSogaku") = 0
            row.Item("D1ShihonSogaku") = 0
        End If

        '付加価値額	'２－(6)-14⑥	D	課税標準の都道府県の所得の計算に関する明細書	
        row.Item("D1FukakachiKazeiGaku") = Math.RoundDown(NullReplace.NDec(seizo_HiseizoRow.Item(keySeizo)) * 1000, -3)
        '資本金等の額
        row.Item("D1ShihonKazeiGaku") = Math.RoundDown(NullReplace.NDec(seizo_HiseizoRow.Item(keyHiseizo)) * 1000, -3)
        '２－(6)-14⑥	D－１		D.１該当なし以外	※　はGetRronsより値取得	
        row.Item("D1FukakachiZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1FukakachiKazeiGaku")) * NullReplace.NDec(row.Item("D1FukakachiZeiRitsu")) / 100, -2)
        '２－(6)-14⑥	D－２		D.１該当なし以外	※　はGetRronsより値取得	
        row.Item("D1ShihonZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShihonKazeiGaku")) * NullReplace.NDec(row.Item("D1ShihonZeiRitsu")) / 100, -2)

        Return ds
    End Function


    Private Function D3BusinessCalc(ByVal row As DataRow, ByVal Seizo_HiseizoRow As DataRow, ByVal ds As DataSet) As DataSet
        Dim keySeizo As String
        Dim keyHiseizo As String
        Dim keySeizo800Over As String
        Dim keySeizoShunyu As String


        ' Chooses plain or Total-suffixed column names by the allocation row's table, as the D1
        ' helpers do.
        If Seizo_HiseizoRow.Table.TableName.Equals("M_HtsC10xSeizo") Then
            keySeizo800Over = "JigyoShotoku800Over"
            keySeizoShunyu = "JigyoShunyu"
            keySeizo = "JigyoFukakachi"
            keyHiseizo = "JigyoShihonkin"
        Else
            keySeizo800Over = "JigyoShotoku800OverTotal"
            keySeizoShunyu = "JigyoShunyuTotal"
            keySeizo = "JigyoFukakachiTotal"
            keyHiseizo = "JigyoShihonkinTotal"
        End If

        If (NullReplace.NDec(row.Item("D3ShotokuwariSogaku")) > 0) Then
            '事業税額の課税標準の計算 ３－	D　課税標準所得金額（所得割）	３－	D.　課税標準所得金額（所得割） 	'２－(6)-18④
            row.Item("D3ShotokuwariKazeiGaku") = Math.RoundDown(NullReplace.NDec(Seizo_HiseizoRow.Item(keySeizo800Over)) * 1000, -3)
            '２－(6)-12④　３	D.　課税標準所得金額（所得割）		3	１．該当なし以外 	税率 ２－(6)-18⑤							
            row.Item("D3ShotokuwariZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D3ShotokuwariKazeiGaku")) * NullReplace.NDec(row.Item("D3ShotokuwariZeiRitsu")) / 100, -2)
        End If


        '２－(6)-14⑥－３　D.　課税標準所得金額（所得割）
        '２－(6)-13-9⑤	外形標準課税適用区分

        If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then '外形標準課税を採用する場合
            row.Item("D3FukakachiSogaku") = NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '1'")(0).Item("KazeiStandardFukakachiGaku"))
        Else
            row.Item("D3FukakachiSogaku") = 0
        End If

        ' The positive-total test only gates the part; the amount taxed is the allocation column,
        ' not D3FukakachiSogaku itself. A zero total leaves the Kazei and Zei columns as Calc
        ' zeroed them.
        If (NullReplace.NDec(row.Item("D3FukakachiSogaku")) > 0) Then '-- LookUP(                                D.付加価値額 >0の場合)
            row.Item("D3FukakachiKazeiGaku") = Math.RoundDown(NullReplace.NDec(Seizo_HiseizoRow.Item(keySeizo)) * 1000, -3)
            row.Item("D3FukakachiZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D3FukakachiKazeiGaku")) * NullReplace.NDec(row.Item("D3FukakachiZeiRitsu")) / 100, -2)
        End If

        If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then '外形標準課税を採用する場合
            row.Item("D3ShihonSogaku") = NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '1'")(0).Item("KazeiStandardShihonkin"))
        Else
            row.Item("D3ShihonSogaku") = 0
        End If


        ' Same gate for Shihon: D3ShihonSogaku decides whether the part is computed, and the
        ' allocated Shihon column × 1000 is what gets taxed.
        If (NullReplace.NDec(row.Item("D3ShihonSogaku")) > 0) Then '-- LookUP(                                Ｅ.資本金等の額 >0の場合)
            row.Item("D3ShihonKazeiGaku") = Math.RoundDown(NullReplace.NDec(Seizo_HiseizoRow.Item(keyHiseizo)) * 1000, -3)
            row.Item("D3ShihonZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D3ShihonKazeiGaku")) * NullReplace.NDec(row.Item("D3ShihonZeiRitsu")) / 100, -2)
        End If

        ' The Shunyu part is gated by the stored D3ShunyuSogaku and based on the allocated Shunyu
        ' column × 1000; for example, 2,500 gives 2,500,000 before taxing at D3ShunyuZeiRitsu.
        If (NullReplace.NDec(row.Item("D3ShunyuSogaku")) > 0) Then
            '２－(13)-8	２－(6)-18⑨			３－２－(6)-15②-収入金額（収入割）		3	１．該当なし以外 	税率 				
            row.Item("D3ShunyuKazeiGaku") = Math.RoundDown(NullReplace.NDec(Seizo_HiseizoRow.Item(keySeizoShunyu)) * 1000, -3)
            '２－(13)-8	２－(6)-18⑪	２－(6)-15②　①	収入割額	3	１．該当なし以外 	算定期間要約			
            row.Item("D3ShunyuZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D3ShunyuKazeiGaku")) * NullReplace.NDec(row.Item("D3ShunyuZeiRitsu")) / 100, -2)
        End If

        Return ds
    End Function

    Private Function D3BusinessCalc_Hibunkatsu(ByVal row As DataRow, ByVal ds As DataSet) As DataSet

        '階層区分を求める
        '２－(6)-14-14③D　課税標準所得金額（所得割）	●所得区分（0：400万円以下、1：800万円以下、2: 800万円超）	LookUp（選択された所得区分がすべて0）	LookUp（選択された所得区分がすべて0）	LookUp（選択された所得区分がすべて0）
        If (NullReplace.NDec(row.Item("D3ShotokuwariSogaku")) > 0) Then  '   -- LookUP(		D.課税標準所得金額（所得割）の場合)
            '					１－	D	課税標準所得金額（所得割）	１－	D.　課税標準所得金額（所得割） 	'２－(6)-18④
            row.Item("D3ShotokuwariKazeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D3ShotokuwariSogaku")), -3)
            '２－(6)-14-14③D　課税標準所得金額（所得割）	１－		1	１．該当なし以外 	税率 ２－(6)-18⑤							
            row.Item("D3ShotokuwariZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D3ShotokuwariKazeiGaku")) * NullReplace.NDec(row.Item("D3ShotokuwariZeiRitsu")) / 100, -2)
        End If

        If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then '外形標準課税を採用する場合
            row.Item("D3FukakachiSogaku") = NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '1'")(0).Item("KazeiStandardFukakachiGaku"))
        Else
            row.Item("D3FukakachiSogaku") = 0
        End If

        If (NullReplace.NDec(row.Item("D3FukakachiSogaku")) > 0) Then '-- LookUP(                                D.付加価値額 >0の場合)
            row.Item("D3FukakachiKazeiGaku") = Math.RoundDown(NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '1'")(0).Item("KazeiStandardFukakachiGaku")), -3)
            row.Item("D3FukakachiZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D3FukakachiKazeiGaku")) * NullReplace.NDec(row.Item("D3FukakachiZeiRitsu")) / 100, -2)
        End If

        If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then '外形標準課税を採用する場合
            row.Item("D3ShihonSogaku") = NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '1'")(0).Item("KazeiStandardShihonkin"))
        Else
            row.Item("D3ShihonSogaku") = 0
        End If


        If (NullReplace.NDec(row.Item("D3ShihonSogaku")) > 0) Then   '-- LookUP(                                Ｅ.資本金等の額>0の場合)
            row.Item("D3ShihonKazeiGaku") = Math.RoundDown(NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '1'")(0).Item("KazeiStandardShihonkin")), -3)
            row.Item("D3ShihonZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D3ShihonKazeiGaku")) * NullReplace.NDec(row.Item("D3ShihonZeiRitsu")) / 100, -2)
        End If

        ' The stored D3ShunyuSogaku itself is the base here; for example, 1,234,567 is taxed on
        ' its value after rounding with -3.
        If (NullReplace.NDec(row.Item("D3ShunyuSogaku")) > 0) Then
            '２－(13)-8	２－(6)-18⑨			３－２－(6)-15②-収入金額（収入割）		3	１．該当なし以外 	税率 				
            '２－２－(6)-15②　①	収入割額	２－(13)-8	２－(6)-18⑨						
            row.Item("D3ShunyuKazeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D3ShunyuSogaku")), -3)
            '２－(13)-8	２－(6)-18⑪	２－(6)-15②　①	収入割額	3	１．該当なし以外 	算定期間要約			
            row.Item("D3ShunyuZeiGaku") = Math.RoundDown(NullReplace.NDec(row.Item("D3ShunyuKazeiGaku")) * NullReplace.NDec(row.Item("D3ShunyuZeiRitsu")) / 100, -2)
        End If

        Return ds
    End Function


    ''' <summary>
    ''' Works out the payable amount for seven components in a fixed order: D1 income, D3 income, D1
    ''' Fukakachi, D3 Fukakachi, D1 Shihon, D3 Shihon, D3 Shunyu. Pass one carries a shortfall from
    ''' the income deductions down the list, each component absorbing what it can. Pass two
    ''' subtracts each component's interim amount. Pass three carries SozeiJigyoZeiKojoGaku down the
    ''' list the same way. Each payable column is written only while its matching Kbn flag is false;
    ''' otherwise the stored value is used.
    ''' </summary>
    Private Function C06Sono2_UChiwakeCalc(ByVal row As DataRow, ByVal ds As DataSet) As DataSet

        Dim NofuJigyoZeiFukakachiGaku_Dec As Decimal = 0
        Dim NofuJigyoZeiShihonGaku_Dec As Decimal = 0
        Dim NofuJigyoZeiShunyuGaku_Dec As Decimal = 0

        Dim D3NofuJigyoZeiShotokuwariGaku_Dec As Decimal = 0
        Dim D3NofuJigyoZeiFukakachiGaku_Dec As Decimal = 0
        Dim D3NofuJigyoZeiShihonGaku_Dec As Decimal = 0

        Dim zeiTotalSotuwari_Dec As Decimal

        ' UChiwakeCalc_Dec carries the unabsorbed shortfall from one component to the next. It is
        ' reset to 0 when a component stays non-negative and otherwise set to the absolute value
        ' of the negative remainder.
        Dim UChiwakeCalc_Dec As Decimal = 0
        ' Holds the part of SozeiJigyoZeiKojoGaku not yet absorbed during the third pass.
        Dim SozeiJigyoZeiKojoGakuDec As Decimal

        '７	差引所得割額	２－(12)-8（４)	税額計－①
        ' 事業税の課税標準の計算（０－(3)-4　事業税の課税所得額から、
        ' （１）(1)法人税法、租税特別措置法に規定される所得計算上の
        ' 処理に関する所得控除等（２－(6)-15①-（４）　資本金1億円
        ' 以下の普通法人のイ+(2)租税特別措置法に規定される所得控除
        ' （２－(6)-15②-（５）)　を控除した額をいう。）による所得割							
        '０－(3)-4	－（２－(6)－15②税額計－①（３）－（４)							

        '８	差引課税標準額（付加価値割）	２－(12)-8（４)	税額計－②
        '０－(3)-5　付加価値割の課税標準額については、法７２条の13の
        ' ２第１項２号に規定する合算控除額を控除した額をいう。
        '０－(3)-7　中間納付を行っている場合である（External）　
        '指定都市や期中での中小法人等の認定を受け、外形標準課税を適用されるケースが考えられる

        '９	差引課税標準額（資本割）	２－(12)-8（４)	税額計－③
        '０－(3)-7　中間納付を行っている場合である（External）　
        '指定都市や期中での中小法人等の認定を受け、外形標準課税を適用されるケースが考えられる
        '所得割負担の欄（7)行欄⑪の所得割額のうち適用額（租税条約適用額）	２－(12)-16（４)	税額計－＠

        '２－(12)-7②　イ　所得割額	１	２－(12)-８所得割負担の欄（7)行

        '２－(12)-7②　イ	所得割額	１	２－(12)-　所得割負担の欄（11)行			

        '２－(12)-16③	2－(12)-7②　イ　所得割額	２－(12)-16④：⑤：⑥「差引事業税額」の計算に供する

        zeiTotalSotuwari_Dec = NullReplace.NDec(row.Item("D1ShotokuwariZeiTotal")) +
                          NullReplace.NDec(row.Item("D1ShotokuwariKeigenZeiGaku")) -
                          NullReplace.NDec(row.Item("JigyoTokuteiKifuKojoGaku")) -
                          NullReplace.NDec(row.Item("KasoKeiriJigyoZeiKojoGaku"))


        ' The D1 income start value is D1ShotokuwariZeiTotal plus D1ShotokuwariKeigenZeiGaku less
        ' the two deductions, and the D1 helpers leave at most one of those taxes nonzero. A
        ' negative start becomes the carry and the component is clamped to 0; for example, 100 + 0
        ' − 150 − 0 = −50 sets the carry to 50.
        If zeiTotalSotuwari_Dec >= 0 Then
            If Not NullReplace.NBool(row.Item("D1NofuJigyoZeiShotokuwariGakuKbn")) Then
                '非連結本社
                row.Item("D1NofuJigyoZeiShotokuwariGaku") = zeiTotalSotuwari_Dec
            End If
        Else
            UChiwakeCalc_Dec = zeiTotalSotuwari_Dec * -1

            If Not NullReplace.NBool(row.Item("D1NofuJigyoZeiShotokuwariGakuKbn")) Then '//相当額の計算（連結本社の９－７一のイ（１）(2)の１の全国の額）
                row.Item("D1NofuJigyoZeiShotokuwariGaku") = 0
            End If
            zeiTotalSotuwari_Dec = 0
        End If

        ' D3 income absorbs the carry next. Continuing the example, a D3ShotokuwariZeiGaku of 30
        ' leaves −20, so the carry becomes 20 and the column is 0. A D1FukakachiZeiGaku of 100
        ' would then leave 80 and clear the carry.
        D3NofuJigyoZeiShotokuwariGaku_Dec = NullReplace.NDec(row.Item("D3ShotokuwariZeiGaku")) - UChiwakeCalc_Dec

        If D3NofuJigyoZeiShotokuwariGaku_Dec >= 0 Then
            UChiwakeCalc_Dec = 0

            '非連結本社
            If Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShotokuwariGakuKbn")) Then
                row.Item("D3NofuJigyoZeiShotokuwariGaku") = D3NofuJigyoZeiShotokuwariGaku_Dec
            End If
        Else
            UChiwakeCalc_Dec = D3NofuJigyoZeiShotokuwariGaku_Dec * -1

            '非連結本社
            If Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShotokuwariGakuKbn")) Then
                row.Item("D3NofuJigyoZeiShotokuwariGaku") = 0
            End If
            D3NofuJigyoZeiShotokuwariGaku_Dec = 0
        End If


        ' The pattern repeats for D1 Fukakachi, D3 Fukakachi, D1 Shihon and D3 Shihon. Each
        ' subtracts the carry, updates the carry from the sign, and writes the clamped amount when
        ' the Kbn flag allows. It then clamps the local to 0 for the later passes.
        NofuJigyoZeiFukakachiGaku_Dec = NullReplace.NDec(row.Item("D1FukakachiZeiGaku")) - UChiwakeCalc_Dec
        If (NofuJigyoZeiFukakachiGaku_Dec >= 0) Then
            UChiwakeCalc_Dec = 0
        Else
            UChiwakeCalc_Dec = NofuJigyoZeiFukakachiGaku_Dec * -1
        End If

        '非連結本社
        If (Not NullReplace.NBool(row.Item("D1NofuJigyoZeiFukakachiGakuKbn"))) Then
            If (NofuJigyoZeiFukakachiGaku_Dec >= 0) Then
                row.Item("D1NofuJigyoZeiFukakachiGaku") = NofuJigyoZeiFukakachiGaku_Dec
            Else
                '値が親会社や子会社等による調整後でマイナスになった場合、連結確定申告の中間納付額を表示する
                row.Item("D1NofuJigyoZeiFukakachiGaku") = 0
            End If
        End If

        If (NofuJigyoZeiFukakachiGaku_Dec >= 0) Then
        Else
            NofuJigyoZeiFukakachiGaku_Dec = 0
        End If

        D3NofuJigyoZeiFukakachiGaku_Dec = NullReplace.NDec(row.Item("D3FukakachiZeiGaku")) - UChiwakeCalc_Dec

        If (D3NofuJigyoZeiFukakachiGaku_Dec >= 0) Then
            UChiwakeCalc_Dec = 0
        Else
            UChiwakeCalc_Dec = D3NofuJigyoZeiFukakachiGaku_Dec * -1
        End If


        '非連結本社
        If (Not NullReplace.NBool(row.Item("D3NofuJigyoZeiFukakachiGakuKbn"))) Then
            If (NofuJigyoZeiFukakachiGaku_Dec >= 0) Then
                row.Item("D3NofuJigyoZeiFukakachiGaku") = D3NofuJigyoZeiFukakachiGaku_Dec
            Else
                '値が親会社や子会社等による調整後でマイナスになった場合、連結確定申告の中間納付額を表示する
                row.Item("D3NofuJigyoZeiFukakachiGaku") = 0
            End If
        End If

        If (D3NofuJigyoZeiFukakachiGaku_Dec >= 0) Then
        Else
            D3NofuJigyoZeiFukakachiGaku_Dec = 0
        End If


        NofuJigyoZeiShihonGaku_Dec = (NullReplace.NDec(row.Item("D1ShihonZeiGaku")) - UChiwakeCalc_Dec)

        If (NofuJigyoZeiShihonGaku_Dec >= 0) Then
            UChiwakeCalc_Dec = 0
        Else
            UChiwakeCalc_Dec = NofuJigyoZeiShihonGaku_Dec * -1
        End If

        '非連結本社
        If (Not NullReplace.NBool(row.Item("D1NofuJigyoZeiShihonGakuKbn"))) Then
            If (NofuJigyoZeiShihonGaku_Dec >= 0) Then
                row.Item("D1NofuJigyoZeiShihonGaku") = NofuJigyoZeiShihonGaku_Dec
            Else
                '値が親会社や子会社等による調整後でマイナスになった場合、連結確定申告の中間納付額を表示する
                row.Item("D1NofuJigyoZeiShihonGaku") = 0
            End If

        End If

        If (NofuJigyoZeiShihonGaku_Dec >= 0) Then
        Else
            NofuJigyoZeiShihonGaku_Dec = 0

        End If

        D3NofuJigyoZeiShihonGaku_Dec = (NullReplace.NDec(row.Item("D3ShihonZeiGaku")) - UChiwakeCalc_Dec)

        If (D3NofuJigyoZeiShihonGaku_Dec >= 0) Then
            UChiwakeCalc_Dec = 0
        Else
            UChiwakeCalc_Dec = D3NofuJigyoZeiShihonGaku_Dec * -1
        End If

        '非連結本社
        If (Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShihonGakuKbn"))) Then
            If (D3NofuJigyoZeiShihonGaku_Dec >= 0) Then
                row.Item("D3NofuJigyoZeiShihonGaku") = D3NofuJigyoZeiShihonGaku_Dec
            Else
                '値が親会社や子会社等による調整後でマイナスになった場合、連結確定申告の中間納付額を表示する
                row.Item("D3NofuJigyoZeiShihonGaku") = 0
            End If
        End If

        If (D3NofuJigyoZeiShihonGaku_Dec >= 0) Then
        Else
            D3NofuJigyoZeiShihonGaku_Dec = 0
        End If

        ' D3 Shunyu is the last component of the first pass; the carry left after it is also read
        ' in the last statement of the method.
        NofuJigyoZeiShunyuGaku_Dec = NullReplace.NDec(row.Item("D3ShunyuZeiGaku")) - UChiwakeCalc_Dec
        If (NofuJigyoZeiShunyuGaku_Dec >= 0) Then
            UChiwakeCalc_Dec = 0

            '非連結本社
            If (Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShunyuGakuKbn"))) Then
                row.Item("D3NofuJigyoZeiShunyuGaku") = NofuJigyoZeiShunyuGaku_Dec
            End If
        Else
            UChiwakeCalc_Dec = NofuJigyoZeiShunyuGaku_Dec * -1

            '非連結本社
            If (Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShunyuGakuKbn"))) Then
                row.Item("D3NofuJigyoZeiShunyuGaku") = 0
            End If

            NofuJigyoZeiShunyuGaku_Dec = 0
        End If

        '非連結本社
        If (Not NullReplace.NBool(row.Item("D1NofuJigyoZeiShotokuwariGakuKbn"))) Then
            row.Item("D1NofuJigyoZeiShotokuwariGaku") =
                NullReplace.NDec(zeiTotalSotuwari_Dec) -
                NullReplace.NDec(row.Item("D1ChukanShotokuwariGaku"))
        End If

        If (NullReplace.NDec(row.Item("D1NofuJigyoZeiShotokuwariGaku")) >= 0) Then
            zeiTotalSotuwari_Dec = NullReplace.NDec(row.Item("D1NofuJigyoZeiShotokuwariGaku"))
        Else
            zeiTotalSotuwari_Dec = 0
        End If

        '非連結本社
        If (Not NullReplace.NBool(row.Item("D1NofuJigyoZeiFukakachiGakuKbn"))) Then
            row.Item("D1NofuJigyoZeiFukakachiGaku") =
                NullReplace.NDec(NofuJigyoZeiFukakachiGaku_Dec) -
                NullReplace.NDec(row.Item("D1ChukanFukakachiGaku"))
        End If

        If (NullReplace.NDec(row.Item("D1NofuJigyoZeiFukakachiGaku")) >= 0) Then
            NofuJigyoZeiFukakachiGaku_Dec = NullReplace.NDec(row.Item("D1NofuJigyoZeiFukakachiGaku"))
        Else
            NofuJigyoZeiFukakachiGaku_Dec = 0
        End If

        '非連結本社
        If Not NullReplace.NBool(row.Item("D1NofuJigyoZeiShihonGakuKbn")) Then
            row.Item("D1NofuJigyoZeiShihonGaku") = NofuJigyoZeiShihonGaku_Dec - NullReplace.NDec(row.Item("D1ChukanShihonGaku"))
        End If

        If (NullReplace.NDec(row.Item("D1NofuJigyoZeiShihonGaku")) >= 0) Then
            NofuJigyoZeiShihonGaku_Dec = NullReplace.NDec(row.Item("D1NofuJigyoZeiShihonGaku"))
        Else
            NofuJigyoZeiShihonGaku_Dec = 0
        End If


        '非連結本社
        If Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShotokuwariGakuKbn")) Then
            row.Item("D3NofuJigyoZeiShotokuwariGaku") = D3NofuJigyoZeiShotokuwariGaku_Dec - NullReplace.NDec(row.Item("D3ChukanShotokuwariGaku"))
        End If

        If (NullReplace.NDec(row.Item("D3NofuJigyoZeiShotokuwariGaku")) >= 0) Then
            D3NofuJigyoZeiShotokuwariGaku_Dec = NullReplace.NDec(row.Item("D3NofuJigyoZeiShotokuwariGaku"))
        Else
            D3NofuJigyoZeiShotokuwariGaku_Dec = 0
        End If

        '非連結本社
        If Not NullReplace.NBool(row.Item("D3NofuJigyoZeiFukakachiGakuKbn")) Then
            row.Item("D3NofuJigyoZeiFukakachiGaku") = D3NofuJigyoZeiFukakachiGaku_Dec - NullReplace.NDec(row.Item("D3ChukanFukakachiGaku"))
        End If

        If (NullReplace.NDec(row.Item("D3NofuJigyoZeiFukakachiGaku")) >= 0) Then
            D3NofuJigyoZeiFukakachiGaku_Dec = NullReplace.NDec(row.Item("D3NofuJigyoZeiFukakachiGaku"))
        Else
            D3NofuJigyoZeiFukakachiGaku_Dec = 0
        End If

        '非連結本社
        If Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShihonGakuKbn")) Then
            row.Item("D3NofuJigyoZeiShihonGaku") = D3NofuJigyoZeiShihonGaku_Dec - NullReplace.NDec(row.Item("D3ChukanShihonGaku"))
        End If

        If (NullReplace.NDec(row.Item("D3NofuJigyoZeiShihonGaku")) >= 0) Then
            D3NofuJigyoZeiShihonGaku_Dec = NullReplace.NDec(row.Item("D3NofuJigyoZeiShihonGaku"))
        Else
            D3NofuJigyoZeiShihonGaku_Dec = 0
        End If

        '非連結本社
        If Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShunyuGakuKbn")) Then
            row.Item("D3NofuJigyoZeiShunyuGaku") = NofuJigyoZeiShunyuGaku_Dec - NullReplace.NDec(row.Item("D3ChukanShunyuGaku"))
        End If

        If (NullReplace.NDec(row.Item("D3NofuJigyoZeiShunyuGaku")) >= 0) Then
            NofuJigyoZeiShunyuGaku_Dec = NullReplace.NDec(row.Item("D3NofuJigyoZeiShunyuGaku"))
        Else
            NofuJigyoZeiShunyuGaku_Dec = 0
        End If

        ' Pass three carries SozeiJigyoZeiKojoGaku down the components in the same order. A
        ' component takes part only if its stored column is not negative after pass two. One that
        ' covers the rest is rounded with -2 and stops the carry, and one that cannot is written
        ' as 0. For example, 1,000 against a D1 income of 600 leaves 400 for D3 income.
        SozeiJigyoZeiKojoGakuDec = NullReplace.NDec(row.Item("SozeiJigyoZeiKojoGaku"))

        If (NullReplace.NDec(row.Item("D1NofuJigyoZeiShotokuwariGaku")) >= 0) Then
            zeiTotalSotuwari_Dec =
                zeiTotalSotuwari_Dec - SozeiJigyoZeiKojoGakuDec
            If (zeiTotalSotuwari_Dec >= 0) Then
                SozeiJigyoZeiKojoGakuDec = 0
                If Not NullReplace.NBool(row.Item("D1NofuJigyoZeiShotokuwariGakuKbn")) Then
                    row.Item("D1NofuJigyoZeiShotokuwariGaku") = Math.RoundDown(zeiTotalSotuwari_Dec, -2)
                End If
            Else
                SozeiJigyoZeiKojoGakuDec = zeiTotalSotuwari_Dec * -1
                If Not NullReplace.NBool(row.Item("D1NofuJigyoZeiShotokuwariGakuKbn")) Then
                    row.Item("D1NofuJigyoZeiShotokuwariGaku") = 0
                End If

            End If
        End If

        If (NullReplace.NDec(row.Item("D3NofuJigyoZeiShotokuwariGaku")) >= 0) Then
            D3NofuJigyoZeiShotokuwariGaku_Dec = D3NofuJigyoZeiShotokuwariGaku_Dec - SozeiJigyoZeiKojoGakuDec
            If D3NofuJigyoZeiShotokuwariGaku_Dec >= 0 Then
                SozeiJigyoZeiKojoGakuDec = 0
                If Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShotokuwariGakuKbn")) Then
                    row.Item("D3NofuJigyoZeiShotokuwariGaku") = Math.RoundDown(D3NofuJigyoZeiShotokuwariGaku_Dec, -2)
                End If
            Else
                SozeiJigyoZeiKojoGakuDec = D3NofuJigyoZeiShotokuwariGaku_Dec * -1
                If (Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShotokuwariGakuKbn"))) Then
                    row.Item("D3NofuJigyoZeiShotokuwariGaku") = 0
                End If

            End If
        End If

        If (NullReplace.NDec(row.Item("D1NofuJigyoZeiFukakachiGaku")) >= 0) Then
            NofuJigyoZeiFukakachiGaku_Dec = NofuJigyoZeiFukakachiGaku_Dec - SozeiJigyoZeiKojoGakuDec

            If (NofuJigyoZeiFukakachiGaku_Dec >= 0) Then
                SozeiJigyoZeiKojoGakuDec = 0
            Else
                SozeiJigyoZeiKojoGakuDec = NofuJigyoZeiFukakachiGaku_Dec * -1
            End If

            '非連結本社
            If (Not NullReplace.NBool(row.Item("D1NofuJigyoZeiFukakachiGakuKbn"))) Then
                If (NofuJigyoZeiFukakachiGaku_Dec >= 0) Then
                    row.Item("D1NofuJigyoZeiFukakachiGaku") = Math.RoundDown(NofuJigyoZeiFukakachiGaku_Dec, -2)
                Else
                    row.Item("D1NofuJigyoZeiFukakachiGaku") = 0
                End If
            End If
        End If

        If (NullReplace.NDec(row.Item("D3NofuJigyoZeiFukakachiGaku")) >= 0) Then
            D3NofuJigyoZeiFukakachiGaku_Dec = D3NofuJigyoZeiFukakachiGaku_Dec - SozeiJigyoZeiKojoGakuDec

            If (D3NofuJigyoZeiFukakachiGaku_Dec >= 0) Then
                SozeiJigyoZeiKojoGakuDec = 0
            Else
                SozeiJigyoZeiKojoGakuDec = D3NofuJigyoZeiFukakachiGaku_Dec * -1
            End If

            '非連結本社
            If (Not NullReplace.NBool(row.Item("D3NofuJigyoZeiFukakachiGakuKbn"))) Then

                If (D3NofuJigyoZeiFukakachiGaku_Dec >= 0) Then
                    row.Item("D3NofuJigyoZeiFukakachiGaku") = Math.RoundDown(D3NofuJigyoZeiFukakachiGaku_Dec, -2)
                Else
                    row.Item("D3NofuJigyoZeiFukakachiGaku") = 0
                End If
            End If
        End If

        If (NullReplace.NDec(row.Item("D1NofuJigyoZeiShihonGaku")) >= 0) Then
            NofuJigyoZeiShihonGaku_Dec = NofuJigyoZeiShihonGaku_Dec - SozeiJigyoZeiKojoGakuDec

            If NofuJigyoZeiShihonGaku_Dec >= 0 Then
                SozeiJigyoZeiKojoGakuDec = 0
            Else
                SozeiJigyoZeiKojoGakuDec = NofuJigyoZeiShihonGaku_Dec * -1
            End If

            '非連結本社
            If (Not NullReplace.NBool(row.Item("D1NofuJigyoZeiShihonGakuKbn"))) Then
                If (NofuJigyoZeiShihonGaku_Dec >= 0) Then
                    row.Item("D1NofuJigyoZeiShihonGaku") = Math.RoundDown(NofuJigyoZeiShihonGaku_Dec, -2)
                Else
                    row.Item("D1NofuJigyoZeiShihonGaku") = 0
                End If
            End If
        End If

        If (NullReplace.NDec(row.Item("D3NofuJigyoZeiShihonGaku")) >= 0) Then
            D3NofuJigyoZeiShihonGaku_Dec = D3NofuJigyoZeiShihonGaku_Dec - SozeiJigyoZeiKojoGakuDec

            If (D3NofuJigyoZeiShihonGaku_Dec >= 0) Then
                SozeiJigyoZeiKojoGakuDec = 0
            Else
                SozeiJigyoZeiKojoGakuDec = D3NofuJigyoZeiShihonGaku_Dec * -1
            End If

            '非連結本社
            If (Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShihonGakuKbn"))) Then
                If (D3NofuJigyoZeiShihonGaku_Dec >= 0) Then
                    row.Item("D3NofuJigyoZeiShihonGaku") = Math.RoundDown(D3NofuJigyoZeiShihonGaku_Dec, -2)
                Else
                    row.Item("D3NofuJigyoZeiShihonGaku") = 0
                End If
            End If
        End If

        '非連結本社
        If Not NullReplace.NBool(row.Item("D3NofuJigyoZeiShunyuGakuKbn")) Then
            ' D3 Shunyu closes the method: its stored value less both remaining carries is kept
            ' unrounded when negative and rounded with -2 otherwise, and only while
            ' D3NofuJigyoZeiShunyuGakuKbn is false.
            Dim D3NofuJigyoZeiShunyuGaku_Dec As Decimal = NullReplace.NDec(row.Item("D3NofuJigyoZeiShunyuGaku")) - UChiwakeCalc_Dec - SozeiJigyoZeiKojoGakuDec
            Dim Math_Dec As Decimal

            If D3NofuJigyoZeiShunyuGaku_Dec < 0 Then
                Math_Dec = D3NofuJigyoZeiShunyuGaku_Dec
            Else
                Math_Dec = Math.RoundDown(D3NofuJigyoZeiShunyuGaku_Dec, -2)
            End If

            row.Item("D3NofuJigyoZeiShunyuGaku") = Math_Dec
        End If


        Return ds

    End Function

    ''' <summary>
    ''' Sets the two bases and taxes that Calc reads for TotalChihohojin. With ChohyoSakuseiKbn
    ''' false the bases are the row's D1 income taxes, bands plus Keigen, and D3ShunyuZeiGaku. With
    ''' it true they are c06x14View's KijunhojinTotal plus KeigenKijunhojin, and
    ''' JigyoShunyugakuKijunhojin. Each base is rounded with -2, then multiplied by its rate / 100
    ''' and rounded with -2, so 120,000 × 37 / 100 = 44,400.
    ''' </summary>
    Private Function SpecialBusinessTax(ByVal row As DataRow, ByVal c06x14View As DataRow, ByVal ds As DataSet) As DataSet

        '●消費税有り時の都道府県税の表示設定
        If Not NullReplace.NBool(row.Item("ChohyoSakuseiKbn")) Then
            '消費税反映あり								
            row.Item("ShotokuwariKazei") = Math.RoundDown(NullReplace.NDec(row.Item("D1ShotokuwariZeiTotal")) + NullReplace.NDec(row.Item("D1ShotokuwariKeigenZeiGaku")), -2)
            row.Item("ShunyuwariKazei") =
                Math.RoundDown(NullReplace.NDec(row.Item("D3ShunyuZeiGaku")), -2)
        Else
            '消費税反映なし
            row.Item("ShotokuwariKazei") = Math.RoundDown(NullReplace.NDec(c06x14View.Item("KijunhojinTotal")) + NullReplace.NDec(c06x14View.Item("KeigenKijunhojin")), -2)
            row.Item("ShunyuwariKazei") =
                Math.RoundDown(NullReplace.NDec(c06x14View.Item("JigyoShunyugakuKijunhojin")), -2)
        End If

        '●都道府県税の税額（所得割・収入割）

        '所得割金額 = ROUND_DOWN(金額１(所得割)×所得割税率/100, -2)
        row.Item("ShotokuwariZeigaku") = Math.RoundDown(NullReplace.NDec(row.Item("ShotokuwariKazei")) * NullReplace.NDec(row.Item("ShotokuwariZeiritsu")) / 100, -2)

        '収入割金額 = ROUND_DOWN(金額２(収入割)×収入割税率/100, -2)
        row.Item("ShunyuwariZeigaku") = Math.RoundDown(NullReplace.NDec(row.Item("ShunyuwariKazei")) * NullReplace.NDec(row.Item("ShunyuwariZeiritsu")) / 100, -2)

        Return ds
    End Function

    ''' <summary>
    ''' Runs from Calc for every ShinkokuKbn except "2". It forms four differences for this row and
    ''' folds them into one when SozeiKokaJuminzeiSosaiKbn is set on the first M_HtsBeppyoRelation
    ''' row. Positive differences go to DofukakuteiNofu and zero or negative ones to
    ''' Dofukakuteikanpu. It then adds a positive business-tax difference to JgyokakuteiNofu and a
    ''' positive TokiChihohojin difference to TokubetsukakuteiNofu.
    ''' </summary>
    Private Function ChuKanShinkokuIgai(ByVal row As DataRow, ByVal honsyaFlag As Boolean, ByVal ds As DataSet, ByVal userContext As UserContextData) As DataSet

        '　●○ｃ　中間納付額(還付未済額)　２－(6)-14⑲	⑫　中間納付額（合計額）
        '　２－(13)－2②		中間申告が無い	無し
        '　２－(13)－3②		中間申告により納付すべき額がある場合
        Dim HonshaSettingbl As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)

        '確定申告時
        Dim chuukanNofuGaku_ZeiwariHonsya As Decimal
        '還付額
        Dim chuukanNofuGaku_ZeiwariKanpuHonsya As Decimal
        Dim chuukanNofuGaku_KintowariSyounyu As Decimal
        Dim chuukanNofuGaku_Zeiwari As Decimal

        ' For ShinkokuKbn "0", Calc copied the interim columns into the assessed ones, so the two
        ' differences that subtract them are 0. The other two amounts are the row's payable Hojin
        ' and Kintowari results.
        chuukanNofuGaku_ZeiwariHonsya = NullReplace.NDec(row.Item("KakuteiToukiHojinZeiwariGaku")) - NullReplace.NDec(row.Item("KakuteiToukiHojinZeiwariChukanGaku")) '法人税額の中間納付額_確定申告
        chuukanNofuGaku_ZeiwariKanpuHonsya = NullReplace.NDec(row.Item("NofuHojinZeiwariGaku")) '３月中間納付額_仮決算
        chuukanNofuGaku_KintowariSyounyu = NullReplace.NDec(row.Item("KintowariKakuteiKintowariGaku")) - NullReplace.NDec(row.Item("KintowariKakuteiKintowariChukanGaku")) '６月納付額_確定申告
        chuukanNofuGaku_Zeiwari = NullReplace.NDec(row.Item("KintowariNofuKintowariGaku")) '３月納付額_仮決算

        ' With the offset flag, the four amounts are summed into the first and the other three are
        ' zeroed, so a refund in one offsets a payment in another before sorting. For example, 0,
        ' −2,000, 0 and 5,000 become 3,000 added to DofukakuteiNofu, with zeros added to
        ' Dofukakuteikanpu. Without the flag, 5,000 goes to DofukakuteiNofu and −2,000 to
        ' Dofukakuteikanpu.
        If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("SozeiKokaJuminzeiSosaiKbn")) Then
            chuukanNofuGaku_ZeiwariHonsya = chuukanNofuGaku_ZeiwariHonsya + chuukanNofuGaku_ZeiwariKanpuHonsya + chuukanNofuGaku_KintowariSyounyu + chuukanNofuGaku_Zeiwari
            chuukanNofuGaku_ZeiwariKanpuHonsya = 0
            chuukanNofuGaku_KintowariSyounyu = 0
            chuukanNofuGaku_Zeiwari = 0
        End If

        ' Each of the four goes to exactly one header total: strictly positive amounts to
        ' DofukakuteiNofu, zero or negative ones to Dofukakuteikanpu, which therefore only ever
        ' receives amounts of zero or less.
        If (NullReplace.NDec(chuukanNofuGaku_ZeiwariHonsya)) > 0 Then
            HonshaSettingbl.Item("DofukakuteiNofu") = NullReplace.NDec(HonshaSettingbl.Item("DofukakuteiNofu")) + NullReplace.NDec(chuukanNofuGaku_ZeiwariHonsya)
        End If

        If (NullReplace.NDec(chuukanNofuGaku_ZeiwariKanpuHonsya)) > 0 Then
            HonshaSettingbl.Item("DofukakuteiNofu") = NullReplace.NDec(HonshaSettingbl.Item("DofukakuteiNofu")) + NullReplace.NDec(chuukanNofuGaku_ZeiwariKanpuHonsya)
        End If
        If (NullReplace.NDec(chuukanNofuGaku_KintowariSyounyu)) > 0 Then
            HonshaSettingbl.Item("DofukakuteiNofu") = NullReplace.NDec(HonshaSettingbl.Item("DofukakuteiNofu")) + NullReplace.NDec(chuukanNofuGaku_KintowariSyounyu)
        End If
        If (NullReplace.NDec(chuukanNofuGaku_Zeiwari)) > 0 Then
            HonshaSettingbl.Item("DofukakuteiNofu") = NullReplace.NDec(HonshaSettingbl.Item("DofukakuteiNofu")) + NullReplace.NDec(chuukanNofuGaku_Zeiwari)
        End If

        If (NullReplace.NDec(chuukanNofuGaku_ZeiwariHonsya)) <= 0 Then
            HonshaSettingbl.Item("Dofukakuteikanpu") = NullReplace.NDec(HonshaSettingbl.Item("Dofukakuteikanpu")) + NullReplace.NDec(chuukanNofuGaku_ZeiwariHonsya)
        End If
        If (NullReplace.NDec(chuukanNofuGaku_ZeiwariKanpuHonsya)) <= 0 Then
            HonshaSettingbl.Item("Dofukakuteikanpu") = NullReplace.NDec(HonshaSettingbl.Item("Dofukakuteikanpu")) + NullReplace.NDec(chuukanNofuGaku_ZeiwariKanpuHonsya)
        End If
        If (NullReplace.NDec(chuukanNofuGaku_KintowariSyounyu)) <= 0 Then
            HonshaSettingbl.Item("Dofukakuteikanpu") = NullReplace.NDec(HonshaSettingbl.Item("Dofukakuteikanpu")) + NullReplace.NDec(chuukanNofuGaku_KintowariSyounyu)
        End If
        If (NullReplace.NDec(chuukanNofuGaku_Zeiwari)) <= 0 Then
            HonshaSettingbl.Item("Dofukakuteikanpu") = NullReplace.NDec(HonshaSettingbl.Item("Dofukakuteikanpu")) + NullReplace.NDec(chuukanNofuGaku_Zeiwari)
        End If

        ' Business-tax difference is assessed plus payable, less the interim amount; for example,
        ' 300,000 + 50,000 − 300,000 = 50,000 is added to JgyokakuteiNofu, while a result of zero
        ' or less adds nothing.
        Dim chuukanNofuGaku_JigyoWari As Decimal = (NullReplace.NDec(row.Item("KakuteiToukiJigyoZeiGaku")) + NullReplace.NDec(row.Item("NofuJigyoZeiGaku"))) - NullReplace.NDec(row.Item("KakuteiToukiJigyoZeiChukanGaku"))
        '確定申告では中間納付額は無い。　確定－(中間の納付額(税務署へ提出する分)２の７－(1)計算結果より)
        '(３月中間納付額-３月中間還付額）+（２－(12)－16　⑧　事業税額）-事業税額の中間納付額（２－(12)－8　⑨　事業税額）
        '事業税額の中間納付額（２－(12)－16　⑧　の金額が納付の時）　２－(12)－16　⑧　事業税額	'※（３月中間納付額-３月中間還付額）+（２－(12)－16　⑧　事業税額）-事業税額の中間納付額（２－(12)－8　⑨　事業税額）

        If (NullReplace.NDec(chuukanNofuGaku_JigyoWari)) > 0 Then
            HonshaSettingbl.Item("JgyokakuteiNofu") = NullReplace.NDec(HonshaSettingbl.Item("JgyokakuteiNofu")) + NullReplace.NDec(chuukanNofuGaku_JigyoWari)
        End If

        '特別法人税事業税額の中間納付額（２－(12)－16　⑧　の金額が納付の時）
        Dim chuukanNofuGaku_tokubetsu As Decimal = (NullReplace.NDec(row.Item("TokiChihohojin")) + NullReplace.NDec(row.Item("NofusubekiTokubetsuzeigaku"))) - NullReplace.NDec(row.Item("TokiChihohojinUp"))
        ' Same rule for TokiChihohojin plus NofusubekiTokubetsuzeigaku less TokiChihohojinUp. For
        ' ShinkokuKbn "0", TokiChihohojin equals TokiChihohojinUp, so only the payable amount
        ' remains.
        If (NullReplace.NDec(chuukanNofuGaku_tokubetsu)) > 0 Then
            HonshaSettingbl.Item("TokubetsukakuteiNofu") = NullReplace.NDec(HonshaSettingbl.Item("TokubetsukakuteiNofu")) + NullReplace.NDec(chuukanNofuGaku_tokubetsu)
        End If

        Return ds
    End Function

End Class
End Namespace
