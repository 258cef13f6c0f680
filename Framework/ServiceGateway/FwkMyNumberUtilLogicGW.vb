Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI.ServiceGateway

    ''' <summary>The office's My Number lock (FwkMyNumberUtilLogic).</summary>
    Public Class FwkMyNumberUtilLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' Runs the fronted GetMyNumberLockStatus through Invoke and casts the returned object back
        ''' to the lock-status enum.
        ''' </summary>
        Public Function GetMyNumberLockStatus(ByVal userContext As UserContextData) As FwkConst.MyNumberLockStatus
            Return CType(Invoke(userContext, "GetMyNumberLockStatus"), FwkConst.MyNumberLockStatus)
        End Function

    End Class

End Namespace
