' Stand-in for the suite's financial-accounting program (Zai.Fw2.BusinessLogic ZaiFw2ZaimuInyoLogic): the client's account balances at the end of the period a return is made for, and the period's net profit.
Imports System.Configuration
Imports Jalnorex.Pap05.Framework.Data

''' <summary>
''' Balances of the client's accounts (M_ZaiKamoku) from the monthly debit and credit totals the accounting
''' program keeps (T_ZaiGetsujiZandaka), for other programs to cite.
''' </summary>
Public Class ZaiFw2ZaimuInyoLogic

    ''' <summary>ShinkokuKbn of an interim return: its figures run over the first six months of the fiscal year.</summary>
    Private Const ChukanShinkoku As Integer = 2

    ''' <summary>
    ''' Table C_ZaiInyoKamokuInfo: one row per account in code order, then a last row with the period's net
    ''' profit. A balance-sheet account's balance sums all its months up to the period end, a profit-and-loss
    ''' account's only the months of the fiscal year; both on the account's normal side. The period ends
    ''' with the fiscal year of userContext, or six months after its start for an interim return
    ''' (shinkokuJunjoKbn 2). shinkokuKbn names the kind of return asked for (the corporate-tax screens give
    ''' 1); the balances are the same for every kind.
    ''' </summary>
    Public Function GetKamokuInfo(ByVal userContext As UserContextData, ByVal shinkokuKbn As Integer, ByVal shinkokuJunjoKbn As Integer) As DataSet
        Dim fromDate = userContext.Komonsaki.FromJigyoNendo.Date
        Dim toDate = If(shinkokuJunjoKbn = ChukanShinkoku, fromDate.AddMonths(6).AddDays(-1), userContext.Komonsaki.ToJigyoNendo.Date)

        Dim result As New DataSet()
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString),
              command As New SqlCommand(
                "SELECT k.KamokuCode, k.KamokuHyojiName, k.NaibuCode, k.ShukeiCode, k.SeifuKbn, k.TaishakuKbn, k.SonekiKbn, " &
                "SUM(CASE WHEN z.Tsuki IS NULL OR (k.SonekiKbn = 1 AND z.Tsuki < @FromDate) THEN 0 " &
                "WHEN k.TaishakuKbn = 0 THEN z.KarikataKingaku - z.KashikataKingaku ELSE z.KashikataKingaku - z.KarikataKingaku END) AS Zandaka " &
                "FROM M_ZaiKamoku k LEFT JOIN T_ZaiGetsujiZandaka z ON z.JimushoID = k.JimushoID AND z.NaibuID = k.NaibuID " &
                "AND z.KamokuCode = k.KamokuCode AND z.Tsuki <= @ToDate " &
                "WHERE k.JimushoID = @JimushoID AND k.NaibuID = @NaibuID " &
                "GROUP BY k.KamokuCode, k.KamokuHyojiName, k.NaibuCode, k.ShukeiCode, k.SeifuKbn, k.TaishakuKbn, k.SonekiKbn " &
                "ORDER BY k.KamokuCode", connection)
            command.Parameters.AddWithValue("@JimushoID", userContext.JimushoID)
            command.Parameters.AddWithValue("@NaibuID", userContext.Komonsaki.NaibuID)
            command.Parameters.AddWithValue("@FromDate", fromDate)
            command.Parameters.AddWithValue("@ToDate", toDate)
            Using adapter As New SqlDataAdapter(command)
                adapter.Fill(result, "C_ZaiInyoKamokuInfo")
            End Using
        End Using

        ' Net profit: the profit-and-loss accounts of the credit side (revenue) less those of the debit side.
        Dim table = result.Tables("C_ZaiInyoKamokuInfo")
        Dim rieki = table.AsEnumerable().Where(Function(r) CBool(r("SonekiKbn"))).
            Sum(Function(r) If(CInt(r("TaishakuKbn")) = 0, -1D, 1D) * CDec(r("Zandaka")))
        table.Rows.Add(0, "当期純利益", Nothing, 0, "正", 1, True, rieki)
        Return result
    End Function

End Class
