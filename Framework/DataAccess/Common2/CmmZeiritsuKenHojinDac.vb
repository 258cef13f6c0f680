Namespace Pap05.Common2.DataAccess

    ''' <summary>The office's rate table M_CmmZeiritsuKenHojin.</summary>
    Public Class CmmZeiritsuKenHojinDac
        Inherits CmmZeiritsuDacBase

        ''' <summary>
        ''' Callers find the rows in the returned DataSet under this name, since NewResult names its
        ''' only table with it.
        ''' </summary>
        Protected Overrides ReadOnly Property TableName As String
            Get
                Return "M_CmmZeiritsuKenHojin"
            End Get
        End Property

    End Class

End Namespace
