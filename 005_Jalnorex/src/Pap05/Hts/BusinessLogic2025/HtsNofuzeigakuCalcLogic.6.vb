' Computes the payment-amount rows of M_HtsNoufuListMeisai and the summary columns of the single
' M_HtsNoufuList row, editing the passed DataSet in place and returning that same object. Each of
' the first three functions branches on Jigyoshoor6or20UmuKbn. When it is False, values come from
' the target row's own interim and declared figures or from neighbouring rows. Otherwise they are
' totals over the per-row tables M_HtsC20Meisai and M_HtsShityoListMeisai. All four work through
' the table's shared DefaultView. NofuSubTotalCalc reads the row at sorted index 10, which
' NofuShityoTotalCalc writes, so it must run after it.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Hts.DataAccess2025
Imports Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports System.Data.SqlClient
Imports Common.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.Exceptions

Namespace Pap05.Hts.BusinessLogic2025
    Partial Public Class HtsNofuzeigakuCalcLogic
        Inherits BusinessLogicBase

#Region "納付額の算出部分"

        ''' <summary>
        ''' 法人市県民税額計算
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks>(Idx = 1)</remarks>
        Public Function NofuHojinShityoCalc(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

            ' The DefaultView belongs to the table and is shared by every caller, so the filter
            ' set here is cleared before returning. If no row has MeisaiID '09', dv(0) throws
            ' instead of returning a result.
            Dim dv As System.Data.DataView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            dv.RowFilter = "MeisaiID = '09'"
            Dim row As System.Data.DataRowView = dv(0)

            ' In the False branch the annual tax is rebuilt as interim plus declared amount. For
            ' example, YoteichukanNofu 100,000 and ShinkokuNofuDown -30,000 give Nenzei 70,000,
            ' ShinkokuNofuTotalUp -30,000 and ShinkokuNofuTotalDown 0.
            If Jigyoshoor6or20UmuKbn(UserContext, ds) = False Then

                row("Nenzei") = NullReplace.NDec(row("YoteichukanNofu")) + NullReplace.NDec(row("ShinkokuNofuDown"))
                row("ShinkokuNofuUp") = 0D

                ' A negative declared amount is moved into the header's Up column, and a zero or
                ' positive one into Down. NofuKintoShityoCalc writes the same two header fields,
                ' so whichever of the two runs last decides them.
                If NullReplace.NDec(row("ShinkokuNofuDown")) < 0 Then
                    ds.Tables("M_HtsNoufuList").Rows(0)("ShinkokuNofuTotalUp") = row("ShinkokuNofuDown")
                    ds.Tables("M_HtsNoufuList").Rows(0)("ShinkokuNofuTotalDown") = 0D
                Else
                    ds.Tables("M_HtsNoufuList").Rows(0)("ShinkokuNofuTotalUp") = 0D
                    ds.Tables("M_HtsNoufuList").Rows(0)("ShinkokuNofuTotalDown") = row("ShinkokuNofuDown")
                End If

            Else

                Dim NenzeiSum As Decimal = 0
                Dim YoteichukanNofuSum As Decimal = 0
                Dim ShinkokuNofuSumUp As Decimal = 0
                Dim ShinkokuNofuSumDown As Decimal = 0
                Dim RaikiyoteiNofuSum As Decimal = 0

                ' Each C20 detail row contributes its split corporate-tax amount less its treaty
                ' deduction to the annual tax. An empty table leaves every sum at 0. This branch
                ' does not touch the header totals.
                For Each dr1 As DataRow In ds.Tables("M_HtsC20Meisai").Rows
                    NenzeiSum += NullReplace.NDec(dr1("SashihikiHojinZeiwariGaku")) - NullReplace.NDec(dr1("SozeiJoyakuHojinKojoGaku"))
                    YoteichukanNofuSum += NullReplace.NDec(dr1("KakuteiToukiHojinZeiwariGaku"))
                Next

                ' Declared and next-period amounts are not derived here; they are summed from what
                ' the per-municipality rows already hold.
                For Each drSum As DataRow In ds.Tables("M_HtsShityoListMeisai").Rows
                    ShinkokuNofuSumUp += NullReplace.NDec(drSum("HojinShinkokuNofuUp"))
                    ShinkokuNofuSumDown += NullReplace.NDec(drSum("HojinShinkokuNofuDown"))
                    RaikiyoteiNofuSum += NullReplace.NDec(drSum("HojinRaikiyoteiNofu"))
                Next

                row("Nenzei") = NenzeiSum
                row("YoteichukanNofu") = YoteichukanNofuSum
                row("ShinkokuNofuUp") = ShinkokuNofuSumUp
                row("ShinkokuNofuDown") = ShinkokuNofuSumDown
                row("RaikiyoteiNofu") = RaikiyoteiNofuSum


            End If

            ' Assigning through a DataRowView opens an edit on the row. EndEdit commits it, so the
            ' new values become the current version before the view's filter is changed.
            row.EndEdit()

            ' Clearing both the filter and the sort restores the shared view, so later lookups by
            ' position or filter start from all rows.
            dv.RowFilter = ""
            dv.Sort = ""

            ' 結果返却
            Return ds

        End Function


        ''' <summary>
        ''' 法人均等額計算
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks>(Idx = 2)</remarks>
        Public Function NofuKintoShityoCalc(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

            ' Same flow as NofuHojinShityoCalc, but it targets the row with MeisaiID '10' and the
            ' per-capita columns; dv(0) throws if that row is absent.
            Dim dv As System.Data.DataView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            dv.RowFilter = "MeisaiID = '10'"
            Dim row As System.Data.DataRowView = dv(0)

            ' The False branch applies the same interim-plus-declared rule and overwrites the
            ' header's ShinkokuNofuTotalUp/Down with this row's values.
            If Jigyoshoor6or20UmuKbn(UserContext, ds) = False Then

                row("Nenzei") = NullReplace.NDec(row("YoteichukanNofu")) + NullReplace.NDec(row("ShinkokuNofuDown"))
                row("ShinkokuNofuUp") = 0D

                If NullReplace.NDec(row("ShinkokuNofuDown")) < 0 Then
                    ds.Tables("M_HtsNoufuList").Rows(0)("ShinkokuNofuTotalUp") = row("ShinkokuNofuDown")
                    ds.Tables("M_HtsNoufuList").Rows(0)("ShinkokuNofuTotalDown") = 0D
                Else
                    ds.Tables("M_HtsNoufuList").Rows(0)("ShinkokuNofuTotalUp") = 0D
                    ds.Tables("M_HtsNoufuList").Rows(0)("ShinkokuNofuTotalDown") = row("ShinkokuNofuDown")
                End If

            Else

                Dim NenzeiSum As Decimal = 0
                Dim YoteichukanNofuSum As Decimal = 0
                Dim ShinkokuNofuSumUp As Decimal = 0
                Dim ShinkokuNofuSumDown As Decimal = 0
                Dim RaikiyoteiNofuSum As Decimal = 0

                For Each dr1 As DataRow In ds.Tables("M_HtsC20Meisai").Rows
                    ' Unlike the corporate-tax row, the per-capita annual amount is summed
                    ' directly, with no deduction subtracted.
                    NenzeiSum += NullReplace.NDec(dr1("KintoTsukiwariGaku"))
                    YoteichukanNofuSum += NullReplace.NDec(dr1("KintoKakuteiToukiHojinZeiwariGaku"))
                Next

                For Each drSum As DataRow In ds.Tables("M_HtsShityoListMeisai").Rows
                    ShinkokuNofuSumUp += NullReplace.NDec(drSum("KintoShinkokuNofuUp"))
                    ShinkokuNofuSumDown += NullReplace.NDec(drSum("KintoShinkokuNofuDown"))
                    RaikiyoteiNofuSum += NullReplace.NDec(drSum("KintoRaikiyoteiNofu"))
                Next

                row("Nenzei") = NenzeiSum
                row("YoteichukanNofu") = YoteichukanNofuSum
                row("ShinkokuNofuUp") = ShinkokuNofuSumUp
                row("ShinkokuNofuDown") = ShinkokuNofuSumDown
                row("RaikiyoteiNofu") = RaikiyoteiNofuSum

            End If

            row.EndEdit()

            dv.RowFilter = ""
            dv.Sort = ""

            Return ds

        End Function


        ''' <summary>
        ''' 市町村民税額計算
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        Public Function NofuShityoTotalCalc(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet
            ' Rows are picked by position in MeisaiID sort order, so the table needs at least 11
            ' rows. dv(10) is the eleventh row in that order, and it receives the totals.
            Dim dv As System.Data.DataView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            dv.Sort = "MeisaiID"
            Dim row As System.Data.DataRowView = dv(10)

            If Jigyoshoor6or20UmuKbn(UserContext, ds) = False Then
                Dim row8 As System.Data.DataRowView = dv(8)
                Dim row9 As System.Data.DataRowView = dv(9)

                ' Each summed figure is the plain sum of the rows at sorted positions 8 and 9.
                row("Nenzei") = NullReplace.NDec(row8("Nenzei")) + NullReplace.NDec(row9("Nenzei"))
                row("YoteichukanNofu") = NullReplace.NDec(row8("YoteichukanNofu")) + NullReplace.NDec(row9("YoteichukanNofu"))
                row("ShinkokuNofuUp") = NullReplace.NDec(row8("ShinkokuNofuUp")) + NullReplace.NDec(row9("ShinkokuNofuUp"))
                row("ShinkokuNofuDown") = NullReplace.NDec(row8("ShinkokuNofuDown")) + NullReplace.NDec(row9("ShinkokuNofuDown"))
                ' MikomiNofu is read from the total row itself and is not summed, so it must
                ' already hold a value. For example, Down 50,000 and Mikomi 80,000 give work
                ' -30,000, so the shortfall is subtracted from SashihikiNofuUp and
                ' SashihikiNofuDown becomes 0. Down 50,000 and Mikomi 20,000 give
                ' SashihikiNofuDown 30,000, and Up is copied unchanged.
                Dim work As Decimal = NullReplace.NDec(row("ShinkokuNofuDown")) - NullReplace.NDec(row("MikomiNofu"))

                row("SashihikiNofuUp") = NullReplace.NDec(row("ShinkokuNofuUp"))
                If work < 0 Then
                    row("SashihikiNofuUp") = NullReplace.NDec(row("SashihikiNofuUp")) + work

                End If
                If work < 0 Then
                    row("SashihikiNofuDown") = 0D
                Else
                    row("SashihikiNofuDown") = work
                End If

                row("RaikiyoteiNofu") = NullReplace.NDec(row8("RaikiyoteiNofu")) + NullReplace.NDec(row9("RaikiyoteiNofu"))

            Else

                ' In this branch every column, including MikomiNofu and the Sashihiki split, is
                ' summed as stored in the per-municipality rows, with no recomputation of the
                ' difference.
                Dim NenzeiSum As Decimal = 0
                Dim YoteichukanNofuSum As Decimal = 0
                Dim ShinkokuNofuSumUp As Decimal = 0
                Dim ShinkokuNofuSumDown As Decimal = 0
                Dim MikomiNofuSum As Decimal = 0
                Dim SashihikiNofuSumUp As Decimal = 0
                Dim SashihikiNofuSumDown As Decimal = 0
                Dim RaikiyoteiNofuSum As Decimal = 0

                For Each dr1 As DataRow In ds.Tables("M_HtsShityoListMeisai").Rows
                    NenzeiSum += NullReplace.NDec(dr1("ShichosonNenzei"))
                    YoteichukanNofuSum += NullReplace.NDec(dr1("ShichosonChukanNofu"))
                    ShinkokuNofuSumUp += NullReplace.NDec(dr1("ShichosonShinkokuNofuUp"))
                    ShinkokuNofuSumDown += NullReplace.NDec(dr1("ShichosonShinkokuNofuDown"))
                    MikomiNofuSum += NullReplace.NDec(dr1("ShichosonMikomiNofu"))
                    SashihikiNofuSumUp += NullReplace.NDec(dr1("ShichosonSashihikiNofuUp"))
                    SashihikiNofuSumDown += NullReplace.NDec(dr1("ShichosonSashihikiNofuDown"))
                    RaikiyoteiNofuSum += NullReplace.NDec(dr1("ShichosonRaikiyoteiNofu"))
                Next

                row("Nenzei") = NenzeiSum
                row("YoteichukanNofu") = YoteichukanNofuSum
                row("ShinkokuNofuUp") = ShinkokuNofuSumUp
                row("ShinkokuNofuDown") = ShinkokuNofuSumDown
                row("MikomiNofu") = MikomiNofuSum
                row("SashihikiNofuUp") = SashihikiNofuSumUp
                row("SashihikiNofuDown") = SashihikiNofuSumDown
                row("RaikiyoteiNofu") = RaikiyoteiNofuSum

            End If

            ' Commits the edit opened by the assignments above, as in the other calculations.
            row.EndEdit()

            dv.RowFilter = ""
            dv.Sort = ""

            Return ds

        End Function


        ''' <summary>
        ''' 納付額小計の対象行計算
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        Public Function NofuSubTotalCalc(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet
            ' The header row receives the subtotals. It is written as a plain DataRow, so no
            ' EndEdit is needed here.
            Dim basedr As System.Data.DataRow = ds.Tables("M_HtsNoufuList").Rows(0)
            Dim dv As System.Data.DataView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            ' Sorted positions 7, 10 and 20 are read, so the table needs at least 21 rows.
            dv.Sort = "MeisaiID"
            Dim dr0 As System.Data.DataRowView = dv(7)        '都道府県民税額小計
            Dim dr1 As System.Data.DataRowView = dv(10)       '市町村民税額小計
            Dim dr2 As System.Data.DataRowView = dv(20)

            ' Each subtotal is the sum of the same column over the three selected rows. Null
            ' values count as 0 through NullReplace.NDec.
            basedr("NenzeiShokei") = NullReplace.NDec(dr2("Nenzei")) + NullReplace.NDec(dr0("Nenzei")) + NullReplace.NDec(dr1("Nenzei"))
            basedr("YoteiChukanNofuShokei") = NullReplace.NDec(dr2("YoteichukanNofu")) + NullReplace.NDec(dr0("YoteichukanNofu")) + NullReplace.NDec(dr1("YoteichukanNofu"))
            basedr("ShinkokuNofuShokeiUp") = NullReplace.NDec(dr2("ShinkokuNofuUp")) + NullReplace.NDec(dr0("ShinkokuNofuUp")) + NullReplace.NDec(dr1("ShinkokuNofuUp"))
            basedr("ShinkokuNofuShokeiDown") = NullReplace.NDec(dr2("ShinkokuNofuDown")) + NullReplace.NDec(dr0("ShinkokuNofuDown")) + NullReplace.NDec(dr1("ShinkokuNofuDown"))
            basedr("MikomiNofuShokei") = NullReplace.NDec(dr2("MikomiNofu")) + NullReplace.NDec(dr0("MikomiNofu")) + NullReplace.NDec(dr1("MikomiNofu"))
            ' Each of the six Sashihiki values is routed by its sign, not by the column it came
            ' from: negatives go to ShokeiUp, and zero or positives go to ShokeiDown. For example,
            ' dr2 Up -5,000 / Down 12,000, dr0 0 / 3,000 and dr1 -1,000 / 0 give ShokeiUp -6,000
            ' and ShokeiDown 15,000.
            Dim SashihikiNofuShokeiUp As Decimal = 0
            Dim SashihikiNofuShokeiDown As Decimal = 0
            If NullReplace.NDec(dr2("SashihikiNofuUp")) < 0 Then
                SashihikiNofuShokeiUp += NullReplace.NDec(dr2("SashihikiNofuUp"))
            Else
                SashihikiNofuShokeiDown += NullReplace.NDec(dr2("SashihikiNofuUp"))
            End If

            If NullReplace.NDec(dr2("SashihikiNofuDown")) < 0 Then
                SashihikiNofuShokeiUp += NullReplace.NDec(dr2("SashihikiNofuDown"))
            Else
                SashihikiNofuShokeiDown += NullReplace.NDec(dr2("SashihikiNofuDown"))
            End If

            If NullReplace.NDec(dr0("SashihikiNofuUp")) < 0 Then
                SashihikiNofuShokeiUp += NullReplace.NDec(dr0("SashihikiNofuUp"))
            Else
                SashihikiNofuShokeiDown += NullReplace.NDec(dr0("SashihikiNofuUp"))
            End If

            If NullReplace.NDec(dr0("SashihikiNofuDown")) < 0 Then
                SashihikiNofuShokeiUp += NullReplace.NDec(dr0("SashihikiNofuDown"))
            Else
                SashihikiNofuShokeiDown += NullReplace.NDec(dr0("SashihikiNofuDown"))
            End If

            If NullReplace.NDec(dr1("SashihikiNofuUp")) < 0 Then
                SashihikiNofuShokeiUp += NullReplace.NDec(dr1("SashihikiNofuUp"))
            Else
                SashihikiNofuShokeiDown += NullReplace.NDec(dr1("SashihikiNofuUp"))
            End If

            If NullReplace.NDec(dr1("SashihikiNofuDown")) < 0 Then
                SashihikiNofuShokeiUp += NullReplace.NDec(dr1("SashihikiNofuDown"))
            Else
                SashihikiNofuShokeiDown += NullReplace.NDec(dr1("SashihikiNofuDown"))
            End If

            basedr("SashihikiNofuShokeiUp") = SashihikiNofuShokeiUp
            basedr("SashihikiNofuShokeiDown") = SashihikiNofuShokeiDown
            ' The next-period subtotal is a plain sum and is not split by sign.
            basedr("RaikiyoteiNofuShokei") = NullReplace.NDec(dr2("RaikiyoteiNofu")) + NullReplace.NDec(dr0("RaikiyoteiNofu")) + NullReplace.NDec(dr1("RaikiyoteiNofu"))

            Return ds
        End Function


#End Region

    End Class
End Namespace
