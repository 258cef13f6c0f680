' Forwards four DataSet calculation requests for the class below to the inherited Invoke. Each
' sends the user context and one input DataSet, then casts the answer back to DataSet. No fields
' are shared, and the class does not chain CalcControl, CalcBeppyo, Calc and Calc_3go. A caller
' that needs them in sequence must pass each result on itself.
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
    ' Class     : HtsIryoHojinShotokuCalcLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2023/02/26  新規作成
    '-------------------------------------------------------------------------*
    ''' <summary>Htsデータベース医療法人所得計算書/別表１－２（特例）メインフレームFMIO_JIGYO テーブルからデータ取得するビジネスロジッククラスです</summary>
    Public Class HtsIryoHojinShotokuCalcLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 制御項目計算します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' MyBase.Invoke and a plain Invoke call reach the same inherited member here, because
            ' this class declares no Invoke of its own. A non-DataSet result makes CType throw
            ' InvalidCastException.
            Return CType(MyBase.Invoke(userContext, "CalcControl", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 別表計算します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Same shape as CalcControl, with the operation name string as the only difference.
            Return CType(MyBase.Invoke(userContext, "CalcBeppyo", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 処理
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">計算処理入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The DataSet is sent as the single element of the argument array, and Nothing is
            ' passed on unchecked.
            Return CType(MyBase.Invoke(userContext, "Calc", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 処理
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">計算処理入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function Calc_3go(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The underscore in "Calc_3go" is part of the literal that Invoke receives, so it must
            ' be kept exactly as written to leave the request unchanged.
            Return CType(MyBase.Invoke(userContext, "Calc_3go", New Object() {ds}), DataSet)
        End Function
    End Class
End Namespace
