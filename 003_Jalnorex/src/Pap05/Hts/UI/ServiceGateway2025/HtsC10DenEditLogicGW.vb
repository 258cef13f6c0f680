' A gateway class for lookups keyed by code strings. One method returns a DataSet list for a code,
' and two return a single String name. Each passes its code as the only element of an Object array
' to the inherited Invoke under the method's own name.
Namespace Pap05.Hts.UI.ServiceGateway2025
    '**********************************************************************************
    'クラス名        :HtsC10DenEditLogicGW
    '
    '**********************************************************************************
    Public Class HtsC10DenEditLogicGW
        Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

        ''' <summary>
        ''' The code string goes through as the only argument, unchecked, and the result is cast
        ''' with CType to DataSet.
        ''' </summary>
        Public Function GetSeireiCityList(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                      , ByVal TodofukenCode As String) As System.Data.DataSet
            Return CType(Invoke(userContext, "GetSeireiCityList", New Object() {TodofukenCode}), System.Data.DataSet)
        End Function
        ''' <summary>
        ''' CStr converts the Invoke result to String using Visual Basic conversion rules rather
        ''' than a strict cast, so a non-String value is converted where possible instead of being
        ''' rejected.
        ''' </summary>
        Public Function GetTodofukenName(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                             , ByVal TodofukenCode As String) As String
            Return CStr(Invoke(userContext, "GetTodofukenName", New Object() {TodofukenCode}))
        End Function
        ''' <summary>
        ''' Follows the same pattern as GetTodofukenName, with ShikuchosonCode as the single
        ''' argument and a CStr conversion of the result.
        ''' </summary>
        Public Function GetShikuchosonName(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                            , ByVal ShikuchosonCode As String) As String
            Return CStr(Invoke(userContext, "GetShikuchosonName", New Object() {ShikuchosonCode}))
        End Function


    End Class

End Namespace
