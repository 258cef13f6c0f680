Namespace Pap05.Framework.UI

    ''' <summary>The result fields of the screens (number, text, text area, mask, list, date lists, telephone): those that may be overwritten.</summary>
    Public Interface JalnorexControlBase
        Property IsOverWrite As Boolean
    End Interface

End Namespace
