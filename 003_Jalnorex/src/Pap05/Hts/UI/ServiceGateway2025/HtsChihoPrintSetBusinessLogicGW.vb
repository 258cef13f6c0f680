' Reads and writes one HtsChihoPrintSetData object through the inherited Invoke. There are two
' reads that take only the user context and one write that sends the object back. Both reads
' return the same type, so a caller can read, edit and pass that object to SetData. The class
' holds nothing between calls.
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
    ' Class     : HtsChihoPrintSetBusinessLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2021/04/19  新規作成
    '-------------------------------------------------------------------------*
    ''' <summary>地方税一般法人安定申告帳票出力情報データを操作するビジネスロジッククラスです。</summary>
    Public Class HtsChihoPrintSetBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 地方税一般法人安定申告帳票出力情報を取得します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>取得結果</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsChihoPrintSetData
            ' No argument array is passed, so Invoke gets only the context and the operation name.
            ' A result of any other type makes CType throw InvalidCastException.
            Return CType(Invoke(userContext, "GetData"), HtsChihoPrintSetData)
        End Function

        ''' <summary>
        ''' 事業所情報を取得します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>取得結果</returns>
        Public Function GetJigyoshoInfoData(ByVal userContext As UserContextData) As HtsChihoPrintSetData
            ' Returns the same type as GetData, and the two calls differ only in the operation
            ' name string.
            Return CType(Invoke(userContext, "GetJigyoshoInfoData"), HtsChihoPrintSetData)
        End Function

        ''' <summary>
        ''' 地方税一般法人安定申告帳票出力情報を設定します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="hasTbl">設定値 (Hash)</param>
        ''' <remarks>
        ''' Keyの情報は、<seealso cref="HtsChihoPrintSetData"/> を参照してください。
        ''' </remarks>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal hasTbl As HtsChihoPrintSetData)
            ' The parameter named hasTbl is typed HtsChihoPrintSetData, not a hash table, and it
            ' goes in a one-element array. Invoke's return value is discarded, so failure can
            ' reach the caller only as an exception raised from Invoke.
            Invoke(userContext, "SetData", New Object() {hasTbl})
        End Sub

    End Class

End Namespace
