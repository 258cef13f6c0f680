Namespace Pap05.Framework.Library

    Public Enum LogLevel
        [Error]
    End Enum

    ''' <summary>Writes the program's log lines to the trace listeners (the console when started from the shell).</summary>
    Partial Public Class Logger

        Public Shared ReadOnly Property Instance As New Logger()

        Public Sub WriteLine(ByVal level As LogLevel, ByVal format As String, ByVal ParamArray args As Object())
            Dim text As String = If(args Is Nothing OrElse args.Length = 0, format, String.Format(format, args))
            Console.Error.WriteLine("{0:yyyy-MM-dd HH:mm:ss} [{1}] {2}", Date.Now, level, text)
        End Sub

    End Class

End Namespace
