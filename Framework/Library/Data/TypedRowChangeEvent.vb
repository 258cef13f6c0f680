Namespace Pap05.Framework.Data

    ''' <summary>
    ''' The event data of a typed table's RowChanging/RowChanged/RowDeleting/RowDeleted events:
    ''' the typed row and what was done to it.
    ''' </summary>
    Public Class TypedRowChangeEvent(Of TRow As Global.System.Data.DataRow)
        Inherits Global.System.EventArgs

        Public Sub New(ByVal row As TRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub

        Public ReadOnly Property Row As TRow

        Public ReadOnly Property Action As Global.System.Data.DataRowAction

    End Class

End Namespace
