Namespace Pap05.Common2.DataAccess

    ''' <summary>The office's rate table M_CmmZeiritsuGaikei.</summary>
    Public Class CmmZeiritsuGaikeiDac
        Inherits CmmZeiritsuDacBase

        ''' <summary>
        ''' SelectInfo puts this name both into its FROM clause and on the one table of the DataSet
        ''' it returns.
        ''' </summary>
        Protected Overrides ReadOnly Property TableName As String
            Get
                Return "M_CmmZeiritsuGaikei"
            End Get
        End Property

    End Class

End Namespace
