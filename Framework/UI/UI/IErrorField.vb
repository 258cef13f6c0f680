Namespace Pap05.Framework.UI

    ''' <summary>An input control that can show that its value is wrong (SetError) and take the mark off again (ClearError).</summary>
    Public Interface IErrorField
        Sub SetError()
        Sub ClearError()
    End Interface

End Namespace
