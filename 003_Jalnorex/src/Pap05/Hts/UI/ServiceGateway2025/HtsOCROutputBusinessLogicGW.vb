' Forwards two report operations to the inherited Invoke. EditData sends an
' HtsReportResultData.HtsPrintResultData and casts the result to the enclosing HtsReportResultData
' type, while SetData sends an HtsShinkokushoInputData and ignores any return value.
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

	Public Class HtsOCROutputBusinessLogicGW
		Inherits ServiceGatewayBase
        Public Function EditData(ByVal userContext As UserContextData, ByVal data As HtsReportResultData.HtsPrintResultData) As HtsReportResultData
            Return DirectCast(Me.Invoke(userContext, _
                                  "EditData", _
                                  New Object() {data}), HtsReportResultData)
        End Function

        Public Sub SetData(ByVal userContext As UserContextData, ByVal shinkokushoInputData As HtsShinkokushoInputData)
            ' As a Sub it discards Invoke's result, so a caller learns of a failure only if Invoke
            ' raises an exception.
            Me.Invoke(userContext, _
                      "SetData", _
                      New Object() {shinkokushoInputData})
        End Sub

    End Class
End Namespace
