Namespace Pap05.Framework.UI

    ''' <summary>The tab control of the screens.</summary>
    Public Class JalnorexTabControl
        Inherits Infragistics.Win.UltraWinTabControl.UltraTabControl
    End Class

End Namespace
