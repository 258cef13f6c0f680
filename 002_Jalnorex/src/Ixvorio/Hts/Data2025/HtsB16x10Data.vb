Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Common2.Data
Imports Jalnorex.Ixvorio.Framework.Library


Namespace Ixvorio.Hts.Data2025
Partial Public Class HtsB16x10Data

    Partial Public Class M_HtsB16x10DataTable

    End Class

End Class
End Namespace
