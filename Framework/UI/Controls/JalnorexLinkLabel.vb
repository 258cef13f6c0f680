Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>The link text of the screens.</summary>
    Public Class JalnorexLinkLabel
        Inherits LinkLabel
    End Class

End Namespace
