' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x14Data

    Partial Public Class M_HtsC06x14Row
        Public Function IsTodofukenCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x14.TodofukenCodeColumn)
        End Function

        Public Sub SetTodofukenCodeNull()
            Me(Me.tableM_HtsC06x14.TodofukenCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
