Namespace Pap05.Framework.Data

    ''' <summary>The button a message box of UIUtil.ShowMessage2 was closed with.</summary>
    Public Enum MessageDialogResult2
        None
        OK
        Cancel
        Yes
        No
    End Enum

End Namespace
