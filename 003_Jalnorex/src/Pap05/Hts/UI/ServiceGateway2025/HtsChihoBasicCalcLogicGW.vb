' Sends four DataSet calculation requests to the inherited ServiceGatewayBase.Invoke. Each goes
' under a fixed operation name string, with the user context and the input DataSet as the only
' argument, and the answer is cast back to DataSet. The class keeps no fields, so calls do not
' depend on each other here. Any order among CalcControl, CalcBeppyo, Calc1 and Calc2 is left to
' the caller.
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
    ' Class     : HtsChihoBasicCalcLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2021/08/15  新規作成
    '-------------------------------------------------------------------------*
    ''' <summary>Htsデータベース地方税一般法人AメインフレームFMIO_JIGYO テーブルからデータ取得するビジネスロジッククラスです。</summary>
    Public Class HtsChihoBasicCalcLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 制御項目計算します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Invoke receives the literal "CalcControl", not the .NET method name, so renaming
            ' this method leaves the request unchanged. Under Option Strict On, CType throws
            ' InvalidCastException if Invoke returns anything that is not a DataSet, and it passes
            ' Nothing through as Nothing.
            Return CType(MyBase.Invoke(userContext, "CalcControl", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 別表計算します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Follows the same pattern as CalcControl. Only the operation name string differs, so
            ' editing that literal is the only way to change what is requested.
            Return CType(MyBase.Invoke(userContext, "CalcBeppyo", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">計算処理入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function Calc1(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The input DataSet is the single element of the argument array.
            Return CType(MyBase.Invoke(userContext, "Calc1", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">計算処理入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function Calc2(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Calc2 shares its parameter and return shape with Calc1, and the two are told apart
            ' only by the name string given to Invoke.
            Return CType(MyBase.Invoke(userContext, "Calc2", New Object() {ds}), DataSet)
        End Function
    End Class

End Namespace
