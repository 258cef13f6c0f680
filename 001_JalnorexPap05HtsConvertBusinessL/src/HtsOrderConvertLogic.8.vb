' Migrates the tree-page order table to release version 1, stamping every row with ReleaseVersion
' 1. With no old data it edits and returns the incoming set itself; otherwise it rebuilds the
' table from the old rows on an empty copy of the incoming schema, renaming one form group.
Option Strict Off
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Csv
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess


Partial Public Class HtsOrderConvertLogic
    Private Function VersionUpdate2025_1(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal oldData As DataSet) As DataSet

        If IsNothing(oldData) Then

            For i As Integer = 0 To originalData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                originalData.Tables("M_HtsTreePageOrder").Rows(i)("ReleaseVersion") = 1
            Next

            Return originalData
        End If

        ' Clone copies the schema only, so every other table in the result comes back empty.
        Dim newData As DataSet = originalData.Clone
        Dim row As DataRow
        ' Rows are appended in ascending MeisaiID order; old IDs 3, 1, 2 are added as 1, 2, 3.
        For Each tbl In oldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")

            row = newData.Tables("M_HtsTreePageOrder").NewRow
            ' ItemArray copies by column position, so both tables need the same column order.
            row.ItemArray = tbl.ItemArray

            row("ReleaseVersion") = 1

            If NStr(row("GroupName")) = "HojinB10x07" Then

                ' 帳票ID=10003HojinB10の名前を変更

                ' 帳票ID=10003HojinB10
                row("GroupName") = "HojinB10x08"
                ' 名前：別表十(八)
                row("DisplayGroupName") = "別表十(八)"
                ' 帳票名：別十(八) 社会保険診療報酬に係る損金算入、農地所有適格法人の肉用牛の売却に係る所得の特別控除、特定の基金に対する負担金等の損金算入及び特定業績連動給与の損金算入に関する明細書
                row("ToolTip") = "別十(八) 社会保険診療報酬に係る損金算入、農地所有適格法人の肉用牛の売却に係る所得の特別控除、特定の基金に対する負担金等の損金算入及び特定業績連動給与の損金算入に関する明細書"

            End If

            newData.Tables("M_HtsTreePageOrder").Rows.Add(row)

        Next

        Return newData

    End Function

End Class
