' Fills the payment columns of the detail row whose MeisaiID is '19' in the passed DataSet, using
' the first rows of M_HtsBasicInfo and M_HtsB01 as inputs. The mode returned by
' UseShinkokuJugdeCalc selects one of four branches. Each branch sets Nenzei, YoteichukanNofu, the
' ShinkokuNofu and SashihikiNofu Up/Down pairs and RaikiyoteiNofu. A column is overwritten only
' while its matching Kbn flag is false, so a set flag keeps the stored value. The DataSet is
' edited in place and returned, and the table's shared DefaultView is unfiltered before returning.
Option Strict Off
Option Explicit On
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Common.Data

Namespace Pap05.Hts.BusinessLogic2025

    Partial Public Class HtsNofuzeigakuCalcLogic
        Inherits BusinessLogicBase

#Region "国税及び地方税計算"

        ''' <summary>
        ''' 地方法人税額計算
        ''' </summary>
        Public Function NofuChihoHojinZeiCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim dvHtsNoufuListMeisaiList As DataView
            Dim drHtsNoufuListMeisai As DataRowView
            Dim strHojinKbn As String
            Dim strShinkokuKbn As String
            Dim keisan As Integer
            Dim drM_HtsB01 As DataRow


            ' DefaultView is the table's single shared view, so the filter set here and the one
            ' set for row '01' act on the same object.
            dvHtsNoufuListMeisaiList = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            dvHtsNoufuListMeisaiList.RowFilter = "MeisaiID = '19'"
            ' A row with MeisaiID '19' must exist; indexing position 0 of an empty view fails.
            drHtsNoufuListMeisai = dvHtsNoufuListMeisaiList(0)

            strHojinKbn = NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn"))
            strShinkokuKbn = NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
            ' keisan picks one of the branches below; any value other than 1 to 4 leaves every
            ' column unchanged, and only EndEdit and the view reset run.
            keisan = UseShinkokuJugdeCalc(ds)
            drM_HtsB01 = ds.Tables("M_HtsB01").Rows(0)

            '資金金額１億円以下　又は　相殺控除対象外欠損金２年連続赤字　Ⅰ
            If keisan = 1 Then
                ' In this branch Nenzei comes from ChihoSashihikiHojinZei and the interim amount
                ' is copied from ChihoChukanHojinZei.
                drHtsNoufuListMeisai("Nenzei") = NDec(drM_HtsB01("ChihoSashihikiHojinZei"))
                If Not NBool(drHtsNoufuListMeisai("YoteichukanNofuKbn")) Then
                    drHtsNoufuListMeisai("YoteichukanNofu") = NDec(drM_HtsB01("ChihoChukanHojinZei"))
                End If

                ' A nonzero ChihoKampuZei is negated into the Up columns; e.g. ChihoKampuZei 500
                ' with MikomiNofu 200 gives ShinkokuNofuUp -500 and SashihikiNofuUp -700, with
                ' both Down columns 0.
                If NDec(drM_HtsB01("ChihoKampuZei")) <> 0 Then
                    If Not NBool(drHtsNoufuListMeisai("ShinkokuNofuDownKbn")) Then
                        drHtsNoufuListMeisai("ShinkokuNofuUp") = NDec(drM_HtsB01("ChihoKampuZei")) * -1
                        drHtsNoufuListMeisai("ShinkokuNofuDown") = 0
                    End If

                    If Not NBool(drHtsNoufuListMeisai("SashihikiNofuDownKbn")) Then
                        drHtsNoufuListMeisai("SashihikiNofuUp") = (NDec(drM_HtsB01("ChihoKampuZei")) * -1) - NDec(drHtsNoufuListMeisai("MikomiNofu"))
                        drHtsNoufuListMeisai("SashihikiNofuDown") = 0
                    End If
                Else
                    If Not NBool(drHtsNoufuListMeisai("ShinkokuNofuDownKbn")) Then
                        drHtsNoufuListMeisai("ShinkokuNofuUp") = 0
                        ' ChihoKakuteiHojinZei is stored unrounded as the declared amount.
                        drHtsNoufuListMeisai("ShinkokuNofuDown") = NDec(drM_HtsB01("ChihoKakuteiHojinZei"))
                    End If

                    If Not NBool(drHtsNoufuListMeisai("SashihikiNofuDownKbn")) Then
                        ' ChihoKakuteiHojinZei minus MikomiNofu goes to SashihikiNofuUp only when
                        ' negative; otherwise Up is 0 and the rounded difference goes to
                        ' SashihikiNofuDown. E.g. 1000 - 1500 gives Up -500, and Down ends as 0.
                        If NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - NDec(drHtsNoufuListMeisai("MikomiNofu")) < 0 Then
                            drHtsNoufuListMeisai("SashihikiNofuUp") = NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - NDec(drHtsNoufuListMeisai("MikomiNofu"))
                        Else
                            drHtsNoufuListMeisai("SashihikiNofuUp") = 0
                        End If
                        drHtsNoufuListMeisai("SashihikiNofuDown") = Math.RoundDown(NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - NDec(drHtsNoufuListMeisai("MikomiNofu")), -2)
                        ' Floors SashihikiNofuDown at 0, so a negative difference never shows up
                        ' on the Down side.
                        If NDec(drHtsNoufuListMeisai("SashihikiNofuDown")) < 0 Then
                            drHtsNoufuListMeisai("SashihikiNofuDown") = 0
                        End If

                    End If
                End If
                
                ' The next-period estimate is computed only for SeisanHojinKbn '0', HojinKbn '0'
                ' or '4' and ShinkokuKbn '0'; every other combination stores 0.
                If Not NBool(drHtsNoufuListMeisai("RaikiyoteiNofuKbn")) Then
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "0" Then
                        If (strHojinKbn = "0" OrElse strHojinKbn = "4") And strShinkokuKbn = "0" Then
                            Dim Raikiyotei As Decimal = 0
                            ' A zero JigyoNendoTsukiRoundUp skips the division and leaves 0.
                            ' Otherwise Nenzei is divided by it with 10 decimals, truncated to an
                            ' integer and multiplied by 6; e.g. 120000 over 12 gives 10000, then
                            ' 60000.
                            If NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) <> 0 Then
                                Raikiyotei = MATH.RoundDown(MATH.Divide(NDec(drHtsNoufuListMeisai("Nenzei")), NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10), 0)
                                Raikiyotei = MATH.RoundDown(Raikiyotei * 6, -2)
                            End If
                            ' This is the same DefaultView instance, so re-filtering it to
                            ' MeisaiID '01' changes the view used above; the filter is cleared at
                            ' the end.
                            Dim dvHtsNoufuListMeisaiList2 = ds.Tables("M_HtsNoufuListMeisai").DefaultView
                            dvHtsNoufuListMeisaiList2.RowFilter = "MeisaiID = '01'"

                            ' The estimate is kept only when row '01' already holds a nonzero
                            ' RaikiyoteiNofu, so row '01' must exist and be filled before this
                            ' method runs.
                            If NDec(dvHtsNoufuListMeisaiList2(0)("RaikiyoteiNofu")) <> 0 Then
                                drHtsNoufuListMeisai("RaikiyoteiNofu") = Raikiyotei
                            Else
                                drHtsNoufuListMeisai("RaikiyoteiNofu") = 0
                            End If
                        Else
                            drHtsNoufuListMeisai("RaikiyoteiNofu") = 0
                        End If
                    Else
                        drHtsNoufuListMeisai("RaikiyoteiNofu") = 0
                    End If
                End If
                
                
            ElseIf keisan = 2 Then
                ' tyouseijiko is the adjusted amount that drives every output in this branch.
                drHtsNoufuListMeisai("Nenzei") = NDec(drM_HtsB01("ChihoSashihikiHojinZei"))
                Dim tyouseijiko As Decimal

                '予定中間納付額「する」・値確定欄「正数」　法人税地方税の額
                If Not NBool(drHtsNoufuListMeisai("YoteichukanNofuKbn")) Then
                    ' Each interim formula below equals ChihoSashihikiHojinZei minus the
                    ' tyouseijiko that is recomputed after this block, so the two blocks must be
                    ' changed together.
                    If 0 < NDec(drM_HtsB01("ChihoKakuteiHojinZei")) Then
                        '予定中間納付額
                        If 0 < (NDec(drM_HtsB01("ChihoShuseiKakuteiHojinZeiJiyo"))) Then
                            drHtsNoufuListMeisai("YoteichukanNofu") = NDec(drM_HtsB01("ChihoSashihikiHojinZei")) - _
                            (NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - _
                             NDec(drM_HtsB01("ChihoShuseiKakuteiHojinZeiJiyo")))
                        Else
                            drHtsNoufuListMeisai("YoteichukanNofu") = NDec(drM_HtsB01("ChihoSashihikiHojinZei")) - _
                            (NDec(drM_HtsB01("ChihoKakuteiHojinZei")) + _
                             NDec(drM_HtsB01("ChihoShuseiChukanKampuJiyo")) + _
                             NDec(drM_HtsB01("ChihoShuseiKampuJiyo")))


                        End If
                    Else
                        '地方税確定額計算下記分岐用
                        tyouseijiko = NDec(drM_HtsB01("ChihoShuseiKampuJiyo")) - NDec(drM_HtsB01("ChihoKampuZeiSoto"))
                        ' The excess of ChihoShuseiKampuJiyo over ChihoKampuZeiSoto is floored at
                        ' 0 before use.
                        If (tyouseijiko < 0) Then
                            tyouseijiko = 0
                        End If
                        drHtsNoufuListMeisai("YoteichukanNofu") = NDec(drM_HtsB01("ChihoSashihikiHojinZei")) - _
                        (NDec(drM_HtsB01("ChihoShuseiChukanKampuJiyo")) - NDec(drM_HtsB01("ChihoKampuZei")) + tyouseijiko)

                    End If
                End If


                '地方税確定額
                If 0 < NDec(drM_HtsB01("ChihoKakuteiHojinZei")) Then
                    ' Computed again unconditionally, because the earlier assignment happens on
                    ' only one path and only when the interim flag is false. E.g. Kakutei 0,
                    ' ShuseiKampuJiyo 300 and KampuZeiSoto 500 clamp to 0, then
                    ' ShuseiChukanKampuJiyo 1000 minus ChihoKampuZei 400 gives 600.
                    If 0 < (NDec(drM_HtsB01("ChihoShuseiKakuteiHojinZeiJiyo"))) Then
                        tyouseijiko = NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - _
                        NDec(drM_HtsB01("ChihoShuseiKakuteiHojinZeiJiyo"))
                    Else
                        tyouseijiko = NDec(drM_HtsB01("ChihoKakuteiHojinZei")) + _
                        NDec(drM_HtsB01("ChihoShuseiChukanKampuJiyo")) + _
                        NDec(drM_HtsB01("ChihoShuseiKampuJiyo"))
                    End If

                Else
                    tyouseijiko = NDec(drM_HtsB01("ChihoShuseiKampuJiyo")) - NDec(drM_HtsB01("ChihoKampuZeiSoto"))
                    If (tyouseijiko < 0) Then
                        tyouseijiko = 0
                    End If
                    tyouseijiko = NDec(drM_HtsB01("ChihoShuseiChukanKampuJiyo")) - NDec(drM_HtsB01("ChihoKampuZei")) + tyouseijiko

                End If

                ' A positive adjusted amount is payable and goes to the Down columns; zero or
                ' negative goes unrounded to the Up columns.
                If (tyouseijiko) > 0 Then


                    '申告納付額減少を指示する　チッキしておらず
                    If Not NBool(drHtsNoufuListMeisai("ShinkokuNofuDownKbn")) Then
                        drHtsNoufuListMeisai("ShinkokuNofuUp") = 0
                        drHtsNoufuListMeisai("ShinkokuNofuDown") = Math.RoundDown(tyouseijiko, -2)

                    End If

                    '差引納付額減少指示　チェックしておらず
                    If Not NBool(drHtsNoufuListMeisai("SashihikiNofuDownKbn")) Then
                        ' With tyouseijiko 600 and MikomiNofu 800, SashihikiNofuUp becomes -200,
                        ' and SashihikiNofuDown, 600 - 800 after rounding, is clamped to 0. Only
                        ' one side of the pair ends nonzero.
                        If tyouseijiko < NDec(drHtsNoufuListMeisai("MikomiNofu")) Then
                            drHtsNoufuListMeisai("SashihikiNofuUp") = tyouseijiko - NDec(drHtsNoufuListMeisai("MikomiNofu"))
                        Else
                            drHtsNoufuListMeisai("SashihikiNofuUp") = 0
                        End If

                        ' Rounding is applied to tyouseijiko before MikomiNofu is subtracted and
                        ' again to the difference.
                        drHtsNoufuListMeisai("SashihikiNofuDown") = Math.RoundDown(Math.RoundDown(tyouseijiko, -2) - _
                        NDec(drHtsNoufuListMeisai("MikomiNofu")), -2)

                        If NDec(drHtsNoufuListMeisai("SashihikiNofuDown")) < 0 Then
                            drHtsNoufuListMeisai("SashihikiNofuDown") = 0
                        End If

                    End If
                Else
                    '申告納付額減少を指示する　チッキしておらず
                    If Not NBool(drHtsNoufuListMeisai("ShinkokuNofuDownKbn")) Then
                        ' tyouseijiko is zero or negative here and is stored without rounding.
                        drHtsNoufuListMeisai("ShinkokuNofuUp") = tyouseijiko
                        drHtsNoufuListMeisai("ShinkokuNofuDown") = 0

                    End If

                    '差引納付額減少指示　チェックしておらず
                    If Not NBool(drHtsNoufuListMeisai("SashihikiNofuDownKbn")) Then
                        ' e.g. tyouseijiko -300 with MikomiNofu 200 gives SashihikiNofuUp -500.
                        drHtsNoufuListMeisai("SashihikiNofuUp") = tyouseijiko - NDec(drHtsNoufuListMeisai("MikomiNofu"))
                        drHtsNoufuListMeisai("SashihikiNofuDown") = 0
                    End If
                End If


            ElseIf keisan = 3 Then
                ' This branch takes Nenzei and the unrounded declared amount from
                ' ChihoKakuteiHojinZei, and zeroes the interim and next-period amounts.
                drHtsNoufuListMeisai("Nenzei") = NDec(drM_HtsB01("ChihoKakuteiHojinZei"))

                '予定中間納付額「する」・値確定欄が「する」　　法人税地方税の納付額0
                If Not NBool(drHtsNoufuListMeisai("YoteichukanNofuKbn")) Then
                    drHtsNoufuListMeisai("YoteichukanNofu") = 0
                End If

                '申告納付額減少を指示する　チッキしておらず
                If Not NBool(drHtsNoufuListMeisai("ShinkokuNofuDownKbn")) Then
                    drHtsNoufuListMeisai("ShinkokuNofuUp") = 0
                End If

                '申告納付額減少を指示する　チッキしておらず
                If Not NBool(drHtsNoufuListMeisai("ShinkokuNofuDownKbn")) Then
                    drHtsNoufuListMeisai("ShinkokuNofuDown") = NDec(drM_HtsB01("ChihoKakuteiHojinZei"))

                End If

                '差引納付額減少指示　チェックしておらず
                If Not NBool(drHtsNoufuListMeisai("SashihikiNofuDownKbn")) Then
                    ' Same split as the first branch: a negative difference goes to Up; otherwise
                    ' the rounded difference goes to Down, floored at 0.
                    If NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - NDec(drHtsNoufuListMeisai("MikomiNofu")) < 0 Then
                        drHtsNoufuListMeisai("SashihikiNofuUp") = NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - NDec(drHtsNoufuListMeisai("MikomiNofu"))
                    Else
                        drHtsNoufuListMeisai("SashihikiNofuUp") = 0
                    End If

                    drHtsNoufuListMeisai("SashihikiNofuDown") = Math.RoundDown(NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - NDec(drHtsNoufuListMeisai("MikomiNofu")), -2)

                    If NDec(drHtsNoufuListMeisai("SashihikiNofuDown")) < 0 Then
                        drHtsNoufuListMeisai("SashihikiNofuDown") = 0
                    End If
                End If

                '来期予定額
                If Not NBool(drHtsNoufuListMeisai("RaikiyoteiNofuKbn")) Then
                    drHtsNoufuListMeisai("RaikiyoteiNofu") = 0
                End If
            ElseIf keisan = 4 Then
                ' Like the third branch, Nenzei comes from ChihoKakuteiHojinZei, but the outputs
                ' are driven by an adjusted amount as in the second branch.
                drHtsNoufuListMeisai("Nenzei") = NDec(drM_HtsB01("ChihoKakuteiHojinZei"))
                Dim tyouseijiko As Decimal

                '予定中間納付額「する」・値確定欄が「しない」　　法人税地方税の額
                If Not NBool(drHtsNoufuListMeisai("YoteichukanNofuKbn")) Then
                    ' In all four cases below, the interim value equals ChihoKakuteiHojinZei minus
                    ' the tyouseijiko computed in the next block. E.g. the first case reduces to
                    ' ChihoShuseiKakuteiHojinZeiJiyo, and the last to Kakutei plus Jiyo plus Soto.
                    If 0 < NDec(drM_HtsB01("ChihoKakuteiHojinZei")) Then
                        If 0 < (NDec(drM_HtsB01("ChihoShuseiKakuteiHojinZeiJiyo"))) Then
                            drHtsNoufuListMeisai("YoteichukanNofu") = NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - _
                                    NDec(drM_HtsB01("ChihoKakuteiHojinZei")) + NDec(drM_HtsB01("ChihoShuseiKakuteiHojinZeiJiyo"))

                        Else
                            drHtsNoufuListMeisai("YoteichukanNofu") = NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - _
                                    (NDec(drM_HtsB01("ChihoKakuteiHojinZei")) + NDec(drM_HtsB01("ChihoShuseiKampuJiyo")))
                        End If

                    ElseIf 0 < NDec(drM_HtsB01("ChihoShuseiKampuJiyo")) Then
                        ' Only the positive part of ChihoShuseiKampuJiyo over ChihoKampuZeiSoto is
                        ' subtracted.
                        tyouseijiko = (NDec(drM_HtsB01("ChihoShuseiKampuJiyo")) - NDec(drM_HtsB01("ChihoKampuZeiSoto")))
                        If (tyouseijiko < 0) Then
                            tyouseijiko = 0
                        End If
                        drHtsNoufuListMeisai("YoteichukanNofu") = NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - tyouseijiko
                    Else
                        drHtsNoufuListMeisai("YoteichukanNofu") = NDec(drM_HtsB01("ChihoKakuteiHojinZei")) + _
                        (NDec(drM_HtsB01("ChihoShuseiKakuteiHojinZeiJiyo")) + NDec(drM_HtsB01("ChihoKampuZeiSoto")))
                    End If
                End If


                '地方計算
                If 0 < NDec(drM_HtsB01("ChihoKakuteiHojinZei")) Then
                    If 0 < (NDec(drM_HtsB01("ChihoShuseiKakuteiHojinZeiJiyo"))) Then
                        tyouseijiko = NDec(drM_HtsB01("ChihoKakuteiHojinZei")) - _
                        NDec(drM_HtsB01("ChihoShuseiKakuteiHojinZeiJiyo"))
                    Else
                        tyouseijiko = NDec(drM_HtsB01("ChihoKakuteiHojinZei")) + _
                        NDec(drM_HtsB01("ChihoShuseiKampuJiyo"))
                    End If

                Else
                    ' The cases mirror the interim block above and must stay in step with it.
                    If 0 < NDec(drM_HtsB01("ChihoShuseiKampuJiyo")) Then
                        tyouseijiko = NDec(drM_HtsB01("ChihoShuseiKampuJiyo")) - _
                            NDec(drM_HtsB01("ChihoKampuZeiSoto"))
                        If (tyouseijiko < 0) Then
                            tyouseijiko = 0
                        End If
                    Else
                        ' When neither amount is positive, tyouseijiko is the negated sum; e.g.
                        ' Jiyo 100 and Soto 200 give -300, which then lands in the Up columns.
                        tyouseijiko = (NDec(drM_HtsB01("ChihoShuseiKakuteiHojinZeiJiyo")) + NDec(drM_HtsB01("ChihoKampuZeiSoto"))) * -1

                    End If

                End If

                ' From here the Up/Down assignment matches the second branch, including the double
                ' rounding and the 0 floor on SashihikiNofuDown.
                If (tyouseijiko > 0) Then
                    '申告納付額減少を指示する　チッキしておらず
                    If Not NBool(drHtsNoufuListMeisai("ShinkokuNofuDownKbn")) Then
                        drHtsNoufuListMeisai("ShinkokuNofuUp") = 0
                        drHtsNoufuListMeisai("ShinkokuNofuDown") = Math.RoundDown(tyouseijiko, -2)

                    End If

                    '差引納付額減少指示　チェックしておらず
                    If Not NBool(drHtsNoufuListMeisai("SashihikiNofuDownKbn")) Then
                        If tyouseijiko < NDec(drHtsNoufuListMeisai("MikomiNofu")) Then
                            drHtsNoufuListMeisai("SashihikiNofuUp") = tyouseijiko - NDec(drHtsNoufuListMeisai("MikomiNofu"))
                        Else
                            drHtsNoufuListMeisai("SashihikiNofuUp") = 0
                        End If

                        drHtsNoufuListMeisai("SashihikiNofuDown") = Math.RoundDown(Math.RoundDown(tyouseijiko, -2) - _
                        NDec(drHtsNoufuListMeisai("MikomiNofu")), -2)

                        If NDec(drHtsNoufuListMeisai("SashihikiNofuDown")) < 0 Then
                            drHtsNoufuListMeisai("SashihikiNofuDown") = 0
                        End If

                    End If
                Else
                    '申告納付額減少を指示する　チッキしておらず
                    If Not NBool(drHtsNoufuListMeisai("ShinkokuNofuDownKbn")) Then
                        drHtsNoufuListMeisai("ShinkokuNofuUp") = tyouseijiko
                        drHtsNoufuListMeisai("ShinkokuNofuDown") = 0

                    End If

                    '差引納付額減少指示　チェックしておらず
                    If Not NBool(drHtsNoufuListMeisai("SashihikiNofuDownKbn")) Then
                        drHtsNoufuListMeisai("SashihikiNofuUp") = tyouseijiko - NDec(drHtsNoufuListMeisai("MikomiNofu"))
                        drHtsNoufuListMeisai("SashihikiNofuDown") = 0
                    End If

                End If

                '来期予定額
                If Not NBool(drHtsNoufuListMeisai("RaikiyoteiNofuKbn")) Then
                    ' The next-period estimate is computed only in the first branch and is zeroed
                    ' here as in the third.
                    drHtsNoufuListMeisai("RaikiyoteiNofu") = 0
                End If

            End If

            ' Commits the values written through the DataRowView to the underlying row.
            drHtsNoufuListMeisai.EndEdit()


            ' Clears whichever filter is still applied, '19' or '01', so later users of the shared
            ' DefaultView see every row; Sort is reset as well.
            dvHtsNoufuListMeisaiList.RowFilter = ""
            dvHtsNoufuListMeisaiList.Sort = ""

            ' Returns the same DataSet that was passed in, now modified.
            Return ds


        End Function

#End Region

    End Class
End Namespace
