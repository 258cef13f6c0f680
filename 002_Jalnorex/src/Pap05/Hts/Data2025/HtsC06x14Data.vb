Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x14Data

    Partial Class M_HtsC06x14DataTable
    End Class
End Class
End Namespace
