' Adds each C20 detail row's interim tax amounts into the municipal basic info and, for one filing
' kind, copies them into the row's final-amount columns. Calc reads the filing kind ShinkokuKbn
' from the first M_HtsBasicInfo row on every pass. It updates M_HtsChihoBasicInfo row 0 and each
' M_HtsC20Meisai row in place, then returns the same DataSet.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Message
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
    <Framework.Library.Attribute.ClassVersionAttribute("1.0.0")>
    Public Class HtsTyukanRateCalcLogic
        Inherits BusinessLogicBase

        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim meisaiDataTable As DataTable = ds.Tables("M_HtsC20Meisai")
            For i As Integer = 0 To meisaiDataTable.Rows.Count - 1
                ' ShichosonChukanNofu is added to rather than reset, so the result depends on what
                ' it already held. For example, a stored 0 with rows (100, 50) and (30, 20) gives
                ' 200. When ShinkokuKbn is 2 nothing is added.
                If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) <> 2D _
                Then
                    '前回までの納付額の計算
                    ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonChukanNofu") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonChukanNofu")) + NDec(meisaiDataTable.Rows(i)("KakuteiToukiHojinZeiwariGakuUchi")) + NDec(meisaiDataTable.Rows(i)("KintoKakuteiToukiHojinZeiwariGakuUchi"))
                End If
                If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = 0D _
                Then
                    meisaiDataTable.Rows(i)("KakuteiToukiHojinZeiwariGaku") = NDec(meisaiDataTable.Rows(i)("KakuteiToukiHojinZeiwariGakuUchi"))
                End If
                If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = 0D _
                Then
                    meisaiDataTable.Rows(i)("KintoKakuteiToukiHojinZeiwariGaku") = NDec(meisaiDataTable.Rows(i)("KintoKakuteiToukiHojinZeiwariGakuUchi"))
                End If
            Next
            Return ds
        End Function

    End Class
End Namespace
