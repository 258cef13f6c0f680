Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI.ServiceGateway

    ''' <summary>The office's settings of the printed items of its forms (FwkPrintItemSettingLogic).</summary>
    Public Class FwkPrintItemSettingLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>The settings of the form classes named in classNames.</summary>
        Public Function GetPrintItemSetting(ByVal userContext As UserContextData, ByVal classNames As ArrayList) As PrintItemSettingResultData
            Return CType(Invoke(userContext, "GetPrintItemSetting", New Object() {classNames}), PrintItemSettingResultData)
        End Function

    End Class

End Namespace
