Namespace Pap05.Hts.Data2025
Partial Class HtsB16x04Data
End Class
End Namespace
