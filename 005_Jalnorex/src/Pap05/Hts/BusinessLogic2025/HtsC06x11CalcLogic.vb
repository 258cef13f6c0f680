' Computes the C06x11 amounts inside a shared DataSet. Calc fills header row 0 of M_HtsC06x11 and
' its detail rows tagged JigyoYoshikiKbn '0'. Calc_3go fills header row 1 and the detail rows
' tagged '1'. Both entry points run Calc and then Calc_3go on the same DataSet, which is changed
' in place and returned. Each calculation reads figures from the B07x04, C06x09, C06x05 and
' basic-info tables, derives a capped upper and lower limit, and spreads an exclusion amount over
' its detail rows in MeisaiID order, or blanks everything through CalcClear when its gate fails.
' Neither calculation reads the header row or detail subset the other writes, so swapping their
' order would not change the results.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports System.Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsC06x11MeisaiData

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' HtsC06x11CalcLogic の概要の説明です。
''' </summary>
Public Class HtsC06x11CalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Calcイベントの分岐
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Calc handles header row 0 and the '0' detail rows, then Calc_3go handles header row 1
        ' and the '1' rows; each returns the DataSet it was given, so ds keeps pointing at one
        ' object throughout.
        ds = Calc(UserContext, ds)

        ds = Calc_3go(UserContext, ds)

        Return ds

    End Function

    ''' <summary>
    ''' {様式2}計算ビジネスロジック
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As Data.DataSet

        ' Runs exactly the same two steps as CalcControl, so the two entry points currently give
        ' identical results for the same input.
        ds = Calc(UserContext, ds)

        ds = Calc_3go(UserContext, ds)

        Return ds

    End Function

    ''' <summary>
    ''' {計算ビジネスロジック
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As Data.DataSet
        'hts
        Dim row_table1 As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)                                 '別表等②ヘッダー
        ' Header row 0 receives every figure Calc computes; Calc_3go reads row 1 even when it only
        ' clears it, so M_HtsC06x11 must hold at least two rows on this path.
        Dim row_c06x11_1 As DataRow = ds.Tables("M_HtsC06x11").Rows(0)                                         '01(別表四参照)行
        Dim row_b07x01 As DataTable = ds.Tables("M_HtsB07x01Meisai")
        Dim row_b07x04 As DataTable = ds.Tables("M_HtsB07x04Meisai")
        ' Both selections keep only the '0' subset sorted by MeisaiID, and the loops pair them by
        ' index i, so c06x09_1 must be at least as long as c06x11_1 or the loop throws.
        Dim c06x09_1 As Hts.Data2025.HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow() = ds.Tables("M_HtsC06x09Meisai").Select("JigyoYoshikiKbn = '" & "0" & "'", "MeisaiID")
        Dim c06x11_1 As M_HtsC06x11MeisaiRow() = ds.Tables("M_HtsC06x11Meisai").Select("JigyoYoshikiKbn = '" & "0" & "'", "MeisaiID")

        '##########################01(別表四参照)行#################################################
        If Not NullReplace.NBool(row_table1("DenkiKyokyuGyoKbn")) Then
            Dim blnMinjiKaisanKbn As Boolean = True
            ' Only the exact string "0" turns the flag off; any other value keeps the detail rows
            ' filled and the limits free of the RiekiTotal cap.
            If NullReplace.NStr(ds.Tables("M_HtsB07x04").Rows(0)("MinjiKaisanKbn")) = "0" Then
                blnMinjiKaisanKbn = False
            End If

            ' With the flag off, detail rows get 0 amounts and null dates, and the three totals
            ' become 0; CalcClear writes DBNull instead, so a zero here marks a computed row
            ' rather than a cleared one.
            If Not blnMinjiKaisanKbn Then
                Dim i As Integer
                For i = 0 To c06x11_1.Length - 1
                    CType(c06x11_1(i), DataRow)("JigyoNendoDateFrom") = System.DBNull.Value
                    CType(c06x11_1(i), DataRow)("JigyoNendoDateTo") = System.DBNull.Value
                    CType(c06x11_1(i), DataRow)("ChoseimaeKessonYokukiKurikoshi") = 0D
                    CType(c06x11_1(i), DataRow)("KessonJogaiGaku") = 0D
                    CType(c06x11_1(i), DataRow)("SashihikKessonYokukiKurikoshi") = 0D
                Next
                row_c06x11_1("ChoseimaeKessonYokukiKurikoshiTotal") = 0D
                row_c06x11_1("KessonJogaiGakuTotal") = 0D
                row_c06x11_1("SashihikKessonYokukiKurikoshiTotal") = 0D
            Else
                ' The total is reset before summing, so repeated runs do not pile up earlier
                ' results.
                row_c06x11_1("ChoseimaeKessonYokukiKurikoshiTotal") = 0D
                Dim i As Integer
                For i = 0 To c06x11_1.Length - 1
                    ' Dates come from the M_HtsB07x01Meisai row at raw position i, unfiltered, so
                    ' that table needs at least as many rows as c06x11_1. The amount is
                    ' KojoMisaiKessonGaku minus ToukiKojoGaku of the matching C06x09 row, e.g. 800
                    ' - 300 = 500, also added to the header total.
                    CType(c06x11_1(i), DataRow)("JigyoNendoDateFrom") = row_b07x01.Rows(i)("JigyoNendoDateFrom")
                    CType(c06x11_1(i), DataRow)("JigyoNendoDateTo") = row_b07x01.Rows(i)("JigyoNendoDateTo")
                    CType(c06x11_1(i), DataRow)("ChoseimaeKessonYokukiKurikoshi") = NullReplace.NDec(CType(c06x09_1(i), DataRow)("KojoMisaiKessonGaku")) - NullReplace.NDec(CType(c06x09_1(i), DataRow)("ToukiKojoGaku"))
                    row_c06x11_1("ChoseimaeKessonYokukiKurikoshiTotal") = NullReplace.NDec(row_c06x11_1("ChoseimaeKessonYokukiKurikoshiTotal")) + NullReplace.NDec(CType(c06x11_1(i), DataRow)("ChoseimaeKessonYokukiKurikoshi"))
                Next
            End If

            '追加項目くん442対応                
            If NullReplace.NStr(row_table1("JigyoYoshikiKbn")) = "0" Then
                If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")).Equals(True) Then
                    row_c06x11_1("SaimuMenjoGaku") = NullReplace.NDec(ds.Tables("M_HtsB07x04").Rows(0)("SaimuMenjoGaku"))
                    row_c06x11_1("ShizaiTeikyoGaku") = NullReplace.NDec(ds.Tables("M_HtsB07x04").Rows(0)("ShizaiTeikyoGaku"))
                    row_c06x11_1("ShizaiTeikyoOtherGaku") = NullReplace.NDec(ds.Tables("M_HtsB07x04").Rows(0)("ShizaiTeikyoOtherGaku"))
                    ' KurikoshiKessonGaku is overwritten only while KurikoshiKessonGakuKbn is
                    ' false; with that flag set, the value already in the row survives
                    ' recalculation.
                    If NullReplace.NBool(row_c06x11_1("KurikoshiKessonGakuKbn")).Equals(False) Then
                        row_c06x11_1("KurikoshiKessonGaku") = NullReplace.NDec(ds.Tables("M_HtsB07x04").Rows(0)("KurikoshiKessonGaku"))
                    End If
                    row_c06x11_1("ShihonTotal") = NullReplace.NDec(ds.Tables("M_HtsB07x04").Rows(0)("ShihonTotal"))
                End If
            End If
            ' RiekiTotal is rebuilt on every run from the three amounts, copied or not; it later
            ' caps both limits when MinjiKaisanKbn is "0".
            row_c06x11_1("RiekiTotal") = NullReplace.NDec(row_c06x11_1("SaimuMenjoGaku")) + NullReplace.NDec(row_c06x11_1("ShizaiTeikyoGaku")) + NullReplace.NDec(row_c06x11_1("ShizaiTeikyoOtherGaku"))

            row_c06x11_1("KessonGaku") = NullReplace.NDec(ds.Tables("M_HtsC06x09").Rows(0)("ToukiKojoTotal"))
            Dim itemHizeiANDHizeizanShihonTotal As Decimal '資本の金額をマイナス化したもの
            itemHizeiANDHizeizanShihonTotal = NullReplace.NDec(row_c06x11_1("ShihonTotal")) * -1
            ' The capital is negated and then subtracted, so it is effectively added:
            ' KurikoshiKessonGaku 1000, ShihonTotal 200 and KessonGaku 300 give 1000 - (-200) -
            ' 300 = 900. The lower limit below subtracts ShihonTotal instead.
            row_c06x11_1("SashihikiKessonGaku") = NullReplace.NDec(row_c06x11_1("KurikoshiKessonGaku")) - itemHizeiANDHizeizanShihonTotal - NullReplace.NDec(row_c06x11_1("KessonGaku"))

            '*********************B07表4_46が2桁目まで0の場合 && 別表五(一)の15_38が全て0の場合 && 別表五(一)の24_46が全て0の場合
            '10/7修正 下から5個めが０という条件に変更
            Dim flg1 As Boolean = True
            Dim DT1 As DataTable
            ' flg1 starts true and turns false only for header kind '0' when every listed
            ' M_HtsC06x05 column of row 0 is zero; it selects whether income comes from C06x05 or
            ' from M_HtsChihoBasicInfo.
            DT1 = ds.Tables("M_HtsC06x05")

            If NullReplace.NStr(row_table1("JigyoYoshikiKbn")) = "0" Then

                ' Compare(cutoff, FromJigyoNendo) <= 0 holds when the fiscal year starts on or
                ' after the fixed cutoff date; such years test this column list, earlier years the
                ' list in the Else branch.
                If System.DateTime.Compare(DateValue("2025/04/01"), UserContext.Komonsaki.FromJigyoNendo) <= 0 Then

                    ' The nested checks act as one AND, so a single non-zero column leaves flg1
                    ' true. This list tests NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu as one
                    ' combined column and also PatentJotoSpecialKojoSogaku.
                    If NullReplace.NDec(DT1.Rows(0)("KasanBumpaiChoseiForeignGaku")).Equals(0) Then
                        If NullReplace.NDec(DT1.Rows(0)("KasanForeignZeigaku")).Equals(0) Then
                            If NullReplace.NDec(DT1.Rows(0)("KasanItenShisanJotoRiekiGaku")).Equals(0) Then
                                If NullReplace.NDec(DT1.Rows(0)("GenzanJigyoShotokuForeignZeigaku")).Equals(0) Then
                                    If NullReplace.NDec(DT1.Rows(0)("GenzanTokuteiHojinHaitoGaku")).Equals(0) Then
                                        If NullReplace.NDec(DT1.Rows(0)("GenzanTokuteiShintakuBumpaiGaku")).Equals(0) Then
                                            If NullReplace.NDec(DT1.Rows(0)("GenzanItenShisanJotoSonshitsuGaku")).Equals(0) Then
                                                If NullReplace.NDec(DT1.Rows(0)("ForeignKizokuShotoku")).Equals(0) Then
                                                    If NullReplace.NDec(DT1.Rows(0)("HikazeiSubTotal")).Equals(0) Then
                                                        If NullReplace.NDec(DT1.Rows(0)("ShinKoshoTankoSpecialKojo")).Equals(0) Then
                                                            If NullReplace.NDec(DT1.Rows(0)("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu")).Equals(0) Then
                                                                If NullReplace.NDec(DT1.Rows(0)("KukoSeibiJumbiKinSonkinsannyu")).Equals(0) Then
                                                                    If NullReplace.NDec(DT1.Rows(0)("ChubuKukoSeibiJumbiKinSonkinsannyu")).Equals(0) Then
                                                                        If NullReplace.NDec(DT1.Rows(0)("SaitoshiJumbiKinSonkinsannyu")).Equals(0) Then
                                                                            If NullReplace.NDec(DT1.Rows(0)("TokubetsuJigyoEkikinsannyu")).Equals(0) Then
                                                                                If NullReplace.NDec(DT1.Rows(0)("TokubetsuJigyoSonkinsannyu")).Equals(0) Then
                                                                                    If NullReplace.NDec(DT1.Rows(0)("PatentJotoSpecialKojoSogaku")).Equals(0) Then
                                                                                        If NullReplace.NDec(DT1.Rows(0)("ForeignKimatsuJugyosha")).Equals(0) Then
                                                                                            If NullReplace.NDec(DT1.Rows(0)("ForeignKimatsuSoJugyosha")).Equals(0) Then
                                                                                                If NullReplace.NDec(DT1.Rows(0)("SaikutsuSanteiShotokuGaku")).Equals(0) Then
                                                                                                    If NullReplace.NDec(DT1.Rows(0)("SaikutsuSeisanhinShunyuGaku")).Equals(0) Then
                                                                                                        If NullReplace.NDec(DT1.Rows(0)("SaikutsuKobutsuGaku")).Equals(0) Then
                                                                                                            flg1 = False
                                                                                                        End If
                                                                                                    End If
                                                                                                End If
                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                Else

                    ' This list tests NogyoKeieiJumbiKinSonkinsannyu and
                    ' NoyochiAsshukuGakuSonkinsannyu separately and skips
                    ' PatentJotoSpecialKojoSogaku; every other column matches the list above, so a
                    ' change to a shared column belongs in both.
                    If NullReplace.NDec(DT1.Rows(0)("KasanBumpaiChoseiForeignGaku")).Equals(0) Then
                        If NullReplace.NDec(DT1.Rows(0)("KasanForeignZeigaku")).Equals(0) Then
                            If NullReplace.NDec(DT1.Rows(0)("KasanItenShisanJotoRiekiGaku")).Equals(0) Then
                                If NullReplace.NDec(DT1.Rows(0)("GenzanJigyoShotokuForeignZeigaku")).Equals(0) Then
                                    If NullReplace.NDec(DT1.Rows(0)("GenzanTokuteiHojinHaitoGaku")).Equals(0) Then
                                        If NullReplace.NDec(DT1.Rows(0)("GenzanTokuteiShintakuBumpaiGaku")).Equals(0) Then
                                            If NullReplace.NDec(DT1.Rows(0)("GenzanItenShisanJotoSonshitsuGaku")).Equals(0) Then
                                                If NullReplace.NDec(DT1.Rows(0)("ForeignKizokuShotoku")).Equals(0) Then
                                                    If NullReplace.NDec(DT1.Rows(0)("HikazeiSubTotal")).Equals(0) Then
                                                        If NullReplace.NDec(DT1.Rows(0)("ShinKoshoTankoSpecialKojo")).Equals(0) Then
                                                            If NullReplace.NDec(DT1.Rows(0)("NogyoKeieiJumbiKinSonkinsannyu")).Equals(0) Then
                                                                If NullReplace.NDec(DT1.Rows(0)("NoyochiAsshukuGakuSonkinsannyu")).Equals(0) Then
                                                                    If NullReplace.NDec(DT1.Rows(0)("KukoSeibiJumbiKinSonkinsannyu")).Equals(0) Then
                                                                        If NullReplace.NDec(DT1.Rows(0)("ChubuKukoSeibiJumbiKinSonkinsannyu")).Equals(0) Then
                                                                            If NullReplace.NDec(DT1.Rows(0)("SaitoshiJumbiKinSonkinsannyu")).Equals(0) Then
                                                                                If NullReplace.NDec(DT1.Rows(0)("TokubetsuJigyoEkikinsannyu")).Equals(0) Then
                                                                                    If NullReplace.NDec(DT1.Rows(0)("TokubetsuJigyoSonkinsannyu")).Equals(0) Then
                                                                                        If NullReplace.NDec(DT1.Rows(0)("ForeignKimatsuJugyosha")).Equals(0) Then
                                                                                            If NullReplace.NDec(DT1.Rows(0)("ForeignKimatsuSoJugyosha")).Equals(0) Then
                                                                                                If NullReplace.NDec(DT1.Rows(0)("SaikutsuSanteiShotokuGaku")).Equals(0) Then
                                                                                                    If NullReplace.NDec(DT1.Rows(0)("SaikutsuSeisanhinShunyuGaku")).Equals(0) Then
                                                                                                        If NullReplace.NDec(DT1.Rows(0)("SaikutsuKobutsuGaku")).Equals(0) Then
                                                                                                            flg1 = False
                                                                                                        End If
                                                                                                    End If
                                                                                                End If
                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                End If

            End If

            ' When flg1 is true the C06x05 income is used, otherwise the M_HtsChihoBasicInfo one;
            ' either way KessonGaku is subtracted, e.g. 2000 - 300 = 1700.
            If flg1.Equals(True) Then
                row_c06x11_1("ShotokuKojogoGakuAfter") = NullReplace.NDec(DT1.Rows(0)("SahihikiShotokuTotal")) - NullReplace.NDec(row_c06x11_1("KessonGaku"))
            Else
                row_c06x11_1("ShotokuKojogoGakuAfter") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuSashihikiTotal")) - NullReplace.NDec(row_c06x11_1("KessonGaku"))
            End If

            ' GaikeiKazeiKbn decides whether the lower limit is computed at all, and for kind '0'
            ' whether ShotokuKojogoGakuBefore is filled.
            Dim flg As Boolean = NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn"))
            ' For kind '0' the income follows the same source choice as above but is 0 whenever
            ' GaikeiKazeiKbn is off; for any other kind it is taken from C06x05 row 0 regardless
            ' of GaikeiKazeiKbn.
            If NullReplace.NStr(row_table1("JigyoYoshikiKbn")) = "0" Then
                If flg.Equals(True) AndAlso flg1.Equals(True) Then
                    row_c06x11_1("ShotokuKojogoGakuBefore") = NullReplace.NDec(DT1.Rows(0)("SahihikiShotokuTotal"))
                ElseIf flg.Equals(True) AndAlso flg1.Equals(False) Then
                    row_c06x11_1("ShotokuKojogoGakuBefore") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuSashihikiTotal"))
                Else
                    row_c06x11_1("ShotokuKojogoGakuBefore") = 0D
                End If
            Else
                row_c06x11_1("ShotokuKojogoGakuBefore") = NullReplace.NDec(DT1.Rows(0)("SahihikiShotokuTotal"))
            End If

            Dim itemTokiKojoGakuJodan1 As Decimal
            ' Upper limit is the smaller of SashihikiKessonGaku and ShotokuKojogoGakuAfter, capped
            ' further by RiekiTotal when MinjiKaisanKbn is "0". E.g. 900 and 1700 with RiekiTotal
            ' 300 give 300 with the flag off and 900 with it on.
            itemTokiKojoGakuJodan1 = Math.Min(NullReplace.NDec(row_c06x11_1("SashihikiKessonGaku")), NullReplace.NDec(row_c06x11_1("ShotokuKojogoGakuAfter")))
            If Not blnMinjiKaisanKbn Then
                row_c06x11_1("TokiKojoGakuJodan") = Math.Min(itemTokiKojoGakuJodan1, NullReplace.NDec(row_c06x11_1("RiekiTotal")))
            Else
                row_c06x11_1("TokiKojoGakuJodan") = itemTokiKojoGakuJodan1
            End If
            ' A negative result, such as one from a negative SashihikiKessonGaku, is stored as 0,
            ' so the limit is never below zero.
            If NullReplace.NDec(row_c06x11_1("TokiKojoGakuJodan")) < 0 Then
                row_c06x11_1("TokiKojoGakuJodan") = 0D
            End If

            If flg.Equals(True) Then
                Dim itemTokiKojoGakuGedan As Decimal
                ' Lower limit: KurikoshiKessonGaku minus ShihonTotal, capped by
                ' ShotokuKojogoGakuBefore and, when MinjiKaisanKbn is "0", by RiekiTotal, then
                ' floored at 0; e.g. 1000 - 200 = 800 against 1700 gives 800.
                itemTokiKojoGakuGedan = Math.Min(NullReplace.NDec(row_c06x11_1("KurikoshiKessonGaku")) - NullReplace.NDec(row_c06x11_1("ShihonTotal")), NullReplace.NDec(row_c06x11_1("ShotokuKojogoGakuBefore")))
                If blnMinjiKaisanKbn.Equals(True) Then
                    row_c06x11_1("TokiKojoGakuGedan") = itemTokiKojoGakuGedan
                Else
                    row_c06x11_1("TokiKojoGakuGedan") = Math.Min(NullReplace.NDec(row_c06x11_1("RiekiTotal")), itemTokiKojoGakuGedan)
                End If
                If NullReplace.NDec(row_c06x11_1("TokiKojoGakuGedan")) < 0 Then
                    row_c06x11_1("TokiKojoGakuGedan") = 0D
                End If
            Else
                ' With GaikeiKazeiKbn off the lower limit is stored as 0, not DBNull.
                row_c06x11_1("TokiKojoGakuGedan") = 0D
            End If

            ' The header amount mirrors the detail total summed earlier; with MinjiKaisanKbn "0"
            ' that total is 0, so KessonJogaiGaku becomes the minimum of a non-negative limit and
            ' 0, which is 0.
            row_c06x11_1("ChoseimaeKessonYokukiKurikoshi") = row_c06x11_1("ChoseimaeKessonYokukiKurikoshiTotal")
            ' The exclusion amount is the upper limit capped by what the detail rows carry in
            ' total; the loop below spreads it over those rows.
            row_c06x11_1("KessonJogaiGaku") = Math.Min(NullReplace.NDec(row_c06x11_1("TokiKojoGakuJodan")), NullReplace.NDec(row_c06x11_1("ChoseimaeKessonYokukiKurikoshi")))
            If blnMinjiKaisanKbn Then
                Dim kessonJogaiGakuTotal As Decimal = 0
                row_c06x11_1("KessonJogaiGakuTotal") = 0D
                row_c06x11_1("SashihikKessonYokukiKurikoshiTotal") = 0D
                Dim i As Integer
                For i = 0 To c06x11_1.Length - 1
                    ' Each row in MeisaiID order takes the smaller of its own amount and what is
                    ' left of the header exclusion. E.g. an exclusion of 500 over rows 300, 400
                    ' and 100 gives 300, 200 and 0.
                    CType(c06x11_1(i), DataRow)("KessonJogaiGaku") = Math.Min(NullReplace.NDec(CType(c06x11_1(i), DataRow)("ChoseimaeKessonYokukiKurikoshi")), NullReplace.NDec(row_c06x11_1("KessonJogaiGaku")) - kessonJogaiGakuTotal)
                    kessonJogaiGakuTotal = kessonJogaiGakuTotal + NullReplace.NDec(CType(c06x11_1(i), DataRow)("KessonJogaiGaku"))
                    ' The first row's remainder is forced to 0 whatever its amount; later rows
                    ' keep amount minus exclusion, so the example leaves 0, 200 and 100, totalling
                    ' 300.
                    If i = 0 Then
                        CType(c06x11_1(i), DataRow)("SashihikKessonYokukiKurikoshi") = 0D
                    Else
                        CType(c06x11_1(i), DataRow)("SashihikKessonYokukiKurikoshi") = NullReplace.NDec(CType(c06x11_1(i), DataRow)("ChoseimaeKessonYokukiKurikoshi")) - NullReplace.NDec(CType(c06x11_1(i), DataRow)("KessonJogaiGaku"))
                    End If
                    ' Both header totals were reset to 0 before the loop, so they are rebuilt
                    ' purely from the rows on each run.
                    row_c06x11_1("KessonJogaiGakuTotal") = NullReplace.NDec(row_c06x11_1("KessonJogaiGakuTotal")) + NullReplace.NDec(CType(c06x11_1(i), DataRow)("KessonJogaiGaku"))
                    row_c06x11_1("SashihikKessonYokukiKurikoshiTotal") = NullReplace.NDec(row_c06x11_1("SashihikKessonYokukiKurikoshiTotal")) + NullReplace.NDec(CType(c06x11_1(i), DataRow)("SashihikKessonYokukiKurikoshi"))
                Next
            End If


        Else
            'クリアする
            CalcClear(row_c06x11_1, ds, 0)
        End If

        ' The DataSet is returned as received, already modified in place.
        Return ds
    End Function

    '――――別表4の算出(_3行目)

    ''' <summary>
    ''' {計算ビジネスロジック
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Function Calc_3go(ByVal UserContext As UserContextData, ByVal ds As DataSet) As Data.DataSet
        'hts
        Dim row_table1 As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)                                 '別表等②ヘッダー
        ' Header row 1 and the '1' detail rows are the targets here, although the variable names
        ' repeat those of Calc.
        Dim row_c06x11_1 As DataRow = ds.Tables("M_HtsC06x11").Rows(1)                                         '減免行(別表四参照)行
        Dim row_b07x01 As DataTable = ds.Tables("M_HtsB07x01Meisai")
        Dim row_b07x04 As DataTable = ds.Tables("M_HtsB07x04Meisai")
        ' Same index pairing as in Calc but over the '1' subsets sorted by MeisaiID, so c06x09_3
        ' must be at least as long as c06x11_3.
        Dim c06x09_3 As Hts.Data2025.HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow() = ds.Tables("M_HtsC06x09Meisai").Select("JigyoYoshikiKbn = '" & "1" & "'", "MeisaiID")
        Dim c06x11_3 As M_HtsC06x11MeisaiRow() = ds.Tables("M_HtsC06x11Meisai").Select("JigyoYoshikiKbn = '" & "1" & "'", "MeisaiID")

        '##########################3行目(減免行(別表四参照)行)#################################################
        If NullReplace.NStr(row_table1("JigyoYoshikiKbn")) = "1" Then
            Dim blnMinjiKaisanKbn As Boolean = True
            ' Same rule as in Calc: only the string "0" turns the flag off and drops the detail
            ' amounts to 0.
            If NullReplace.NStr(ds.Tables("M_HtsB07x04").Rows(0)("MinjiKaisanKbn")) = "0" Then
                blnMinjiKaisanKbn = False
            End If

            If Not blnMinjiKaisanKbn Then
                Dim i As Integer
                For i = 0 To c06x11_3.Length - 1
                    CType(c06x11_3(i), DataRow)("JigyoNendoDateFrom") = System.DBNull.Value
                    CType(c06x11_3(i), DataRow)("JigyoNendoDateTo") = System.DBNull.Value
                    CType(c06x11_3(i), DataRow)("ChoseimaeKessonYokukiKurikoshi") = 0D
                    CType(c06x11_3(i), DataRow)("KessonJogaiGaku") = 0D
                    CType(c06x11_3(i), DataRow)("SashihikKessonYokukiKurikoshi") = 0D
                Next
                row_c06x11_1("ChoseimaeKessonYokukiKurikoshiTotal") = 0D
                row_c06x11_1("KessonJogaiGakuTotal") = 0D
                row_c06x11_1("SashihikKessonYokukiKurikoshiTotal") = 0D
            Else
                row_c06x11_1("ChoseimaeKessonYokukiKurikoshiTotal") = 0D
                Dim i As Integer
                For i = 0 To c06x11_3.Length - 1
                    ' Dates still come from M_HtsB07x01Meisai by raw position i, the same
                    ' positions Calc uses for the '0' rows, so that table needs at least as many
                    ' rows as this subset.
                    CType(c06x11_3(i), DataRow)("JigyoNendoDateFrom") = row_b07x01.Rows(i)("JigyoNendoDateFrom")
                    CType(c06x11_3(i), DataRow)("JigyoNendoDateTo") = row_b07x01.Rows(i)("JigyoNendoDateTo")
                    CType(c06x11_3(i), DataRow)("ChoseimaeKessonYokukiKurikoshi") = NullReplace.NDec(CType(c06x09_3(i), DataRow)("KojoMisaiKessonGaku")) - NullReplace.NDec(CType(c06x09_3(i), DataRow)("ToukiKojoGaku"))
                    row_c06x11_1("ChoseimaeKessonYokukiKurikoshiTotal") = NullReplace.NDec(row_c06x11_1("ChoseimaeKessonYokukiKurikoshiTotal")) + NullReplace.NDec(CType(c06x11_3(i), DataRow)("ChoseimaeKessonYokukiKurikoshi"))
                Next
            End If

            ' Unlike Calc, copying from B07x04 here requires DenkiKyokyuGyoKbn to be set; no kind
            ' check is needed because the gate above already demands kind '1'.
            If NullReplace.NBool(row_table1("DenkiKyokyuGyoKbn")) Then
                '追加項目くん442対応  
                If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")).Equals(True) Then
                    row_c06x11_1("SaimuMenjoGaku") = NullReplace.NDec(ds.Tables("M_HtsB07x04").Rows(0)("SaimuMenjoGaku"))
                    row_c06x11_1("ShizaiTeikyoGaku") = NullReplace.NDec(ds.Tables("M_HtsB07x04").Rows(0)("ShizaiTeikyoGaku"))
                    row_c06x11_1("ShizaiTeikyoOtherGaku") = NullReplace.NDec(ds.Tables("M_HtsB07x04").Rows(0)("ShizaiTeikyoOtherGaku"))
                    ' Same keep-or-overwrite rule for KurikoshiKessonGaku as in Calc, driven by
                    ' KurikoshiKessonGakuKbn of row 1.
                    If NullReplace.NBool(row_c06x11_1("KurikoshiKessonGakuKbn")).Equals(False) Then
                        row_c06x11_1("KurikoshiKessonGaku") = NullReplace.NDec(ds.Tables("M_HtsB07x04").Rows(0)("KurikoshiKessonGaku"))
                    End If
                    row_c06x11_1("ShihonTotal") = NullReplace.NDec(ds.Tables("M_HtsB07x04").Rows(0)("ShihonTotal"))
                End If
            End If
            row_c06x11_1("RiekiTotal") = NullReplace.NDec(row_c06x11_1("SaimuMenjoGaku")) + NullReplace.NDec(row_c06x11_1("ShizaiTeikyoGaku")) + NullReplace.NDec(row_c06x11_1("ShizaiTeikyoOtherGaku"))

            ' Row 1 of M_HtsC06x09 supplies KessonGaku for header row 1, so that table also needs
            ' two rows.
            row_c06x11_1("KessonGaku") = NullReplace.NDec(ds.Tables("M_HtsC06x09").Rows(1)("ToukiKojoTotal"))
            Dim itemHizeiANDHizeizanShihonTotal As Decimal '資本の金額をマイナス化したもの
            itemHizeiANDHizeizanShihonTotal = NullReplace.NDec(row_c06x11_1("ShihonTotal")) * -1
            row_c06x11_1("SashihikiKessonGaku") = NullReplace.NDec(row_c06x11_1("KurikoshiKessonGaku")) - itemHizeiANDHizeizanShihonTotal - NullReplace.NDec(row_c06x11_1("KessonGaku"))

            Dim DT1 As DataTable
            DT1 = ds.Tables("M_HtsC06x05")
            ' No zero-column test here: income always comes from M_HtsC06x05 row 1, minus
            ' KessonGaku.
            row_c06x11_1("ShotokuKojogoGakuAfter") = NullReplace.NDec(DT1.Rows(1)("SahihikiShotokuTotal")) - NullReplace.NDec(row_c06x11_1("KessonGaku"))

            Dim flg As Boolean = NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn"))
            ' ShotokuKojogoGakuBefore follows GaikeiKazeiKbn alone: the row 1 income when set, 0
            ' otherwise.
            If flg Then
                row_c06x11_1("ShotokuKojogoGakuBefore") = NullReplace.NDec(DT1.Rows(1)("SahihikiShotokuTotal"))
            Else
                row_c06x11_1("ShotokuKojogoGakuBefore") = 0D
            End If

            Dim itemTokiKojoGakuJodan1 As Decimal
            ' The upper limit uses the same caps and zero floor as in Calc, applied to the row 1
            ' figures.
            itemTokiKojoGakuJodan1 = Math.Min(NullReplace.NDec(row_c06x11_1("SashihikiKessonGaku")), NullReplace.NDec(row_c06x11_1("ShotokuKojogoGakuAfter")))
            If Not blnMinjiKaisanKbn Then
                row_c06x11_1("TokiKojoGakuJodan") = Math.Min(itemTokiKojoGakuJodan1, NullReplace.NDec(row_c06x11_1("RiekiTotal")))
            Else
                row_c06x11_1("TokiKojoGakuJodan") = itemTokiKojoGakuJodan1
            End If
            If NullReplace.NDec(row_c06x11_1("TokiKojoGakuJodan")) < 0 Then
                row_c06x11_1("TokiKojoGakuJodan") = 0D
            End If

            If flg.Equals(True) Then
                Dim itemTokiKojoGakuGedan As Decimal
                ' ShihonTotal is subtracted here, whereas SashihikiKessonGaku above effectively
                ' adds it.
                itemTokiKojoGakuGedan = Math.Min(NullReplace.NDec(row_c06x11_1("KurikoshiKessonGaku")) - NullReplace.NDec(row_c06x11_1("ShihonTotal")), NullReplace.NDec(row_c06x11_1("ShotokuKojogoGakuBefore")))
                If blnMinjiKaisanKbn.Equals(True) Then
                    row_c06x11_1("TokiKojoGakuGedan") = itemTokiKojoGakuGedan
                Else
                    row_c06x11_1("TokiKojoGakuGedan") = Math.Min(NullReplace.NDec(row_c06x11_1("RiekiTotal")), itemTokiKojoGakuGedan)
                End If
                If NullReplace.NDec(row_c06x11_1("TokiKojoGakuGedan")) < 0 Then
                    row_c06x11_1("TokiKojoGakuGedan") = 0D
                End If
            Else
                row_c06x11_1("TokiKojoGakuGedan") = 0D
            End If

            row_c06x11_1("ChoseimaeKessonYokukiKurikoshi") = row_c06x11_1("ChoseimaeKessonYokukiKurikoshiTotal")
            ' The exclusion is capped by the '1' detail total, which is 0 when MinjiKaisanKbn is
            ' "0".
            row_c06x11_1("KessonJogaiGaku") = Math.Min(NullReplace.NDec(row_c06x11_1("TokiKojoGakuJodan")), NullReplace.NDec(row_c06x11_1("ChoseimaeKessonYokukiKurikoshi")))
            If blnMinjiKaisanKbn Then
                Dim kessonJogaiGakuTotal As Decimal = 0
                row_c06x11_1("KessonJogaiGakuTotal") = 0D
                row_c06x11_1("SashihikKessonYokukiKurikoshiTotal") = 0D
                Dim i As Integer
                For i = 0 To c06x11_3.Length - 1
                    ' Same greedy spread in MeisaiID order as in Calc, each row limited to its own
                    ' amount and the header remainder.
                    CType(c06x11_3(i), DataRow)("KessonJogaiGaku") = Math.Min(NullReplace.NDec(CType(c06x11_3(i), DataRow)("ChoseimaeKessonYokukiKurikoshi")), NullReplace.NDec(row_c06x11_1("KessonJogaiGaku")) - kessonJogaiGakuTotal)
                    kessonJogaiGakuTotal = kessonJogaiGakuTotal + NullReplace.NDec(CType(c06x11_3(i), DataRow)("KessonJogaiGaku"))
                    ' The first '1' detail row's remainder is also forced to 0.
                    If i = 0 Then
                        CType(c06x11_3(i), DataRow)("SashihikKessonYokukiKurikoshi") = 0D
                    Else
                        CType(c06x11_3(i), DataRow)("SashihikKessonYokukiKurikoshi") = NullReplace.NDec(CType(c06x11_3(i), DataRow)("ChoseimaeKessonYokukiKurikoshi")) - NullReplace.NDec(CType(c06x11_3(i), DataRow)("KessonJogaiGaku"))
                    End If
                    row_c06x11_1("KessonJogaiGakuTotal") = NullReplace.NDec(row_c06x11_1("KessonJogaiGakuTotal")) + NullReplace.NDec(CType(c06x11_3(i), DataRow)("KessonJogaiGaku"))
                    row_c06x11_1("SashihikKessonYokukiKurikoshiTotal") = NullReplace.NDec(row_c06x11_1("SashihikKessonYokukiKurikoshiTotal")) + NullReplace.NDec(CType(c06x11_3(i), DataRow)("SashihikKessonYokukiKurikoshi"))
                Next
            End If
        Else
            'クリアする
            CalcClear(row_c06x11_1, ds, 1)
        End If

        ' The DataSet is returned as received, with row 1 and the '1' detail rows updated.
        Return ds
    End Function

    '行クリア 2014.12.04
    Private Sub CalcClear(row As DataRow, ds As DataSet, gyouBan As Integer)

        ' Header amounts become DBNull rather than 0, so a cleared row differs from a computed
        ' zero. KurikoshiKessonGakuKbn is reset to False, so the next computing run with
        ' HojinKojinRendoKbn set copies KurikoshiKessonGaku from B07x04 again.
        row("SaimuMenjoGaku") = System.DBNull.Value
        row("ShizaiTeikyoGaku") = System.DBNull.Value
        row("ShizaiTeikyoOtherGaku") = System.DBNull.Value
        row("RiekiTotal") = System.DBNull.Value
        row("KurikoshiKessonGaku") = System.DBNull.Value
        row("KurikoshiKessonGakuKbn") = False
        row("ShihonTotal") = System.DBNull.Value
        row("KessonGaku") = System.DBNull.Value
        row("SashihikiKessonGaku") = System.DBNull.Value
        row("ShotokuKojogoGakuAfter") = System.DBNull.Value
        row("ShotokuKojogoGakuBefore") = System.DBNull.Value
        row("TokiKojoGakuJodan") = System.DBNull.Value
        row("TokiKojoGakuGedan") = System.DBNull.Value
        row("ChoseimaeKessonYokukiKurikoshi") = System.DBNull.Value
        row("KessonJogaiGaku") = System.DBNull.Value


        ' gyouBan doubles as the JigyoYoshikiKbn filter value, so callers pass 0 with header row 0
        ' and 1 with header row 1; a mismatch would blank the wrong detail subset.
        Dim c06x11_1 As M_HtsC06x11MeisaiRow() = ds.Tables("M_HtsC06x11Meisai").Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'", "MeisaiID")

        Dim i As Integer
        For i = 0 To c06x11_1.Length - 1
            CType(c06x11_1(i), DataRow)("JigyoNendoDateFrom") = System.DBNull.Value
            CType(c06x11_1(i), DataRow)("JigyoNendoDateTo") = System.DBNull.Value
            CType(c06x11_1(i), DataRow)("ChoseimaeKessonYokukiKurikoshi") = System.DBNull.Value
            CType(c06x11_1(i), DataRow)("KessonJogaiGaku") = System.DBNull.Value
            CType(c06x11_1(i), DataRow)("SashihikKessonYokukiKurikoshi") = System.DBNull.Value
        Next

        ' The three totals are blanked together with the detail rows they summarise.
        row("ChoseimaeKessonYokukiKurikoshiTotal") = System.DBNull.Value
        row("KessonJogaiGakuTotal") = System.DBNull.Value
        row("SashihikKessonYokukiKurikoshiTotal") = System.DBNull.Value

    End Sub

End Class
End Namespace
