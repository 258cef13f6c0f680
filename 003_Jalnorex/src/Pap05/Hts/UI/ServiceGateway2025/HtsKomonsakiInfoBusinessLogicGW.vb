' Reads and writes client master information through the inherited Invoke. The read returns a
' typed HtsKomonsakiInfoResultData, while the write takes a Hashtable, so the two calls do not
' share a data shape.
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
    ' Class     : HtsKomonsakiInfoBusinessLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2021/04/19  新規作成
    '-------------------------------------------------------------------------*
    ''' <summary>Htsデータベース地方税一般法人AメインフレームCorpKhTkBu テーブルからデータ取得するビジネスロジッククラスです。</summary>
    Public Class HtsKomonsakiInfoBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' Hts顧問先情報マスターデータを取得します
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>取得結果</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsKomonsakiInfoResultData
            ' Only the context and operation name go to Invoke, and the result is cast to
            ' HtsKomonsakiInfoResultData.
            Return CType(Invoke(userContext, "GetData"), HtsKomonsakiInfoResultData)
        End Function

        ''' <summary>
        ''' Hts顧問先情報マスター情報を設定します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="hasTbl">設定値 (Hash)</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal hasTbl As Hashtable)
            ' Because SetData takes a Hashtable rather than the typed result from GetData, the
            ' caller has to copy values into a Hashtable before writing. Invoke's return value is
            ' discarded.
            Invoke(userContext, "SetData", New Object() {hasTbl})
        End Sub

    End Class
End Namespace
