' Page contract: Initialize with user context and result data; PageClose returns Boolean.
Imports Jalnorex.Pap05.Framework.Data

Public Interface frmHtsPageInterface

    Sub Initialize(ByVal userContext As UserContextData, ByVal resData As ResultData)

    Function PageClose() As Boolean

End Interface
