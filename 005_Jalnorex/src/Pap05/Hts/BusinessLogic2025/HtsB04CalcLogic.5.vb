' Returns the next detail ID for a DataTable by briefly clearing its default view's filter,
' sorting that view descending on the ID column, reading the top row, and then putting the view
' back as it was.
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
    Partial Public Class HtsB04CalcLogic
        Inherits BusinessLogicBase

#Region "Methods"

        ''' <summary>
        ''' 명세ID 부여
        ''' </summary>
        Private Function makeMeisaiID(table As DataTable, Optional meisaiIdColumnName As String = "MeisaiID") As Integer

            Dim nMeisaiID As Integer
            With table.DefaultView
                Dim rowFilter As String = .RowFilter
                Dim sort As String = .Sort

                ' Clearing the filter makes the maximum come from every row, not only the rows
                ' currently visible.
                .RowFilter = ""
                .Sort = meisaiIdColumnName & " DESC"

                If (.Count > 0) Then
                    ' After the descending sort, the first row holds the largest ID, so a maximum
                    ' of 7 yields 8.
                    nMeisaiID = NInt(.Item(0)(meisaiIdColumnName)) + 1
                Else
                    ' An empty table starts numbering at 0.
                    nMeisaiID = 0
                End If

                ' Restore the caller's filter and sort so that other code using this shared view
                ' sees it unchanged.
                .RowFilter = rowFilter
                .Sort = sort
            End With

            Return nMeisaiID
        End Function

#End Region

    End Class
End Namespace
