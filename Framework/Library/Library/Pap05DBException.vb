Namespace Pap05.Framework.Library

    ''' <summary>An error while reading or writing the database.</summary>
    <Serializable()>
    Public Class Pap05DBException
        Inherits Pap05Exception

        Public Sub New(ByVal message As String, ByVal innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

End Namespace
