' Loads the manual guide data for one form. GetGuideData asks HtsFixGuideDac for the entry
' matching FormID and wraps the result in a new HtsFixGuideData.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' マニュアル掲示用ビジネスロジック
    ''' </summary>
    <ClassVersionAttribute("1.7.0")> _
    Public Class HtsFixGuideLogic
        Inherits BusinessLogicBase
        ''' <summary>
        ''' マニュアル掲示用データの取得
        ''' </summary>
        ''' <param name="usercontext"></param>
        ''' <param name="FormID"></param>
        ''' <returns>マニュアル掲示用データ</returns>
        ''' <remarks></remarks>
        Public Function GetGuideData(ByVal usercontext As UserContextData, ByVal FormID As String) As HtsFixGuideData
            Dim ResultData As New HtsFixGuideData

            Dim FixGuideDAC As New HtsFixGuideDac
            ' Nothing typed as SqlConnection and SqlTransaction fixes which parameter types the
            ' call binds to, and it leaves any connection handling to the DAC. The user context's
            ' SubSystemVersion is passed along with FormID.
            ResultData.FixGuide = FixGuideDAC.GetFixGuide(usercontext, FormID, CType(Nothing, SqlConnection), CType(Nothing, SqlTransaction), usercontext.SubSystemVersion)

            Return ResultData

        End Function

    End Class
End Namespace
