' Stand-in for the GrapeCity ElTabelle sheet library (GrapeCity.Win.ElTabelle): a workbook's painting switched off and on for all its sheets.

Namespace GrapeCity.Win.ElTabelle

    Partial Public Class WorkBook

        Private _redraw As Boolean = True

        ''' <summary>False stops the painting of the workbook's sheets until set True again.</summary>
        Public Property Redraw As Boolean
            Get
                Return _redraw
            End Get
            Set(value As Boolean)
                _redraw = value
                For Each sheet In Controls.OfType(Of SheetBase)()
                    sheet.Redraw = value
                Next
            End Set
        End Property

    End Class

End Namespace
