' Sends an HtsBasicInfoResultData to the inherited Invoke under a string operation name that
' matches each method's name, then casts the reply back to HtsBasicInfoResultData. Each method
' wraps its record as the only element of the argument array, and none of them writes anything
' back into the record passed in, so callers should use the returned value. The methods keep no
' state of their own and enforce no order of calls.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025
Public Class HtsBasicInfoEntryBusinessLogicGW
    Inherits ServiceGatewayBase

    '★★データロジック。
    Public Function HtsB01DataLogic(ByVal userContext As UserContextData, ByVal HtsBasicInfoData As HtsBasicInfoResultData) As HtsBasicInfoResultData
        ' If Invoke returns an object that is not an HtsBasicInfoResultData, CType throws
        ' InvalidCastException here. If it returns Nothing, this method returns Nothing as well.
        Return CType(Invoke(userContext, "HtsB01DataLogic", New Object() {HtsBasicInfoData}), HtsBasicInfoResultData)
    End Function
    Public Function HtsB02DataLogic(ByVal userContext As UserContextData, ByVal HtsBasicInfoData As HtsBasicInfoResultData) As HtsBasicInfoResultData
        Return CType(Invoke(userContext, "HtsB02DataLogic", New Object() {HtsBasicInfoData}), HtsBasicInfoResultData)
    End Function
    Public Function HtsB04DataLogic(ByVal userContext As UserContextData, ByVal HtsBasicInfoData As HtsBasicInfoResultData) As HtsBasicInfoResultData
        Return CType(Invoke(userContext, "HtsB04DataLogic", New Object() {HtsBasicInfoData}), HtsBasicInfoResultData)
    End Function
    ''' <summary>
    ''' The parameter's different casing has no effect, because Visual Basic names are
    ''' case-insensitive and the argument is passed the same way.
    ''' </summary>
    Public Function HtsB05x02DataLogic(ByVal userContext As UserContextData, ByVal htsBasicInfoData As HtsBasicInfoResultData) As HtsBasicInfoResultData
        Return CType(Invoke(userContext, "HtsB05x02DataLogic", New Object() {htsBasicInfoData}), HtsBasicInfoResultData)
    End Function
    ''' <summary>
    ''' The trailing 1 is part of the operation literal, so the target operation name must include
    ''' it exactly as written.
    ''' </summary>
    Public Function HtsB11x01x02DataLogic1(ByVal userContext As UserContextData, ByVal HtsBasicInfoData As HtsBasicInfoResultData) As HtsBasicInfoResultData
        Return CType(Invoke(userContext, "HtsB11x01x02DataLogic1", New Object() {HtsBasicInfoData}), HtsBasicInfoResultData)
    End Function
    ''' <summary>
    ''' This method follows the same wrap, invoke and cast pattern under its own operation name.
    ''' </summary>
    Public Function HtsB11x01x02MeisaiDataLogic(ByVal userContext As UserContextData, ByVal HtsBasicInfoData As HtsBasicInfoResultData) As HtsBasicInfoResultData
        Return CType(Invoke(userContext, "HtsB11x01x02MeisaiDataLogic", New Object() {HtsBasicInfoData}), HtsBasicInfoResultData)
    End Function
End Class
End Namespace
