' Forwards limit-overflow checks to the inherited Invoke in five forms: a named table in a
' DataSet, a single Object, a Decimal, a whole DataSet and a payment-list DataSet. Each packs its
' arguments in a fixed order into the Object array. The class stores nothing, so every call stands
' alone and the caller picks whichever form fits its data.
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
    ' Class     : HtsLimitCheckLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2021/08/10  新規作成
    '-------------------------------------------------------------------------*
    ''' <summary>リミットオーバーチェックを行うビジネスロジッククラスです。</summary>
    Public Class HtsLimitCheckLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' リミットオーバーチェックを行い、オーバーした場合は０に置き換える
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">データセット</param>
        ''' <param name="tableName">テーブル名</param>
        ''' <param name="limitDigit">桁数</param>
        ''' <returns>DataSet</returns>
        Public Function DatasetLimitCheck(ByVal userContext As UserContextData, ByVal ds As DataSet, ByVal tableName As String, ByVal limitDigit As Integer) As DataSet
            ' The array order is ds, tableName, then limitDigit, and it is positional. Swapping
            ' elements would change what Invoke receives without any compile error, because the
            ' array is typed Object.
            Return CType(Invoke(userContext, "DatasetLimitCheck", New Object() {ds, tableName, limitDigit}), DataSet)
        End Function

        ''' <summary>
        ''' リミットオーバーチェックを行い、オーバーした場合は０に置き換える
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="value">値</param>
        ''' <param name="limitDigit">桁数</param>
        ''' <returns>チェック後の値</returns>
        Public Function LimitCheck(ByVal userContext As UserContextData, ByVal value As Object, ByVal limitDigit As Integer) As Object
            ' There is no CType here, so the Object from Invoke is returned unchanged. Callers
            ' must cast it themselves and may receive Nothing.
            Return Invoke(userContext, "LimitCheck", New Object() {value, limitDigit})
        End Function

        ''' <summary>
        ''' リミットオーバーチェックを行い、オーバーした場合は０に置き換える
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="value">値</param>
        ''' <param name="limitDigit">桁数</param>
        ''' <returns>チェック後の値</returns>
        Public Function DecimalLimitCheck(ByVal userContext As UserContextData, ByVal value As Decimal, ByVal limitDigit As Integer) As Decimal
            ' value and limitDigit are boxed into the array. CType turns a Nothing result into 0D,
            ' which matches the documented replacement for an overflow, so the two cases cannot be
            ' told apart here.
            Return CType(Invoke(userContext, "DecimalLimitCheck", New Object() {value, limitDigit}), Decimal)
        End Function

        ''' <summary>
        ''' リミットオーバーチェックを行い、オーバーした場合は０に置き換える
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>DataSet</returns>
        Public Function HtsAllLimitCheck(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Only the DataSet is passed; unlike DatasetLimitCheck, no table name or digit count
            ' goes to Invoke.
            Return CType(Invoke(userContext, "HtsAllLimitCheck", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 納付額リストにおけるリミットオーバーチェックを行い、オーバーした場合は０に置き換える
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>DataSet</returns>
        Public Function HtsNoufuListInputLimitCheck(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Takes the same single-DataSet argument as HtsAllLimitCheck and differs only by the
            ' operation name string.
            Return CType(Invoke(userContext, "HtsNoufuListInputLimitCheck", New Object() {ds}), DataSet)
        End Function
    End Class
End Namespace
