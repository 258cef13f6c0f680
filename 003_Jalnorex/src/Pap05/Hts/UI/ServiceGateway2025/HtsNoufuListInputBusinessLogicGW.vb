' Wraps three operations on the inherited Invoke. GetData fetches an HtsNoufuListInputResultData
' with an empty argument array, SetData sends one back and ignores Invoke's return value, and
' CanUseShohizeiInyo converts its result with CBool.
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.UI.ServiceGateway2025

	Public Class HtsNoufuListInputBusinessLogicGW
		Inherits ServiceGatewayBase

		Public Function GetData(ByVal userContext As UserContextData) As Jalnorex.Pap05.Hts.Data2025.HtsNoufuListInputResultData
			Return DirectCast(Me.Invoke(userContext, _
								  "GetData", _
								  New Object() {}), Global.Jalnorex.Pap05.Hts.Data2025.HtsNoufuListInputResultData)
		End Function

		Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Pap05.Hts.Data2025.HtsNoufuListInputResultData)
			Me.Invoke(userContext, _
					  "SetData", _
					  New Object() {resultData})
		End Sub

		Public Function CanUseShohizeiInyo(ByVal userContext As UserContextData) As Boolean
			' A Nothing result reads as False through CBool, the same as a negative answer.
			Return CBool(Me.Invoke(userContext, _
								  "CanUseShohizeiInyo", _
								  New Object() {}))
		End Function
	End Class

End Namespace
