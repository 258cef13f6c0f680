' Sends three DataSet calculation requests for the class below to the inherited Invoke: a
' control-item pass, a prefecture-level split and a municipal per-capita total. Each takes the
' user context and one DataSet and returns the cast DataSet result. No state links the calls, so
' the caller decides their order and passes data between them.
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
    ' Class     : HtsJigyoshoBunkatsuCalcLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2021/08/25  新規作成
    '-------------------------------------------------------------------------*
    ''' <summary>Htsデータベース地方税一般法人AメインフレームFMIO_JIGYO テーブルからデータ取得するビジネスロジッククラスです。</summary>
    Public Class HtsJigyoshoBunkatsuCalcLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 制御項目計算します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The literal "CalcControl" is what Invoke receives, and it is the same name string
            ' used by other gateways in this namespace. CType throws InvalidCastException on a
            ' non-DataSet result.
            Return CType(MyBase.Invoke(userContext, "CalcControl", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 県事業所分割計算します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function KenBunkatsuCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The input DataSet is the only argument, and the result is cast back to DataSet.
            Return CType(MyBase.Invoke(userContext, "KenBunkatsuCalc", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 支均等割額集計計算します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function ShiBunkatsuCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Shares the same pattern, with "ShiBunkatsuCalc" as the operation name passed to
            ' Invoke.
            Return CType(MyBase.Invoke(userContext, "ShiBunkatsuCalc", New Object() {ds}), DataSet)
        End Function

    End Class
End Namespace
