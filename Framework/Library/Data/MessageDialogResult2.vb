Namespace Pap05.Framework.Data

    ''' <summary>The button a message box of UIUtil.ShowMessage2 was closed with.</summary>
    Public Enum MessageDialogResult2
        None
        OK
        Cancel
        Yes
        No
        ''' <summary>The message's print button (a message that offers the printing of its details).</summary>
        Printing
    End Enum

End Namespace
