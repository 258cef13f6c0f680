Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>The option button of the screens.</summary>
    Public Class JalnorexRadioButton
        Inherits RadioButton
    End Class

End Namespace
