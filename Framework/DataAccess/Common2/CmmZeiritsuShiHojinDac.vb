Namespace Pap05.Common2.DataAccess

    ''' <summary>The office's rate table M_CmmZeiritsuShiHojin.</summary>
    Public Class CmmZeiritsuShiHojinDac
        Inherits CmmZeiritsuDacBase

        ''' <summary>
        ''' SelectInfo reads this table's rows of one office whose application period overlaps the
        ''' given years, ordered by MeisaiID.
        ''' </summary>
        Protected Overrides ReadOnly Property TableName As String
            Get
                Return "M_CmmZeiritsuShiHojin"
            End Get
        End Property

    End Class

End Namespace
