' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20x03MeisaiData

    Partial Public Class M_HtsC20x03MeisaiRow
        Public Function IsShikuchosonCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03Meisai.ShikuchosonCodeColumn)
        End Function

        Public Sub SetShikuchosonCodeNull()
            Me(Me.tableM_HtsC20x03Meisai.ShikuchosonCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
