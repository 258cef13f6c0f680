' Forwards five queries to the inherited Invoke and converts each reply to a plain value. The
' String results use CStr rather than DirectCast, so a convertible reply such as a number becomes
' its text instead of throwing. IsTokyoTokubetsuKuOnly uses CBool in the same way. Only
' GetShinkokumei and GetEtaxShinkokuKbn send arguments, and the other three pass an empty array.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsShinkokushoLogicGWクラス
    ''' </summary>
    Public Class HtsShinkokushoLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 申告書選択制御
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <returns>納付書出力区分(1:出力する、2:出力しない)</returns>
        Public Function ShinkokukbnControl(ByVal userContext As UserContextData) As String

            ' CStr turns a Nothing reply into Nothing, which matches neither of the documented
            ' values "1" or "2".
            Return CStr(Invoke(userContext, "ShinkokukbnControl", New Object() {}))

        End Function

        ''' <summary>
        ''' 申告名マスタから申告名を取得する
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="b010CommonData">帳票共通部分</param>
        ''' <param name="shinkokuKbn">申告区分</param>
        ''' <param name="hojinKbn">法人官公署区分</param>
        ''' <returns>申告名</returns>
        Public Function GetShinkokumei(ByVal userContext As UserContextData, ByVal b010CommonData As HtsB010CommonData, _
                                       ByVal shinkokuKbn As String, ByVal hojinKbn As Boolean) As String
            ' Invoke receives the arguments in the order b010CommonData, shinkokuKbn, hojinKbn.
            ' hojinKbn is boxed as an Object, and because the array is typed Object, passing the
            ' three in another order would still compile.
            Return CStr(Invoke(userContext, "GetShinkokumei", New Object() {b010CommonData, shinkokuKbn, hojinKbn}))
        End Function

        ''' <summary>
        ''' eTax送信時の申告区分取得
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="hojinShinkokumei">法人の申告区分名</param>
        ''' <param name="chihoShinkokumei">地方の申告区分名</param>
        ''' <returns>申告区分</returns>
        Public Function GetEtaxShinkokuKbn(ByVal userContext As UserContextData, ByVal hojinShinkokumei As String, ByVal chihoShinkokumei As String) As String
            ' The corporate name comes before the local name in the array. Both are Strings, so
            ' swapping them would compile without any warning.
            Return CStr(Invoke(userContext, "GetEtaxShinkokuKbn", New Object() {hojinShinkokumei, chihoShinkokumei}))
        End Function

        ''' <summary>
        ''' eLTAX送信時の申告区分取得
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetEltaxShinkokuKbn(ByVal userContext As UserContextData) As String
            ' No argument beyond the user context is sent, and the reply is converted with CStr.
            Return CStr(Invoke(userContext, "GetEltaxShinkokuKbn", New Object() {}))
        End Function

        ''' <summary>
        ''' 個人東京都特別区のみかを返す
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <returns>個人東京都特別区のみか</returns>
        Public Function IsTokyoTokubetsuKuOnly(ByVal userContext As UserContextData) As Boolean
            ' CBool maps a Nothing reply to False and converts strings such as "True". A reply
            ' that cannot be converted throws InvalidCastException.
            Return CBool(Invoke(userContext, "IsTokyoTokubetsuKuOnly", New Object() {}))
        End Function

    End Class

End Namespace
