Namespace Pap05.Common2.DataAccess

    ''' <summary>The office's rate table M_CmmZeiritsuShiKinto.</summary>
    Public Class CmmZeiritsuShiKintoDac
        Inherits CmmZeiritsuDacBase

        ''' <summary>
        ''' The table needs JimushoID, TekiyoZigyonendoFrom, TekiyoZigyonendoTo and MeisaiID, the
        ''' columns SelectInfo filters and sorts on.
        ''' </summary>
        Protected Overrides ReadOnly Property TableName As String
            Get
                Return "M_CmmZeiritsuShiKinto"
            End Get
        End Property

    End Class

End Namespace
