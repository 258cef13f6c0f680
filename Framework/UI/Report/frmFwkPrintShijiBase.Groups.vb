Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Framework.Report.Engine

    Partial Public Class frmFwkPrintShijiBase

        ''' <summary>Lists the forms of the print-order groups groupCodes (from the print-order master).</summary>
        Public Sub GetReportList(ByVal ParamArray groupCodes As String())
            GetReportList(groupCodes, False)
        End Sub

        ''' <summary>Lists the forms of the print-order groups groupCodes, adding them to the list when append.</summary>
        Public Sub GetReportList(ByVal groupCodes As String(), ByVal append As Boolean)
            GetReportList(New FwkPrintShijiLogicGW().GetPrintShijiManualSettingInfo(Me.UserContext, groupCodes), append)
        End Sub

        ''' <summary>
        ''' Lists the forms of the print-order groups that groupCodes (text items, as an ArrayList's ToArray gives
        ''' them) names, adding them to the list when append.
        ''' </summary>
        Public Sub GetReportList(ByVal groupCodes As Array, ByVal append As Boolean)
            Dim codes As New List(Of String)
            If groupCodes IsNot Nothing Then
                For Each code As Object In groupCodes
                    If code IsNot Nothing Then codes.Add(code.ToString())
                Next
            End If
            GetReportList(codes.ToArray(), append)
        End Sub

    End Class

End Namespace
