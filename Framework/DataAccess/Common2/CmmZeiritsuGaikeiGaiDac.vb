Namespace Pap05.Common2.DataAccess

    ''' <summary>The office's rate table M_CmmZeiritsuGaikeiGai.</summary>
    Public Class CmmZeiritsuGaikeiGaiDac
        Inherits CmmZeiritsuDacBase

        ''' <summary>
        ''' Without %NENDO% the name passes FillNendo unchanged, so the same table serves the query
        ''' of every fiscal year.
        ''' </summary>
        Protected Overrides ReadOnly Property TableName As String
            Get
                Return "M_CmmZeiritsuGaikeiGai"
            End Get
        End Property

    End Class

End Namespace
