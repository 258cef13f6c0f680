Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05x02x02Data
    Partial Public Class M_HtsC06x05x02x02DataTable
    End Class
End Class
End Namespace
