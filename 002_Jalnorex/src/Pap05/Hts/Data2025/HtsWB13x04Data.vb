Namespace Pap05.Hts.Data2025
Partial Class HtsWB13x04Data

    Partial Class M_HtsWB13x04DataTable

    End Class

End Class
End Namespace
