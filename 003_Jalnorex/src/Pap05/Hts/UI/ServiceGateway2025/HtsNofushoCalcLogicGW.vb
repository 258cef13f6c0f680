' Forwards payment-slip calculations to the inherited Invoke. There is a control-item pass and
' general, local, prefectural, a second prefectural and municipal slip calculations. Each takes
' the user context and one DataSet and returns the answer cast to DataSet. No fields link them, so
' the caller sequences the calls and passes data between them.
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
    ' Class     : HtsNofushoCalcLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2021/08/22  新規作成
    '-------------------------------------------------------------------------*
    ''' <summary>納付書計算処理を実装する</summary>
    Public Class HtsNofushoCalcLogicGW
        Inherits ServiceGatewayBase


        ''' <summary>
        ''' 制御項目計算します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>計算結果データ</returns>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Calls MyBase.Invoke while the other methods call plain Invoke, but both reach the
            ' same inherited member because this class declares no Invoke.
            Return CType(MyBase.Invoke(userContext, "CalcControl", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 納付所計算処理
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function NofushoCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' The DataSet is the sole argument, and a non-DataSet result makes CType throw
            ' InvalidCastException.
            Return CType(Invoke(userContext, "NofushoCalc", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 納付書（地方税）計算処理
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function NofushoChihoCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Shares the same shape as NofushoCalc and differs only in the operation name.
            Return CType(Invoke(userContext, "NofushoChihoCalc", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 納付書（道府県税）計算処理
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function NofushoDofukenCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Forwards the DataSet under "NofushoDofukenCalc".
            Return CType(Invoke(userContext, "NofushoDofukenCalc", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 納付書（道府県税）その２計算処理
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function NofushoDofukenCalcSono2(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Its literal differs from the previous one only by the "Sono2" suffix, which is
            ' enough to make it a separate request.
            Return CType(Invoke(userContext, "NofushoDofukenCalcSono2", New Object() {ds}), DataSet)
        End Function

        ''' <summary>
        ''' 納付書（市町村税）計算処理
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function NofushoShichosonCalc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Forwards the DataSet under "NofushoShichosonCalc", and the result is cast back to
            ' DataSet.
            Return CType(Invoke(userContext, "NofushoShichosonCalc", New Object() {ds}), DataSet)
        End Function

    End Class
End Namespace
