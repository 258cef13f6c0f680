Namespace Pap05.Hts.Data2025
Partial Class HtsB06x01Data
End Class
Namespace HtsB06x01DataTableAdapters
End Namespace
End Namespace
