Namespace Pap05.Framework.UI

    ''' <summary>Base of the classes that carry data from one screen to the next (NextFormOpen, ShowDialog).</summary>
    Public Class DataHolder
    End Class

End Namespace
