Namespace Pap05.Framework.Data

    ''' <summary>The outcome of a sub system's year transfer (処理年度更新): Code 0 done, 1 failed, with the message for the user.</summary>
    <Serializable()>
    Public Class TransferResultData
        Public Property Code As Integer
        Public Property Message As String
    End Class

End Namespace
