Namespace Pap05.Framework.UI

    ''' <summary>The check box of the screens.</summary>
    Public Class JalnorexCheckEditor
        Inherits Infragistics.Win.UltraWinEditors.UltraCheckEditor
    End Class

End Namespace
