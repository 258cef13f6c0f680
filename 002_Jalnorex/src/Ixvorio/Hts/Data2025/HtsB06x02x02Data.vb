Imports System.Data.Common



Namespace Ixvorio.Hts.Data2025
Partial Public Class HtsB06x02x02Data

End Class
End Namespace
