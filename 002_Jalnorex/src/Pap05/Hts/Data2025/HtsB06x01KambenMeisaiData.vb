Option Strict Off
Namespace Pap05.Hts.Data2025
Partial Class HtsB06x01KambenMeisaiData
    Partial Public Class M_HtsB06x01KambenMeisaiDataTable

    End Class
End Class
End Namespace
