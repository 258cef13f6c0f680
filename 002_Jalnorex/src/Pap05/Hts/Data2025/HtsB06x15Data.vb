Namespace Pap05.Hts.Data2025
Partial Class HtsB06x15Data
End Class
End Namespace

Namespace Pap05.Hts.Data2025.HtsB06x15DataTableAdapters

End Namespace
