Namespace Pap05.Hts.Data2025
Partial Class HtsB16x01Data
End Class
End Namespace
