' Computes capital-based amounts in the first row of M_HtsC06x05x02x03, and does so only when the
' GaikeiKazeiSeisanIgaiKbn flag on the first M_HtsBasicInfo row is set. CalcControl runs a fixed
' chain of other calc-logic classes around this class's two stages. Each step takes the DataSet
' and returns it, and the next step receives that result, so later steps read columns that earlier
' steps wrote. Calc1 fills the Tokurei and Shunyu columns, and Calc2 fills the Tokutei, Foreign
' and deduction-total columns. Both stages branch the same way: the domestic path runs when
' ForeignJigyoKimatsuJugyosha and ForeignJigyoKimatsuJugyoshaTotal are both zero, and the foreign
' path runs otherwise. Sibling tables are read from the row whose JigyoYoshikiKbn is "1" when the
' basic-info JigyoYoshikiKbn is "1" and DenkiKyokyuGyoKbn is set, and from the "0" row otherwise.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' The class declares no fields, so every input and result lives in the DataSet passed through
    ''' its methods. CalcControl can therefore create its collaborators fresh for each call.
    ''' </summary>
    <ClassVersion("11.4.0")>
    Public Class HtsC06x05x02x03CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' C06x05x02x03計算ロジック（株式保有特定子会社が内国法人の計算）
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CalcControl(UserContext As UserContextData, ds As DataSet) As DataSet
            ' The order of this chain is fixed. Each collaborator's Calc is followed by its
            ' Calc_3go, and every call receives the DataSet returned by the call before it. A
            ' later step therefore sees whatever an earlier step wrote.
            Dim Logic2 As New HtsC06x05x03x02CalcLogic
            ds = Logic2.Calc(UserContext, ds)
            ds = Logic2.Calc_3go(UserContext, ds)
            Dim Logic3 As New HtsC06x05x03CalcLogic
            ds = Logic3.Calc(UserContext, ds)
            ds = Logic3.Calc_3go(UserContext, ds)
            Dim Logic4 As New HtsC06x05x04CalcLogic
            ds = Logic4.Calc(UserContext, ds)
            ds = Logic4.Calc_3go(UserContext, ds)
            Dim Logic5 As New HtsC06x05x05CalcLogic
            ds = Logic5.Calc(UserContext, ds)
            ds = Logic5.Calc_3go(UserContext, ds)

            ' Runs ahead of this class's Calc2, which reads the FukakachiGaku,
            ' ForeignFukakachiGaku, ForeignCalcMethodKbn and ForeignKimatsuJugyosha columns from
            ' M_HtsC06x05x02x02.
            Dim C06x05x02x02Logic As New HtsC06x05x02x02CalcLogic
            ds = C06x05x02x02Logic.Calc(UserContext, ds)
            ds = C06x05x02x02Logic.Calc_3go(UserContext, ds)

            ' HtsC06x05x02CalcLogic runs in two halves. Calc1 and Calc1_3go come before this
            ' class's Calc1, and Calc2 and Calc2_3go come after it. This class's Calc1 reads the
            ' ShihonKimatsuTotal and ShihonKimatsuGaku columns of M_HtsC06x05x02, and its Calc2
            ' reads ShihonkinTsukiwari from the same table.
            Dim Logic As New HtsC06x05x02CalcLogic
            ds = Logic.Calc1(UserContext, ds)
            ds = Logic.Calc1_3go(UserContext, ds)

            ds = Calc1(UserContext, ds)


            ds = Logic.Calc2(UserContext, ds)
            ds = Logic.Calc2_3go(UserContext, ds)

            Dim C06x05x02x04Logic As New HtsC06x05x02x04CalcLogic
            ' Unlike the other collaborators, this one gets only Calc and no Calc_3go. It runs
            ' before Calc2 below, which copies TokuteiKabuChoboKojoGaku from the first row of
            ' M_HtsC06x05x02x04.
            ds = C06x05x02x04Logic.Calc(UserContext, ds)

            ds = Calc2(UserContext, ds)

            Return ds
        End Function
        ''' <summary>
        ''' A shorter sequence than CalcControl. It runs this class's Calc1, then the second half of
        ''' HtsC06x05x02CalcLogic, then Calc2. The other collaborators are skipped, so the tables
        ''' they feed are used exactly as they already stand in ds.
        ''' </summary>
        Public Function CalcBeppyo(UserContext As UserContextData, ds As DataSet) As DataSet
            ds = Calc1(UserContext, ds)
            Dim Logic As New HtsC06x05x02CalcLogic
            ds = Logic.Calc2(UserContext, ds)
            ds = Logic.Calc2_3go(UserContext, ds)

            ds = Calc2(UserContext, ds)
            Return ds
        End Function
        ''' <summary>
        ''' Only delegates to Calc1_KaiseiGo and returns its DataSet.
        ''' </summary>
        Public Function Calc1(UserContext As UserContextData, ds As DataSet) As DataSet
            ds = Calc1_KaiseiGo(UserContext, ds)
            Return ds
        End Function
        Private Function Calc1_KaiseiGo(UserContext As UserContextData, ds As DataSet) As DataSet
            ' When the flag is not set, nothing is written and ds is returned untouched. Only row
            ' 0 of M_HtsC06x05x02x03 is read or written.
            If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiSeisanIgaiKbn")) Then
                With ds.Tables("M_HtsC06x05x02x03").Rows(0)
                    '（４）保有特定子会社における税務上の処理
                    '（ⅰ）その法人が内国法人である場合
                    'イ　併合対象法人が内国法人である場合
                    If NDec(.Item("ForeignJigyoKimatsuJugyosha")) = 0 AndAlso
                       NDec(.Item("ForeignJigyoKimatsuJugyoshaTotal")) = 0 Then
                        '　　「適用事業年度のうち適用対象法人連結事業年度が３年以下であるもの」のうち、事業年度開始日時点で算定対象課税事業年度が内国法人である特定関連法人を
                        '　　除いたものが次の[A]で行を分けて記載した「株式保有特定子会社」に該当する。
                        '　　したがって、【計算要素】には次の[A]で行を分けて記載した「株式保有特定子会社」（特定関連法人）のうち「４連個別」シートＢ05x01（被韓用）欄に
                        '　　記載のある法人のうち算定対象課税事業年度が特定関連法人であるものを除いたものに関し、その適用事業年度毎に、「特定関連法人の資本金の額若しくは出資金の額
                        '　　（計算要素）の合計額」を記載し、また、「連結資本金略額の計算に関する明細書」の該当行から「繰入れ時の資本金等の額及び資本剰余金の額」の額を集計し、
                        '　　「特例資本金略額」欄に転記する。
                        '　　なお、その合計額は、[A]で行を分けて記載した「株式保有特定子会社」（特定関連法人）のうち「４連個別」シートＢ05x01（被韓用）欄に記載のある法人に係る
                        '　　毎年度開始の日（初年度については設立の日）における資本金の額若しくは出資金の額の合計額から、毎年度開始の日（初年度については設立の日）及び最後に
                        '　　連結グループ内の他の連結法人で引出し以下の額を控除した残額の合計額に、コン計Ｂ03欄に記載の「適用事業年度のうち適用対象法人連結事業年度が３年
                        '　　以下であるもの」での月割計算した数を乗じて、これを適用対象法人連結事業年度及びその「株式保有特定子会社」として適用があった適用対象法人連結事業年度の数
                        '　　で除して計算した額となる（別表参照）。
                        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                            .Item("TokureiShihonkinEtc") =
                            NDec(ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(
                            Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()("ShihonKimatsuTotal"))
                        Else
                            .Item("TokureiShihonkinEtc") =
                            NDec(ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(
                            Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()("ShihonKimatsuTotal"))
                        End If
                        '（５）特例資本金の額
                        '　特例資本金略額を上回る場合、特例資本金略額を限度として、その事業年度終了の時の資本金の額となるのは、連結子法人株式の発行法人が「４(3)(ⅰ)イに
                        '　該当する場合」と同様である。
                        .Item("TokureiSashihikiGaku") = NDec(.Item("TokureiShihonkinEtc")) +
                        NDec(.Item("TokureiHoKasan")) -
                        NDec(.Item("TokureiHouKojoGaku"))
                        ' The difference is floored at zero. For example, TokureiShihonkinEtc
                        ' 100,000 plus TokureiHoKasan 20,000 minus TokureiHouKojoGaku 150,000
                        ' gives -30,000, which is stored as 0.
                        If NDec(.Item("TokureiSashihikiGaku")) < 0 Then
                            .Item("TokureiSashihikiGaku") = 0D
                        End If
                        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                            ' Uses the same row selection as TokureiShihonkinEtc, but reads the
                            ' ShihonKimatsuGaku column instead of ShihonKimatsuTotal.
                            .Item("TokureiShihonkinGaku") =
                            NDec(ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(
                            Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()("ShihonKimatsuGaku"))
                        Else
                            .Item("TokureiShihonkinGaku") =
                            NDec(ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(
                            Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()("ShihonKimatsuGaku"))
                        End If
                        ' The reserve amount always comes from the first row of M_HtsB05x01,
                        ' whatever the JigyoYoshikiKbn selection is.
                        .Item("TokureiShihonJunbikinGaku") = NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonReserveSashihikiTsumitate"))
                        '　･「資本金の額及び資本積立金額の計」の記載がある場合　記載金額がＪ34未満である場合、その記載金額
                        '　　なお、同一の適用事業年度において「資本金の額及び資本積立金額の計」の「取崩し額」の記載(Ｆ列)がある場合は、この金額が上記「取崩し額」（Ｆ列)を加算した
                        '　　後の金額と一致せず取崩額と資本金の額が逆転する場合がある(例：資本金の額40,000、取崩し額50,000の場合に資本金の額(10,000)とすると、同一の適用事業年度の
                        '　　「資本金の額及び資本積立金額の計」の合計額が0となる)が、実務上は適用事業年度の資本金の額は控除対象額とすることが明らかに不合理なものではないため、資本
                        '　　金の額が損金不算入とならないものとする。
                        '　　また、資本積立額は適用月数を按分せず記載金額を全額控除対象の資本金に加算する。
                        '・「法人の設立の時からの資本金の額及び資本積立金額の計」の記載がある場合　Ｊ34欄の上記　Ｆ列以降共通の計算を行う。
                        .Item("TokureiKariTotal") = NDec(.Item("TokureiShihonkinGaku")) +
                        NDec(.Item("TokureiShihonJunbikinGaku"))
                        ' Takes the larger of the floored difference and the provisional total.
                        ' For example, with TokureiSashihikiGaku 500,000 and TokureiKariTotal
                        ' 620,000 (600,000 capital plus 20,000 reserve), the result is 620,000.
                        .Item("TokureiShihonkintoGaku") = System.Math.Max(NDec(.Item("TokureiSashihikiGaku")), NDec(.Item("TokureiKariTotal")))

                        ' Ｊ52~Ｊ54 連結適用前から特例資本金を適用している場合Ｊ52-Ｊ53-Ｊ54=0
                        If NBool(.Item("ShunyuShihonkinKbn")) = False Then
                            ' This block runs only when ShunyuShihonkinKbn is false; otherwise the
                            ' ShunyuShihonkin already stored in the row is kept. Both row choices
                            ' follow one rule. If either Tokurei adjustment is nonzero,
                            ' TokureiShihonkintoGaku is used; if both are zero, ShihonKimatsuTotal
                            ' from the chosen M_HtsC06x05x02 row is used.
                            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                                If NDec(.Item("TokureiHoKasan")) <> 0 OrElse NDec(.Item("TokureiHouKojoGaku")) <> 0 Then
                                    ' Copies the raw cell value, without passing it through NDec
                                    ' as the other assignments do.
                                    .Item("ShunyuShihonkin") = .Item("TokureiShihonkintoGaku")
                                Else
                                    .Item("ShunyuShihonkin") =
                                    NDec(ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(
                                    Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()("ShihonKimatsuTotal"))
                                End If
                            Else
                                If NDec(.Item("TokureiHoKasan")) <> 0 OrElse NDec(.Item("TokureiHouKojoGaku")) <> 0 Then
                                    .Item("ShunyuShihonkin") = .Item("TokureiShihonkintoGaku")
                                Else
                                    .Item("ShunyuShihonkin") =
                                    NDec(ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(
                                    Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()("ShihonKimatsuTotal"))
                                End If
                            End If
                        End If
                        ' ShunyuShihonkin is split in proportion to ShunyuOtherKimatsuJigyosha
                        ' over ShunyuKimatsuJigyoshaTotal, and the result goes through
                        ' Math.RoundDown with 0 digits. A zero total gives 0 and avoids a division
                        ' by zero. For example, 900,000 × 40 / 120 = 300,000.
                        If NDec(.Item("ShunyuKimatsuJigyoshaTotal")) = 0 Then
                            .Item("ShunyuOtherShihonkin") = 0
                        Else
                            .Item("ShunyuOtherShihonkin") = Math.RoundDown(
                                NDec(.Item("ShunyuShihonkin")) *
                                NDec(.Item("ShunyuOtherKimatsuJigyosha")) /
                                NDec(.Item("ShunyuKimatsuJigyoshaTotal")), 0)
                        End If
                    Else
                        'ロ　併合対象法人が外国法人である場合
                        ''２　保有特定子会社における資本金の額の計算
                        '保有特定子会社については上記1と同様である（（１）（５）参照）。
                        If NBool(.Item("ShunyuShihonkinKbn")) = False Then
                            ' On the foreign path, ShunyuShihonkin is reset only when
                            ' ShunyuShihonkinKbn is false, the same flag test as the domestic
                            ' path. Every other Tokurei and Shunyu column written by Calc1 is
                            ' zeroed.
                            .Item("ShunyuShihonkin") = 0D
                        End If
                        .Item("ShunyuOtherShihonkin") = 0D
                        .Item("TokureiShihonkinEtc") = 0D
                        .Item("TokureiSashihikiGaku") = 0D
                        .Item("TokureiShihonkinGaku") = 0D
                        .Item("TokureiShihonJunbikinGaku") = 0D
                        .Item("TokureiKariTotal") = 0D
                        .Item("TokureiShihonkintoGaku") = 0D
                    End If
                End With
                ' This runs after both branches. When the basic info is "1" but DenkiKyokyuGyoKbn
                ' is not set, it overwrites the Shunyu values just computed with DBNull and resets
                ' ShunyuShihonkinKbn to False.
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" AndAlso Not NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                    ds.Tables("M_HtsC06x05x02x03").Rows(0)("ShunyuShihonkin") = DBNull.Value
                    ds.Tables("M_HtsC06x05x02x03").Rows(0)("ShunyuShihonkinKbn") = False
                    ds.Tables("M_HtsC06x05x02x03").Rows(0)("ShunyuOtherShihonkin") = DBNull.Value
                    ds.Tables("M_HtsC06x05x02x03").Rows(0)("ShunyuOtherKimatsuJigyosha") = DBNull.Value
                    ds.Tables("M_HtsC06x05x02x03").Rows(0)("ShunyuKimatsuJigyoshaTotal") = DBNull.Value
                End If
            End If
            Return ds
        End Function

        ''' <summary>
        ''' Only delegates to Calc2_KaiseiGo and returns its DataSet.
        ''' </summary>
        Public Function Calc2(UserContext As UserContextData, ds As DataSet) As DataSet
            ds = Calc2_KaiseiGo(UserContext, ds)
            Return ds
        End Function
        Public Function Calc2_KaiseiGo(UserContext As UserContextData, ds As DataSet) As DataSet
            If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiSeisanIgaiKbn")) Then
                With ds.Tables("M_HtsC06x05x02x03").Rows(0)
                    ' Uses the same branch test as Calc1_KaiseiGo, so the two stages agree on
                    ' domestic versus foreign. And evaluates both operands here where Calc1 uses
                    ' AndAlso, but the outcome is identical.
                    If NDec(.Item("ForeignJigyoKimatsuJugyosha")) = 0 And NDec(.Item("ForeignJigyoKimatsuJugyoshaTotal")) = 0 Then
                        '株式保有特定子会社が内国法人の計算
                        ds = NaikokuHojin_KaiseiGo(ds)
                    Else
                        '株式保有特定子会社が外国法人の計算
                        ds = GaikokuHojin_KaiseiGo(ds)
                    End If
                End With
            End If
            Return ds
        End Function

        ''' <summary>
        ''' （４）保有特定子会社における税務上の処理
        ''' (3)特定関連法人、特定関連外国法人等である連結子法人における税務上の処理
        ''' （ⅰ）その法人が内国法人である場合
        ''' イ　併合対象法人が内国法人である場合
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function NaikokuHojin_KaiseiGo(ds As DataSet) As DataSet
            'C06x05x02x03計算ロジック（株式保有特定子会社が内国法人の計算）
            Dim foreignFlg As Boolean
            ' Row 0 of M_HtsC06x05x02x03 is both the input and the output of every step below.
            Dim C06x05x02x03Rows As DataRow = ds.Tables("M_HtsC06x05x02x03").Rows(0)

            '事業年度終了日を示点とする算定課税事業年度が内国法人である連結子法人の計算

            '　　・連結所得等情報集計要素
            '　　・外国税額控除要素
            With C06x05x02x03Rows
                ' The Foreign columns are zeroed first, so that values from an earlier
                ' foreign-path run do not linger once the domestic path applies.
                ' GaikokuHojin_KaiseiGo zeroes the domestic columns in the same way.
                .Item("ForeignAmbunShihonkin") = 0D
                .Item("ForeignJigyoKojoGaku") = 0D
                .Item("ForeignSashihikiGaku") = 0D
                .Item("ForeignHikazeiJigyoKojoGaku") = 0D
                .Item("ForeignKojoTotal") = 0D

                'ハ　その併合対象法人（４(3)(3)（※2）に掲げる国外関連法人は除く）が連結子法人である場合
                Dim c06x05x02x02Rows As DataRow
                Dim c06x05x02x01Rows As DataRow

                ' Both variables read M_HtsC06x05x02x02. c06x05x02x02Rows holds its "0" row and
                ' c06x05x02x01Rows holds its "1" row. The later branches use c06x05x02x01Rows only
                ' under the "1"-with-DenkiKyokyuGyoKbn condition.
                c06x05x02x02Rows = ds.Tables("M_HtsC06x05x02x02").AsEnumerable().Where(
                        Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()

                c06x05x02x01Rows = ds.Tables("M_HtsC06x05x02x02").AsEnumerable().Where(
                        Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()

                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                    ' The apportioned capital is the ShihonkinTsukiwari column of the selected
                    ' M_HtsC06x05x02 row.
                    .Item("TokuteiAmbunShihonkin") = NDec(ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(
                    Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()("ShihonkinTsukiwari"))
                Else
                    .Item("TokuteiAmbunShihonkin") = NDec(ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(
                    Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()("ShihonkinTsukiwari"))
                End If

                ' Copied from the first row of M_HtsC06x05x02x04, which CalcControl fills just
                ' before calling Calc2.
                .Item("TokuteiKogaishaKabushikiKojoGaku") = NDec(ds.Tables("M_HtsC06x05x02x04").Rows(0)("TokuteiKabuChoboKojoGaku"))


                '　「③知特計算要素」から親法人株式控除額を控除した残額をいう。

                '２（１）（ⅱ）ホ Ｋ54欄の数値と一致する 　（コン計Ｅ21＋Ｅ22）
                .Item("SashihikiGaku") = NDec(.Item("TokuteiAmbunShihonkin")) -
                    NDec(.Item("TokuteiKogaishaKabushikiKojoGaku"))

                ' Floored at zero. This value is the base for both the foreign-business deduction
                ' and the non-taxable deduction.
                If NDec(.Item("SashihikiGaku")) < 0 Then
                    .Item("SashihikiGaku") = 0D
                End If



                ' The rate is the domestic share of FukakachiGaku as a percentage. Math.Divide
                ' uses 10 as its third argument, the quotient is multiplied by 100, and the result
                ' goes through Math.RoundDown with 0 digits. For example, with FukakachiGaku
                ' 800,000 and ForeignFukakachiGaku 200,000, 600,000 / 800,000 = 0.75, giving 75.
                ' The rate is 0 when ForeignCalcMethodKbn is "1" or FukakachiGaku is zero.
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                    If NStr(c06x05x02x01Rows("ForeignCalcMethodKbn")).Equals("1") Then
                        .Item("TokuteiFukakachiRate") = 0D
                    Else
                        If NDec(c06x05x02x01Rows("FukakachiGaku")) = 0 Then
                            .Item("TokuteiFukakachiRate") = 0D
                        Else
                            'コン計B04x03-B04x04関連）
                            .Item("TokuteiFukakachiRate") = Math.RoundDown(
                                Math.Divide(NDec(c06x05x02x01Rows("FukakachiGaku")) - NDec(c06x05x02x01Rows("ForeignFukakachiGaku")),
                                NDec(c06x05x02x01Rows("FukakachiGaku")), 10) * 100, 0)
                        End If
                    End If
                Else
                    If NStr(c06x05x02x02Rows("ForeignCalcMethodKbn")).Equals("1") Then
                        .Item("TokuteiFukakachiRate") = 0D
                    Else
                        If NDec(c06x05x02x02Rows("FukakachiGaku")) = 0 Then
                            .Item("TokuteiFukakachiRate") = 0D
                        Else
                            'コン計B04x03-B04x04関連）
                            .Item("TokuteiFukakachiRate") = Math.RoundDown(
                                Math.Divide(NDec(c06x05x02x02Rows("FukakachiGaku")) - NDec(c06x05x02x02Rows("ForeignFukakachiGaku")),
                                NDec(c06x05x02x02Rows("FukakachiGaku")), 10) * 100, 0)
                        End If
                    End If
                End If

                ' foreignFlg becomes true only when three conditions all hold: the domestic
                ' value-added part is positive, the foreign part is positive, and the rate is at
                ' least 50. With 800,000 and 200,000 the rate is 75, so the flag is set. If
                ' ForeignFukakachiGaku were 0, it would stay false.
                foreignFlg = False
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                    If 0 < NDec(c06x05x02x01Rows("FukakachiGaku")) - NDec(c06x05x02x01Rows("ForeignFukakachiGaku")) AndAlso
                     0 < NDec(c06x05x02x01Rows("ForeignFukakachiGaku")) AndAlso
                     50 <= NDec(.Item("TokuteiFukakachiRate")) Then
                        foreignFlg = True
                    End If
                Else
                    If 0 < NDec(c06x05x02x02Rows("FukakachiGaku")) - NDec(c06x05x02x02Rows("ForeignFukakachiGaku")) AndAlso
                     0 < NDec(c06x05x02x02Rows("ForeignFukakachiGaku")) AndAlso
                     50 <= NDec(.Item("TokuteiFukakachiRate")) Then
                        foreignFlg = True
                    End If
                End If

                ' Two ways to apportion SashihikiGaku to foreign business. When foreignFlg is set
                ' or ForeignCalcMethodKbn is "1", the share is ForeignFukakachiGaku over
                ' FukakachiGaku; otherwise it is ForeignKimatsuJugyosha over
                ' ForeignKimatsuJugyoshaTotal. A zero denominator gives 0. For example, 1,000,000
                ' × 200,000 / 800,000 = 250,000, and 1,000,000 × 30 / 120 = 250,000.
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                    If foreignFlg = True OrElse NStr(c06x05x02x01Rows("ForeignCalcMethodKbn")).Equals("1") Then
                        'コン計B04x03-B04x04関連）
                        If NDec(c06x05x02x01Rows("FukakachiGaku")) = 0 Then
                            .Item("TokuteiForeignJigyoKojoGaku") = 0D
                        Else
                            .Item("TokuteiForeignJigyoKojoGaku") = Math.RoundDown(
                                NDec(.Item("SashihikiGaku")) * NDec(c06x05x02x01Rows("ForeignFukakachiGaku")) /
                                NDec(c06x05x02x01Rows("FukakachiGaku")), 0)
                        End If
                    Else
                        If NDec(c06x05x02x01Rows("ForeignKimatsuJugyoshaTotal")) = 0 Then
                            .Item("TokuteiForeignJigyoKojoGaku") = 0D
                        Else
                            .Item("TokuteiForeignJigyoKojoGaku") = Math.RoundDown(
                                NDec(.Item("SashihikiGaku")) * NDec(c06x05x02x01Rows("ForeignKimatsuJugyosha")) /
                                NDec(c06x05x02x01Rows("ForeignKimatsuJugyoshaTotal")), 0)
                        End If
                    End If
                Else
                    If foreignFlg = True OrElse NStr(c06x05x02x02Rows("ForeignCalcMethodKbn")).Equals("1") Then
                        ''コン計B04x03-B04x04関連）
                        If NDec(c06x05x02x02Rows("FukakachiGaku")) = 0 Then
                            .Item("TokuteiForeignJigyoKojoGaku") = 0D
                        Else
                            .Item("TokuteiForeignJigyoKojoGaku") = Math.RoundDown(
                                NDec(.Item("SashihikiGaku")) * NDec(c06x05x02x02Rows("ForeignFukakachiGaku")) /
                                NDec(c06x05x02x02Rows("FukakachiGaku")), 0)
                        End If
                    Else
                        If NDec(c06x05x02x02Rows("ForeignKimatsuJugyoshaTotal")) = 0 Then
                            .Item("TokuteiForeignJigyoKojoGaku") = 0D
                        Else
                            '外国税額計算の”算定対象事業年度の終り”から変更
                            .Item("TokuteiForeignJigyoKojoGaku") = Math.RoundDown(
                                NDec(.Item("SashihikiGaku")) * NDec(c06x05x02x02Rows("ForeignKimatsuJugyosha")) /
                                NDec(c06x05x02x02Rows("ForeignKimatsuJugyoshaTotal")), 0)
                        End If
                    End If
                End If

                ' What remains after the foreign deduction. It is the base for HikazeiKojoGaku
                ' below.
                .Item("ReSashihikiGaku") = NDec(.Item("SashihikiGaku")) -
                    NDec(.Item("TokuteiForeignJigyoKojoGaku"))

                ' The guard tests the denominator HikazeiKimatsuJugyosha. For example, 750,000 ×
                ' 10 / 50 = 150,000 before Math.RoundDown with 0 digits.
                If NDec(.Item("HikazeiKimatsuJugyosha")) = 0 Then
                    .Item("HikazeiKojoGaku") = 0D
                Else
                    .Item("HikazeiKojoGaku") = Math.RoundDown(NDec(.Item("ReSashihikiGaku")) *
                                                                    NDec(.Item("HikazeiJigyoKimatsuJugyosha")) /
                        NDec(.Item("HikazeiKimatsuJugyosha")), 0)
                End If

                ' If either part of the stored rate is zero, the code falls back to the ratio
                ' TokureiChoboGaku over TokureiShisanGaku, giving 0 when TokureiShisanGaku is
                ' zero. Otherwise it uses TokureiKojoRateBunshi over TokureiKojoRateBunbo. Both
                ' ways multiply TokureiAmbunShihonkin, which this class reads but never computes
                ' on the domestic path. For example, 600,000 × 1 / 3 = 200,000.
                If NInt(.Item("TokureiKojoRateBunshi")) = 0 OrElse NInt(.Item("TokureiKojoRateBunbo")) = 0 Then
                    If NDec(.Item("TokureiShisanGaku")) = 0 Then
                        .Item("TokureiKojoGaku") = 0D
                    Else
                        .Item("TokureiKojoGaku") = Math.RoundDown(Math.Divide(NDec(.Item("TokureiAmbunShihonkin")) *
                                                                NDec(.Item("TokureiChoboGaku")),
                                                                NDec(.Item("TokureiShisanGaku")), 10), 0)
                    End If
                Else
                    .Item("TokureiKojoGaku") = Math.RoundDown(Math.Divide(NDec(.Item("TokureiAmbunShihonkin")) *
                                                                NInt(.Item("TokureiKojoRateBunshi")),
                                                                NInt(.Item("TokureiKojoRateBunbo")), 10), 0)
                End If

                ' Copies TokureiKojoGaku unchanged.
                .Item("KazeiStandardTokureiKojoGaku") = NDec(.Item("TokureiKojoGaku"))

                ' Adds the four deductions. With the example figures, 0 + 250,000 + 150,000 +
                ' 200,000 = 600,000 when the subsidiary-share deduction is zero.
                .Item("KojoTotal") = NDec(.Item("TokuteiKogaishaKabushikiKojoGaku")) +
                    NDec(.Item("TokuteiForeignJigyoKojoGaku")) +
                    NDec(.Item("HikazeiKojoGaku")) +
                    NDec(.Item("KazeiStandardTokureiKojoGaku"))
            End With
            Return ds
        End Function

        ''' <summary>
        ''' Zeroes every domestic-path column, including the Tokurei inputs TokureiAmbunShihonkin
        ''' and TokureiKojoGaku, then computes the Foreign columns.
        ''' </summary>
        Private Function GaikokuHojin_KaiseiGo(ds As DataSet) As DataSet
            'C06x05x02x03計算ロジック（株式保有特定子会社が外国法人の計算）
            Dim C06x05x02x03Rows As DataRow = ds.Tables("M_HtsC06x05x02x03").Rows(0)

            With C06x05x02x03Rows
                .Item("TokuteiAmbunShihonkin") = 0D
                .Item("TokuteiKogaishaKabushikiKojoGaku") = 0D
                .Item("SashihikiGaku") = 0D
                .Item("TokuteiForeignJigyoKojoGaku") = 0D
                .Item("ReSashihikiGaku") = 0D
                .Item("HikazeiKojoGaku") = 0D
                .Item("KazeiStandardTokureiKojoGaku") = 0D
                .Item("KojoTotal") = 0D
                .Item("TokuteiFukakachiRate") = 0D
                .Item("TokureiAmbunShihonkin") = 0D
                .Item("TokureiKojoGaku") = 0D


                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                    ' Uses the same row selection and the same ShihonkinTsukiwari column as the
                    ' domestic path's TokuteiAmbunShihonkin.
                    .Item("ForeignAmbunShihonkin") = NDec(ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(
                    Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()("ShihonkinTsukiwari"))
                Else
                    .Item("ForeignAmbunShihonkin") = NDec(ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(
                    Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()("ShihonkinTsukiwari"))
                End If

                ' Apportions by ForeignJigyoKimatsuJugyosha over its total. A zero total gives 0,
                ' but the Calc2 branch test means that on this path the count or the total is
                ' nonzero. For example, 600,000 × 20 / 80 = 150,000.
                If NDec(.Item("ForeignJigyoKimatsuJugyoshaTotal")) = 0 Then
                    .Item("ForeignJigyoKojoGaku") = 0D
                Else
                    .Item("ForeignJigyoKojoGaku") = Math.RoundDown(
                        NDec(.Item("ForeignAmbunShihonkin")) *
                        NDec(.Item("ForeignJigyoKimatsuJugyosha")) /
                        NDec(.Item("ForeignJigyoKimatsuJugyoshaTotal")), 0)
                End If

                ' There is no floor here, unlike SashihikiGaku on the domestic path. The
                ' difference is the base for the non-taxable share below.
                .Item("ForeignSashihikiGaku") = NDec(.Item("ForeignAmbunShihonkin")) - NDec(.Item("ForeignJigyoKojoGaku"))

                ' The guard tests the denominator ForeignKokunaiJigyoKimatsuJugyosha, while the
                ' numerator is ForeignKokunaiHikazeiJigyoKimatsuJugyosha. For example, 450,000 × 5
                ' / 30 = 75,000.
                If NDec(.Item("ForeignKokunaiJigyoKimatsuJugyosha")) = 0 Then
                    .Item("ForeignHikazeiJigyoKojoGaku") = 0D
                Else
                    .Item("ForeignHikazeiJigyoKojoGaku") = Math.RoundDown(
                        NDec(.Item("ForeignSashihikiGaku")) * NDec(.Item("ForeignKokunaiHikazeiJigyoKimatsuJugyosha")) /
                        NDec(.Item("ForeignKokunaiJigyoKimatsuJugyosha")), 0)
                End If

                ' Sums the two foreign-path deductions. With the example figures, 150,000 + 75,000
                ' = 225,000.
                .Item("ForeignKojoTotal") = NDec(.Item("ForeignJigyoKojoGaku")) + NDec(.Item("ForeignHikazeiJigyoKojoGaku"))
            End With

            Return ds
        End Function
    End Class

End Namespace
