' Builds the tax-payment summary for one return by passing a single DataSet through a fixed chain
' of calculators. CalcControl first runs the B01, local corporate tax, prefectural rate,
' schedule-four and enterprise/resident list calculators. It then runs the same chain of Nofu*
' steps that CalcBeppyo runs on its own. Each step takes ds and hands back the DataSet the next
' step works on, so a later step can read what an earlier one wrote. NofuHojinCalc fills the
' corporate-tax total row of M_HtsNoufuListMeisai from the first rows of M_HtsBasicInfo and
' M_HtsB01, choosing one of four formulas by corporation kind and filing type.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 納付額計算BC統括ロジック
    ''' </summary>
    <ClassVersionAttribute("11.1.0")> _
    Partial Public Class HtsNofuzeigakuCalcLogic
        Inherits BusinessLogicBase

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' 統括計算
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' The ten B01 steps run in a fixed order, and each one's returned DataSet becomes the
            ' input of the next, so reordering them changes what a later step reads.
            Dim CalcLogicB01 As New HtsB01CalcLogic
            ds = CalcLogicB01.Calc1(UserContext, ds)
            ds = CalcLogicB01.Calc2(UserContext, ds)
            ds = CalcLogicB01.Calc3(UserContext, ds)
            ds = CalcLogicB01.Calc4(UserContext, ds)
            ds = CalcLogicB01.Calc5(UserContext, ds)
            ds = CalcLogicB01.Calc6(UserContext, ds)
            ds = CalcLogicB01.Calc7(UserContext, ds)
            ds = CalcLogicB01.Calc8(UserContext, ds)
            ds = CalcLogicB01.Calc9(UserContext, ds)
            ds = CalcLogicB01.Calc10(UserContext, ds)
            ' Dropping the reference only ends this method's use of the instance; the results
            ' already live in ds.
            CalcLogicB01 = Nothing

            '地方法人税額計算
            Dim CalcChihoLogic As New HtsChihoBasicCalcLogic
            ds = CalcChihoLogic.Calc1(UserContext, ds)
            ds = CalcChihoLogic.Calc2(UserContext, ds)

            '都道府県税率引用
            Dim ZeiritsuInyo As New HtsZeiritsuInyo
            ' The third argument is passed as False on this path.
            ds = ZeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, False)

            '事業税別表四計算
            Dim CalcBeppyo4Logic As New HtsC06CalcLogic
            ds = CalcBeppyo4Logic.Calc(UserContext, ds)
            Dim CalcBeppyo4Logic2 As New HtsC06Sono2CalcLogic
            ds = CalcBeppyo4Logic2.Calc(UserContext, ds)

            '事業税・住民税計算Logic
            Dim CalcLogic As New HtsNofugakuCalcLogic
            ' These three calls discard any return value, so their results reach the Nofu* steps
            ' below only through changes they make to ds itself.
            CalcLogic.JigyoListCalc(UserContext, ds)
            CalcLogic.JigyoListCalcSono2(UserContext, ds)
            CalcLogic.ShityoListCalc(UserContext, ds)

            '本税
            '法人税
            ds = NofuHojinCalc(UserContext, ds)         '法人税

            ' Each component row is filled before the total that sums it, so the corporate total
            ' runs only after the corporate and local corporate tax parts.
            ds = NofuKojoShotokuCalc(UserContext, ds)   '所得税額等
            '地方法人税
            ds = NofuChihoHojinZeiCalc(UserContext, ds)
            ds = NofuChihoHojinKojoShotokuCalc(UserContext, ds)

            ' The corporate total comes after all four corporate and local corporate tax steps
            ' above.
            ds = NofuHojinTotalCalc(UserContext, ds)    '法人計

            '事業税
            ds = NofuJigyozeiCalc(UserContext, ds)      '事業税
            ' The enterprise-tax part two step follows the main enterprise-tax step, matching the
            ' earlier JigyoListCalc then JigyoListCalcSono2 order.
            ds = NofuJigyozeiCalcSono2(UserContext, ds) '事業税(その他2)
            ds = NofuChihoHojinCalc(UserContext, ds)
            ds = NofuChihoHojinCalcSono2(UserContext, ds)

            '道府県民税
            ds = NofuHojinDofuCalc(UserContext, ds)     '道府県民税（法人税割額）
            ' The prefectural per-capita amount is computed before the prefectural total that
            ' includes it.
            ds = NofuKintoDofuCalc(UserContext, ds)     '道府県民税（均等割額）
            ds = NofuDofuTotalCalc(UserContext, ds)     '道府県民税計
            ' This total follows the prefectural total, which it comes after in the chain.
            ds = NofuJigyoDofuTotalCalc(UserContext, ds) '事業道府県民税計

            '市民税
            ds = NofuHojinShityoCalc(UserContext, ds)   '市民税（法人税割額）
            ds = NofuKintoShityoCalc(UserContext, ds)   '市民税（均等割額）
            ' The municipal total comes after both municipal parts.
            ds = NofuShityoTotalCalc(UserContext, ds)   '市民税計

            ' The subtotal runs only after every corporate, enterprise, prefectural and municipal
            ' step above.
            ds = NofuSubTotalCalc(UserContext, ds)      '小計
            '消費税
            ds = NofuShohizeiCalc(UserContext, ds)      '消費税
            ds = NofuThihoShohizeiCalc(UserContext, ds) '地方消費税
            ' The consumption tax total follows the national and local consumption tax steps.
            ds = NofuShohizeiToCalc(UserContext, ds)    '消費税合計
            'その他
            ds = NofuSonotaCalc(UserContext, ds)        'その他
            ' The grand total needs every section above, including the other taxes, to be filled
            ' first.
            ds = NofuTotalCalc(UserContext, ds)         '納付税額計
            ' Post-processing runs last, on the fully totalled DataSet.
            ds = NofuAtoShoriCalc(UserContext, ds)      '後処理

            ' The caller receives the DataSet the last step returned.
            CalcControl = ds
        End Function

        ''' <summary>
        ''' 統括計算・別表二用
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '本税
            '法人税
            ds = NofuHojinCalc(UserContext, ds)         '法人税

            ' This method repeats only the Nofu* chain of CalcControl, so ds must already hold
            ' whatever the B01, local, rate and list calculators would have written.
            ds = NofuKojoShotokuCalc(UserContext, ds)   '所得税額等
            '地方法人税
            ds = NofuChihoHojinZeiCalc(UserContext, ds)
            ds = NofuChihoHojinKojoShotokuCalc(UserContext, ds)

            ds = NofuHojinTotalCalc(UserContext, ds)    '法人計

            '事業税
            ds = NofuJigyozeiCalc(UserContext, ds)      '事業税
            ds = NofuJigyozeiCalcSono2(UserContext, ds) '事業税(その他2)
            ds = NofuChihoHojinCalc(UserContext, ds)
            ds = NofuChihoHojinCalcSono2(UserContext, ds)

            '道府県民税
            ds = NofuHojinDofuCalc(UserContext, ds)     '道府県民税（法人税割額）
            ds = NofuKintoDofuCalc(UserContext, ds)     '道府県民税（均等割額）
            ds = NofuDofuTotalCalc(UserContext, ds)     '道府県民税計
            ds = NofuJigyoDofuTotalCalc(UserContext, ds) '事業道府県民税計

            '市民税
            ds = NofuHojinShityoCalc(UserContext, ds)   '市民税（法人税割額）
            ds = NofuKintoShityoCalc(UserContext, ds)   '市民税（均等割額）
            ds = NofuShityoTotalCalc(UserContext, ds)   '市民税計

            ds = NofuSubTotalCalc(UserContext, ds)      '小計
            '消費税
            ds = NofuShohizeiCalc(UserContext, ds)      '消費税
            ds = NofuThihoShohizeiCalc(UserContext, ds) '地方消費税
            ds = NofuShohizeiToCalc(UserContext, ds)    '消費税合計
            'その他
            ds = NofuSonotaCalc(UserContext, ds)        'その他
            ds = NofuTotalCalc(UserContext, ds)         '納付税額計
            ds = NofuAtoShoriCalc(UserContext, ds)      '後処理

            CalcBeppyo = ds
        End Function

        ''' <summary>
        ''' 法人税
        ''' </summary>
        Public Function NofuHojinCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '集約用計算方式1列目取得
            Dim dv As DataView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            ' The filter keeps only the '01' total row, and it stays on the table's shared
            ' DefaultView until it is cleared at the end of this method.
            dv.RowFilter = "MeisaiID = '01'"   '合計行

            ' A missing '01' row makes this index fail, so callers must supply that row. Values
            ' written through drv go into that underlying row.
            Dim drv As DataRowView = dv.Item(0)
            Dim suKojinHojin As String
            Dim suSeishin As String
            Dim drb01 As DataRow

            ' Corporation kind and filing type are compared as strings, so they take effect only
            ' when NStr returns exactly "0", "1" or "4".
            suKojinHojin = NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn"))
            suSeishin = NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
            ' Only the first B01 row is used, so the table must not be empty.
            drb01 = ds.Tables("M_HtsB01").Rows(0)

            ' Exactly one branch always runs. Kind "0" or "4", or kind "1" with either
            ' public-interest flag set, goes to the first two branches; every other kind falls to
            ' the last two. Within each pair, ShinkokuKbn "1" selects the second branch.
            If (suKojinHojin = "0" OrElse suKojinHojin = "4" OrElse _
                (suKojinHojin = "1" AndAlso (NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) OrElse _
                                       NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn"))))) AndAlso _
                suSeishin <> "1" Then
                'CASE ②
                '本税_年税額
                drv("Nenzei") = NDec(drb01("SashihikiShotokuZei"))
                '本税_予定中間納付額
                drv("YoteichukanNofu") = NDec(drb01("ChukanHojinZei"))
                '本税_申告納付額
                If NDec(drb01("ChukanNofuGaku")) <> 0 Then
                    '税額が０以外の場合は、中間納付額を表示
                    drv("ShinkokuNofuUp") = NDec(drb01("ChukanNofuGaku")) * (-1)
                    ' With an interim amount present, that amount is shown negated as the filing
                    ' amount, and the refund side comes from it minus MikomiNofu.
                    drv("ShinkokuNofuDown") = 0
                    '本税_差引納付額/還付額
                    drv("SashihikiNofuUp") = NDec(drb01("ChukanNofuGaku")) * (-1) - NDec(drv("MikomiNofu"))
                    ' MikomiNofu is read from the row as an existing value; this method never
                    ' writes it.
                    drv("SashihikiNofuDown") = 0
                Else
                    '税額が０の場合は、確定法人税額を表示
                    drv("ShinkokuNofuUp") = 0
                    ' With no interim amount, the confirmed tax itself is shown on the payment
                    ' side.
                    drv("ShinkokuNofuDown") = NDec(drb01("KakuteiHojinZei"))
                    ' For example, a confirmed tax of 50,000 with MikomiNofu of 80,000 gives an
                    ' upper value of -30,000. The lower difference is then also negative and is
                    ' forced to 0 below.
                    If NDec(drb01("KakuteiHojinZei")) < NDec(drv("MikomiNofu")) Then
                        '追徴額がある場合は、差引納付額/還付額の追徴額を表示
                        drv("SashihikiNofuUp") = NDec(drb01("KakuteiHojinZei")) - NDec(drv("MikomiNofu"))
                    Else
                        '追徴額がない場合は、０を表示
                        drv("SashihikiNofuUp") = 0
                    End If
                    '本税_差引納付額/還付額
                    drv("SashihikiNofuDown") = Math.RoundDown(NDec(drb01("KakuteiHojinZei")) - NDec(drv("MikomiNofu")), -2)
                    '差引納付額還付額（還付・マイナス)
                    If NDec(drv("SashihikiNofuDown")) < 0 Then
                        '差引納付額/還付額(マイナス)に値を設定されている場合は０を表示
                        drv("SashihikiNofuDown") = 0
                    End If
                End If
                '本税_中間納付額(既納額控除後）
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "0" AndAlso _
                    (suKojinHojin = "0" OrElse suKojinHojin = "4") AndAlso _
                    suSeishin = "0" Then
                    '暫定処理
                    Dim yokikurikoshiHojin As Decimal = 0

                    ' A month count of zero skips the division and leaves the estimate at 0.
                    If NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) <> 0 Then
                        ' The tax left after subtracting the land-gain tax and HojinZeiTotalSoto
                        ' is divided by the month count, and the per-month figure goes through
                        ' RoundDown with 0.
                        yokikurikoshiHojin = Math.RoundDown( _
                                            Math.Divide( _
                                              NDec(drb01("SashihikiShotokuZei")) _
                                            - NDec(drb01("KazeiTochiRiekiZei")) _
                                            - NDec(drb01("HojinZeiTotalSoto")) _
                                            , NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) _
                                            , 10) _
                                        , 0)
                        ' The per-month figure is scaled to six months. For example, 1,200,000
                        ' over 12 months gives 100,000 a month and an estimate of 600,000.
                        yokikurikoshiHojin = yokikurikoshiHojin * 6
                    End If

                    ' Only an estimate above 100,000 is kept, so 180,000 over 12 months gives
                    ' 90,000 and is shown as 0.
                    If yokikurikoshiHojin > 100000 Then
                        '中間納付額(既納額控除後）
                        drv("RaikiyoteiNofu") = Math.RoundDown(yokikurikoshiHojin, -2)
                    Else
                        '中間納付額(既納額控除後）
                        drv("RaikiyoteiNofu") = 0
                    End If
                Else
                    ' Outside the case of SeisanHojinKbn "0", kind "0" or "4" and ShinkokuKbn "0",
                    ' the next-period interim payment is always 0, even though this branch also
                    ' accepts other filing types.
                    drv("RaikiyoteiNofu") = 0
                End If

            ElseIf (suKojinHojin = "0" OrElse suKojinHojin = "4" OrElse _
                    (suKojinHojin = "1" AndAlso (NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) OrElse _
                                           NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn"))))) AndAlso _
                    suSeishin = "1" Then
                '本税_年税額
                drv("Nenzei") = NDec(drb01("SashihikiShotokuZei"))
                '本税_予定中間納付額
                drv("YoteichukanNofu") = NDec(drb01("ChukanHojinZei")) + NDec(drb01("ShuseiHojinZei")) - NDec(drb01("ShuseiKampuGaku")) + _
                                           NDec(drb01("ShotokuZeiKampuGaku")) + NDec(drb01("KampuSeikyuZei"))

                ' The net confirmed tax adds back corrected refunds and subtracts the refund total
                ' and corrected tax. For example, 300,000 + 0 - 350,000 - 0 gives -50,000, which
                ' takes the refund path below.
                Dim kakuteiHojinZei As Decimal = _
                              ((NDec(drb01("KakuteiHojinZei")) + NDec(drb01("ShuseiKampuGaku")) _
                              ) - NDec(drb01("KampuTotal") _
                              ) - NDec(drb01("ShuseiHojinZei") _
                              ) _
                               )
                '本税_申告納付額
                '本税_差引納付額/還付額
                If kakuteiHojinZei > 0 Then
                    ' With a positive net figure, the payment side shows it rounded with RoundDown
                    ' at -2.
                    drv("ShinkokuNofuUp") = 0
                    drv("ShinkokuNofuDown") = Math.RoundDown(kakuteiHojinZei, -2)
                    ' The shortfall check uses the unrounded net figure, while the lower value
                    ' below starts from the rounded one.
                    If kakuteiHojinZei < NDec(drv("MikomiNofu")) Then
                        '追徴額がある場合は、差引納付額/還付額の追徴額を表示
                        drv("SashihikiNofuUp") = kakuteiHojinZei - NDec(drv("MikomiNofu"))
                    Else
                        '追徴額がない場合は、０を表示
                        drv("SashihikiNofuUp") = 0
                    End If

                    ' The rounded net tax minus MikomiNofu is rounded again and then clamped at 0,
                    ' so this lower value is never negative.
                    drv("SashihikiNofuDown") = Math.RoundDown(Math.RoundDown(kakuteiHojinZei, -2) - NDec(drv("MikomiNofu")), -2)
                    '差引納付額還付額（還付・マイナス)
                    If NDec(drv("SashihikiNofuDown")) < 0 Then
                        '差引納付額/還付額(マイナス)に値を設定されている場合は０を表示
                        drv("SashihikiNofuDown") = 0
                    End If

                Else
                    ' A net figure of zero or less is shown as is on the upper filing side. With
                    ' -50,000 and MikomiNofu of 10,000, the upper difference becomes -60,000.
                    drv("ShinkokuNofuUp") = kakuteiHojinZei  '還付額
                    drv("ShinkokuNofuDown") = 0
                    drv("SashihikiNofuUp") = kakuteiHojinZei - NDec(drv("MikomiNofu"))
                    drv("SashihikiNofuDown") = 0
                End If
                '本税_中間納付額(既納額控除後）
                drv("RaikiyoteiNofu") = 0

            ElseIf ((suKojinHojin <> "0" AndAlso suKojinHojin <> "4") OrElse _
                    (suKojinHojin = "1" AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = False AndAlso _
                                               NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = False)) AndAlso _
                    suSeishin <> "1" Then
                'CASE ④
                '本税_年税額
                drv("Nenzei") = NDec(drb01("KakuteiHojinZei"))
                '本税_予定中間納付額
                drv("YoteichukanNofu") = 0
                '本税_申告納付額
                drv("ShinkokuNofuUp") = 0
                ' This branch has no interim-payment check, so the confirmed tax is always shown
                ' on the payment side.
                drv("ShinkokuNofuDown") = NDec(drb01("KakuteiHojinZei"))
                '本税_差引納付額/還付額
                If NDec(drb01("KakuteiHojinZei")) < NDec(drv("MikomiNofu")) Then
                    '追徴額がある場合は、差引納付額/還付額の追徴額を表示
                    drv("SashihikiNofuUp") = NDec(drb01("KakuteiHojinZei")) - NDec(drv("MikomiNofu"))
                Else
                    ' Without a shortfall, the upper difference stays 0 and any remaining amount
                    ' shows only on the lower side.
                    drv("SashihikiNofuUp") = 0
                End If
                ' The same clamp as the first branch applies, so a refund never appears in this
                ' lower column.
                drv("SashihikiNofuDown") = Math.RoundDown(NDec(drb01("KakuteiHojinZei")) - NDec(drv("MikomiNofu")), -2)
                '差引納付額還付額（還付・マイナス)
                If NDec(drv("SashihikiNofuDown")) < 0 Then
                    '差引納付額/還付額(マイナス)に値を設定されている場合は０を表示
                    drv("SashihikiNofuDown") = 0
                End If
                '本税_中間納付額(既納額控除後）
                drv("RaikiyoteiNofu") = 0

            ElseIf ((suKojinHojin <> "0" AndAlso suKojinHojin <> "4") OrElse _
                    (suKojinHojin = "1" AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = False AndAlso _
                                               NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = False)) AndAlso _
                    suSeishin = "1" Then

                '本税_年税額
                drv("Nenzei") = NDec(drb01("KakuteiHojinZei"))
                '本税_予定中間納付額
                drv("YoteichukanNofu") = NDec(drb01("ShuseiHojinZei")) - NDec(drb01("ShuseiKampuGaku")) + _
                                           NDec(drb01("ShotokuZeiKampuGaku")) + NDec(drb01("KampuSeikyuZei"))

                ' This net figure is formed as in the second branch, but the scheduled interim
                ' amount above leaves out ChukanHojinZei.
                Dim kakuteiHojinZei As Decimal = (((NDec(drb01("KakuteiHojinZei")) + NDec(drb01("ShuseiKampuGaku"))) _
                                                   - NDec(drb01("KampuTotal"))) - NDec(drb01("ShuseiHojinZei")))
                '本税_申告納付額
                '本税_差引納付額/還付額
                If kakuteiHojinZei > 0 Then
                    drv("ShinkokuNofuUp") = 0
                    drv("ShinkokuNofuDown") = Math.RoundDown(kakuteiHojinZei, -2)
                    If kakuteiHojinZei < NDec(drv("MikomiNofu")) Then
                        '追徴額がある場合は、差引納付額/還付額の追徴額を表示
                        drv("SashihikiNofuUp") = kakuteiHojinZei - NDec(drv("MikomiNofu"))
                    Else
                        '追徴額がない場合は、０を表示
                        drv("SashihikiNofuUp") = 0
                    End If

                    drv("SashihikiNofuDown") = Math.RoundDown(Math.RoundDown(kakuteiHojinZei, -2) - NDec(drv("MikomiNofu")), -2)
                    '差引納付額還付額（還付・マイナス)
                    If NDec(drv("SashihikiNofuDown")) < 0 Then
                        '差引納付額/還付額(マイナス)に値を設定されている場合は０を表示
                        drv("SashihikiNofuDown") = 0
                    End If
                Else
                    ' As in the second branch, a net figure of zero or less goes to the upper side
                    ' and both lower values become 0.
                    drv("ShinkokuNofuUp") = kakuteiHojinZei  '還付額
                    drv("ShinkokuNofuDown") = 0
                    drv("SashihikiNofuUp") = kakuteiHojinZei - NDec(drv("MikomiNofu"))
                    drv("SashihikiNofuDown") = 0
                End If
                '本税_中間納付額(既納額控除後）
                drv("RaikiyoteiNofu") = 0
            End If

            ' Writing through a DataRowView opens an edit on the row, and EndEdit commits all the
            ' values set in whichever branch ran.
            drv.EndEdit()

            ' DefaultView is shared by the table, so the '01' filter would otherwise limit every
            ' later user of that view to one row.
            dv.RowFilter = ""

            '集約入力の列がおかしくなるのでSortする
            dv.Sort = ""

            ' The same DataSet instance is returned, now with the '01' row updated.
            NofuHojinCalc = ds
        End Function

    End Class

End Namespace
