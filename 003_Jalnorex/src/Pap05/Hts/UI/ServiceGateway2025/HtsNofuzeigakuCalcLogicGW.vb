' Exposes calculation entry points that each take a DataSet, pass it as the only element of an
' argument array to the inherited Invoke along with the caller's UserContextData and an operation
' name string, and cast what comes back. Every method but one returns a DataSet through
' DirectCast, and Jigyoshoor6or20UmuKbn returns a Boolean through CBool. The class declares no
' fields, so nothing carries over between calls here. The code also imposes no order on the calls:
' whether, for instance, NofuSubTotalCalc has to run before NofuTotalCalc is left to the caller
' and to whatever Invoke reaches.
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.UI.ServiceGateway2025


    ''' <summary>
    ''' Inherits ServiceGatewayBase only for Invoke, and every public member is a thin pass-through,
    ''' so the behaviour, checks and errors of each operation come from Invoke and what it
    ''' dispatches to, not from this class.
    ''' </summary>
    Public Class HtsNofuzeigakuCalcLogicGW
        Inherits ServiceGatewayBase

        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The operation is named by the string literal, not by this method's name, so renaming
            ' the method leaves the call unchanged while editing only the string changes which
            ' operation is requested. DirectCast passes Nothing through as Nothing and throws
            ' InvalidCastException if the returned object is neither a DataSet nor a subclass of
            ' one.
            Return DirectCast(Me.Invoke(userContext, _
                                  "CalcControl", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The returned DataSet may or may not be the same object passed in as ds, so callers
            ' that need the computed values should read the return value rather than rely on ds
            ' having been updated.
            Return DirectCast(Me.Invoke(userContext, _
                                  "CalcBeppyo", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuHojinCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' ds is wrapped in a one-element Object array, so Invoke receives it by position, and
            ' a Nothing ds is passed on as a Nothing element rather than rejected here.
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuHojinCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuKojoShotokuCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuKojoShotokuCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuChihoHojinZeiCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuChihoHojinZeiCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        ''' <summary>
        ''' NofuChihoHojinZeiCalc and NofuChihoHojinKojoShotokuCalc are separate operation strings,
        ''' and nothing in this class runs one as part of the other.
        ''' </summary>
        Public Function NofuChihoHojinKojoShotokuCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuChihoHojinKojoShotokuCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuHojinTotalCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuHojinTotalCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuJigyozeiCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuJigyozeiCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        ''' <summary>
        ''' The Sono2 variant is its own operation name, sent with the same single DataSet argument,
        ''' and this gateway does not call NofuJigyozeiCalc first.
        ''' </summary>
        Public Function NofuJigyozeiCalcSono2(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuJigyozeiCalcSono2", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuHojinDofuCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuHojinDofuCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuKintoDofuCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuKintoDofuCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuDofuTotalCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuDofuTotalCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuJigyoDofuTotalCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuJigyoDofuTotalCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuHojinShityoCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuHojinShityoCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuKintoShityoCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuKintoShityoCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuShityoTotalCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuShityoTotalCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuSubTotalCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuSubTotalCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuShohizeiCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuShohizeiCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuThihoShohizeiCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The string is sent exactly as spelled, with Thiho where other members use Chiho, so
            ' keep the literal and its spelling unchanged together whenever either one is edited.
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuThihoShohizeiCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuShohizeiToCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuShohizeiToCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuSonotaCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuSonotaCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuTotalCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuTotalCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuAtoShoriCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuAtoShoriCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function Jigyoshoor6or20UmuKbn(ByVal userContext As UserContextData, ByVal ds As DataSet) As Boolean
            ' CBool turns a Nothing result into False, so an absent answer reads the same as a
            ' negative one. A numeric result maps 0 to False and anything else to True, and a
            ' string that is neither a Boolean word nor a number throws InvalidCastException.
            Return CBool(Me.Invoke(userContext, _
                                  "Jigyoshoor6or20UmuKbn", _
                                  New Object() {ds}))
        End Function
        Public Function NofuChihoHojinCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuChihoHojinCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NofuChihoHojinCalcSono2(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Like NofuJigyozeiCalcSono2, this Sono2 operation is dispatched on its own, and
            ' calling it does not run NofuChihoHojinCalc here.
            Return DirectCast(Me.Invoke(userContext, _
                                  "NofuChihoHojinCalcSono2", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
    End Class

End Namespace
