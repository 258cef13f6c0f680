' Forwards four rate calls to the inherited Invoke. Three of them send a DataSet and an isYotei
' flag, in that order, and get a DataSet back, differing only by operation name.
' GetTokyoSpecialZeiritsuList sends just the DataSet and gets a Decimal array.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsZeiritsuInyoGWクラス
    ''' </summary>
    Public Class HtsZeiritsuInyoGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 都道府県税率連動による日割計算での税率最新技を行う
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="ds">data</param>
        ''' <returns>DataSet</returns>
        Public Function TodofukenZeiritsuInyo(ByVal userContext As UserContextData, ByVal ds As DataSet, isYotei As Boolean) As DataSet

            ' isYotei is boxed into the Object array after ds. Because the array is untyped,
            ' swapping the two would still compile.
            Return DirectCast(Invoke(userContext, "TodofukenZeiritsuInyo", New Object() {ds, isYotei}), DataSet)

        End Function

        ''' <summary>
        ''' 特別区連動による日割計算での税率最新技を行う
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="ds">data</param>
        ''' <returns>DataSet</returns>
        Public Function TokubetsukuZeiritsuInyo(ByVal userContext As UserContextData, ByVal ds As DataSet, isYotei As Boolean) As DataSet

            Return DirectCast(Invoke(userContext, "TokubetsukuZeiritsuInyo", New Object() {ds, isYotei}), DataSet)

        End Function

        ''' <summary>
        ''' 市町村連動による日割計算での税率最新技を行う
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="ds">data</param>
        ''' <returns>DataSet</returns>
        Public Function ShichosonZeiritsuInyo(ByVal userContext As UserContextData, ByVal ds As DataSet, isYotei As Boolean) As DataSet

            ' Same layout again, under "ShichosonZeiritsuInyo". A non-DataSet reply throws
            ' InvalidCastException.
            Return DirectCast(Invoke(userContext, "ShichosonZeiritsuInyo", New Object() {ds, isYotei}), DataSet)

        End Function

        ''' <summary>
        ''' 東京都特別区の専用税率一覧を取得
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="ds">data</param>
        Public Function GetTokyoSpecialZeiritsuList(ByVal userContext As UserContextData, ByVal ds As DataSet) As Decimal()

            ' DirectCast to Decimal() needs the reply to be an actual Decimal array. An array of
            ' another element type, such as Double, throws InvalidCastException, while an empty
            ' array or Nothing passes through.
            Return DirectCast(Invoke(userContext, "GetTokyoSpecialZeiritsuList", New Object() {ds}), Decimal())

        End Function

    End Class

End Namespace
