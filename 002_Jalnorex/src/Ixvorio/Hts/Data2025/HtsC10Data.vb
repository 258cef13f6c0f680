Namespace Ixvorio.Hts.Data2025
Partial Class HtsC10Data

End Class
End Namespace
