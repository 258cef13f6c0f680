' Calculates the totals on the first row of the M_HtsC06x06 header table from two detail tables.
' The Kingaku columns of the income and deduction detail rows are summed into their subtotals. The
' difference between the subtotals is floored at zero, then eight header deduction fields are
' subtracted from it and the result is floored at zero again. CalcControl and CalcBeppyo both only
' call Calc, which changes the rows in place and returns the same DataSet; the header table needs
' at least one row.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.BusinessLogic

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 別表6（6）計算ロジック
    ''' </summary>
    Public Class HtsC06x06CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 計算実行
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Both entry points only delegate, so any change to Calc affects both callers.
            Return Calc(UserContext, ds)
        End Function

        ''' <summary>
        ''' 計算実行
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return Calc(UserContext, ds)
        End Function

        ''' <summary>
        ''' 計算実行 
        ''' </summary>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            'ヘッダーテーブル
            Dim drH As DataRow = ds.Tables("M_HtsC06x06").Rows(0)

            '収入内訳
            Dim dvShunyu As New DataView(ds.Tables("M_HtsC06x06ShunyuMeisai"))
            Dim curSum As Decimal = Decimal.Zero
            ' An unfiltered DataView covers the current rows and skips deleted ones; an empty
            ' table leaves the subtotal at zero.
            For Each drvC As DataRowView In dvShunyu
                curSum += NullReplace.NDec(drvC("Kingaku"))
            Next
            drH.Item("ShunyuSubTotal") = curSum

            '控除内訳
            Dim dvKojo As New DataView(ds.Tables("M_HtsC06x06KojoMeisai"))
            ' curSum is reused, so it must be reset here or the deduction subtotal would also
            ' include the income sum.
            curSum = Decimal.Zero
            For Each drvC As DataRowView In dvKojo
                curSum += NullReplace.NDec(drvC("Kingaku"))
            Next
            drH.Item("KojoSubTotal") = curSum

            '差引額
            drH.Item("SashihikiTotal") = NullReplace.NDec(drH.Item("ShunyuSubTotal")) - NullReplace.NDec(drH.Item("KojoSubTotal"))
            ' For example, income 1,000 and deductions 1,500 give -500, which is stored as 0.
            If NullReplace.NDec(drH.Item("SashihikiTotal")) < Decimal.Zero Then
                drH.Item("SashihikiTotal") = Decimal.Zero
            End If


            '控除額
            drH.Item("KojoTotal") = NullReplace.NDec(drH.Item("SashihikiTotal")) _
                                              - NullReplace.NDec(drH.Item("Fusoku9Jo8KoKojogaku")) _
                                              - NullReplace.NDec(drH.Item("Fusoku9Jo8KoKojogakuShunyuKingakuOnly")) _
                                              - NullReplace.NDec(drH.Item("Fusoku9Jo10KoKojogaku")) _
                                              - NullReplace.NDec(drH.Item("Fusoku9Jo19KoKojogaku")) _
                                              - NullReplace.NDec(drH.Item("Fusoku9Jo20KoKojogaku")) _
                                              - NullReplace.NDec(drH.Item("Fusoku9Jo21KoKojogaku")) _
                                              - NullReplace.NDec(drH.Item("Fusoku9Jo22KoKojogaku")) _
                                              - NullReplace.NDec(drH.Item("Fusoku9Jo24KoKojogaku"))

            ' For example, a difference of 800 minus deduction fields totalling 1,000 gives -200,
            ' which is stored as 0.
            If NullReplace.NDec(drH.Item("KojoTotal")) < Decimal.Zero Then
                drH.Item("KojoTotal") = Decimal.Zero
            End If

            ' The DataSet that was passed in is returned, with its header row already updated.
            Return ds
        End Function


    End Class
End Namespace
