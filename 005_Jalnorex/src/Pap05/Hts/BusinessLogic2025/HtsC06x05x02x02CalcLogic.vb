' Fills the calculated columns of table M_HtsC06x05x02x02 in a DataSet. Calc handles the row whose
' JigyoYoshikiKbn is "0" and Calc_3go handles the row whose JigyoYoshikiKbn is "1". CalcControl
' first runs a fixed chain of other calc logics, each taking the DataSet and returning the one the
' next step uses. It then runs these two methods, which copy totals from the M_HtsC06x05,
' M_HtsC06x05x03, M_HtsC06x05x04 and M_HtsC06x05x05 tables. CalcBeppyo runs a shorter chain and
' reads the M_HtsC06x05 and M_HtsC06x05x03 totals as they already stand. Flags in the first
' M_HtsBasicInfo row decide whether each target row is cleared through CalcC06x05x02x02_Clear,
' recomputed, or left untouched.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' Holds no fields, so every value passes between methods only through the DataSet that each
    ''' public method takes and returns.
    ''' </summary>
    <Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("10.1.0")> _
    Public Class HtsC06x05x02x02CalcLogic
        Inherits Jalnorex.Pap05.Framework.BusinessLogic.BusinessLogicBase

#Region "Method"

        ''' <summary>
        ''' データセットの値を計算してセット
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Runs the whole chain in a fixed order, and each returned DataSet replaces ds, so
            ' every later step reads what the earlier ones wrote. Calc and Calc_3go must come last
            ' because they copy totals out of tables that this chain fills.
            Dim HtsChihoBasicCalcLogic As New HtsChihoBasicCalcLogic

            ' 【中立地方税課税要件申告事業年度別】基本事項タブの計算処理を実行
            ds = HtsChihoBasicCalcLogic.Calc1(UserContext, ds)

            ' HtsC06x05CalcLogic runs in two passes: Calc1/Calc1_3go now and Calc2/Calc2_3go after
            ' the HtsC06x09CalcLogic step, so the second pass sees whatever that step put into ds.
            Dim HtsC06x05CalcLogic As New HtsC06x05CalcLogic

            ' 退職年金等積立金に関わる法人税相当額の損金不算入額の計算Logicを実行(1度目)
            ds = HtsC06x05CalcLogic.Calc1(UserContext, ds)

            ' 別表６(五)(3号)計算処理を実行
            ds = HtsC06x05CalcLogic.Calc1_3go(UserContext, ds)

            '【中立地方税課税要件申告・所得の分割に関する明細書】の計算
            '別表６(九)３号
            Dim HtsC06x09CalcLogic As New HtsC06x09CalcLogic
            ' As with every logic in this chain, the plain method runs before its _3go counterpart
            ' on the same instance.
            ds = HtsC06x09CalcLogic.Calc(UserContext, ds)
            ds = HtsC06x09CalcLogic.Calc_3go(UserContext, ds)

            ' 退職年金等積立金に関わる法人税相当額の損金不算入額の計算Logicを実行(2度目)
            ds = HtsC06x05CalcLogic.Calc2(UserContext, ds)

            ' 別表６(五)(3号)計算処理を実行
            ds = HtsC06x05CalcLogic.Calc2_3go(UserContext, ds)

            ' Calc later reads HoshuKyuyoTotal from table M_HtsC06x05x03, so this step has to run
            ' before it.
            Dim HtsC06x05x03CalcLogic As New HtsC06x05x03CalcLogic

            ' ２　退職年金，退職一時金（保全費用等及び準備金をも含む。）の規定に基づいて事業所等に積み立てていた場合合計表計算処理を実行
            ds = HtsC06x05x03CalcLogic.Calc(UserContext, ds)

            ' ２　退職年金，退職一時金（保全費用等及び準備金をも含む。）の規定に基づいて事業所等に積み立てていた場合合計表（３号）計算処理を実行
            ds = HtsC06x05x03CalcLogic.Calc_3go(UserContext, ds)

            ' Calc later reads SashihikiRishiTotal from table M_HtsC06x05x04, so this step has to
            ' run before it.
            Dim HtsC06x05x04CalcLogic As New HtsC06x05x04CalcLogic

            ' ３　退職年金，退職一時金(保全費用等及び準備金をも含む。)の規定に基づいて積み立てていた場合合計表計算処理を実行
            ds = HtsC06x05x04CalcLogic.Calc(UserContext, ds)

            ' ３　退職年金，退職一時金(保全費用等及び準備金をも含む。)の規定に基づいて積み立てていた場合合計表（３号）計算処理を実行
            ds = HtsC06x05x04CalcLogic.Calc_3go(UserContext, ds)

            ' Calc later reads SashihikiChinshakuTotal from table M_HtsC06x05x05, so this step has
            ' to run before it.
            Dim HtsC06x05x05CalcLogic As New HtsC06x05x05CalcLogic

            ' ３　退職年金，退職一時金(保全費用等及び準備金をも含む。)の規定に基づいて積み立てていた場合合計表計算処理を実行
            ds = HtsC06x05x05CalcLogic.Calc(UserContext, ds)

            ' ３　退職年金，退職一時金(保全費用等及び準備金をも含む。)の規定に基づいて積み立てていた場合合計表（３号）計算処理を実行
            ds = HtsC06x05x05CalcLogic.Calc_3go(UserContext, ds)

            '【中立地方税課税要件申告】
            ds = Calc(UserContext, ds)

            ' Calc and Calc_3go each write only their own row of M_HtsC06x05x02x02 and read other
            ' tables, so neither depends on the other's output.
            ds = Calc_3go(UserContext, ds)

            ' Returns the DataSet produced by the last step of the chain.
            Return ds

        End Function

        ''' <summary>
        ''' データセットの値を計算してセット（帳票用）
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Skips the basic-info, M_HtsC06x05, M_HtsC06x09 and M_HtsC06x05x03 steps. The
            ' KariTotal, ForeignKizokuShotoku and HoshuKyuyoTotal values that Calc and Calc_3go
            ' read must therefore already be present in ds when this is called.
            Dim HtsC06x05x04CalcLogic As New HtsC06x05x04CalcLogic

            ' ３　退職年金，退職一時金(保全費用等及び準備金をも含む。)の規定に基づいて積み立てていた場合合計表計算処理を実行
            ds = HtsC06x05x04CalcLogic.Calc(UserContext, ds)

            ' ３　退職年金，退職一時金(保全費用等及び準備金をも含む。)の規定に基づいて積み立てていた場合合計表（３号）計算処理を実行
            ds = HtsC06x05x04CalcLogic.Calc_3go(UserContext, ds)

            ' The rent totals must be refreshed here before Calc copies SashihikiChinshakuTotal,
            ' just as in CalcControl.
            Dim HtsC06x05x05CalcLogic As New HtsC06x05x05CalcLogic

            ' ３　退職年金，退職一時金(保全費用等及び準備金をも含む。)の規定に基づいて積み立てていた場合合計表計算処理を実行
            ds = HtsC06x05x05CalcLogic.Calc(UserContext, ds)

            ' ３　退職年金，退職一時金(保全費用等及び準備金をも含む。)の規定に基づいて積み立てていた場合合計表（３号）計算処理を実行
            ds = HtsC06x05x05CalcLogic.Calc_3go(UserContext, ds)

            '【中立地方税課税要件申告】
            ds = Calc(UserContext, ds)

            ds = Calc_3go(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' データセットの値を計算
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As DataSet

            ' Works on the M_HtsC06x05x02x02 row whose JigyoYoshikiKbn is "0"; that row and a
            ' first M_HtsBasicInfo row must exist, since both are used without a check. If
            ' DenkiKyokyuGyoKbn is True the row is cleared. Otherwise the row is recomputed only
            ' when GaikeiKazeiKbn is True. When both flags are False nothing is written and
            ' earlier values stay.
            Dim Row As DataRow = (From r As DataRow In ds.Tables("M_HtsC06x05x02x02") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "0").FirstOrDefault

            'UI表示区分 = "非表示" の場合、処理を実行しない
            If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) = True Then
                ' Clearing also resets the three Foreign*Kbn flags to False, so the next computing
                ' run recalculates those Foreign amounts instead of keeping them.
                CalcC06x05x02x02_Clear(Row)
            ElseIf NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) = True Then

                '------------------------------------------
                'フォームに表示している項目の計算
                '------------------------------------------
                '①等の「計」欄
                Row.Item("FukakachiHoshuKyuyoGaku") = NullReplace.NDec((From r As DataRow In ds.Tables("M_HtsC06x05x03") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "0").FirstOrDefault.Item("HoshuKyuyoTotal"))
                ' Each source table is also matched on JigyoYoshikiKbn "0", and a matching row
                ' must exist in each one, because the FirstOrDefault result is dereferenced
                ' directly.
                Row.Item("FukakachiJunShiharaiRishiGaku") = NullReplace.NDec((From r As DataRow In ds.Tables("M_HtsC06x05x04") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "0").FirstOrDefault.Item("SashihikiRishiTotal"))
                Row.Item("FukakachiJunShiharaiChinshakuGaku") = NullReplace.NDec((From r As DataRow In ds.Tables("M_HtsC06x05x05") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "0").FirstOrDefault.Item("SashihikiChinshakuTotal"))
                Row.Item("FukakachiTannendoSonekiGaku") = NullReplace.NDec((From r As DataRow In ds.Tables("M_HtsC06x05") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "0").FirstOrDefault.Item("KariTotal"))
                ' Only the two net payment amounts are floored at zero before summing; the pay
                ' total and KariTotal enter as they are, even when negative. Example: 1000 + (-200
                ' → 0) + 300 + 500 = 1600.
                Row.Item("FukakachiGaku") = NullReplace.NDec(Row.Item("FukakachiHoshuKyuyoGaku")) + If(NullReplace.NDec(Row.Item("FukakachiJunShiharaiRishiGaku")) < 0, 0, NullReplace.NDec(Row.Item("FukakachiJunShiharaiRishiGaku"))) + If(NullReplace.NDec(Row.Item("FukakachiJunShiharaiChinshakuGaku")) < 0, 0, NullReplace.NDec(Row.Item("FukakachiJunShiharaiChinshakuGaku"))) + NullReplace.NDec(Row.Item("FukakachiTannendoSonekiGaku"))
                '②の「うち外国法人の事業年度終了の日において国内に有する事務所、事業所その他これらに準ずるものに係る国内源泉所得の金額又は収入金額」
                Row.Item("ForeignTannendoSonekiGaku") = Math.RoundDown(NullReplace.NDec((From r As DataRow In ds.Tables("M_HtsC06x05") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "0").FirstOrDefault.Item("ForeignKizokuShotoku")), 0)
                ' A zero head-count total means no apportioning. Each Foreign amount whose Kbn
                ' flag is False is reset to 0, while one whose flag is True keeps its stored
                ' value. This branch also keeps the division below from running with a zero
                ' divisor.
                If NullReplace.NDec(Row.Item("ForeignKimatsuJugyoshaTotal")) = 0 Then
                    '②の「期末の使用人の数」の合計が0の場合、該当項目のデータすべてを削除する
                    If NullReplace.NBool(Row.Item("ForeignHoshuKyuyoGakuKbn")) = False Then Row.Item("ForeignHoshuKyuyoGaku") = 0D
                    If NullReplace.NBool(Row.Item("ForeignJunShiharaiRishiGakuKbn")) = False Then Row.Item("ForeignJunShiharaiRishiGaku") = 0D
                    If NullReplace.NBool(Row.Item("ForeignJunShiharaiChinshakuGakuKbn")) = False Then Row.Item("ForeignJunShiharaiChinshakuGaku") = 0D
                Else
                    '②の「期末の使用人の数」の合計が0以外の場合、他と同様に計算してセット
                    If NullReplace.NBool(Row.Item("ForeignHoshuKyuyoGakuKbn")) = False Then _
                        Row.Item("ForeignHoshuKyuyoGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(Row.Item("FukakachiHoshuKyuyoGaku")) * NullReplace.NDec(Row.Item("ForeignKimatsuJugyosha")), NullReplace.NDec(Row.Item("ForeignKimatsuJugyoshaTotal")), 10), 0)
                    ' Like the pay line above, each Foreign amount is the matching Fukakachi
                    ' amount times ForeignKimatsuJugyosha over ForeignKimatsuJugyoshaTotal. It
                    ' goes through Math.Divide with 10 as its last argument, then Math.RoundDown
                    ' to 0 digits. Example: 1000 × 3 / 4 = 750. A True Kbn flag skips the line and
                    ' keeps the stored value.
                    If NullReplace.NBool(Row.Item("ForeignJunShiharaiRishiGakuKbn")) = False Then _
                        Row.Item("ForeignJunShiharaiRishiGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(Row.Item("FukakachiJunShiharaiRishiGaku")) * NullReplace.NDec(Row.Item("ForeignKimatsuJugyosha")), NullReplace.NDec(Row.Item("ForeignKimatsuJugyoshaTotal")), 10), 0)
                    ' These apportioned net amounts come from the unfloored Fukakachi values, so
                    ' they can be negative; the 「計」 step below floors them only for its own sum.
                    If NullReplace.NBool(Row.Item("ForeignJunShiharaiChinshakuGakuKbn")) = False Then _
                        Row.Item("ForeignJunShiharaiChinshakuGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(Row.Item("FukakachiJunShiharaiChinshakuGaku")) * NullReplace.NDec(Row.Item("ForeignKimatsuJugyosha")), NullReplace.NDec(Row.Item("ForeignKimatsuJugyoshaTotal")), 10), 0)
                End If
                '②の「計」欄
                Dim ForeignJunShiharai1 As Decimal = NullReplace.NDec(Row.Item("ForeignJunShiharaiRishiGaku"))
                ' Negatives are floored only in these local copies. The row keeps any negative
                ' Foreign value, and the subtractions further down use that stored value.
                Dim ForeignJunShiharai2 As Decimal = NullReplace.NDec(Row.Item("ForeignJunShiharaiChinshakuGaku"))
                If ForeignJunShiharai1 < 0 Then ForeignJunShiharai1 = 0
                If ForeignJunShiharai2 < 0 Then ForeignJunShiharai2 = 0
                ' Example: 750 + 0 + 150 + 400 = 1300, with a negative interest share counting as
                ' 0.
                Row.Item("ForeignFukakachiGaku") = NullReplace.NDec(Row.Item("ForeignHoshuKyuyoGaku")) + ForeignJunShiharai1 + ForeignJunShiharai2 + NullReplace.NDec(Row.Item("ForeignTannendoSonekiGaku"))
                '③の「又は所得に応ずる割合」
                If NullReplace.NDec(Row.Item("SeisanShunyuGaku")) = 0 Then
                    '③の「又は所得に応ずる割合」の計算に必要とする項目の内いずれかがとれなかったら３項目すべて表示しない
                    Row.Item("SanteiHoshuKyuyoPercentGaku") = 0
                    ' SeisanShunyuGaku would be the divisor below, so when it is zero all three
                    ' ratio amounts are set to 0 instead of dividing.
                    Row.Item("SanteiJunShiharaiRishPercentiGaku") = 0
                    Row.Item("SanteiJunShiharaiChinshakuPercentGaku") = 0
                Else
                    ' Each ratio amount is its Santei amount times KazeiStandardKobutsuGaku,
                    ' divided by SeisanShunyuGaku using plain decimal division, then passed
                    ' through Math.RoundDown to 0 digits. Example: 600 × 200 / 400 = 300. No later
                    ' line of this method reads these three values.
                    Row.Item("SanteiHoshuKyuyoPercentGaku") = Math.RoundDown(NullReplace.NDec(Row.Item("SanteiHoshuKyuyoGaku")) * NullReplace.NDec(Row.Item("KazeiStandardKobutsuGaku")) / NullReplace.NDec(Row.Item("SeisanShunyuGaku")), 0)
                    Row.Item("SanteiJunShiharaiRishPercentiGaku") = Math.RoundDown(NullReplace.NDec(Row.Item("SanteiJunShiharaiRishiGaku")) * NullReplace.NDec(Row.Item("KazeiStandardKobutsuGaku")) / NullReplace.NDec(Row.Item("SeisanShunyuGaku")), 0)
                    Row.Item("SanteiJunShiharaiChinshakuPercentGaku") = Math.RoundDown(NullReplace.NDec(Row.Item("SanteiJunShiharaiChinshakuGaku")) * NullReplace.NDec(Row.Item("KazeiStandardKobutsuGaku")) / NullReplace.NDec(Row.Item("SeisanShunyuGaku")), 0)
                End If

                '------------------------------------------
                'カラム項目の計算
                '------------------------------------------
                Row.Item("HikazeiHoshuKyuyoTotal") = NullReplace.NDec(Row.Item("HikazeiRingyoHoshuKyuyoGaku")) + NullReplace.NDec(Row.Item("HikazeiKobutsuHoshuKyuyoGaku")) + NullReplace.NDec(Row.Item("HikazeiNogyoHoshuKyuyoGaku"))
                ' The three Hikazei totals are each the sum of three Hikazei columns, and they
                ' must be set before the subtractions that follow read them.
                Row.Item("HikazeiJunShiharaiRishiTotal") = NullReplace.NDec(Row.Item("HikazeiRingyoJunShiharaiRishiGaku")) + NullReplace.NDec(Row.Item("HikazeiKobutsuJunShiharaiRishiGaku")) + NullReplace.NDec(Row.Item("HikazeiNogyoJunShiharaiRishiGaku"))
                Row.Item("HikazeiJunShiharaiChinshakuTotal") = NullReplace.NDec(Row.Item("HikazeiRingyoJunShiharaiChinshakuGaku")) + NullReplace.NDec(Row.Item("HikazeiKobutsuJunShiharaiChinshakuGaku")) + NullReplace.NDec(Row.Item("HikazeiNogyoJunShiharaiChinshakuGaku"))
                ' Remaining pay amount = Fukakachi − Foreign − Hikazei total. Example: 1000 − 750
                ' − 100 = 150. Unlike the two net amounts below, this one is not floored, so it
                ' may end negative.
                Row.Item("HoshuKyuyoGaku") = NullReplace.NDec(Row.Item("FukakachiHoshuKyuyoGaku")) - NullReplace.NDec(Row.Item("ForeignHoshuKyuyoGaku")) - NullReplace.NDec(Row.Item("HikazeiHoshuKyuyoTotal"))
                Row.Item("JunShiharaiRishiGaku") = NullReplace.NDec(Row.Item("FukakachiJunShiharaiRishiGaku")) - NullReplace.NDec(Row.Item("ForeignJunShiharaiRishiGaku")) - NullReplace.NDec(Row.Item("HikazeiJunShiharaiRishiTotal"))
                ' The difference is written first, then read back and floored; e.g. 100 − 150 − 20
                ' = −70 becomes 0.
                If NullReplace.NDec(Row.Item("JunShiharaiRishiGaku")) < 0 Then Row.Item("JunShiharaiRishiGaku") = 0
                Row.Item("JunShiharaiChinshakuGaku") = NullReplace.NDec(Row.Item("FukakachiJunShiharaiChinshakuGaku")) - NullReplace.NDec(Row.Item("ForeignJunShiharaiChinshakuGaku")) - NullReplace.NDec(Row.Item("HikazeiJunShiharaiChinshakuTotal"))
                ' Same write-then-floor step for the rent amount, so both net results are never
                ' negative after a computing run.
                If NullReplace.NDec(Row.Item("JunShiharaiChinshakuGaku")) < 0 Then Row.Item("JunShiharaiChinshakuGaku") = 0

            End If

            ' The DataSet comes back with the target row changed in place, or unchanged when
            ' neither flag selected a branch.
            Return ds
        End Function

        ''' <summary>
        ''' データセットの値を計算（３号）
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Calc_3go(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As DataSet

            ' Mirrors Calc for the M_HtsC06x05x02x02 row whose JigyoYoshikiKbn is "1" and reads
            ' the "1" rows of the source tables, so any formula change must be made in both
            ' methods. The clear test differs: this row is cleared when JigyoYoshikiKbn of the
            ' first M_HtsBasicInfo row is "0", not on DenkiKyokyuGyoKbn. Otherwise it is computed
            ' only when GaikeiKazeiKbn is True.
            Dim Row As DataRow = (From r As DataRow In ds.Tables("M_HtsC06x05x02x02") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "1").FirstOrDefault

            'UI表示区分 = "非表示" の場合、処理を実行しない
            If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                ' The two methods test different fields before clearing, so Calc may still compute
                ' the "0" row while this clears the "1" row.
                CalcC06x05x02x02_Clear(Row)
            ElseIf NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) = True Then

                '------------------------------------------
                'フォームに表示している項目の計算
                '------------------------------------------
                '①等の「計」欄
                Row.Item("FukakachiHoshuKyuyoGaku") = NullReplace.NDec((From r As DataRow In ds.Tables("M_HtsC06x05x03") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "1").FirstOrDefault.Item("HoshuKyuyoTotal"))
                ' Every source lookup here uses "1", so the two target rows draw on separate
                ' totals and never mix.
                Row.Item("FukakachiJunShiharaiRishiGaku") = NullReplace.NDec((From r As DataRow In ds.Tables("M_HtsC06x05x04") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "1").FirstOrDefault.Item("SashihikiRishiTotal"))
                Row.Item("FukakachiJunShiharaiChinshakuGaku") = NullReplace.NDec((From r As DataRow In ds.Tables("M_HtsC06x05x05") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "1").FirstOrDefault.Item("SashihikiChinshakuTotal"))
                Row.Item("FukakachiTannendoSonekiGaku") = NullReplace.NDec((From r As DataRow In ds.Tables("M_HtsC06x05") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "1").FirstOrDefault.Item("KariTotal"))
                ' Same sum as in Calc, with only the two net payment amounts floored at zero.
                Row.Item("FukakachiGaku") = NullReplace.NDec(Row.Item("FukakachiHoshuKyuyoGaku")) + If(NullReplace.NDec(Row.Item("FukakachiJunShiharaiRishiGaku")) < 0, 0, NullReplace.NDec(Row.Item("FukakachiJunShiharaiRishiGaku"))) + If(NullReplace.NDec(Row.Item("FukakachiJunShiharaiChinshakuGaku")) < 0, 0, NullReplace.NDec(Row.Item("FukakachiJunShiharaiChinshakuGaku"))) + NullReplace.NDec(Row.Item("FukakachiTannendoSonekiGaku"))
                '②の「うち外国法人の事業年度終了の日において国内に有する事務所、事業所その他これらに準ずるものに係る国内源泉所得の金額又は収入金額」
                Row.Item("ForeignTannendoSonekiGaku") = Math.RoundDown(NullReplace.NDec((From r As DataRow In ds.Tables("M_HtsC06x05") Where NullReplace.NStr(r.Item("JigyoYoshikiKbn")) = "1").FirstOrDefault.Item("ForeignKizokuShotoku")), 0)
                ' Same zero-total rule as in Calc: unflagged Foreign amounts become 0 and no
                ' division runs.
                If NullReplace.NDec(Row.Item("ForeignKimatsuJugyoshaTotal")) = 0 Then
                    '②の「期末の使用人の数」の合計が0の場合、該当項目のデータすべてを削除する
                    If NullReplace.NBool(Row.Item("ForeignHoshuKyuyoGakuKbn")) = False Then Row.Item("ForeignHoshuKyuyoGaku") = 0D
                    If NullReplace.NBool(Row.Item("ForeignJunShiharaiRishiGakuKbn")) = False Then Row.Item("ForeignJunShiharaiRishiGaku") = 0D
                    If NullReplace.NBool(Row.Item("ForeignJunShiharaiChinshakuGakuKbn")) = False Then Row.Item("ForeignJunShiharaiChinshakuGaku") = 0D
                Else
                    '②の「期末の使用人の数」の合計が0以外の場合、他と同様に計算してセット
                    If NullReplace.NBool(Row.Item("ForeignHoshuKyuyoGakuKbn")) = False Then _
                        Row.Item("ForeignHoshuKyuyoGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(Row.Item("FukakachiHoshuKyuyoGaku")) * NullReplace.NDec(Row.Item("ForeignKimatsuJugyosha")), NullReplace.NDec(Row.Item("ForeignKimatsuJugyoshaTotal")), 10), 0)
                    ' Example: a FukakachiJunShiharaiRishiGaku of 500 with 2 of 5 employees gives
                    ' 500 × 2 / 5 = 200.
                    If NullReplace.NBool(Row.Item("ForeignJunShiharaiRishiGakuKbn")) = False Then _
                        Row.Item("ForeignJunShiharaiRishiGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(Row.Item("FukakachiJunShiharaiRishiGaku")) * NullReplace.NDec(Row.Item("ForeignKimatsuJugyosha")), NullReplace.NDec(Row.Item("ForeignKimatsuJugyoshaTotal")), 10), 0)
                    If NullReplace.NBool(Row.Item("ForeignJunShiharaiChinshakuGakuKbn")) = False Then _
                        Row.Item("ForeignJunShiharaiChinshakuGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(Row.Item("FukakachiJunShiharaiChinshakuGaku")) * NullReplace.NDec(Row.Item("ForeignKimatsuJugyosha")), NullReplace.NDec(Row.Item("ForeignKimatsuJugyoshaTotal")), 10), 0)
                End If
                '②の「計」欄
                Dim ForeignJunShiharai1 As Decimal = NullReplace.NDec(Row.Item("ForeignJunShiharaiRishiGaku"))
                Dim ForeignJunShiharai2 As Decimal = NullReplace.NDec(Row.Item("ForeignJunShiharaiChinshakuGaku"))
                ' As in Calc, only the local copies are floored, and the stored Foreign values
                ' keep their sign.
                If ForeignJunShiharai1 < 0 Then ForeignJunShiharai1 = 0
                If ForeignJunShiharai2 < 0 Then ForeignJunShiharai2 = 0
                ' Example: 200 + 0 + 80 + 300 = 580.
                Row.Item("ForeignFukakachiGaku") = NullReplace.NDec(Row.Item("ForeignHoshuKyuyoGaku")) + ForeignJunShiharai1 + ForeignJunShiharai2 + NullReplace.NDec(Row.Item("ForeignTannendoSonekiGaku"))
                '③の「又は所得に応ずる割合」
                If NullReplace.NDec(Row.Item("SeisanShunyuGaku")) = 0 Then
                    '③の「又は所得に応ずる割合」の計算に必要とする項目の内いずれかがとれなかったら３項目すべて表示しない
                    Row.Item("SanteiHoshuKyuyoPercentGaku") = 0
                    ' Zeroing all three together keeps the ratio items consistent when the divisor
                    ' is missing.
                    Row.Item("SanteiJunShiharaiRishPercentiGaku") = 0
                    Row.Item("SanteiJunShiharaiChinshakuPercentGaku") = 0
                Else
                    ' Example: 900 × 100 / 300 = 300.
                    Row.Item("SanteiHoshuKyuyoPercentGaku") = Math.RoundDown(NullReplace.NDec(Row.Item("SanteiHoshuKyuyoGaku")) * NullReplace.NDec(Row.Item("KazeiStandardKobutsuGaku")) / NullReplace.NDec(Row.Item("SeisanShunyuGaku")), 0)
                    Row.Item("SanteiJunShiharaiRishPercentiGaku") = Math.RoundDown(NullReplace.NDec(Row.Item("SanteiJunShiharaiRishiGaku")) * NullReplace.NDec(Row.Item("KazeiStandardKobutsuGaku")) / NullReplace.NDec(Row.Item("SeisanShunyuGaku")), 0)
                    Row.Item("SanteiJunShiharaiChinshakuPercentGaku") = Math.RoundDown(NullReplace.NDec(Row.Item("SanteiJunShiharaiChinshakuGaku")) * NullReplace.NDec(Row.Item("KazeiStandardKobutsuGaku")) / NullReplace.NDec(Row.Item("SeisanShunyuGaku")), 0)
                End If
                '------------------------------------------
                'カラム項目の計算
                '------------------------------------------
                Row.Item("HikazeiHoshuKyuyoTotal") = NullReplace.NDec(Row.Item("HikazeiRingyoHoshuKyuyoGaku")) + NullReplace.NDec(Row.Item("HikazeiKobutsuHoshuKyuyoGaku")) + NullReplace.NDec(Row.Item("HikazeiNogyoHoshuKyuyoGaku"))
                Row.Item("HikazeiJunShiharaiRishiTotal") = NullReplace.NDec(Row.Item("HikazeiRingyoJunShiharaiRishiGaku")) + NullReplace.NDec(Row.Item("HikazeiKobutsuJunShiharaiRishiGaku")) + NullReplace.NDec(Row.Item("HikazeiNogyoJunShiharaiRishiGaku"))
                Row.Item("HikazeiJunShiharaiChinshakuTotal") = NullReplace.NDec(Row.Item("HikazeiRingyoJunShiharaiChinshakuGaku")) + NullReplace.NDec(Row.Item("HikazeiKobutsuJunShiharaiChinshakuGaku")) + NullReplace.NDec(Row.Item("HikazeiNogyoJunShiharaiChinshakuGaku"))
                ' Example: 800 − 200 − 50 = 550; this pay result is stored without a floor.
                Row.Item("HoshuKyuyoGaku") = NullReplace.NDec(Row.Item("FukakachiHoshuKyuyoGaku")) - NullReplace.NDec(Row.Item("ForeignHoshuKyuyoGaku")) - NullReplace.NDec(Row.Item("HikazeiHoshuKyuyoTotal"))
                Row.Item("JunShiharaiRishiGaku") = NullReplace.NDec(Row.Item("FukakachiJunShiharaiRishiGaku")) - NullReplace.NDec(Row.Item("ForeignJunShiharaiRishiGaku")) - NullReplace.NDec(Row.Item("HikazeiJunShiharaiRishiTotal"))
                ' Floors the stored interest difference at 0, exactly as Calc does.
                If NullReplace.NDec(Row.Item("JunShiharaiRishiGaku")) < 0 Then Row.Item("JunShiharaiRishiGaku") = 0
                Row.Item("JunShiharaiChinshakuGaku") = NullReplace.NDec(Row.Item("FukakachiJunShiharaiChinshakuGaku")) - NullReplace.NDec(Row.Item("ForeignJunShiharaiChinshakuGaku")) - NullReplace.NDec(Row.Item("HikazeiJunShiharaiChinshakuTotal"))
                ' Floors the stored rent difference at 0, exactly as Calc does.
                If NullReplace.NDec(Row.Item("JunShiharaiChinshakuGaku")) < 0 Then Row.Item("JunShiharaiChinshakuGaku") = 0

            End If

            ' The DataSet is returned whichever branch ran.
            Return ds
        End Function

        ''' <summary>
        ''' Sets every computed amount of the given row to DBNull and the three Foreign*Kbn flags to
        ''' False. Input columns are left as they are, including ForeignKimatsuJugyosha,
        ''' ForeignKimatsuJugyoshaTotal, SeisanShunyuGaku, KazeiStandardKobutsuGaku and the Santei
        ''' and per-item Hikazei columns. The row must not be Nothing.
        ''' </summary>
        Private Sub CalcC06x05x02x02_Clear(ByVal row As DataRow)
            row.Item("FukakachiHoshuKyuyoGaku") = DBNull.Value '①等の「計」欄
            row.Item("FukakachiJunShiharaiRishiGaku") = DBNull.Value '①等の「計」欄
            row.Item("FukakachiJunShiharaiChinshakuGaku") = DBNull.Value '①等の「計」欄
            row.Item("FukakachiTannendoSonekiGaku") = DBNull.Value '①等の「計」欄
            row.Item("FukakachiGaku") = DBNull.Value '①等の「計」欄
            row.Item("ForeignHoshuKyuyoGaku") = DBNull.Value '②の「うち外国法人の事業年度終了の日において国内に有する事務所、事業所その他これらに準ずるものに係る国内源泉所得の金額又は収入金額」
            ' Resetting the flag means the next computing run overwrites ForeignHoshuKyuyoGaku
            ' instead of keeping it.
            row.Item("ForeignHoshuKyuyoGakuKbn") = False '②の「うち外国法人の事業年度終了の日において国内に有する事務所、事業所その他これらに準ずるものに係る国内源泉所得の金額又は収入金額」
            row.Item("ForeignJunShiharaiRishiGaku") = DBNull.Value '②の「うち外国法人の事業年度終了の日において国内に有する事務所、事業所その他これらに準ずるものに係る国内源泉所得の金額又は収入金額」
            ' Same reset for the interest flag, so ForeignJunShiharaiRishiGaku is recalculated on
            ' the next run.
            row.Item("ForeignJunShiharaiRishiGakuKbn") = False '②の「うち外国法人の事業年度終了の日において国内に有する事務所、事業所その他これらに準ずるものに係る国内源泉所得の金額又は収入金額」
            row.Item("ForeignJunShiharaiChinshakuGaku") = DBNull.Value '②の「うち外国法人の事業年度終了の日において国内に有する事務所、事業所その他これらに準ずるものに係る国内源泉所得の金額又は収入金額」
            ' Same reset for the rent flag, so ForeignJunShiharaiChinshakuGaku is recalculated on
            ' the next run.
            row.Item("ForeignJunShiharaiChinshakuGakuKbn") = False '②の「うち外国法人の事業年度終了の日において国内に有する事務所、事業所その他これらに準ずるものに係る国内源泉所得の金額又は収入金額」
            row.Item("ForeignTannendoSonekiGaku") = DBNull.Value '②の「うち外国法人の事業年度終了の日において国内に有する事務所、事業所その他これらに準ずるものに係る国内源泉所得の金額又は収入金額」
            row.Item("ForeignFukakachiGaku") = DBNull.Value '②の「うち外国法人の事業年度終了の日において国内に有する事務所、事業所その他これらに準ずるものに係る国内源泉所得の金額又は収入金額」
            row.Item("HikazeiHoshuKyuyoTotal") = DBNull.Value '⑥の法人事業税・地方法人特別税に係る事項欄「計」の「課税標準額に対する法人事業税額」
            row.Item("HikazeiJunShiharaiRishiTotal") = DBNull.Value '⑥の法人事業税・地方法人特別税に係る事項欄「計」の「課税標準額に対する法人事業税額」
            row.Item("HikazeiJunShiharaiChinshakuTotal") = DBNull.Value '⑥の法人事業税・地方法人特別税に係る事項欄「計」の「課税標準額に対する法人事業税額」
            ' All three ratio amounts are cleared together, matching how Calc and Calc_3go always
            ' set them together.
            row.Item("SanteiHoshuKyuyoPercentGaku") = DBNull.Value '③の「又は所得に応ずる割合」
            row.Item("SanteiJunShiharaiRishPercentiGaku") = DBNull.Value '⑧の「法人住民税のうち道府県民税の所得割額」の「計」欄
            row.Item("SanteiJunShiharaiChinshakuPercentGaku") = DBNull.Value '⑧の「法人住民税のうち道府県民税の所得割額」の「計」欄
            ' These three results become DBNull here, whereas a computing run always stores a
            ' number, so code that reads them must handle DBNull.
            row.Item("HoshuKyuyoGaku") = DBNull.Value '⑩、⑮、⑯又は⑰(⑮、⑯又は⑰の金額がある場合には、これらの金額の合計額)
            row.Item("JunShiharaiRishiGaku") = DBNull.Value '⑩、⑮、⑯又は⑰(⑮、⑯又は⑰の金額がある場合には、これらの金額の合計額)
            row.Item("JunShiharaiChinshakuGaku") = DBNull.Value '⑩、⑮、⑯又は⑰(⑮、⑯又は⑰の金額がある場合には、これらの金額の合計額)
        End Sub

#End Region

    End Class

End Namespace
