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
        ''' <summary>The first, second and third of the choices a message names (its callers test 11, 12 and 13).</summary>
        Button1 = 11
        Button2 = 12
        Button3 = 13
    End Enum

End Namespace
