Namespace Pap05.Hts.Data2025
Partial Class HtsB10x08Data

End Class
End Namespace
