' Totals the addition and subtraction detail rows of a dataset and writes the totals into the
' first row of the header table M_HtsB04. SeisikiYousiki and KanniYousiki follow the same path:
' each loops over M_HtsB04KasanMeisai and then M_HtsB04GenzanMeisai, adds up the Sogaku and Ryuho
' columns, and splits each row's ShagaiKingaku into one of two totals. The split depends on
' whether the row's ShagaiKbn text contains "※". The two methods differ only in which rows they
' count and how many rows must exist before any are counted. Both change the passed dataset in
' place and return that same object.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.ApplicationBlocks.ExceptionManagement
Imports Jalnorex.Pap05.Framework.Resources.Messages
Imports Jalnorex.Pap05.Hts.Data2025.HtsDataTable
Imports Jalnorex.Pap05.Hts.DataAccess2025

Imports Jalnorex.Pap05.Framework.Library.Utilities
Imports Jalnorex.Pap05.Framework.Data.SqlDataProvider
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsB04CalcLogic
    Inherits BusinessLogicBase

#Region "privateメソッド"

    Private Function BeppyoAutoTenki(
    ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

    End Function

    ''' <summary>申請様式（血漿物質は血漿性状条件を表示する形式）の場合の計算　（源入基準のeasyからコピペ）
    ''' </summary>
    Private Function SeisikiYousiki(
    ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' These accumulators start at zero, so a table that is skipped by the row-count check
        ' still writes zero totals into the header row.
        Dim KasanCount As Integer = 0
        Dim KasanCntrMax As Integer = 0
        Dim GenzanCount As Integer = 0
        Dim GenzanCntrMax As Integer = 0
        Dim drKasan As DataRow
        Dim drGenzan As DataRow
        Dim TotalKasanSogaku As Decimal = 0
        Dim TotalKasanRyuho As Decimal = 0
        Dim TotalKasanShagaiKingakuSotogaki As Decimal = 0
        Dim TotalKasanShagaiKingaku As Decimal = 0
        Dim TotalGenzanSogaku As Decimal = 0
        Dim TotalGenzanRyuho As Decimal = 0
        Dim TotalGenzanShagaiKingakuSotogaki As Decimal = 0
        Dim TotalGenzanShagaiKingaku As Decimal = 0

        ''加算明細の処理********************************************************
        KasanCntrMax = ds.Tables("M_HtsB04KasanMeisai").Rows.Count()
        ' Below two rows no row is summed, so a table with exactly one detail row produces
        ' all-zero totals rather than that row's values.
        If KasanCntrMax < 2 Then
        Else
            ' Every row from index 0 is included, for example three rows with Sogaku 100, 200 and
            ' 50 give KasanJiyoTotalSogaku = 350.
            For KasanCount = 0 To KasanCntrMax - 1
                drKasan = ds.Tables("M_HtsB04KasanMeisai").Rows(KasanCount)
                TotalKasanSogaku = TotalKasanSogaku + NDec(drKasan("KasanMeisaiSogaku"))
                TotalKasanRyuho = TotalKasanRyuho + NDec(drKasan("KasanMeisaiRyuho"))
                '市場外控除額
                If NStr(drKasan("KasanMeisaiShagaiKbn")).IndexOf("※") >= 0 Then
                    ' A row whose ShagaiKbn contains "※" anywhere in its text goes only to the
                    ' Sotogaki total, and every other row goes to the plain total, so each row's
                    ' ShagaiKingaku is counted exactly once across the two.
                    TotalKasanShagaiKingakuSotogaki = TotalKasanShagaiKingakuSotogaki + NDec(drKasan("KasanMeisaiShagaiKingaku"))
                Else
                    TotalKasanShagaiKingaku = TotalKasanShagaiKingaku + NDec(drKasan("KasanMeisaiShagaiKingaku"))
                End If
            Next
        End If

        ' The totals are always written, even when they are zero, so values already in the header
        ' row are overwritten. M_HtsB04 must have at least one row, or Rows(0) fails.
        ds.Tables("M_HtsB04").Rows(0)("KasanJiyoTotalSogaku") = TotalKasanSogaku
        ds.Tables("M_HtsB04").Rows(0)("KasanJiyoTotalRyuho") = TotalKasanRyuho
        ds.Tables("M_HtsB04").Rows(0)("KasanJiyoTotalShagaiKingakuSotogaki") = TotalKasanShagaiKingakuSotogaki
        ds.Tables("M_HtsB04").Rows(0)("KasanJiyoTotalShagaiKingaku") = TotalKasanShagaiKingaku

        ''減算明細の処理********************************************************
        GenzanCntrMax = ds.Tables("M_HtsB04GenzanMeisai").Rows.Count()
        ' The subtraction table uses the same two-row threshold as the addition table, and it is
        ' checked separately, so one table can be totalled while the other stays zero.
        If GenzanCntrMax < 2 Then
        Else
            For GenzanCount = 0 To GenzanCntrMax - 1
                drGenzan = ds.Tables("M_HtsB04GenzanMeisai").Rows(GenzanCount)

                TotalGenzanSogaku = TotalGenzanSogaku + NDec(drGenzan("GenzanMeisaiSogaku"))
                TotalGenzanRyuho = TotalGenzanRyuho + NDec(drGenzan("GenzanMeisaiRyuho"))
                '市場外控除額
                If NStr(drGenzan("GenzanMeisaiShagaiKbn")).IndexOf("※") >= 0 Then
                    TotalGenzanShagaiKingakuSotogaki = TotalGenzanShagaiKingakuSotogaki + NDec(drGenzan("GenzanMeisaiShagaiKingaku"))
                Else
                    TotalGenzanShagaiKingaku = TotalGenzanShagaiKingaku + NDec(drGenzan("GenzanMeisaiShagaiKingaku"))
                End If
            Next
        End If

        ' The subtraction totals go into the same header row as the addition totals, in GenzanJiyo
        ' columns kept separate from the KasanJiyo columns.
        ds.Tables("M_HtsB04").Rows(0)("GenzanJiyoTotalSogaku") = TotalGenzanSogaku
        ds.Tables("M_HtsB04").Rows(0)("GenzanJiyoTotalRyuho") = TotalGenzanRyuho
        ds.Tables("M_HtsB04").Rows(0)("GenzanJiyoTotalShagaiKingakuSotogaki") = TotalGenzanShagaiKingakuSotogaki
        ds.Tables("M_HtsB04").Rows(0)("GenzanJiyoTotalShagaiKingaku") = TotalGenzanShagaiKingaku

        ' The same DataSet instance that was passed in is returned, now holding the updated header
        ' row.
        Return ds
    End Function


    ''' <summary>簡易様式（血しょう物質以外）の場合の計算　（源入基準のeasyからコピペ）
    ''' </summary>
    Private Function KanniYousiki(
    ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        Dim KasanCount As Integer = 0
        Dim KasanCntrMax As Integer = 0
        Dim GenzanCount As Integer = 0
        Dim GenzanCntrMax As Integer = 0
        Dim drKasan As DataRow
        Dim drGenzan As DataRow
        Dim TotalKasanSogaku As Decimal = 0
        Dim TotalKasanRyuho As Decimal = 0
        Dim TotalKasanShagaiKingakuSotogaki As Decimal = 0
        Dim TotalKasanShagaiKingaku As Decimal = 0
        Dim TotalGenzanSogaku As Decimal = 0
        Dim TotalGenzanRyuho As Decimal = 0
        Dim TotalGenzanShagaiKingakuSotogaki As Decimal = 0
        Dim TotalGenzanShagaiKingaku As Decimal = 0

        ''加算明細の処理********************************************************
        KasanCntrMax = ds.Tables("M_HtsB04KasanMeisai").Rows.Count()
        ' Rows are summed only when the table has six or more rows. With five rows, index 4 exists
        ' but is not summed, and all totals stay zero.
        If KasanCntrMax < 6 Then
        Else
            ' Indexes 0 to 3 are always left out of the sums. For example, with seven rows only
            ' indexes 4, 5 and 6 are totalled, so Sogaku values 10, 20 and 30 there give 60.
            For KasanCount = 4 To KasanCntrMax - 1
                drKasan = ds.Tables("M_HtsB04KasanMeisai").Rows(KasanCount)
                TotalKasanSogaku = TotalKasanSogaku + NDec(drKasan("KasanMeisaiSogaku"))
                TotalKasanRyuho = TotalKasanRyuho + NDec(drKasan("KasanMeisaiRyuho"))
                '市場外控除額
                If NStr(drKasan("KasanMeisaiShagaiKbn")).IndexOf("※") >= 0 Then
                    TotalKasanShagaiKingakuSotogaki = TotalKasanShagaiKingakuSotogaki + NDec(drKasan("KasanMeisaiShagaiKingaku"))
                Else
                    TotalKasanShagaiKingaku = TotalKasanShagaiKingaku + NDec(drKasan("KasanMeisaiShagaiKingaku"))
                End If
            Next
        End If

        ' As in SeisikiYousiki, these writes run whether or not the loop ran, and they overwrite
        ' any earlier totals in row 0 of M_HtsB04.
        ds.Tables("M_HtsB04").Rows(0)("KasanJiyoTotalSogaku") = TotalKasanSogaku
        ds.Tables("M_HtsB04").Rows(0)("KasanJiyoTotalRyuho") = TotalKasanRyuho
        ds.Tables("M_HtsB04").Rows(0)("KasanJiyoTotalShagaiKingakuSotogaki") = TotalKasanShagaiKingakuSotogaki
        ds.Tables("M_HtsB04").Rows(0)("KasanJiyoTotalShagaiKingaku") = TotalKasanShagaiKingaku

        ''減算明細の処理********************************************************
        GenzanCntrMax = ds.Tables("M_HtsB04GenzanMeisai").Rows.Count()
        If GenzanCntrMax < 6 Then
        Else
            ' The subtraction table is treated the same way, with at least six rows required and
            ' summing starting at index 4, independently of the addition table's row count.
            For GenzanCount = 4 To GenzanCntrMax - 1
                drGenzan = ds.Tables("M_HtsB04GenzanMeisai").Rows(GenzanCount)

                TotalGenzanSogaku = TotalGenzanSogaku + NDec(drGenzan("GenzanMeisaiSogaku"))
                TotalGenzanRyuho = TotalGenzanRyuho + NDec(drGenzan("GenzanMeisaiRyuho"))
                '市場外控除額
                If NStr(drGenzan("GenzanMeisaiShagaiKbn")).IndexOf("※") >= 0 Then
                    TotalGenzanShagaiKingakuSotogaki = TotalGenzanShagaiKingakuSotogaki + NDec(drGenzan("GenzanMeisaiShagaiKingaku"))
                Else
                    TotalGenzanShagaiKingaku = TotalGenzanShagaiKingaku + NDec(drGenzan("GenzanMeisaiShagaiKingaku"))
                End If
            Next
        End If

        ds.Tables("M_HtsB04").Rows(0)("GenzanJiyoTotalSogaku") = TotalGenzanSogaku
        ds.Tables("M_HtsB04").Rows(0)("GenzanJiyoTotalRyuho") = TotalGenzanRyuho
        ds.Tables("M_HtsB04").Rows(0)("GenzanJiyoTotalShagaiKingakuSotogaki") = TotalGenzanShagaiKingakuSotogaki
        ds.Tables("M_HtsB04").Rows(0)("GenzanJiyoTotalShagaiKingaku") = TotalGenzanShagaiKingaku

        ' The caller receives the same dataset object it passed in, with the eight total columns
        ' of the header row replaced.
        Return ds
    End Function
#End Region

End Class
End Namespace
