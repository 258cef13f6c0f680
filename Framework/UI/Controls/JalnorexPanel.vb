Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>The panel the screens lay their controls on.</summary>
    Public Class JalnorexPanel
        Inherits Panel
    End Class

End Namespace
