' Handles HtsShinkokushoChihoCx06OutputResultData through the inherited Invoke. GetData fetches
' one with no arguments, while SetData and SaveBusu each send one under a different operation
' string and discard any reply. Both writers take the same type, so the only thing that separates
' them is the operation name sent.
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    Public Class HtsShinkokushoChihoCx06OutputBusinessLogicGW
        Inherits ServiceGatewayBase

        Public Function GetData(ByVal userContext As UserContextData) As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoChihoCx06OutputResultData
            Return DirectCast(Me.Invoke(userContext, _
                                  "GetData", _
                                  New Object() {}), Global.Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoChihoCx06OutputResultData)
        End Function

        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoChihoCx06OutputResultData)
            Me.Invoke(userContext, _
                      "SetData", _
                      New Object() {resultData})
        End Sub

        Public Sub SaveBusu(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoChihoCx06OutputResultData)
            ' SaveBusu and SetData differ only in the string passed to Invoke, and calling one
            ' does not invoke the other here.
            Me.Invoke(userContext, _
                      "SaveBusu", _
                      New Object() {resultData})
        End Sub

    End Class

End Namespace
