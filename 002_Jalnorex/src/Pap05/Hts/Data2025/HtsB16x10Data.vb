Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Framework.Library


Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x10Data

    Partial Public Class M_HtsB16x10DataTable

    End Class

End Class
End Namespace
