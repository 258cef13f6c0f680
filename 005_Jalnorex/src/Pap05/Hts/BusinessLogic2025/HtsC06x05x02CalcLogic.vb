' Computes the value-added and capital amounts held in M_HtsC06x05x02 for two rows, one keyed
' JigyoYoshikiKbn "0" and one keyed "1", and copies the resulting standards into M_HtsC06 and
' M_HtsC06Sono2. CalcControl first runs the calculators that fill M_HtsC06x05x03, x04, x05 and
' x02x02. It then runs Calc1, Calc2 and Calc3 with their "_3go" partners, calling
' HtsC06x05x02x03CalcLogic between them. CalcBeppyo runs only that second part. The steps share
' state only through the DataSet: Calc1 writes Tsukisu and the capital totals that Calc2 reads,
' and Calc2 writes the ShihonkinTsukiwari that Calc3 reads, so this order has to be kept. Each
' "_3go" method repeats its partner for the "1" row and clears that row when M_HtsBasicInfo is
' keyed "0".
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' HtsC06x05x02計算ロジッククラス
    ''' </summary>
    <ClassVersionAttribute("11.4.0")> _
    Public Class HtsC06x05x02CalcLogic
        Inherits BusinessLogicBase
        ''' <summary>
        ''' 付加価値額及び資本金等の額の計算制御
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>戻り値</returns>
        Public Function CalcControl(UserContext As UserContextData, ds As DataSet) As DataSet
            '初期化
            Dim Calc As HtsC06x05x02x02CalcLogic
            ' Declared here but created only after Calc1 has run; one instance serves both its
            ' Calc1 and Calc2 calls below.
            Dim Calc06x05x02x03 As HtsC06x05x02x03CalcLogic

            ' The component calculators run first, each for the "0" row and then the "1" row,
            ' because Calc1 reads their result tables; without them Calc1 would read whatever
            ' those tables held before this call.
            Dim Calc06x05x03x02 As New HtsC06x05x03x02CalcLogic
            ' ds is reassigned from every call's return value, so each step works on the DataSet
            ' the previous step handed back.
            ds = Calc06x05x03x02.Calc(UserContext, ds)
            ds = Calc06x05x03x02.Calc_3go(UserContext, ds)
            '' 報酬給与額計算
            Dim Calc06x05x03 As New HtsC06x05x03CalcLogic
            ' Fills M_HtsC06x05x03, whose HoshuKyuyoTotal Calc1 copies into HoshuKyuyoGaku when
            ' GetTokuteiNaikokuHojinKbn returns False.
            ds = Calc06x05x03.Calc(UserContext, ds)
            ds = Calc06x05x03.Calc_3go(UserContext, ds)
            '' 純支払利子額計算
            Dim Calc06x05x04 As New HtsC06x05x04CalcLogic
            ' Fills M_HtsC06x05x04; Calc1 reads its SashihikiRishiTotal on the same False branch.
            ds = Calc06x05x04.Calc(UserContext, ds)
            ds = Calc06x05x04.Calc_3go(UserContext, ds)

            '' 純支払賃借料額計算
            Dim Calc06x05x05 As New HtsC06x05x05CalcLogic
            ' Fills M_HtsC06x05x05; Calc1 reads its SashihikiChinshakuTotal on the same False
            ' branch.
            ds = Calc06x05x05.Calc(UserContext, ds)
            ds = Calc06x05x05.Calc_3go(UserContext, ds)

            '初期化
            Calc = New HtsC06x05x02x02CalcLogic

            'データセットに計算結果を反映
            ds = Calc.Calc(UserContext, ds)
            ' Runs after the three calculators above and before Calc1. When
            ' GetTokuteiNaikokuHojinKbn returns True, Calc1 takes HoshuKyuyoGaku,
            ' JunShiharaiRishiGaku and JunShiharaiChinshakuGaku from M_HtsC06x05x02x02 instead of
            ' the tables above.
            ds = Calc.Calc_3go(UserContext, ds)

            'メインの計算処理
            ds = Calc1(UserContext, ds)
            ' Calc1 and Calc1_3go must finish before Calc2. They write Tsukisu,
            ' ShihonGassanKimatsuGaku and ShihonKimatsuTotal into M_HtsC06x05x02, and Calc2 turns
            ' these into Shihonkin and its monthly share.
            ds = Calc1_3go(UserContext, ds)

            '初期化
            Calc06x05x02x03 = New HtsC06x05x02x03CalcLogic

            'データセットに計算結果を反映
            ds = Calc06x05x02x03.Calc1(UserContext, ds)

            'メインの計算処理
            ds = Calc2(UserContext, ds)
            ' Calc2 reads row 0 of M_HtsC06x05x02x03 to choose Shihonkin, so it sees whatever
            ' HtsC06x05x02x03CalcLogic.Calc1 left there. That class's Calc2 runs next, before
            ' Calc3, which reads the same table again for KojoTotal.
            ds = Calc2_3go(UserContext, ds)

            'データセットに計算結果を反映
            ds = Calc06x05x02x03.Calc2(UserContext, ds)

            'メインの計算処理
            ds = Calc3(UserContext, ds)
            ' Calc3 and Calc3_3go come last because they need ShihonkinTsukiwari from Calc2 and
            ' KazeiStandardFukakachiGaku from Calc1. They then copy both standards into every row
            ' of M_HtsC06 and M_HtsC06Sono2.
            ds = Calc3_3go(UserContext, ds)

            ' Callers should use the returned DataSet, since ds was reassigned by every step.
            Return ds
        End Function

        ''' <summary>
        ''' 付加価値額及び資本金等の額の計算制御(別表側から)
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>戻り値</returns>
        Public Function CalcBeppyo(UserContext As UserContextData, ds As DataSet) As DataSet

            'メインの計算処理
            ds = Calc1(UserContext, ds)
            ' The component calculators and HtsC06x05x02x02CalcLogic are skipped here, so Calc1
            ' uses whatever M_HtsC06x05x03, x04, x05 and x02x02 already hold. The remaining order
            ' matches CalcControl.
            ds = Calc1_3go(UserContext, ds)


            'データセットに計算結果を反映
            Dim Calc06x05x02x03 As New HtsC06x05x02x03CalcLogic
            ' As in CalcControl, one HtsC06x05x02x03CalcLogic instance serves both of its calls,
            ' placed between Calc1 and Calc2 and between Calc2 and Calc3.
            ds = Calc06x05x02x03.Calc1(UserContext, ds)

            'メインの計算処理
            ds = Calc2(UserContext, ds)
            ' Needs Tsukisu and the capital totals that Calc1 and Calc1_3go have just written.
            ds = Calc2_3go(UserContext, ds)

            'データセットに計算結果を反映
            ds = Calc06x05x02x03.Calc2(UserContext, ds)

            'メインの計算処理
            ds = Calc3(UserContext, ds)
            ' Needs ShihonkinTsukiwari from the Calc2 pair above.
            ds = Calc3_3go(UserContext, ds)

            ' Callers should take this return value rather than the DataSet they passed in.
            Return ds
        End Function


        ''' <summary>
        ''' 付加価値額の計算
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function Calc1(UserContext As UserContextData, ds As DataSet) As DataSet

            ' Row 0 of M_HtsBasicInfo supplies every branch flag, so the table must hold at least
            ' one row. Later lines read the same row again through ds.Tables, which yields the
            ' same DataRow.
            Dim row As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            ' db is the "0" row of M_HtsC06x05x02 and the only row this method writes. When no row
            ' matches, FirstOrDefault gives Nothing, and every later index on it throws. The same
            ' holds for each source row below wherever it is read.
            Dim db As DataRow = (From dbRow As DataRow In ds.Tables("M_HtsC06x05x02") _
                                Where (NullReplace.NStr(dbRow("JigyoYoshikiKbn")) = "0")).FirstOrDefault

            '報酬給与額
            Dim db2 As DataRow = (From dbRow2 As DataRow In ds.Tables("M_HtsC06x05x03") _
                                Where (NullReplace.NStr(dbRow2("JigyoYoshikiKbn")) = "0")).FirstOrDefault

            ' dbHoshu is read only when GetTokuteiNaikokuHojinKbn returns True. db2, dbRishi and
            ' dbChinshaku are read only when it returns False.
            Dim dbHoshu As DataRow = (From drHoshu As DataRow In ds.Tables("M_HtsC06x05x02x02") _
                                   Where (NullReplace.NStr(drHoshu("JigyoYoshikiKbn")) = "0")).FirstOrDefault


            '純支払利子
            Dim dbRishi As DataRow = (From drRishi As DataRow In ds.Tables("M_HtsC06x05x04") _
                                    Where (NullReplace.NStr(drRishi("JigyoYoshikiKbn")) = "0")).FirstOrDefault


            '純支払賃借料
            Dim dbChinshaku As DataRow = (From drChinshaku As DataRow In ds.Tables("M_HtsC06x05x05") _
                                        Where (NullReplace.NStr(drChinshaku("JigyoYoshikiKbn")) = "0")).FirstOrDefault


            ' dbFukakachiKojo supplies KoyoShikyuZokaGaku and is indexed only inside the
            ' GaikeiKazeiKbn branch.
            Dim dbFukakachiKojo As DataRow = (From drFukakachiKojo As DataRow In ds.Tables("M_HtsC06x05x06x03") _
                                              Where (NullReplace.NStr(drFukakachiKojo("JigyoYoshikiKbn")) = "0")).FirstOrDefault


            '電気供給業・ガス供給業の場合
            If NullReplace.NBool(row("DenkiKyokyuGyoKbn")) Then

                ' When DenkiKyokyuGyoKbn is set, every output column of db becomes DBNull. The
                ' three flags that, when True, stop TannendoSonekiGaku, ShihonGenshoTotal and
                ' ShihonZokaTotal being recomputed are reset to False, so the next computing run
                ' recalculates them. Shihonkin and ShihonkinTsukiwari are nulled separately by
                ' Calc2.
                db("HoshuKyuyoGaku") = DBNull.Value '「報酬給与額」
                db("JunShiharaiRishiGaku") = DBNull.Value  '「純支払利子」
                db("JunShiharaiChinshakuGaku") = DBNull.Value  '「純支払賃借料」
                db("ShuekiHaibunGaku") = DBNull.Value  '「収益配分額」
                db("TannendoSonekiGaku") = DBNull.Value  '「単年度損益」
                db("TannendoSonekiGakuKbn") = False
                db("FukakachiGaku") = DBNull.Value         '「付加価値額」
                db("HoshuKyuyoRate") = DBNull.Value
                db("KoyoKojoPercentGaku") = DBNull.Value
                db("KoyoKojoGaku") = DBNull.Value
                db("KoyoShikyuZokaGaku") = DBNull.Value
                db("KazeiStandardFukakachiGaku") = DBNull.Value
                db("Tsukisu") = DBNull.Value          '「月数」
                db("ShihonKishuGaku") = DBNull.Value
                db("ShihonGenshoGaku") = DBNull.Value
                db("ShihonZokaGaku") = DBNull.Value
                db("ShihonKimatsuGaku") = DBNull.Value
                db("ShihonGassanKishuGaku") = DBNull.Value
                db("ShihonGassanGenshoGaku") = DBNull.Value
                db("ShihonGassanZokaGaku") = DBNull.Value
                db("ShihonGassanKimatsuGaku") = DBNull.Value
                db("ShihonKishuTotal") = DBNull.Value
                db("ShihonGenshoTotal") = DBNull.Value
                db("ShihonGenshoTotalKbn") = False
                db("ShihonZokaTotal") = DBNull.Value
                db("ShihonZokaTotalKbn") = False
                db("ShihonKimatsuTotal") = DBNull.Value

            Else
                '外形課税法人の場合
                If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then

                    ' This runs only inside the GaikeiKazeiKbn branch; when that flag is False, db
                    ' is left exactly as it was. Tsukisu is 0 when SeisanHojinKbn is "2".
                    ' Otherwise JigyoNendoTsukiRoundDown is used, falling back to
                    ' JigyoNendoTsukiRoundUp only when the round-down value is 0. For example, 0
                    ' and 1 give 1, and 11 and 12 give 11.
                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("SeisanHojinKbn")) <> "2" Then
                        If NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundDown")) = 0 Then
                            db("Tsukisu") = NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundUp"))
                        Else
                            '月数をセット
                            db("Tsukisu") = NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundDown"))
                        End If
                    Else
                        '0をセット
                        db("Tsukisu") = 0
                    End If

                    '特定内国法人に該当するかどうか判定
                    Dim HtsOtherCalc As New HtsOtherCalcLogic
                    ' The three component amounts come from one of two sources. On False they are
                    ' the totals of the tables filled earlier in CalcControl; on True they are the
                    ' matching columns of M_HtsC06x05x02x02.
                    If HtsOtherCalc.GetTokuteiNaikokuHojinKbn(UserContext, ds) = False Then '該当しない場合
                        db("HoshuKyuyoGaku") = NullReplace.NDec(db2("HoshuKyuyoTotal"))
                        db("JunShiharaiRishiGaku") = NullReplace.NDec(dbRishi("SashihikiRishiTotal"))
                        db("JunShiharaiChinshakuGaku") = NullReplace.NDec(dbChinshaku("SashihikiChinshakuTotal"))

                    Else
                        db("HoshuKyuyoGaku") = NullReplace.NDec(dbHoshu("HoshuKyuyoGaku"))
                        db("JunShiharaiRishiGaku") = NullReplace.NDec(dbHoshu("JunShiharaiRishiGaku"))
                        db("JunShiharaiChinshakuGaku") = NullReplace.NDec(dbHoshu("JunShiharaiChinshakuGaku"))
                    End If

                    ' ShuekiHaibunGaku is the plain sum of the three amounts just chosen, e.g. 600
                    ' + 250 + 150 = 1,000. It is reused below as the divisor for HoshuKyuyoRate
                    ' and as the base of KoyoKojoPercentGaku.
                    db("ShuekiHaibunGaku") = NullReplace.NDec(db("HoshuKyuyoGaku")) + _
                                             NullReplace.NDec(db("JunShiharaiRishiGaku")) + _
                                             NullReplace.NDec(db("JunShiharaiChinshakuGaku"))   '「収益配分額」

                    ' dbC06x05 is the "0" row of M_HtsC06x05. It must exist whenever the zero test
                    ' below runs or TannendoSonekiGaku is recomputed.
                    Dim dbC06x05 As DataRow
                    ' SentakuKbn starts True and turns False only when M_HtsBasicInfo is keyed "0"
                    ' and every column in the applicable list is zero. It then decides which base
                    ' amount TannendoSonekiGaku starts from.
                    Dim SentakuKbn As Boolean = True

                    dbC06x05 = (From drC06x05 As DataRow In ds.Tables("M_HtsC06x05") _
                                Where (NullReplace.NStr(drC06x05("JigyoYoshikiKbn")) = "0")).FirstOrDefault

                    ' When M_HtsBasicInfo is keyed "1", the test is skipped and SentakuKbn stays
                    ' True.
                    If NullReplace.NStr(row("JigyoYoshikiKbn")) = "0" Then
                        ' The list depends on whether UserContext.Komonsaki.FromJigyoNendo falls
                        ' on or after the fixed cutoff. The later list checks the combined
                        ' NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu and also
                        ' PatentJotoSpecialKojoSogaku. The earlier list checks the separate
                        ' NogyoKeieiJumbiKinSonkinsannyu and NoyochiAsshukuGakuSonkinsannyu
                        ' instead.
                        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                            If NullReplace.NDec(dbC06x05("KasanBumpaiChoseiForeignGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("KasanForeignZeigaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("KasanItenShisanJotoRiekiGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("GenzanJigyoShotokuForeignZeigaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("GenzanTokuteiHojinHaitoGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("GenzanTokuteiShintakuBumpaiGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("GenzanItenShisanJotoSonshitsuGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("ForeignKizokuShotoku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("HikazeiSubTotal")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("ShinKoshoTankoSpecialKojo")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("KukoSeibiJumbiKinSonkinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("ChubuKukoSeibiJumbiKinSonkinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("SaitoshiJumbiKinSonkinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("TokubetsuJigyoEkikinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("TokubetsuJigyoSonkinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("PatentJotoSpecialKojoSogaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("ForeignKimatsuJugyosha")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("ForeignKimatsuSoJugyosha")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("SaikutsuSanteiShotokuGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("SaikutsuSeisanhinShunyuGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("SaikutsuKobutsuGaku")).Equals(0D) Then
                                ' With every listed column zero, TannendoSonekiGaku starts from
                                ' ShotokuSashihikiTotal in M_HtsChihoBasicInfo rather than from
                                ' this row's SahihikiShotokuTotal.
                                SentakuKbn = False
                            End If
                        Else
                            If NullReplace.NDec(dbC06x05("KasanBumpaiChoseiForeignGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("KasanForeignZeigaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("KasanItenShisanJotoRiekiGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("GenzanJigyoShotokuForeignZeigaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("GenzanTokuteiHojinHaitoGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("GenzanTokuteiShintakuBumpaiGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("GenzanItenShisanJotoSonshitsuGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("ForeignKizokuShotoku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("HikazeiSubTotal")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("ShinKoshoTankoSpecialKojo")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("NogyoKeieiJumbiKinSonkinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("NoyochiAsshukuGakuSonkinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("KukoSeibiJumbiKinSonkinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("ChubuKukoSeibiJumbiKinSonkinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("SaitoshiJumbiKinSonkinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("TokubetsuJigyoEkikinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("TokubetsuJigyoSonkinsannyu")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("ForeignKimatsuJugyosha")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("ForeignKimatsuSoJugyosha")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("SaikutsuSanteiShotokuGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("SaikutsuSeisanhinShunyuGaku")).Equals(0D) AndAlso _
                               NullReplace.NDec(dbC06x05("SaikutsuKobutsuGaku")).Equals(0D) Then
                                ' The earlier list has the same outcome.
                                SentakuKbn = False
                            End If
                        End If
                    End If

                    ' Holds the sum of seven deduction columns from dbC06x05; it is assigned only
                    ' when TannendoSonekiGaku is recomputed.
                    Dim ShotokuSashihikiGokei As Decimal

                    '単年度損益を計算
                    If NullReplace.NBool(db("TannendoSonekiGakuKbn")).Equals(False) Then

                        ' When TannendoSonekiGakuKbn is True, this whole block is skipped and the
                        ' stored TannendoSonekiGaku feeds FukakachiGaku unchanged. The
                        ' seven-column sum always uses the separate NogyoKeiei and Noyochi
                        ' columns, whichever list the zero test used.
                        ShotokuSashihikiGokei = NullReplace.NDec(dbC06x05("ShinKoshoTankoSpecialKojo")) + _
                                NullReplace.NDec(dbC06x05("NogyoKeieiJumbiKinSonkinsannyu")) + _
                                NullReplace.NDec(dbC06x05("NoyochiAsshukuGakuSonkinsannyu")) + _
                                NullReplace.NDec(dbC06x05("KukoSeibiJumbiKinSonkinsannyu")) + _
                                NullReplace.NDec(dbC06x05("ChubuKukoSeibiJumbiKinSonkinsannyu")) + _
                                NullReplace.NDec(dbC06x05("SaitoshiJumbiKinSonkinsannyu")) + _
                                NullReplace.NDec(dbC06x05("TokubetsuJigyoSonkinsannyu"))

                        ' TannendoSonekiGaku = base − TokiKojoGakuGedan (only when
                        ' KessonkinSonkinSannyuKbn is "2") − ShotokuSashihikiGokei +
                        ' TokubetsuJigyoEkikinsannyu. For example, base 5,000, TokiKojoGakuGedan
                        ' 1,000, sum 300 and TokubetsuJigyoEkikinsannyu 50 give 3,750. The same
                        ' figures give 4,750 when the flag is not "2".
                        If SentakuKbn.Equals(False) Then
                            ' M_HtsB07x01 must have a row 0. On this branch M_HtsC06x11 must also
                            ' contain a row keyed "0", since Select(...)(0) indexes the first
                            ' match directly.
                            If NullReplace.NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn")).Equals("2") Then
                                db("TannendoSonekiGaku") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuSashihikiTotal")) - _
                                                         NullReplace.NDec(ds.Tables("M_HtsC06x11").Select("JigyoYoshikiKbn = '0'")(0)("TokiKojoGakuGedan")) - _
                                                         ShotokuSashihikiGokei + _
                                                         NullReplace.NDec(dbC06x05("TokubetsuJigyoEkikinsannyu"))
                            Else
                                ' Without the "2" flag, TokiKojoGakuGedan is not subtracted and
                                ' M_HtsC06x11 is not read.
                                db("TannendoSonekiGaku") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuSashihikiTotal")) - _
                                                         ShotokuSashihikiGokei + _
                                                         NullReplace.NDec(dbC06x05("TokubetsuJigyoEkikinsannyu"))
                            End If

                        Else
                            ' With SentakuKbn True the base is this row's SahihikiShotokuTotal;
                            ' the rest of the formula is the same as above.
                            If NullReplace.NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn")).Equals("2") Then
                                db("TannendoSonekiGaku") = NullReplace.NDec(dbC06x05("SahihikiShotokuTotal")) - _
                                                         NullReplace.NDec(ds.Tables("M_HtsC06x11").Select("JigyoYoshikiKbn = '0'")(0)("TokiKojoGakuGedan")) - _
                                                         ShotokuSashihikiGokei + _
                                                         NullReplace.NDec(dbC06x05("TokubetsuJigyoEkikinsannyu"))
                            Else
                                db("TannendoSonekiGaku") = NullReplace.NDec(dbC06x05("SahihikiShotokuTotal")) - _
                                                         ShotokuSashihikiGokei + _
                                                         NullReplace.NDec(dbC06x05("TokubetsuJigyoEkikinsannyu"))
                            End If
                        End If

                    End If

                    ' FukakachiGaku is floored at zero. ShuekiHaibunGaku 1,000 with
                    ' TannendoSonekiGaku −1,500 gives −500, which is stored as 0.
                    ' TannendoSonekiGaku itself may stay negative.
                    db("FukakachiGaku") = NullReplace.NDec(db("ShuekiHaibunGaku")) + _
                                          NullReplace.NDec(db("TannendoSonekiGaku"))   '「付加価値額」
                    If NullReplace.NDec(db("FukakachiGaku")) < 0 Then db("FukakachiGaku") = 0D

                    '報酬給与額の割合
                    If (NullReplace.NDec(db("ShuekiHaibunGaku")) = 0 OrElse NullReplace.NDec(db("FukakachiGaku")) = 0) Then
                        ' A zero ShuekiHaibunGaku or FukakachiGaku forces the rate to 0, which
                        ' also keeps the division below from running with a zero divisor.
                        db("HoshuKyuyoRate") = 0
                    Else
                        ' HoshuKyuyoGaku / ShuekiHaibunGaku is taken through Math.Divide with
                        ' precision 10, turned into a percentage and passed to Math.RoundUp at 0
                        ' digits. For example, 800 / 1,000 gives 80.
                        db("HoshuKyuyoRate") = Math.RoundUp(Math.Divide(NullReplace.NDec(db("HoshuKyuyoGaku")), NullReplace.NDec(db("ShuekiHaibunGaku")), 10) * 100, 0)
                    End If

                    '報酬給与額の割合が70%を超える場合
                    If NullReplace.NDec(db("HoshuKyuyoRate")) > 70 AndAlso _
                       NullReplace.NDec(db("FukakachiGaku")) <> 0 Then
                        ' A deduction arises only when the rate is above 70. KoyoKojoPercentGaku
                        ' is 70% of ShuekiHaibunGaku rounded down, and KoyoKojoGaku is how far
                        ' HoshuKyuyoGaku exceeds it. With 800 and 1,000, the rate is 80, giving
                        ' 700 and a deduction of 100. A rate of exactly 70 gives 0.
                        db("KoyoKojoPercentGaku") = Math.RoundDown(NullReplace.NDec(db("ShuekiHaibunGaku")) * 70 / 100, 0)
                        db("KoyoKojoGaku") = NullReplace.NDec(db("HoshuKyuyoGaku")) - NullReplace.NDec(db("KoyoKojoPercentGaku"))
                    Else
                        db("KoyoKojoPercentGaku") = 0
                        db("KoyoKojoGaku") = 0
                    End If

                    ' Copied from FukakachiKojogaku without NullReplace, so a null source stays
                    ' null in this column. The next statement reads it through NDec.
                    db("KoyoShikyuZokaGaku") = (dbFukakachiKojo("FukakachiKojogaku"))

                    ' KazeiStandardFukakachiGaku = FukakachiGaku − KoyoKojoGaku −
                    ' KoyoShikyuZokaGaku, e.g. 1,200 − 100 − 50 = 1,050. It is floored at 0 on the
                    ' next line.
                    db("KazeiStandardFukakachiGaku") = NullReplace.NDec(db("FukakachiGaku")) - _
                                                       NullReplace.NDec(db("KoyoKojoGaku")) - _
                                                       NullReplace.NDec(db("KoyoShikyuZokaGaku"))

                    If NullReplace.NDec(db("KazeiStandardFukakachiGaku")) < 0 Then db("KazeiStandardFukakachiGaku") = 0

                    ' Capital figures come from row 0 of M_HtsB05x01 unless SeisanHojinKbn is "2".
                    ' In that case every capital column, including the four ShihonTsumitate ones,
                    ' is set to 0, and both Kbn flags are ignored.
                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("SeisanHojinKbn")) <> "2" Then

                        db("ShihonKishuGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKishuTsumitate"))
                        db("ShihonGenshoGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKichuGensho"))
                        db("ShihonZokaGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKichuZoka"))
                        db("ShihonKimatsuGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiSashihikiTsumitate"))
                        ' Each ShihonGassan value adds the Reserve column to the matching Shusshi
                        ' column, e.g. 10,000 + 2,000 = 12,000. Calc2 later compares
                        ' ShihonGassanKimatsuGaku with ShihonKimatsuTotal.
                        db("ShihonGassanKishuGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKishuTsumitate")) + NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonReserveKishuTsumitate"))
                        db("ShihonGassanGenshoGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKichuGensho")) + NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonReserveKichuGensho"))
                        db("ShihonGassanZokaGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKichuZoka")) + NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonReserveKichuZoka"))
                        db("ShihonGassanKimatsuGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiSashihikiTsumitate")) + NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonReserveSashihikiTsumitate"))
                        db("ShihonKishuTotal") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonKishuTsumitateTotal"))
                        ' ShihonGenshoTotal and ShihonZokaTotal are refreshed only while their Kbn
                        ' flags are False; a True flag keeps the stored amount.
                        If NullReplace.NBool(db("ShihonGenshoTotalKbn")) = False Then db("ShihonGenshoTotal") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonKichuGenshoTotal"))
                        If NullReplace.NBool(db("ShihonZokaTotalKbn")) = False Then db("ShihonZokaTotal") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonKichuZokaTotal"))
                        ' ShihonKimatsuTotal = ShihonKishuTotal − ShihonGenshoTotal +
                        ' ShihonZokaTotal, e.g. 10,000 − 2,000 + 500 = 8,500. It is recomputed on
                        ' every run, so it picks up any kept values of the two middle terms.
                        db("ShihonKimatsuTotal") = NullReplace.NDec(db("ShihonKishuTotal")) - NullReplace.NDec(db("ShihonGenshoTotal")) + NullReplace.NDec(db("ShihonZokaTotal"))

                        ' The four ShihonTsumitate columns are zero on this path as well.
                        db("ShihonTsumitateKishuGaku") = 0D
                        db("ShihonTsumitateGenshoGaku") = 0D
                        db("ShihonTsumitateZokaGaku") = 0D
                        db("ShihonTsumitateKimatsuGaku") = 0D
                    Else
                        '0をセット
                        db("ShihonKishuGaku") = 0D
                        db("ShihonGassanKishuGaku") = 0D
                        db("ShihonKishuTotal") = 0D
                        db("ShihonTsumitateKishuGaku") = 0D

                        db("ShihonGenshoGaku") = 0D
                        db("ShihonGassanGenshoGaku") = 0D
                        db("ShihonGenshoTotal") = 0D
                        db("ShihonTsumitateGenshoGaku") = 0D

                        db("ShihonZokaGaku") = 0D
                        db("ShihonGassanZokaGaku") = 0D
                        db("ShihonZokaTotal") = 0D
                        db("ShihonTsumitateZokaGaku") = 0D

                        db("ShihonKimatsuGaku") = 0D
                        db("ShihonGassanKimatsuGaku") = 0D
                        db("ShihonKimatsuTotal") = 0D
                        db("ShihonTsumitateKimatsuGaku") = 0D

                    End If

                End If

            End If

            ' Returns the DataSet that was passed in; db was modified in place.
            Return ds

        End Function

        ''' <summary>
        ''' 付加価値額の計算(事業様式区分１)
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function Calc1_3go(UserContext As UserContextData, ds As DataSet) As DataSet

            ' Mirrors Calc1 for the rows keyed JigyoYoshikiKbn "1"; the "0" rows are not touched
            ' here.
            Dim row As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            ' A "1" row must exist in M_HtsC06x05x02, and also in each source table below wherever
            ' that table is read, because FirstOrDefault gives Nothing otherwise.
            Dim db As DataRow = (From dbRow As DataRow In ds.Tables("M_HtsC06x05x02") _
                                Where (NullReplace.NStr(dbRow("JigyoYoshikiKbn")) = "1")).FirstOrDefault

            '報酬給与額
            Dim db2 As DataRow = (From dbRow2 As DataRow In ds.Tables("M_HtsC06x05x03") _
                                Where (NullReplace.NStr(dbRow2("JigyoYoshikiKbn")) = "1")).FirstOrDefault

            Dim dbHoshu As DataRow = (From drHoshu As DataRow In ds.Tables("M_HtsC06x05x02x02") _
                                   Where (NullReplace.NStr(drHoshu("JigyoYoshikiKbn")) = "1")).FirstOrDefault

            '純支払利子
            Dim dbRishi As DataRow = (From drRishi As DataRow In ds.Tables("M_HtsC06x05x04") _
                                    Where (NullReplace.NStr(drRishi("JigyoYoshikiKbn")) = "1")).FirstOrDefault

            '純支払賃借料
            Dim dbChinshaku As DataRow = (From drChinshaku As DataRow In ds.Tables("M_HtsC06x05x05") _
                                        Where (NullReplace.NStr(drChinshaku("JigyoYoshikiKbn")) = "1")).FirstOrDefault

            Dim dbFukakachiKojo As DataRow = (From drFukakachiKojo As DataRow In ds.Tables("M_HtsC06x05x06x03") _
                                              Where (NullReplace.NStr(drFukakachiKojo("JigyoYoshikiKbn")) = "1")).FirstOrDefault

            ' Unlike Calc1, the clearing test is M_HtsBasicInfo being keyed "0", not
            ' DenkiKyokyuGyoKbn. In that case the "1" row is nulled in full and its three flags
            ' are reset to False.
            If NullReplace.NStr(row("JigyoYoshikiKbn")) = "0" Then

                db("HoshuKyuyoGaku") = DBNull.Value '「報酬給与額」
                db("JunShiharaiRishiGaku") = DBNull.Value  '「純支払利子」
                db("JunShiharaiChinshakuGaku") = DBNull.Value  '「純支払賃借料」
                db("ShuekiHaibunGaku") = DBNull.Value  '「収益配分額」
                db("TannendoSonekiGaku") = DBNull.Value  '「単年度損益」
                db("TannendoSonekiGakuKbn") = False
                db("FukakachiGaku") = DBNull.Value         '「付加価値額」
                db("HoshuKyuyoRate") = DBNull.Value
                db("KoyoKojoPercentGaku") = DBNull.Value
                db("KoyoKojoGaku") = DBNull.Value
                db("KoyoShikyuZokaGaku") = DBNull.Value
                db("KazeiStandardFukakachiGaku") = DBNull.Value
                db("Tsukisu") = DBNull.Value          '「月数」
                db("ShihonKishuGaku") = DBNull.Value
                db("ShihonGenshoGaku") = DBNull.Value
                db("ShihonZokaGaku") = DBNull.Value
                db("ShihonKimatsuGaku") = DBNull.Value
                db("ShihonGassanKishuGaku") = DBNull.Value
                db("ShihonGassanGenshoGaku") = DBNull.Value
                db("ShihonGassanZokaGaku") = DBNull.Value
                db("ShihonGassanKimatsuGaku") = DBNull.Value
                db("ShihonKishuTotal") = DBNull.Value
                db("ShihonGenshoTotal") = DBNull.Value
                db("ShihonGenshoTotalKbn") = False
                db("ShihonZokaTotal") = DBNull.Value
                db("ShihonZokaTotalKbn") = False
                db("ShihonKimatsuTotal") = DBNull.Value

            Else
                '外形課税法人の場合
                If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then

                    ' Tsukisu follows the same rule as in Calc1 and reads the same M_HtsBasicInfo
                    ' columns, so both rows get the same month count.
                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("SeisanHojinKbn")) <> "2" Then
                        If NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundDown")) = 0 Then
                            db("Tsukisu") = NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundUp"))
                        Else
                            '月数をセット
                            db("Tsukisu") = NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundDown"))
                        End If
                    Else
                        '0をセット
                        db("Tsukisu") = 0
                    End If

                    '特定内国法人に該当するかどうか判定
                    Dim HtsOtherCalc As New HtsOtherCalcLogic
                    ' Same source choice as in Calc1, but reading the "1" rows of the component
                    ' tables.
                    If HtsOtherCalc.GetTokuteiNaikokuHojinKbn(UserContext, ds) = False Then '該当しない場合
                        db("HoshuKyuyoGaku") = NullReplace.NDec(db2("HoshuKyuyoTotal"))
                        db("JunShiharaiRishiGaku") = NullReplace.NDec(dbRishi("SashihikiRishiTotal"))
                        db("JunShiharaiChinshakuGaku") = NullReplace.NDec(dbChinshaku("SashihikiChinshakuTotal"))

                    Else
                        db("HoshuKyuyoGaku") = NullReplace.NDec(dbHoshu("HoshuKyuyoGaku"))
                        db("JunShiharaiRishiGaku") = NullReplace.NDec(dbHoshu("JunShiharaiRishiGaku"))
                        db("JunShiharaiChinshakuGaku") = NullReplace.NDec(dbHoshu("JunShiharaiChinshakuGaku"))
                    End If

                    db("ShuekiHaibunGaku") = NullReplace.NDec(db("HoshuKyuyoGaku")) + _
                                             NullReplace.NDec(db("JunShiharaiRishiGaku")) + _
                                             NullReplace.NDec(db("JunShiharaiChinshakuGaku"))   '「収益配分額」


                    ' There is no SentakuKbn here: the base for TannendoSonekiGaku is always
                    ' SahihikiShotokuTotal of this "1" row.
                    Dim dbC06x05 As DataRow = (From drC06x05 As DataRow In ds.Tables("M_HtsC06x05") _
                                               Where (NullReplace.NStr(drC06x05("JigyoYoshikiKbn")) = "1")).FirstOrDefault

                    Dim ShotokuSashihikiGokei As Decimal

                    '単年度損益を計算
                    If NullReplace.NBool(db("TannendoSonekiGakuKbn")).Equals(False) Then

                        ShotokuSashihikiGokei = NullReplace.NDec(dbC06x05("ShinKoshoTankoSpecialKojo")) + _
                                NullReplace.NDec(dbC06x05("NogyoKeieiJumbiKinSonkinsannyu")) + _
                                NullReplace.NDec(dbC06x05("NoyochiAsshukuGakuSonkinsannyu")) + _
                                NullReplace.NDec(dbC06x05("KukoSeibiJumbiKinSonkinsannyu")) + _
                                NullReplace.NDec(dbC06x05("ChubuKukoSeibiJumbiKinSonkinsannyu")) + _
                                NullReplace.NDec(dbC06x05("SaitoshiJumbiKinSonkinsannyu")) + _
                                NullReplace.NDec(dbC06x05("TokubetsuJigyoSonkinsannyu"))

                        ' The flag is read from the same row 0 of M_HtsB07x01 as in Calc1. When it
                        ' is "2", M_HtsC06x11 must contain a row keyed "1".
                        If NullReplace.NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn")).Equals("2") Then
                            db("TannendoSonekiGaku") = NullReplace.NDec(dbC06x05("SahihikiShotokuTotal")) - _
                                                     NullReplace.NDec(ds.Tables("M_HtsC06x11").Select("JigyoYoshikiKbn = '1'")(0)("TokiKojoGakuGedan")) - _
                                                     ShotokuSashihikiGokei + _
                                                     NullReplace.NDec(dbC06x05("TokubetsuJigyoEkikinsannyu"))
                        Else
                            db("TannendoSonekiGaku") = NullReplace.NDec(dbC06x05("SahihikiShotokuTotal")) - _
                                                     ShotokuSashihikiGokei + _
                                                     NullReplace.NDec(dbC06x05("TokubetsuJigyoEkikinsannyu"))
                        End If

                    End If

                    ' From here to the end, the arithmetic matches Calc1, including the zero
                    ' floors and the above-70 test. For example, ShuekiHaibunGaku 1,000 with
                    ' HoshuKyuyoGaku 800 again yields a KoyoKojoGaku of 100.
                    db("FukakachiGaku") = NullReplace.NDec(db("ShuekiHaibunGaku")) + _
                                          NullReplace.NDec(db("TannendoSonekiGaku"))   '「付加価値額」
                    If NullReplace.NDec(db("FukakachiGaku")) < 0 Then db("FukakachiGaku") = 0D

                    '報酬給与額の割合
                    If (NullReplace.NDec(db("ShuekiHaibunGaku")) = 0 OrElse NullReplace.NDec(db("FukakachiGaku")) = 0) Then
                        db("HoshuKyuyoRate") = 0
                    Else
                        db("HoshuKyuyoRate") = Math.RoundUp(Math.Divide(NullReplace.NDec(db("HoshuKyuyoGaku")), NullReplace.NDec(db("ShuekiHaibunGaku")), 10) * 100, 0)
                    End If

                    '報酬給与額の割合が70%を超える場合
                    If NullReplace.NDec(db("HoshuKyuyoRate")) > 70 AndAlso _
                       NullReplace.NDec(db("FukakachiGaku")) <> 0 Then
                        db("KoyoKojoPercentGaku") = Math.RoundDown(NullReplace.NDec(db("ShuekiHaibunGaku")) * 70 / 100, 0)
                        db("KoyoKojoGaku") = NullReplace.NDec(db("HoshuKyuyoGaku")) - NullReplace.NDec(db("KoyoKojoPercentGaku"))
                    Else
                        db("KoyoKojoPercentGaku") = 0
                        db("KoyoKojoGaku") = 0
                    End If

                    ' As in Calc1, copied without NullReplace.
                    db("KoyoShikyuZokaGaku") = (dbFukakachiKojo("FukakachiKojogaku"))

                    db("KazeiStandardFukakachiGaku") = NullReplace.NDec(db("FukakachiGaku")) - _
                                                       NullReplace.NDec(db("KoyoKojoGaku")) - _
                                                       NullReplace.NDec(db("KoyoShikyuZokaGaku"))

                    If NullReplace.NDec(db("KazeiStandardFukakachiGaku")) < 0 Then db("KazeiStandardFukakachiGaku") = 0

                    ' Capital amounts come from the same single row 0 of M_HtsB05x01 as in Calc1.
                    ' The "0" and "1" rows therefore get identical capital figures unless their
                    ' Kbn flags differ.
                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("SeisanHojinKbn")) <> "2" Then

                        db("ShihonKishuGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKishuTsumitate"))
                        db("ShihonGenshoGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKichuGensho"))
                        db("ShihonZokaGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKichuZoka"))
                        db("ShihonKimatsuGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiSashihikiTsumitate"))
                        db("ShihonGassanKishuGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKishuTsumitate")) + NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonReserveKishuTsumitate"))
                        db("ShihonGassanGenshoGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKichuGensho")) + NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonReserveKichuGensho"))
                        db("ShihonGassanZokaGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiKichuZoka")) + NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonReserveKichuZoka"))
                        db("ShihonGassanKimatsuGaku") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiSashihikiTsumitate")) + NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonReserveSashihikiTsumitate"))
                        db("ShihonKishuTotal") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonKishuTsumitateTotal"))
                        If NullReplace.NBool(db("ShihonGenshoTotalKbn")) = False Then db("ShihonGenshoTotal") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonKichuGenshoTotal"))
                        If NullReplace.NBool(db("ShihonZokaTotalKbn")) = False Then db("ShihonZokaTotal") = NullReplace.NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonKichuZokaTotal"))
                        db("ShihonKimatsuTotal") = NullReplace.NDec(db("ShihonKishuTotal")) - NullReplace.NDec(db("ShihonGenshoTotal")) + NullReplace.NDec(db("ShihonZokaTotal"))

                        db("ShihonTsumitateKishuGaku") = 0D
                        db("ShihonTsumitateGenshoGaku") = 0D
                        db("ShihonTsumitateZokaGaku") = 0D
                        db("ShihonTsumitateKimatsuGaku") = 0D
                    Else
                        '0をセット
                        db("ShihonKishuGaku") = 0D
                        db("ShihonGassanKishuGaku") = 0D
                        db("ShihonKishuTotal") = 0D
                        db("ShihonTsumitateKishuGaku") = 0D

                        db("ShihonGenshoGaku") = 0D
                        db("ShihonGassanGenshoGaku") = 0D
                        db("ShihonGenshoTotal") = 0D
                        db("ShihonTsumitateGenshoGaku") = 0D

                        db("ShihonZokaGaku") = 0D
                        db("ShihonGassanZokaGaku") = 0D
                        db("ShihonZokaTotal") = 0D
                        db("ShihonTsumitateZokaGaku") = 0D

                        db("ShihonKimatsuGaku") = 0D
                        db("ShihonGassanKimatsuGaku") = 0D
                        db("ShihonKimatsuTotal") = 0D
                        db("ShihonTsumitateKimatsuGaku") = 0D

                    End If

                End If

            End If

            ' Returns the DataSet that was passed in, with the "1" row modified in place.
            Return ds

        End Function

        ''' <summary>
        ''' 資本金等の額の計算
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function Calc2(UserContext As UserContextData, ds As DataSet) As DataSet

            Dim row As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            ' row1 is the "0" row of M_HtsC06x05x02, after Calc1 has filled its Tsukisu and
            ' capital totals; FirstOrDefault gives Nothing if it is missing.
            Dim row1 As DataRow = (From dbTeiji1 As DataRow In ds.Tables("M_HtsC06x05x02") _
                                   Where (NullReplace.NStr(dbTeiji1("JigyoYoshikiKbn")) = "0")).FirstOrDefault

            '電気供給業・ガス供給業の場合
            If NullReplace.NBool(row("DenkiKyokyuGyoKbn")) Then

                ' For DenkiKyokyuGyoKbn both outputs are nulled, matching the clearing in Calc1.
                row1("Shihonkin") = DBNull.Value
                row1("ShihonkinTsukiwari") = DBNull.Value

            Else
                '外形課税法人の場合
                If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then

                    ' row2 is row 0 of M_HtsC06x05x02x03 and is read only in the GaikeiKazeiKbn
                    ' branch. If that flag is False, row1 keeps whatever Shihonkin it already
                    ' held.
                    Dim row2 As DataRow = ds.Tables("M_HtsC06x05x02x03").Rows(0)

                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("SeisanHojinKbn")) <> "2" Then

                        '資本金等の額
                        If NullReplace.NDec(row2("ShunyuOtherShihonkin")) <> 0 Then
                            ' Shihonkin is chosen in priority order: a nonzero
                            ' ShunyuOtherShihonkin, then a nonzero TokureiShihonkintoGaku, then
                            ' the larger of ShihonGassanKimatsuGaku and ShihonKimatsuTotal. For
                            ' example, 0, 0, 12,000 and 8,500 give 12,000.
                            row1("Shihonkin") = NullReplace.NDec(row2("ShunyuOtherShihonkin"))
                        Else
                            If NullReplace.NDec(row2("TokureiShihonkintoGaku")) <> 0 Then
                                row1("Shihonkin") = NullReplace.NDec(row2("TokureiShihonkintoGaku"))
                            Else
                                ' System.Math is named explicitly because the unqualified Math in
                                ' this file is a different class; System.Math has no RoundUp.
                                ' ShihonkinTsukiwari below is Shihonkin × Tsukisu / 12 rounded
                                ' down, e.g. 12,000 × 6 / 12 = 6,000. A Tsukisu of 0 gives 0.
                                row1("Shihonkin") = System.Math.Max(NullReplace.NDec(row1("ShihonGassanKimatsuGaku")), NullReplace.NDec(row1("ShihonKimatsuTotal")))
                            End If

                        End If

                        '月割額
                        row1("ShihonkinTsukiwari") = Math.RoundDown((Math.Divide(NullReplace.NDec(row1("Shihonkin")) * NullReplace.NDec(row1("Tsukisu")), 12, 10)), 0)
                    Else
                        ' When SeisanHojinKbn is "2", both outputs become 0 rather than null.
                        row1("Shihonkin") = 0D
                        row1("ShihonkinTsukiwari") = 0D
                    End If

                End If

            End If

            ' Returns the DataSet that was passed in, modified in place.
            Return ds

        End Function

        ''' <summary>
        ''' 資本金等の額の計算(事業様式区分１)
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function Calc2_3go(UserContext As UserContextData, ds As DataSet) As DataSet

            Dim row As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            ' Mirrors Calc2 for the "1" row. It reads the same row 0 of M_HtsC06x05x02x03, so the
            ' two results can differ only through the Tsukisu and capital totals stored on each
            ' row.
            Dim row1 As DataRow = (From dbTeiji1 As DataRow In ds.Tables("M_HtsC06x05x02") _
                                   Where (NullReplace.NStr(dbTeiji1("JigyoYoshikiKbn")) = "1")).FirstOrDefault

            ' Nulled when M_HtsBasicInfo is keyed "0", as in Calc1_3go.
            If NullReplace.NStr(row("JigyoYoshikiKbn")) = "0" Then

                row1("Shihonkin") = DBNull.Value
                row1("ShihonkinTsukiwari") = DBNull.Value

            Else
                '外形課税法人の場合
                If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then

                    Dim row2 As DataRow = ds.Tables("M_HtsC06x05x02x03").Rows(0)

                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("SeisanHojinKbn")) <> "2" Then

                        '資本金等の額
                        If NullReplace.NDec(row2("ShunyuOtherShihonkin")) <> 0 Then
                            row1("Shihonkin") = NullReplace.NDec(row2("ShunyuOtherShihonkin"))
                        Else
                            If NullReplace.NDec(row2("TokureiShihonkintoGaku")) <> 0 Then
                                row1("Shihonkin") = NullReplace.NDec(row2("TokureiShihonkintoGaku"))
                            Else
                                ' Same maximum rule as in Calc2, applied to the "1" row's own
                                ' totals.
                                row1("Shihonkin") = System.Math.Max(NullReplace.NDec(row1("ShihonGassanKimatsuGaku")), NullReplace.NDec(row1("ShihonKimatsuTotal")))
                            End If

                        End If

                        '月割額
                        row1("ShihonkinTsukiwari") = Math.RoundDown((Math.Divide(NullReplace.NDec(row1("Shihonkin")) * NullReplace.NDec(row1("Tsukisu")), 12, 10)), 0)
                    Else
                        row1("Shihonkin") = 0D
                        row1("ShihonkinTsukiwari") = 0D
                    End If

                End If

            End If

            ' Returns the DataSet that was passed in, modified in place.
            Return ds

        End Function

        ''' <summary>
        ''' 資本割の課税標準の計算
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function Calc3(UserContext As UserContextData, ds As DataSet) As DataSet

            Dim row As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
            ' Dt1 is the "0" row of M_HtsC06x05x02. It carries KazeiStandardFukakachiGaku from
            ' Calc1 and ShihonkinTsukiwari from Calc2, so both must already have run.
            Dim Dt1 As DataRow = (From Dt As DataRow In ds.Tables("M_HtsC06x05x02") _
                                 Where (NullReplace.NStr(Dt("JigyoYoshikiKbn")) = "0")).FirstOrDefault
            Dim row2 As DataRow
            Dim row3 As DataRow
            ' The three thresholds below are the fixed amounts scaled by Tsukisu / 12, so a
            ' 6-month Tsukisu halves each of them.
            Dim dblUnder1000 As Decimal
            Dim dblUnder5000 As Decimal
            Dim dblMiUnder As Decimal
            Dim dblHonpoU As Decimal
            Dim dblBunshiU As Decimal
            Dim dbC06 As DataRow

            '電気供給業・ガス供給業の場合
            If NullReplace.NBool(row("DenkiKyokyuGyoKbn")) Then

                ' Nulls only the eight capital-standard outputs; M_HtsC06 is not written in this
                ' case.
                CalcC06x05x02_Clear(Dt1)

            Else
                '外形課税法人の場合
                If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then

                    ' row2 and row3 are row 0 of M_HtsC06x05x02x03 and M_HtsC06x05x02x04. Both
                    ' tables need at least one row whenever GaikeiKazeiKbn is set.
                    row2 = ds.Tables("M_HtsC06x05x02x03").Rows(0)
                    row3 = ds.Tables("M_HtsC06x05x02x04").Rows(0)

                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("SeisanHojinKbn")) <> "2" Then

                        '控除額計
                        If NullReplace.NDec(row2("ForeignJigyoKimatsuJugyosha")) = 0 AndAlso NullReplace.NDec(row2("ForeignJigyoKimatsuJugyoshaTotal")) = 0 Then

                            ' When both foreign Jugyosha counts are zero, KojoTotal is chosen in
                            ' this order. It is row2's KojoTotal if TokuteiForeignJigyoKojoGaku or
                            ' HikazeiJigyoKimatsuJugyosha is nonzero. Otherwise it is a nonzero
                            ' TokureiKojoGaku, then a positive TokuteiKabuChoboKojoGaku, and
                            ' finally 0.
                            If NullReplace.NDec(row2("TokuteiForeignJigyoKojoGaku")) <> 0 OrElse NullReplace.NDec(row2("HikazeiJigyoKimatsuJugyosha")) <> 0 Then
                                Dt1("KojoTotal") = NullReplace.NDec(row2("KojoTotal"))
                            ElseIf NullReplace.NDec(row2("TokureiKojoGaku")) <> 0 Then
                                Dt1("KojoTotal") = NullReplace.NDec(row2("TokureiKojoGaku"))
                            ElseIf NullReplace.NDec(row3("TokuteiKabuChoboKojoGaku")) > 0 Then
                                Dt1("KojoTotal") = NullReplace.NDec(row3("TokuteiKabuChoboKojoGaku"))
                            Else
                                Dt1("KojoTotal") = 0D
                            End If

                        Else
                            ' When either foreign count is nonzero, ForeignKojoTotal is taken
                            ' directly and the other deductions are not consulted.
                            Dt1("KojoTotal") = NullReplace.NDec(row2("ForeignKojoTotal"))
                        End If

                        '差引
                        Dt1("SashihikiShihonkin") = NullReplace.NDec(Dt1("ShihonkinTsukiwari")) - NullReplace.NDec(Dt1("KojoTotal"))
                        ' SashihikiShihonkin = ShihonkinTsukiwari − KojoTotal, floored at 0 when
                        ' the deduction is larger.
                        If NullReplace.NDec(Dt1("SashihikiShihonkin")) < 0 Then Dt1("SashihikiShihonkin") = 0

                        '1000億円(月割)
                        dblUnder1000 = Math.Divide(100000000000D * NullReplace.NDec(Dt1("Tsukisu")), 12, 10)

                        '5000億円(月割)
                        dblUnder5000 = Math.Divide(500000000000D * NullReplace.NDec(Dt1("Tsukisu")), 12, 10)

                        '1兆円(月割)
                        dblMiUnder = Math.Divide(1000000000000D * NullReplace.NDec(Dt1("Tsukisu")), 12, 10)

                        ' The tiered amount keeps all of the part up to dblUnder1000, half of the
                        ' part up to dblUnder5000 and a quarter of the part up to dblMiUnder.
                        ' Anything above dblMiUnder adds nothing. With Tsukisu 12 and
                        ' SashihikiShihonkin 600,000,000,000, the tiers are 100,000,000,000 +
                        ' 200,000,000,000 + 25,000,000,000, giving 325,000,000,000 in KariTotal.
                        If NullReplace.NDec(Dt1("SashihikiShihonkin")) > dblUnder1000 Then

                            ' This tier is stored as computed, with no RoundDown, while the two
                            ' higher tiers are rounded down.
                            Dt1("Under1000Gaku") = dblUnder1000

                        Else

                            ' At or below the first threshold, the whole amount falls in the first
                            ' tier and the higher tiers are zeroed.
                            Dt1("Under1000Gaku") = NullReplace.NDec(Dt1("SashihikiShihonkin"))
                            Dt1("Under5000Gaku") = 0
                            Dt1("ChoUnderGaku") = 0

                        End If

                        ' The middle tier is capped at half the gap between the first two
                        ' thresholds. When SashihikiShihonkin lies between them, it is half of the
                        ' excess over dblUnder1000.
                        If NullReplace.NDec(Dt1("SashihikiShihonkin")) > dblUnder5000 Then

                            Dt1("Under5000Gaku") = Math.RoundDown(((dblUnder5000 - dblUnder1000) * 50) / 100, 0)

                        ElseIf NullReplace.NDec(Dt1("SashihikiShihonkin")) > dblUnder1000 Then

                            Dt1("Under5000Gaku") = Math.RoundDown(((NullReplace.NDec(Dt1("SashihikiShihonkin")) - dblUnder1000) * 50) / 100, 0)
                            Dt1("ChoUnderGaku") = 0

                        End If

                        ' The top tier is zero at or below dblUnder5000. Above dblMiUnder it is a
                        ' quarter of the gap between dblUnder5000 and dblMiUnder; otherwise it is
                        ' a quarter of the excess over dblUnder5000. This assignment overrides any
                        ' earlier zeroing.
                        If NullReplace.NDec(Dt1("SashihikiShihonkin")) <= dblUnder5000 OrElse NullReplace.NDec(Dt1("SashihikiShihonkin")) <= dblUnder1000 Then
                            Dt1("ChoUnderGaku") = 0D
                        ElseIf NullReplace.NDec(Dt1("SashihikiShihonkin")) > dblMiUnder Then
                            Dt1("ChoUnderGaku") = Math.RoundDown(((dblMiUnder - dblUnder5000) * 25) / 100, 0)
                        Else
                            Dt1("ChoUnderGaku") = Math.RoundDown(((NullReplace.NDec(Dt1("SashihikiShihonkin")) - dblUnder5000) * 25) / 100, 0)
                        End If

                        '計
                        Dt1("KariTotal") = NullReplace.NDec(Dt1("Under1000Gaku")) + _
                                               NullReplace.NDec(Dt1("Under5000Gaku")) + _
                                                    NullReplace.NDec(Dt1("ChoUnderGaku"))

                        '従業者数の合計
                        Dt1("KokunaiJugyoshaSuTotal") = (NullReplace.NInt(Dt1("KokunaiShotokuJugyoshaSu")) _
                                                             + NullReplace.NInt(Dt1("KokunaiShunyuJugyoshaSu")))

                    Else

                        ' When SeisanHojinKbn is "2", every intermediate and both Jugyosha counts
                        ' are zeroed, so KazeiStandardShihonkin below ends at 0.
                        Dt1("KojoTotal") = 0D
                        Dt1("SashihikiShihonkin") = 0D
                        Dt1("Under1000Gaku") = 0D
                        Dt1("Under5000Gaku") = 0D
                        Dt1("ChoUnderGaku") = 0D
                        Dt1("KariTotal") = 0D
                        Dt1("KokunaiShotokuJugyoshaSu") = 0
                        Dt1("KokunaiShunyuJugyoshaSu") = 0
                        Dt1("KokunaiJugyoshaSuTotal") = 0

                    End If

                    ' With no employees counted, KazeiStandardShihonkin is KariTotal unchanged.
                    If NullReplace.NDec(Dt1("KokunaiJugyoshaSuTotal")) = 0 Then

                        Dt1("KazeiStandardShihonkin") = NullReplace.NDec(Dt1("KariTotal"))

                    Else

                        '従業者数で按分
                        dblHonpoU = Math.RoundDown(NullReplace.NDec(Dt1("KariTotal")) * NullReplace.NInt(Dt1("KokunaiShotokuJugyoshaSu")) / NullReplace.NInt(Dt1("KokunaiJugyoshaSuTotal")), 0)
                        ' Each share is rounded down separately, so their sum can fall short of
                        ' KariTotal. For example, KariTotal 1,000 split 2 and 1 gives 666 + 333 =
                        ' 999.
                        dblBunshiU = Math.RoundDown(NullReplace.NDec(Dt1("KariTotal")) * NullReplace.NInt(Dt1("KokunaiShunyuJugyoshaSu")) / NullReplace.NInt(Dt1("KokunaiJugyoshaSuTotal")), 0)

                        Dt1("KazeiStandardShihonkin") = (dblHonpoU + dblBunshiU)

                    End If

                    ' Every row of M_HtsC06 receives the same two totals. This happens only in the
                    ' GaikeiKazeiKbn branch, so otherwise those rows keep their earlier values.
                    For Each dbC06 In ds.Tables("M_HtsC06").Rows

                        dbC06("ShihonSogaku") = NullReplace.NDec(Dt1("KazeiStandardShihonkin"))
                        dbC06("FukakachiSogaku") = NullReplace.NDec(Dt1("KazeiStandardFukakachiGaku"))

                    Next

                End If

            End If

            ' Returns the DataSet that was passed in, modified in place.
            Return ds

        End Function

        ''' <summary>
        ''' 資本割の課税標準の計算(事業様式区分１)
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function Calc3_3go(UserContext As UserContextData, ds As DataSet) As DataSet

            Dim row As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
            ' Mirrors Calc3 for the "1" row, with Calc2_3go's ShihonkinTsukiwari and Calc1_3go's
            ' KazeiStandardFukakachiGaku as inputs.
            Dim Dt1 As DataRow = (From Dt As DataRow In ds.Tables("M_HtsC06x05x02") _
                                 Where (NullReplace.NStr(Dt("JigyoYoshikiKbn")) = "1")).FirstOrDefault
            Dim row2 As DataRow
            Dim row3 As DataRow
            Dim dblUnder1000 As Decimal
            Dim dblUnder5000 As Decimal
            Dim dblMiUnder As Decimal
            Dim dblHonpoU As Decimal
            Dim dblBunshiU As Decimal
            Dim dbC06Sono2 As DataRow


            ' Nulled when M_HtsBasicInfo is keyed "0", as in the other "_3go" methods;
            ' M_HtsC06Sono2 is not written then.
            If NullReplace.NStr(row("JigyoYoshikiKbn")) = "0" Then

                CalcC06x05x02_Clear(Dt1)

            Else

                '外形課税法人の場合
                If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then

                    ' The same row 0 of both source tables is read as in Calc3, so KojoTotal is
                    ' chosen identically for both rows.
                    row2 = ds.Tables("M_HtsC06x05x02x03").Rows(0)
                    row3 = ds.Tables("M_HtsC06x05x02x04").Rows(0)

                    If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("SeisanHojinKbn")) <> "2" Then

                        '控除額計
                        If NullReplace.NDec(row2("ForeignJigyoKimatsuJugyosha")) = 0 AndAlso NullReplace.NDec(row2("ForeignJigyoKimatsuJugyoshaTotal")) = 0 Then

                            If NullReplace.NDec(row2("TokuteiForeignJigyoKojoGaku")) <> 0 OrElse NullReplace.NDec(row2("HikazeiJigyoKimatsuJugyosha")) <> 0 Then
                                Dt1("KojoTotal") = NullReplace.NDec(row2("KojoTotal"))
                            ElseIf NullReplace.NDec(row2("TokureiKojoGaku")) <> 0 Then
                                Dt1("KojoTotal") = NullReplace.NDec(row2("TokureiKojoGaku"))
                            ElseIf NullReplace.NDec(row3("TokuteiKabuChoboKojoGaku")) > 0 Then
                                Dt1("KojoTotal") = NullReplace.NDec(row3("TokuteiKabuChoboKojoGaku"))
                            Else
                                Dt1("KojoTotal") = 0D
                            End If

                        Else
                            Dt1("KojoTotal") = NullReplace.NDec(row2("ForeignKojoTotal"))
                        End If

                        '差引
                        Dt1("SashihikiShihonkin") = NullReplace.NDec(Dt1("ShihonkinTsukiwari")) - NullReplace.NDec(Dt1("KojoTotal"))
                        If NullReplace.NDec(Dt1("SashihikiShihonkin")) < 0 Then Dt1("SashihikiShihonkin") = 0

                        '1000億円(月割)
                        dblUnder1000 = Math.Divide(100000000000D * NullReplace.NDec(Dt1("Tsukisu")), 12, 10)

                        '5000億円(月割)
                        dblUnder5000 = Math.Divide(500000000000D * NullReplace.NDec(Dt1("Tsukisu")), 12, 10)

                        '1兆円(月割)
                        dblMiUnder = Math.Divide(1000000000000D * NullReplace.NDec(Dt1("Tsukisu")), 12, 10)

                        ' Tier arithmetic matches Calc3. With Tsukisu 6 and SashihikiShihonkin
                        ' 60,000,000,000, only the first tier applies: it is capped at
                        ' 50,000,000,000, and half of the 10,000,000,000 excess adds
                        ' 5,000,000,000.
                        If NullReplace.NDec(Dt1("SashihikiShihonkin")) > dblUnder1000 Then

                            Dt1("Under1000Gaku") = dblUnder1000

                        Else

                            Dt1("Under1000Gaku") = NullReplace.NDec(Dt1("SashihikiShihonkin"))
                            Dt1("Under5000Gaku") = 0
                            Dt1("ChoUnderGaku") = 0

                        End If

                        If NullReplace.NDec(Dt1("SashihikiShihonkin")) > dblUnder5000 Then

                            Dt1("Under5000Gaku") = Math.RoundDown(((dblUnder5000 - dblUnder1000) * 50) / 100, 0)

                        ElseIf NullReplace.NDec(Dt1("SashihikiShihonkin")) > dblUnder1000 Then

                            Dt1("Under5000Gaku") = Math.RoundDown(((NullReplace.NDec(Dt1("SashihikiShihonkin")) - dblUnder1000) * 50) / 100, 0)
                            Dt1("ChoUnderGaku") = 0

                        End If

                        If NullReplace.NDec(Dt1("SashihikiShihonkin")) <= dblUnder5000 OrElse NullReplace.NDec(Dt1("SashihikiShihonkin")) <= dblUnder1000 Then
                            Dt1("ChoUnderGaku") = 0D
                        ElseIf NullReplace.NDec(Dt1("SashihikiShihonkin")) > dblMiUnder Then
                            Dt1("ChoUnderGaku") = Math.RoundDown(((dblMiUnder - dblUnder5000) * 25) / 100, 0)
                        Else
                            Dt1("ChoUnderGaku") = Math.RoundDown(((NullReplace.NDec(Dt1("SashihikiShihonkin")) - dblUnder5000) * 25) / 100, 0)
                        End If

                        '計
                        Dt1("KariTotal") = NullReplace.NDec(Dt1("Under1000Gaku")) + _
                                               NullReplace.NDec(Dt1("Under5000Gaku")) + _
                                                    NullReplace.NDec(Dt1("ChoUnderGaku"))

                        '従業者数の合計
                        Dt1("KokunaiJugyoshaSuTotal") = (NullReplace.NInt(Dt1("KokunaiShotokuJugyoshaSu")) _
                                                             + NullReplace.NInt(Dt1("KokunaiShunyuJugyoshaSu")))

                    Else

                        Dt1("KojoTotal") = 0D
                        Dt1("SashihikiShihonkin") = 0D
                        Dt1("Under1000Gaku") = 0D
                        Dt1("Under5000Gaku") = 0D
                        Dt1("ChoUnderGaku") = 0D
                        Dt1("KariTotal") = 0D
                        Dt1("KokunaiShotokuJugyoshaSu") = 0
                        Dt1("KokunaiShunyuJugyoshaSu") = 0
                        Dt1("KokunaiJugyoshaSuTotal") = 0

                    End If

                    ' Same apportionment as Calc3; a zero employee total leaves KariTotal as the
                    ' standard.
                    If NullReplace.NDec(Dt1("KokunaiJugyoshaSuTotal")) = 0 Then

                        Dt1("KazeiStandardShihonkin") = NullReplace.NDec(Dt1("KariTotal"))

                    Else

                        '従業者数で按分
                        dblHonpoU = Math.RoundDown(NullReplace.NDec(Dt1("KariTotal")) * NullReplace.NInt(Dt1("KokunaiShotokuJugyoshaSu")) / NullReplace.NInt(Dt1("KokunaiJugyoshaSuTotal")), 0)
                        dblBunshiU = Math.RoundDown(NullReplace.NDec(Dt1("KariTotal")) * NullReplace.NInt(Dt1("KokunaiShunyuJugyoshaSu")) / NullReplace.NInt(Dt1("KokunaiJugyoshaSuTotal")), 0)

                        Dt1("KazeiStandardShihonkin") = (dblHonpoU + dblBunshiU)

                    End If

                    ' Writes into the D3 columns of every M_HtsC06Sono2 row, not into M_HtsC06.
                    For Each dbC06Sono2 In ds.Tables("M_HtsC06Sono2").Rows

                        dbC06Sono2("D3ShihonSogaku") = NullReplace.NDec(Dt1("KazeiStandardShihonkin"))
                        dbC06Sono2("D3FukakachiSogaku") = NullReplace.NDec(Dt1("KazeiStandardFukakachiGaku"))

                    Next

                End If

            End If

            ' Returns the DataSet that was passed in, modified in place.
            Return ds

        End Function

        ''' <summary>
        ''' Sets to DBNull only the eight columns Calc3 derives. Shihonkin, Tsukisu, the Calc1
        ''' outputs and both Jugyosha counts keep their values, and those are cleared by Calc1 and
        ''' Calc2 where needed.
        ''' </summary>
        Private Sub CalcC06x05x02_Clear(ByVal row As DataRow)

            row("KojoTotal") = DBNull.Value
            row("SashihikiShihonkin") = DBNull.Value
            row("Under1000Gaku") = DBNull.Value
            row("Under5000Gaku") = DBNull.Value
            row("ChoUnderGaku") = DBNull.Value
            row("KariTotal") = DBNull.Value
            row("KokunaiJugyoshaSuTotal") = DBNull.Value
            row("KazeiStandardShihonkin") = DBNull.Value

        End Sub


    End Class

End Namespace
