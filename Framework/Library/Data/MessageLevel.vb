Namespace Pap05.Framework.Data

    ''' <summary>The severity of a message, which picks the dialog that shows it (stored as its number in M_FwkMessageInfo.MessageLevel).</summary>
    Public Enum MessageLevel
        Information = 0
        Question = 1
        Confirm = 2
        Warning = 3
        [Error] = 4
        Fatal = 5
    End Enum

End Namespace
