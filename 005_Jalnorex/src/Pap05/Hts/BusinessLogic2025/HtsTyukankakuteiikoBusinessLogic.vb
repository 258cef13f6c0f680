' Reads and saves HtsTyukankakuteiikoData for the operator given by the user context. Each call
' creates a new HtsTyukankakuteiikoDac, so no state is kept between calls. GetData returns the
' result of SelectData unchanged, and SetData passes the given data to DeleteInsertData.
Imports Jalnorex.Pap05.Framework.Db
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Util
Imports Jalnorex.Pap05.Hts.Common.Util
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 添付不要(TBL)。
    ''' </summary>
    <ClassVersion("1.0.0")>
    Public Class HtsTyukankakuteiikoBusinessLogic

        Public Sub New()

        End Sub

        ''' <summary>
        ''' 添付不要(TBL)を取得する。
        ''' </summary>
        ''' <param name="userContext">操作者</param>
        ''' <returns>添付不要(TBL)</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsTyukankakuteiikoData

            Dim dac As New HtsTyukankakuteiikoDac

            Return dac.SelectData(userContext)

        End Function

        ''' <summary>
        ''' 添付不要(TBL)を登録する。
        ''' </summary>
        ''' <param name="userContext">操作者</param>
        ''' <param name="hasTbl">添付不要(TBL)</param>
        Public Sub SetData(ByVal userContext As UserContextData,
                            ByVal hasTbl As HtsTyukankakuteiikoData)

            Dim dac As New HtsTyukankakuteiikoDac
            ' Nothing is returned, so the caller sees no count or status from the write.
            dac.DeleteInsertData(userContext, hasTbl)

        End Sub

    End Class

End Namespace
