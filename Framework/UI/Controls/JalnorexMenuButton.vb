Namespace Pap05.Framework.UI

    ''' <summary>A menu's button: the screen it opens (FormID) and its number, which typed on the menu presses it.</summary>
    Public Class JalnorexMenuButton
        Inherits JalnorexButton

        Public Property FormID As String
        Public Property MenuNumber As String
    End Class

End Namespace
