Imports System.Data.Common



Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x02x02Data

End Class
End Namespace
