Namespace Pap05.Hts.Data2025
Partial Class HtsB06x12Data
End Class
End Namespace
