Namespace Pap05.Framework.Library

    ''' <summary>An error of the suite, with the message to show and the fault that caused it.</summary>
    <Serializable()>
    Public Class Pap05Exception
        Inherits ApplicationException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(ByVal message As String, ByVal innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

End Namespace
