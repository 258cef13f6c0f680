Namespace Pap05.Framework.UI

    ''' <summary>The framed group of the screens.</summary>
    Public Class JalnorexGroupBox
        Inherits Infragistics.Win.Misc.UltraGroupBox
    End Class

End Namespace
