Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.UI.ServiceGateway

    ''' <summary>The suite's messages by their IDs (FwkMessageInfoLogic).</summary>
    Public Class FwkMessageInfoLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' The message with up to three placeholders filled: each name (parameter1..3) is replaced by
        ''' the text that follows it (changeString1..3); an empty name is skipped.
        ''' Nothing when no message has the ID.
        ''' </summary>
        Public Function GetMessageInfo(ByVal userContext As UserContextData, ByVal messageID As String, _
                                       Optional ByVal parameter1 As String = "", Optional ByVal changeString1 As String = "", _
                                       Optional ByVal parameter2 As String = "", Optional ByVal changeString2 As String = "", _
                                       Optional ByVal parameter3 As String = "", Optional ByVal changeString3 As String = "") As MessageInfoData
            Return CType(Invoke(userContext, "GetMessageInfo", New Object() {messageID, parameter1, changeString1, parameter2, changeString2, parameter3, changeString3}), MessageInfoData)
        End Function

        ''' <summary>The message with any number of placeholders filled.</summary>
        Public Function GetMessageInfoEX(ByVal userContext As UserContextData, ByVal messageID As String, ByVal messageParameters() As MessageParameter) As MessageInfoData
            Return CType(Invoke(userContext, "GetMessageInfoEX", New Object() {messageID, messageParameters}), MessageInfoData)
        End Function

    End Class

End Namespace
