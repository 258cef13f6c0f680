Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Framework.UI.ServiceGateway

    ''' <summary>
    ''' The print-order master (FwkPrintShijiLogic). It sits in Framework.Report, beside the print-order rows it
    ''' returns, since Framework.UI.ServiceGateway lies below that piece and cannot name them.
    ''' </summary>
    Public Class FwkPrintShijiLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>The forms of the print-order groups groupCodes, in the master's order.</summary>
        Public Function GetPrintShijiManualSettingInfo(ByVal userContext As UserContextData, ByVal groupCodes As String()) As PrintShijiManualSettingInfo()
            Return CType(Invoke(userContext, "GetPrintShijiManualSettingInfo", New Object() {groupCodes}), PrintShijiManualSettingInfo())
        End Function

    End Class

End Namespace
