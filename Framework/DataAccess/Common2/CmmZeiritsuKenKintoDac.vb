Namespace Pap05.Common2.DataAccess

    ''' <summary>The office's rate table M_CmmZeiritsuKenKinto.</summary>
    Public Class CmmZeiritsuKenKintoDac
        Inherits CmmZeiritsuDacBase

        ''' <summary>
        ''' The name is pasted into the SQL text, not sent as a parameter, so it must stay a fixed
        ''' name.
        ''' </summary>
        Protected Overrides ReadOnly Property TableName As String
            Get
                Return "M_CmmZeiritsuKenKinto"
            End Get
        End Property

    End Class

End Namespace
