' Totals a grid of detail rows and a single header row held in one DataSet, then derives a capped
' deduction limit and the amount left over after that limit. CalcControl and CalcBeppyo both hand
' off to Calc, which reads the first row of M_HtsB15 and of M_HtsBasicInfo and M_CmmKomonsakiInfo,
' plus every row of M_HtsB15Meisai, and writes its results back into those same rows. Inside Calc
' the steps depend on each other in order: the totals feed ShishutsuKosaiGaku, the
' TeigakuKojoLimitFixGaku flag feeds the capped limit, and both feed the final comparison.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Math

Namespace Pap05.Hts.BusinessLogic2025
<ClassVersionAttribute("1.8.1")>
Public Class HtsB15CalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' コントロールのデータを計算し、データセットに格納する
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="ds">対象のレコードのデータセット</param>
    ''' <returns>計算後のデータセット</returns>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        'ロジックが複数ある場合、ロジックの呼び出しを記述します。

        ds = Calc(UserContext, ds)

        Return ds
    End Function

    ''' <summary>
    ''' 別表データグリッドの計算処理を行う
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="ds">対象のレコードのデータセット</param>
    ''' <returns>計算後のデータセット</returns>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        'ロジックが複数ある場合、ロジックの呼び出しを記述します。

        ds = Calc(UserContext, ds)

        Return ds
    End Function


    ''' <summary>
    ''' Changes the passed DataSet in place and returns the same instance. Rows(0) is read without a
    ''' check, so M_HtsB15, M_HtsBasicInfo and M_CmmKomonsakiInfo must each have at least one row.
    ''' </summary>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet


        Dim current As DataRow = ds.Tables("M_HtsB15").Rows(0)
        Dim currentMeisai As DataTable = ds.Tables("M_HtsB15Meisai")

        ' When FromJigyoNendo is on or before the cutoff, the SettaiInshoku amounts on the header
        ' and on every detail row are set to DBNull, so the sums below add them through NDec.
        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2014/03/31") Then
            current("KosaihiSettaiInshokuGaku") = DBNull.Value
            current("KojoTaishoGaiSettaiInshokuGaku") = DBNull.Value
            For i As Integer = 0 To currentMeisai.Rows.Count - 1
                currentMeisai.Rows(i)("KosaihiSettaiInshokuGaku") = DBNull.Value
            Next
        End If

        Dim HanteiTeigakuKojoLimitGaku As Decimal = 0

        '当事業年度総額④
        current("ShishutsuTotal") = DBNull.Value
        current("KojoTotal") = DBNull.Value
        current("SashihikiTotal") = DBNull.Value
        For i As Integer = 0 To currentMeisai.Rows.Count - 1

            current("ShishutsuTotal") = NDec(current("ShishutsuTotal")) + NDec(currentMeisai.Rows(i)("ShishutsuGaku"))
            current("KojoTotal") = NDec(current("KojoTotal")) + NDec(currentMeisai.Rows(i)("KojoGaku"))
            ' Each detail row gets its own difference, which is then added to SashihikiTotal; for
            ' example, 300,000 spent less 50,000 deducted stores 250,000.
            currentMeisai.Rows(i)("SashihikiGaku") = NDec(currentMeisai.Rows(i)("ShishutsuGaku")) - NDec(currentMeisai.Rows(i)("KojoGaku"))
            current("SashihikiTotal") = NDec(current("SashihikiTotal")) + NDec(currentMeisai.Rows(i)("SashihikiGaku"))

            'p.14
            HanteiTeigakuKojoLimitGaku = HanteiTeigakuKojoLimitGaku + NDec(currentMeisai.Rows(i)("KosaihiSettaiInshokuGaku"))
        Next

        ' The header's own Kosaihi and KojoTaishoGai lines are added after the detail rows, so
        ' each total covers all detail rows plus these two header lines.
        current("ShishutsuTotal") = NDec(current("ShishutsuTotal")) + NDec(current("KosaihiShishutsuGaku")) + NDec(current("KojoTaishoGaiShishutsuGaku"))
        current("KojoTotal") = NDec(current("KojoTotal")) + NDec(current("KosaihiKojoGaku")) + NDec(current("KojoTaishoGaiKojoGaku"))
        current("KosaihiSashihikiGaku") = NDec(current("KosaihiShishutsuGaku")) - NDec(current("KosaihiKojoGaku"))
        current("KojoTaishoGaiSashihikiGaku") = NDec(current("KojoTaishoGaiShishutsuGaku")) - NDec(current("KojoTaishoGaiKojoGaku"))
        current("SashihikiTotal") = NDec(current("SashihikiTotal")) + NDec(current("KosaihiSashihikiGaku")) + NDec(current("KojoTaishoGaiSashihikiGaku"))

        ' HanteiTeigakuKojoLimitGaku here holds the sum of the detail KosaihiSettaiInshokuGaku
        ' values gathered in the loop above.
        current("SettaiInshokuGakuTotal") = HanteiTeigakuKojoLimitGaku + NDec(current("KosaihiSettaiInshokuGaku")) + NDec(current("KojoTaishoGaiSettaiInshokuGaku"))

        '③
        current("ShishutsuKosaiGaku") = NDec(current("SashihikiTotal"))

        ' Half of SettaiInshokuGakuTotal, rounded down to 0 places; for example, 1,234,567 gives
        ' 617,283.5 before RoundDown.
        current("ShishutsuSettaiSonkinSannyuGaku") = RoundDown(NDec(current("SettaiInshokuGakuTotal")) * 0.5D, 0)

        '資本金額が0でなければ
        If NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) <> 0 Then
            '中小法人
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "1" Then

                '中小法人以外
            ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "0" _
            OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then
                ' For codes "0" and "4" the flag is True only when Shihonkin is at most 100000000
                ' and HiChushoHojinKbn is "0".
                If NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) > 100000000 Then
                    current("TeigakuKojoLimitFixGaku") = False
                ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HiChushoHojinKbn")) = "0" Then
                    current("TeigakuKojoLimitFixGaku") = True
                Else
                    current("TeigakuKojoLimitFixGaku") = False
                End If
            Else
                ' Any other HojinKbn code depends on capital alone: at most 100000000 sets the
                ' flag True.
                If NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) > 100000000 Then
                    current("TeigakuKojoLimitFixGaku") = False
                Else
                    current("TeigakuKojoLimitFixGaku") = True
                End If
            End If
        End If

        current("TeigakuKojoLimitTsuki") = NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))

        Dim HanteiLimitGaku As Decimal
        ' TeigakuKojoLimitFixGakuInput is multiplied by 10000 and prorated by months over 12. For
        ' example, input 800 with 7 months gives 56,000,000 / 12 = 4,666,666.67, which rounds down
        ' to 4,666,666.
        HanteiLimitGaku = RoundDown(Divide(NDec(current("TeigakuKojoLimitFixGakuInput")) * 10000 * NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 12, 10), 0)

        '中小法人もしくは期末資本金額が0
        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "1" _
            OrElse NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) = 0 Then

            ' For HojinKbn "1" or zero capital, the limit depends only on the flag, which may be
            ' the stored value because the block above was skipped.
            If NBool(current("TeigakuKojoLimitFixGaku")) = False Then
                current("TeigakuKojoLimitGaku") = 0D
                '行削除区分
                current("SonkinSannyuLimitGakuPrintDelLineKbnLeft") = False
            ElseIf NBool(current("TeigakuKojoLimitFixGaku")) = True Then
                ' The limit is the smaller of ShishutsuKosaiGaku and HanteiLimitGaku, and the
                ' print flag is True only when the cap applies. For example, 5,000,000 against
                ' 4,000,000 stores 4,000,000 and True.
                If NDec(current("ShishutsuKosaiGaku")) <= HanteiLimitGaku Then
                    current("TeigakuKojoLimitGaku") = NDec(current("ShishutsuKosaiGaku"))
                    '行削除区分
                    current("SonkinSannyuLimitGakuPrintDelLineKbnLeft") = False
                Else
                    current("TeigakuKojoLimitGaku") = HanteiLimitGaku
                    '行削除区分
                    current("SonkinSannyuLimitGakuPrintDelLineKbnLeft") = True
                End If
            End If

            '中小法人以外
        ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "0" _
        OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then

            ' This repeats the conditions used for the flag above: capital over 100000000, or a
            ' HiChushoHojinKbn other than "0", gives a zero limit.
            If NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) > 100000000 Then

                current("TeigakuKojoLimitGaku") = 0D
                '行削除区分
                current("SonkinSannyuLimitGakuPrintDelLineKbnLeft") = False
            ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HiChushoHojinKbn")) = "0" Then
                If NDec(current("ShishutsuKosaiGaku")) <= HanteiLimitGaku Then
                    current("TeigakuKojoLimitGaku") = NDec(current("ShishutsuKosaiGaku"))
                    '行削除区分
                    current("SonkinSannyuLimitGakuPrintDelLineKbnLeft") = False
                Else
                    current("TeigakuKojoLimitGaku") = HanteiLimitGaku
                    '行削除区分
                    current("SonkinSannyuLimitGakuPrintDelLineKbnLeft") = True
                End If
            Else
                current("TeigakuKojoLimitGaku") = 0D
                '行削除区分
                current("SonkinSannyuLimitGakuPrintDelLineKbnLeft") = False
            End If

        Else

            ' Other codes with nonzero capital use only the capital test before applying the same
            ' cap.
            If NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) > 100000000 Then

                current("TeigakuKojoLimitGaku") = 0D
                '行削除区分
                current("SonkinSannyuLimitGakuPrintDelLineKbnLeft") = False
            Else
                If NDec(current("ShishutsuKosaiGaku")) <= HanteiLimitGaku Then
                    current("TeigakuKojoLimitGaku") = NDec(current("ShishutsuKosaiGaku"))
                    '行削除区分
                    current("SonkinSannyuLimitGakuPrintDelLineKbnLeft") = False
                Else
                    current("TeigakuKojoLimitGaku") = HanteiLimitGaku
                    '行削除区分
                    current("SonkinSannyuLimitGakuPrintDelLineKbnLeft") = True
                End If
            End If
        End If

        ' SonkinSannyuLimitGaku takes the larger of the half amount and the capped limit; for
        ' example, 617,283 against 4,000,000 gives 4,000,000.
        If NDec(current("ShishutsuSettaiSonkinSannyuGaku")) >
            NDec(current("TeigakuKojoLimitGaku")) Then
            current("SonkinSannyuLimitGaku") = NDec(current("ShishutsuSettaiSonkinSannyuGaku"))

        Else
            current("SonkinSannyuLimitGaku") = NDec(current("TeigakuKojoLimitGaku"))
        End If
        ' Spending above the chosen limit; for example, 5,000,000 - 4,000,000 gives 1,000,000.
        current("SonkinFusannyuGaku") = NDec(NDec(current("ShishutsuKosaiGaku"))) _
                                          - NDec(current("SonkinSannyuLimitGaku"))

        ' When the limit exceeds the spending, the difference is negative and is clamped to zero.
        If NDec(current("SonkinFusannyuGaku")) < 0 Then
            current("SonkinFusannyuGaku") = 0D
        End If

        Return ds
    End Function

End Class
End Namespace
