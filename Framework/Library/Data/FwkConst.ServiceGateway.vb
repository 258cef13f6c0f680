Namespace Pap05.Framework.Data

    Partial Public Class FwkConst

        ''' <summary>Whether the signed-in user may reach the office's My Number data now (T_FwkMyNumberLock).</summary>
        Public Enum MyNumberLockStatus
            Locked = 0
            Unlocked = 1
        End Enum

    End Class

End Namespace
