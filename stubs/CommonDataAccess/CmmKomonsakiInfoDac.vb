' Stand-in for the suite's Common.DataAccess CmmKomonsakiInfoDac: the client's master row, read on the caller's connection and transaction.

''' <summary>Reads a client's row of M_CmmKomonsakiInfo, the suite's client master.</summary>
Public Class CmmKomonsakiInfoDac

    ''' <summary>
    ''' The client's M_CmmKomonsakiInfo row (all columns) in the first table; no row when the office holds no
    ''' such client. Runs on the caller's connection and transaction, so it sees what the caller has written.
    ''' </summary>
    Public Function GetKomonsakiInfo(ByVal jimushoID As String, ByVal naibuID As Integer,
                                     ByVal connection As SqlConnection, ByVal transaction As SqlTransaction) As DataSet
        Using command As New SqlCommand("SELECT * FROM M_CmmKomonsakiInfo WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID", connection, transaction)
            command.Parameters.AddWithValue("@JimushoID", jimushoID)
            command.Parameters.AddWithValue("@NaibuID", naibuID)
            Dim result As New DataSet()
            Using adapter As New SqlDataAdapter(command)
                adapter.Fill(result, "M_CmmKomonsakiInfo")
            End Using
            Return result
        End Using
    End Function

End Class
