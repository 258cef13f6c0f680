Namespace Pap05.Framework.Library

    ''' <summary>A value handed to the suite's code that it cannot work with.</summary>
    <Serializable()>
    Public Class Pap05ArgumentException
        Inherits Pap05Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

End Namespace
