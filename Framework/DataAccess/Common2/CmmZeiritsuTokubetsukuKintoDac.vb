Namespace Pap05.Common2.DataAccess

    ''' <summary>The office's rate table M_CmmZeiritsuTokubetsukuKinto.</summary>
    Public Class CmmZeiritsuTokubetsukuKintoDac
        Inherits CmmZeiritsuDacBase

        ''' <summary>
        ''' A row whose TekiyoZigyonendoTo is NULL is returned for any requested range ending on or
        ''' after its TekiyoZigyonendoFrom.
        ''' </summary>
        Protected Overrides ReadOnly Property TableName As String
            Get
                Return "M_CmmZeiritsuTokubetsukuKinto"
            End Get
        End Property

    End Class

End Namespace
