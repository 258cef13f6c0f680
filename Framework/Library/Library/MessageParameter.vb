Namespace Pap05.Framework.Library

    ''' <summary>One replacement in a message text: the placeholder (Parameter) and the text that takes its place.</summary>
    <Serializable()>
    Public Class MessageParameter
        Public Property Parameter As String
        Public Property ChangeString As String
    End Class

End Namespace
