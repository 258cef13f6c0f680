' Scales the amounts in two detail tables to the month count from the basic-info row, sums them
' into the single header row of M_HtsB06x11, and derives two averages from those sums. Each detail
' row gets its amount times JigyoNendoTsukiRoundUp divided by the row's own month count, truncated
' by RoundDown. Only rows with a non-null from-date count toward each average's divisor.
' CalcControl and CalcBeppyo both just run Calc, which changes the passed DataSet in place and
' returns it.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    '''  HtsB06x11CalcLogic(SVFはないのでサブ計算のLogicとする）
    ''' </summary>
    <ClassVersion("11.4.0")>
    Public Class HtsB06x11CalcLogic
        Inherits BusinessLogicBase

        Public Sub New()
        End Sub
        ''' <summary>
        ''' 計算処理
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Same delegation as CalcBeppyo, so either entry point gives identical results.
            ds = Calc(UserContext, ds)
            Return ds
        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ds = Calc(UserContext, ds)
            Return ds
        End Function

        ''' <summary>
        ''' 計算
        ''' </summary>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim dtM_HtsB06x11 As DataTable
            Dim dtM_HtsB06x11xUriageMeisai As DataTable
            Dim dtM_HtsB06x11xShikenMeisai As DataTable
            ' Only Rows(0) is read, so the basic-info table must hold at least one row or indexing
            ' fails.
            Dim dtHtsBasicInfo As DataTable = ds.Tables("M_HtsBasicInfo")
            Dim cnt_choseikaiteikenkyuhi, cnt_Kaiteiuriage As Integer
            Dim i, j As Integer

            dtM_HtsB06x11xShikenMeisai = ds.Tables("M_HtsB06x11xShikenMeisai")
            cnt_choseikaiteikenkyuhi = 0
            Dim KenkyuGaku As Decimal
            KenkyuGaku = 0
            For i = 0 To dtM_HtsB06x11xShikenMeisai.Rows.Count - 1
                ' A zero month count would divide by zero, so the row gets 0. Otherwise, for
                ' example, ChoseiKin 1,000,000 with JigyoNendoTsukiRoundUp 12 and
                ' ChoseiRenketsuGetsusu 7 gives 1,714,285.71…, and RoundDown makes it 1,714,285.
                If 0 = NDec(dtM_HtsB06x11xShikenMeisai.Rows(i)("ChoseiRenketsuGetsusu")) Then
                    dtM_HtsB06x11xShikenMeisai.Rows(i)("ChoseiKaiteiShikenGaku") = 0
                Else

                    'システム処理
                    dtM_HtsB06x11xShikenMeisai.Rows(i)("ChoseiKaiteiShikenGaku") = _
                    RoundDown(NDec(dtM_HtsB06x11xShikenMeisai.Rows(i)("ChoseiKin")) * _
                             NDec(dtHtsBasicInfo.Rows(0)("JigyoNendoTsukiRoundUp")) / _
                             NDec(dtM_HtsB06x11xShikenMeisai.Rows(i)("ChoseiRenketsuGetsusu")), 0)
                End If

                ' Rows forced to 0 above still add to the total, just with nothing.
                KenkyuGaku = KenkyuGaku + NDec(dtM_HtsB06x11xShikenMeisai.Rows(i)("ChoseiKaiteiShikenGaku"))

                ' The divisor count depends only on the from-date being present, not on the
                ' amount, so a dated row with a zero month count still enlarges the divisor.
                If Not IsDBNull(dtM_HtsB06x11xShikenMeisai.Rows(i)("ChoseiJigyoNendoFrom")) Then
                    cnt_choseikaiteikenkyuhi = cnt_choseikaiteikenkyuhi + 1
                End If
            Next
            dtM_HtsB06x11 = ds.Tables("M_HtsB06x11")
            ' The header table is expected to have its single row at index 0.
            dtM_HtsB06x11.Rows(0)("ChoseiKaiteiShikenGakuKei") = KenkyuGaku

            ' Guards the division by the row count. For example, a total of 3,000,001 over 2 dated
            ' rows gives 1,500,000 after truncation.
            If cnt_choseikaiteikenkyuhi = 0 Then
                dtM_HtsB06x11.Rows(0)("ChoseiHikakuShikenGaku") = 0
            Else

                'システム処理
                dtM_HtsB06x11.Rows(0)("ChoseiHikakuShikenGaku") = _
                RoundDown(NDec(dtM_HtsB06x11.Rows(0)("ChoseiKaiteiShikenGakuKei")) / _
                          CDec(cnt_choseikaiteikenkyuhi), 0)
            End If

            dtM_HtsB06x11xUriageMeisai = ds.Tables("M_HtsB06x11xUriageMeisai")
            cnt_Kaiteiuriage = 0
            Dim UriageGaku As Decimal
            UriageGaku = 0
            For j = 0 To dtM_HtsB06x11xUriageMeisai.Rows.Count - 1
                ' Same zero-divisor guard and scaling as the first loop, applied to UriageKin and
                ' RenketsuGetsusu.
                If 0 = NDec(dtM_HtsB06x11xUriageMeisai.Rows(j)("RenketsuGetsusu")) Then
                    dtM_HtsB06x11xUriageMeisai.Rows(j)("KaiteiUriage") = 0
                Else

                    'システム処理
                    dtM_HtsB06x11xUriageMeisai.Rows(j)("KaiteiUriage") = _
                    RoundDown(NDec(dtM_HtsB06x11xUriageMeisai.Rows(j)("UriageKin")) * _
                             NDec(dtHtsBasicInfo.Rows(0)("JigyoNendoTsukiRoundUp")) / _
                             NDec(dtM_HtsB06x11xUriageMeisai.Rows(j)("RenketsuGetsusu")), 0)
                End If


                UriageGaku = UriageGaku + NDec(dtM_HtsB06x11xUriageMeisai.Rows(j)("KaiteiUriage"))

                ' Counts dated sales rows for the HeikinUriage divisor below.
                If Not IsDBNull(dtM_HtsB06x11xUriageMeisai.Rows(j)("UriageJigyoNendoFrom")) Then
                    cnt_Kaiteiuriage = cnt_Kaiteiuriage + 1
                End If
            Next
            ' KaiteiUriageToki is added on top of the detail sum. The following average divides by
            ' 1 + cnt_Kaiteiuriage, which is never zero. For example, a detail sum of 6,000,000,
            ' KaiteiUriageToki 3,000,000 and two dated rows give 9,000,000 / 3 = 3,000,000.
            dtM_HtsB06x11.Rows(0)("KaiteiUriageKei") = UriageGaku + NDec(dtM_HtsB06x11.Rows(0)("KaiteiUriageToki"))
            'システム処理
            dtM_HtsB06x11.Rows(0)("HeikinUriage") = _
            RoundDown(Divide(NDec(dtM_HtsB06x11.Rows(0)("KaiteiUriageKei")), CDec(1 + cnt_Kaiteiuriage), 10), 0)

            Return ds


        End Function


    End Class
End Namespace
