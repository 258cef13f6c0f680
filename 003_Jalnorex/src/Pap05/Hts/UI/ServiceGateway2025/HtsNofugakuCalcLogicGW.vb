' Forwards payment-amount calculations to the inherited Invoke. Four methods take a DataSet and
' return the recalculated DataSet. One returns a Decimal estimate, and two return Boolean tests
' over the offices in a DataSet. Nothing is kept between calls, so the caller supplies a DataSet
' to each call and chooses the order.
#Region "Option句および Imports句"

Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

#End Region

Namespace Pap05.Hts.UI.ServiceGateway2025
    '--------------------------------------------------------------------------*
    ' Project   : 新ゴール２具現化プロジェクト
    ' Class     : HtsNofugakuCalcLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2021/08/22  新規作成
    '-------------------------------------------------------------------------*
    ''' <summary>納付額計算処理を実装する</summary>
    Public Class HtsNofugakuCalcLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 納付額リストを計算する
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">納付額リストデータ</param>
        Public Function NofuListCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The DataSet is the only argument. CType throws InvalidCastException on a non-DataSet
            ' result and returns Nothing if Invoke returns Nothing.
            Return CType(Invoke(userContext, "NofuListCalc", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 事業所別納付額リストを計算する
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">事業所別納付額リストデータ</param>
        Public Function JigyoListCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Shares the same shape as NofuListCalc, and the requests differ only in the operation
            ' name string.
            Return CType(Invoke(userContext, "JigyoListCalc", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 事業所別納付額リストその２を計算する
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">事業所別納付額リストその２データ</param>
        Public Function JigyoListCalcSono2(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The literal "JigyoListCalcSono2" is distinct from "JigyoListCalc", so the two
            ' requests stay separate even though their signatures match.
            Return CType(Invoke(userContext, "JigyoListCalcSono2", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 詳細納付額対象事業所別納付額リストを計算する
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">事業所別納付額リストデータ</param>
        Public Function ShityoListCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Forwards the DataSet under "ShityoListCalc", spelled as the literal stands.
            Return CType(Invoke(userContext, "ShityoListCalc", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 法人税来期納税額予算を計算する
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">計算対象である納付額リストデータをセットしたデータセット</param>
        ''' <returns>法人税来期納税額予算</returns>
        Public Function HojinzeiRaikiYoteiCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As Decimal
            ' CType to Decimal turns a Nothing result into 0D. A zero estimate and a missing
            ' answer therefore look the same to the caller.
            Return CType(Invoke(userContext, "HojinzeiRaikiYoteiCalc", New Object() {ds}), Decimal)
        End Function

        ''' <summary>
        ''' データセット内のすべての事業所が中間納付額クリア対象かどうかを返す
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>すべての事業所が中間納付額クリア対象ならTrue、1件でも中間納付額クリア対象外の事業所が存在すればFalseを返す</returns>
        Public Function HasKingakuClear(ByVal userContext As UserContextData, ByVal ds As DataSet) As Boolean
            ' CType to Boolean turns a Nothing result into False, which is also the documented
            ' answer when some office is not cleared. A missing result cannot be told apart from
            ' that case.
            Return CType(Invoke(userContext, "HasKingakuClear", New Object() {ds}), Boolean)
        End Function

        ''' <summary>
        ''' データセット内に事業所分割を行った事業所が存在するかを返す
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>事業所分割を行った事業所が存在すればTrue、そうでなければFalseを返す</returns>
        Public Function HasBunkatsu(ByVal userContext As UserContextData, ByVal ds As DataSet) As Boolean
            ' A Nothing result likewise becomes False here, which reads as no split office.
            Return CType(Invoke(userContext, "HasBunkatsu", New Object() {ds}), Boolean)
        End Function

    End Class
End Namespace
