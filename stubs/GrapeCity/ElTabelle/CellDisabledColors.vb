' Stand-in for the GrapeCity ElTabelle sheet library (GrapeCity.Win.ElTabelle): the colours a disabled cell shows.

Namespace GrapeCity.Win.ElTabelle

    Partial Public Class Cell

        ''' <summary>Background shown while the cell is not Enabled (Empty: the cell's usual background).</summary>
        Public Property DisabledBackColor As Color
            Get
                Return If(grid.DataAt(col, rowIndex, False)?.DisabledBackColor, Color.Empty)
            End Get
            Set(v As Color)
                Data.DisabledBackColor = v
                grid.Invalidate()
            End Set
        End Property

        ''' <summary>Text colour shown while the cell is not Enabled (Empty: grey text).</summary>
        Public Property DisabledForeColor As Color
            Get
                Return If(grid.DataAt(col, rowIndex, False)?.DisabledForeColor, Color.Empty)
            End Get
            Set(v As Color)
                Data.DisabledForeColor = v
                grid.Invalidate()
            End Set
        End Property

    End Class

End Namespace
