Namespace Pap05.Hts.Data2025
Partial Class HtsC10Data

End Class
End Namespace
