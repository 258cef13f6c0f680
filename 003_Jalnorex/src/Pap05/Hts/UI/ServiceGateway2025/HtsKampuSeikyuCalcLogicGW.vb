' Forwards three DataSet calculation requests for the class below to the inherited Invoke:
' CalcControl, CalcBeppyo and Calc. Each sends the user context and one DataSet and casts the
' answer back to DataSet. The class keeps no fields, so the caller sequences the calls and carries
' results between them.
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
    ' Class     : HtsKampuSeikyuCalcLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2021/08/10  新規作成
    '-------------------------------------------------------------------------*
    ''' <summary>Htsデータベース地方税一般法人AメインフレームFMIO_JIGYO テーブルからデータ取得するビジネスロジッククラスです。</summary>
    Public Class HtsKampuSeikyuCalcLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 制御項目計算します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The literal "CalcControl", not the method name, is sent to Invoke. A non-DataSet
            ' result makes CType throw InvalidCastException.
            Return CType(MyBase.Invoke(userContext, "CalcControl", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 別表計算します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Uses the same pattern, with "CalcBeppyo" as the only difference.
            Return CType(MyBase.Invoke(userContext, "CalcBeppyo", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 計算します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">入力データ</param>
        ''' <returns>計算結果データ</returns>
        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The DataSet is passed unchecked, so a Nothing input reaches Invoke as a Nothing
            ' element in the array.
            Return CType(MyBase.Invoke(userContext, "Calc", New Object() {ds}), DataSet)
        End Function

    End Class
End Namespace
