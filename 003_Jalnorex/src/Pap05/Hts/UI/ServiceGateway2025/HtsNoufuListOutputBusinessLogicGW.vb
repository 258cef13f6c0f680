' Reads and writes an HtsNoufuListOutputResultData through the inherited Invoke. GetData sends no
' arguments and casts the result, while SetData passes the object as its only argument and
' discards whatever Invoke returns.
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.UI.ServiceGateway2025

    Public Class HtsNoufuListOutputBusinessLogicGW
        Inherits ServiceGatewayBase

        Public Function GetData(ByVal userContext As UserContextData) As Jalnorex.Pap05.Hts.Data2025.HtsNoufuListOutputResultData
            ' DirectCast throws InvalidCastException if the result is some other type, and it
            ' returns Nothing when Invoke does.
            Return DirectCast(Me.Invoke(userContext, _
                                  "GetData", _
                                  New Object() {}), Global.Jalnorex.Pap05.Hts.Data2025.HtsNoufuListOutputResultData)
        End Function

        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Pap05.Hts.Data2025.HtsNoufuListOutputResultData)
            Me.Invoke(userContext, _
                      "SetData", _
                      New Object() {resultData})
        End Sub

    End Class

End Namespace
