' Fills the apportionment figures for each business-office row and copies them into the municipal
' detail tables of the same DataSet. CalcControl only hands over to Calc. Calc walks
' M_HtsJigyoshoInfo in row order and derives Jigyozei, Jugyoshasu2, Jigyoshosu and Juminzei from
' Jugyoshasu, Tsukisu and the JigyoNendoTsukiRoundUp divisor, except where the row's matching Kbn
' flag is set. It then writes the results into M_HtsC20Meisai, M_HtsC10xSeizo, M_HtsC10xHiSeizo
' and M_HtsC22x02Meisai. The previous row's city code and a running row counter carry across
' iterations, so office rows must be in the same order as the detail rows.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025

<ClassVersion("1.6.0")> _
Public Class HtsJigyoshoCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Delegates to Calc; the DataSet is changed in place and the same instance is returned.
    ''' </summary>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ds = Calc(UserContext, ds)

        Return ds
    End Function

    ''' <summary>
    ''' Company-wide settings come from the first row of M_HtsBasicInfo and M_CmmKomonsakiInfo, so
    ''' both tables need at least one row.
    ''' </summary>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet


        Dim preShichosonCode As String = ""

        Dim drC20Meisai() As DataRow
        Dim rowIndex As Int32

        Dim gyoShuku As Boolean = NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("Gyoshukbn"))
        Dim Shihonkin As Decimal = NullReplace.NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Shihonkin"))

        Const MAXJIGYOSHO As Integer = 2
        ' This is the divisor for every proration below; when it is 0, each formula writes 0
        ' instead of dividing.
        Dim roundUp As Integer = NullReplace.NInt(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundUp"))

        Dim lShichosonCount As Integer = 0
        ' Only rows with a non-empty ShikuchosonCode are kept, sorted by MeisaiID then
        ' JigyoYoshikiKbn; the loop indexes these arrays by position, so office row n needs rows
        ' at 2n and 2n+1.
        Dim dtHtsC10xSeizo() As DataRow = ds.Tables("M_HtsC10xSeizo").Select("NOT ISNULL(ShikuchosonCode,'') = ''", "MeisaiID, JigyoYoshikiKbn")
        Dim dtHtsC10xHiSeizo() As DataRow = ds.Tables("M_HtsC10xHiSeizo").Select("NOT ISNULL(ShikuchosonCode,'') = ''", "MeisaiID, JigyoYoshikiKbn")
        ' One row per office row is expected here, addressed by the same counter.
        Dim drC22x02Meisai() As DataRow = ds.Tables("M_HtsC22x02Meisai").Select("MeisaiKbn= '0'", "MeisaiID")

        Dim hltChk As New HtsLimitCheckLogic()

        'ループ制御用変数
        Dim strJigyoshoKbn As String
        Dim drJigyoshoRow As DataRow
        Dim lJigyoshoCount As Integer

        For Each drJigyoshoRow In ds.Tables("M_HtsJigyoshoInfo").Rows

            strJigyoshoKbn = NullReplace.NStr(drJigyoshoRow.Item("Shurui"))

            ' When JigyozeiKbn is set, the stored Jigyozei is kept and only Jugyoshasu2 is
            ' derived, in the Else branch.
            If NullReplace.NBool(drJigyoshoRow.Item("JigyozeiKbn")) = False Then
                If strJigyoshoKbn = "3" Then
                    drJigyoshoRow.Item("Jigyozei") = 0
                    drJigyoshoRow.Item("Jugyoshasu2") = 0
                Else
                    ' 全利（特定非営利活動法人以外）かつ資本金1億⇒法人の場合ありうる
                    If gyoShuku = False AndAlso Shihonkin >= 100000000 AndAlso strJigyoshoKbn = "2" Then
                        ' This path is taken only when Gyoshukbn is off, capital is at least
                        ' 100,000,000 and Shurui is 2.
                        If roundUp = 0 Then
                            '12月の指定だったら全部ゼロ
                            drJigyoshoRow.Item("Jigyozei") = 0
                            drJigyoshoRow.Item("Jugyoshasu2") = 0
                        Else
                            ' 法人で事業税判定が選択されている場合
                            drJigyoshoRow.Item("Jigyozei") = Math.RoundUp(NullReplace.NDec(drJigyoshoRow.Item("Jugyoshasu")) * NullReplace.NDec(drJigyoshoRow.Item("Tsukisu")) / roundUp * 1.5D, 0)
                            drJigyoshoRow.Item("Jugyoshasu2") = Math.RoundUp(NullReplace.NDec(drJigyoshoRow.Item("Jugyoshasu")) * NullReplace.NDec(drJigyoshoRow.Item("Tsukisu")) / roundUp, 0)
                        End If
                    Else
                        If roundUp = 0 Then
                            '12月の指定だったら全部ゼロ
                            drJigyoshoRow.Item("Jigyozei") = 0
                        Else
                            ' Outside that case Jigyozei is the plain prorated figure, 5 in the
                            ' example above, and Jugyoshasu2 is cleared.
                            drJigyoshoRow.Item("Jigyozei") = Math.RoundUp(NullReplace.NDec(drJigyoshoRow.Item("Jugyoshasu")) * NullReplace.NDec(drJigyoshoRow.Item("Tsukisu")) / roundUp, 0)
                        End If
                        drJigyoshoRow.Item("Jugyoshasu2") = 0
                    End If
                End If
                ' Both results are passed through CutDecimal with the field limits ±99999999 and
                ' ±999999.
                drJigyoshoRow.Item("Jigyozei") = DecimalUtil.CutDecimal(NullReplace.NDec(drJigyoshoRow.Item("Jigyozei")), 99999999, -99999999)
                drJigyoshoRow.Item("Jugyoshasu2") = DecimalUtil.CutDecimal(NullReplace.NDec(drJigyoshoRow.Item("Jugyoshasu2")), 999999, -999999)
            Else
                If gyoShuku = False AndAlso Shihonkin >= 100000000 AndAlso strJigyoshoKbn = "2" Then
                    If roundUp = 0 Then
                        '12月の指定だったら全部ゼロ
                        drJigyoshoRow.Item("Jugyoshasu2") = 0
                    Else
                        drJigyoshoRow.Item("Jugyoshasu2") = Math.RoundUp(NullReplace.NDec(drJigyoshoRow.Item("Jugyoshasu")) * NullReplace.NDec(drJigyoshoRow.Item("Tsukisu")) / roundUp, 0)
                        drJigyoshoRow.Item("Jugyoshasu2") = DecimalUtil.CutDecimal(NullReplace.NDec(drJigyoshoRow.Item("Jugyoshasu2")), 999999, -999999)
                    End If
                Else
                    drJigyoshoRow.Item("Jugyoshasu2") = 0

                End If
            End If

            ' Jigyoshosu becomes the month count itself, or 0 when Shurui is 3; when JigyoshosuKbn
            ' is set, the stored value stays.
            If NullReplace.NBool(drJigyoshoRow.Item("JigyoshosuKbn")) = False Then
                If strJigyoshoKbn = "3" Then
                    drJigyoshoRow.Item("Jigyoshosu") = 0
                Else
                    drJigyoshoRow.Item("Jigyoshosu") = NullReplace.NDec(drJigyoshoRow.Item("Tsukisu"))
                End If

            End If
            ' Juminzei uses the same proration without the 1.5 factor and does not depend on
            ' Shurui.
            If NullReplace.NBool(drJigyoshoRow.Item("JuminzeiKbn")) = False Then
                If roundUp = 0 Then
                    '12月の指定だったら全部ゼロ
                    drJigyoshoRow.Item("Juminzei") = 0
                Else
                    drJigyoshoRow.Item("Juminzei") = Math.RoundUp(NullReplace.NDec(drJigyoshoRow.Item("Jugyoshasu")) * NullReplace.NDec(drJigyoshoRow.Item("Tsukisu")) / roundUp, 0)
                End If
            End If

            ' Single quotes in the code are doubled so the Select filter expression stays valid.
            drC20Meisai = ds.Tables("M_HtsC20Meisai").Select("ShikuchosonCode = '" + NullReplace.NStr(drJigyoshoRow.Item("ShichosonCode")).Replace("'", "''") + "'")

            If drC20Meisai.Length > 0 Then
                ' Only consecutive office rows with the same city code share one C20 row: the
                ' first sets Jugyo1 and clears Jugyo2, and each later one adds its Juminzei to
                ' Jugyo2.
                If NullReplace.NStr(drC20Meisai(0).Item("ShikuchosonCode")) = preShichosonCode Then

                    drC20Meisai(0).Item("JigyoshoShichosonJugyo2") = NullReplace.NDec(drC20Meisai(0).Item("JigyoshoShichosonJugyo2")) + NullReplace.NDec(drJigyoshoRow.Item("Juminzei"))
                Else

                    drC20Meisai(0).Item("JigyoshoShichosonJugyo1") = NullReplace.NDec(drJigyoshoRow.Item("Juminzei"))
                    drC20Meisai(0).Item("JigyoshoShichosonJugyo2") = DBNull.Value

                End If
            End If
            drC20Meisai = Nothing

            For lJigyoshoCount = 0 To MAXJIGYOSHO - 1
                ' Example: the third office row (counter 2) writes indices 4 and 5, both with the
                ' same values.
                rowIndex = lShichosonCount * MAXJIGYOSHO + lJigyoshoCount

                ' 個人・法人毎にテーブル分
                dtHtsC10xSeizo(rowIndex).Item("DofukenBunkatsuKijunNin") = NullReplace.NDec(drJigyoshoRow.Item("Juminzei"))
                dtHtsC10xSeizo(rowIndex).Item("JigyoBunkatsuKijunJitsu") = NullReplace.NDec(drJigyoshoRow.Item("Jugyoshasu2"))
                dtHtsC10xSeizo(rowIndex).Item("JigyoBunkatsuKijun") = NullReplace.NDec(drJigyoshoRow.Item("Jigyozei"))

                ' 個人・法人毎にテーブル分
                dtHtsC10xHiSeizo(rowIndex).Item("DofukenBunkatsuKijunNin") = NullReplace.NDec(drJigyoshoRow.Item("Juminzei"))
                dtHtsC10xHiSeizo(rowIndex).Item("JigyoBunkatsuKijunUp") = NullReplace.NDec(drJigyoshoRow.Item("Jigyozei"))
                ' The office count passes through LimitCheck with argument 4 before it is stored.
                dtHtsC10xHiSeizo(rowIndex).Item("JigyoBunkatsuKijunDown") = hltChk.LimitCheck(UserContext, NullReplace.NDec(drJigyoshoRow.Item("Jigyoshosu")), 4)
            Next

            ' 備考欄特殊記載用に使う
            drC22x02Meisai(lShichosonCount).Item("BunkatsuKijunNin") = NullReplace.NDec(drJigyoshoRow.Item("Juminzei"))
            preShichosonCode = NullReplace.NStr(drJigyoshoRow.Item("ShichosonCode"))
            ' This counts every office row, not distinct cities, so it advances even when the city
            ' repeats.
            lShichosonCount += 1
        Next
        dtHtsC10xSeizo = Nothing
        dtHtsC10xHiSeizo = Nothing
        drC22x02Meisai = Nothing
        hltChk = Nothing

        Return ds

    End Function

End Class
End Namespace
