Namespace Pap05.Framework.Data

    ''' <summary>Base of the result classes that logic hands back to the screens.</summary>
    <Serializable()>
    Partial Public Class ResultData
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
