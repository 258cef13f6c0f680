Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>
    ''' The office's My Number data stays locked except for the users who have unlocked it
    ''' (T_FwkMyNumberUnlock: JimushoID, UserID).
    ''' </summary>
    Public Class FwkMyNumberUtilLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' The lock is per user within an office: one or more unlock rows for this office and user
        ''' give Unlocked, none gives Locked, so other users of the same office stay locked.
        ''' </summary>
        Public Function GetMyNumberLockStatus(ByVal userContext As UserContextData) As FwkConst.MyNumberLockStatus
            If New MyNumberUnlockDac().CountUnlocks(userContext.JimushoID, userContext.User.UserID) > 0 Then
                Return FwkConst.MyNumberLockStatus.Unlocked
            End If
            Return FwkConst.MyNumberLockStatus.Locked
        End Function

        Private Class MyNumberUnlockDac
            Inherits DacBase

            Public Function CountUnlocks(ByVal jimushoID As String, ByVal userID As String) As Integer
                Dim params As New ParameterCollection()
                params.Add("@JimushoID", jimushoID)
                params.Add("@UserID", userID)
                ' COUNT(*) without grouping returns exactly one row, so the scalar is a number, 0
                ' when the user has no unlock row.
                Return CInt(ExecScalar("SELECT COUNT(*) FROM T_FwkMyNumberUnlock WHERE JimushoID = @JimushoID AND UserID = @UserID", params))
            End Function
        End Class

    End Class

End Namespace
