' Gathers miscellaneous calculations and lookups, each forwarded to the inherited Invoke with an
' operation name string and a positional argument array, then converted to the declared return
' type. The conversions differ by method: CInt, CDec, CBool or CStr for scalar results, and
' DirectCast for DataSet and ArrayList results. The class declares no fields, so the calls share
' nothing here.
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    Public Class HtsOtherCalcLogicGW
        Inherits ServiceGatewayBase

        Public Function TyukanJigyotsukiCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As Integer
            ' CInt rounds a fractional result to the nearest integer with ties going to even, so
            ' 2.5 becomes 2 and 3.5 becomes 4. A Nothing result becomes 0, which looks the same as
            ' a genuine zero.
            Return CInt(Me.Invoke(userContext, _
                                  "TyukanJigyotsukiCalc", _
                                  New Object() {ds}))
        End Function
        Public Function TyukanShihonkinCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As Decimal
            ' CDec turns a Nothing result into 0D, so an absent result cannot be told apart from a
            ' zero amount.
            Return CDec(Me.Invoke(userContext, _
                                  "TyukanShihonkinCalc", _
                                  New Object() {ds}))
        End Function
        Public Function HasChushoKigyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As Boolean
            Return CBool(Me.Invoke(userContext, _
                                  "HasChushoKigyo", _
                                  New Object() {ds}))
        End Function
        Public Function NozeiJutoCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NozeiJutoCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NozeiJutoKuriireCalc1(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "NozeiJutoKuriireCalc1", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function NozeiJutoKuriireCalc2(ByVal userContext As UserContextData, ByVal ds As DataSet, ByVal JigyoZeiInclude As Boolean) As DataSet
            ' JigyoZeiInclude is boxed into the second array slot after ds, and the array carries
            ' arguments only by position, so reordering it changes what each slot holds.
            Return DirectCast(Me.Invoke(userContext, _
                                  "NozeiJutoKuriireCalc2", _
                                  New Object() {ds, JigyoZeiInclude}), Global.System.Data.DataSet)
        End Function

        Public Function KenzanCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "KenzanCalc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
        Public Function ShokyakuTsukisu(ByVal userContext As UserContextData, ByVal FromDate As DateTime, ByVal ToDate As DateTime, ByVal ds As DataSet, ByVal jigyoKyoyoDate As DateTime) As Integer
            ' The four arguments go in parameter order, with ds third between the date range and
            ' jigyoKyoyoDate. DateTime values are boxed, so a default DateTime is sent as a value
            ' rather than as Nothing.
            Return CInt(Me.Invoke(userContext, _
                                  "ShokyakuTsukisu", _
                                  New Object() {FromDate, ToDate, ds, jigyoKyoyoDate}))
        End Function
        Public Function GetShotokuKojoGendoWariaiKbn(ByVal userContext As UserContextData, ByVal ds As DataSet) As String
            ' Unlike the CBool and CInt members, CStr leaves a Nothing result as Nothing, so
            ' callers must check for Nothing before using the string.
            Return CStr(Me.Invoke(userContext, _
                                  "GetShotokuKojoGendoWariaiKbn", _
                                  New Object() {ds}))
        End Function
        Public Function GetTokuteiNaikokuHojinKbn(ByVal userContext As UserContextData, ByVal ds As DataSet) As Boolean
            Return CBool(Me.Invoke(userContext, _
                                  "GetTokuteiNaikokuHojinKbn", _
                                  New Object() {ds}))
        End Function
        Public Function JudgeKampuSeikyuNendo(ByVal userContext As UserContextData) As String
            Return CStr(Me.Invoke(userContext, _
                                  "JudgeKampuSeikyuNendo", _
                                  New Object() {}))
        End Function
        Public Function GetTeishutsuKenzeiNameListFromHtsChiho(ByVal userContext As UserContextData) As Global.System.Collections.ArrayList
            ' The ArrayList is untyped, so callers have to cast each element themselves, and a
            ' Nothing result comes back as Nothing.
            Return DirectCast(Me.Invoke(userContext, _
                                  "GetTeishutsuKenzeiNameListFromHtsChiho", _
                                  New Object() {}), Global.System.Collections.ArrayList)
        End Function
    End Class

End Namespace
