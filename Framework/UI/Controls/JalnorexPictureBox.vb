Namespace Pap05.Framework.UI

    ''' <summary>The picture of the screens (logos, icons).</summary>
    Public Class JalnorexPictureBox
        Inherits Infragistics.Win.UltraWinEditors.UltraPictureBox
    End Class

End Namespace
