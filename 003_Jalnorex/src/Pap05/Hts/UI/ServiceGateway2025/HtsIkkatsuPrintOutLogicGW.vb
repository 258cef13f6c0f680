' Provides two reads that take no arguments, both going through the inherited Invoke. One returns
' HtsIkkatsuPrintOutData and the other returns HtsReportResultData, and each is identified only by
' its operation name string.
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
    ' Class     : HtsIkkatsuPrintOutLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2021/08/16  新規作成
    '-------------------------------------------------------------------------*
    Public Class HtsIkkatsuPrintOutLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' Takes only the user context and casts the result to HtsIkkatsuPrintOutData.
        ''' </summary>
        Public Function GetGroupData(ByVal userContext As UserContextData) As HtsIkkatsuPrintOutData
            Return CType(Invoke(userContext, "GetGroupData"), HtsIkkatsuPrintOutData)
        End Function

        ''' <summary>
        ''' Despite the generic name, the result is cast to HtsReportResultData. If Invoke returned
        ''' the group type used above, CType would throw InvalidCastException.
        ''' </summary>
        Public Function GetData(ByVal userContext As UserContextData) As HtsReportResultData
            Return CType(Invoke(userContext, "GetData"), HtsReportResultData)
        End Function

    End Class
End Namespace
