' Stand-in for the GrapeCity ElTabelle sheet library (GrapeCity.Win.ElTabelle): row header cells of a multi-row sheet by record.

Namespace GrapeCity.Win.ElTabelle

    Partial Public Class HeaderBand

        ''' <summary>Rows one record spans (a multi-row sheet's template rows; 1 elsewhere).</summary>
        Friend Property RecordRows As Func(Of Integer) = Function() 1

        ''' <summary>Header cell of a record's row: (record, header column, row inside the record).</summary>
        Default Public ReadOnly Property Item(mRow As Integer, column As Integer, row As Integer) As HeaderCell
            Get
                Return Item(mRow * RecordRows.Invoke() + row, column)
            End Get
        End Property

    End Class

End Namespace
