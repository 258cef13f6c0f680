Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Common.UI

    ''' <summary>
    ''' The companies frmCmmZaiSelect offers: each client-year of the office (M_CmmKomonsakiInfo) whose
    ''' financial accounting holds monthly balances (T_ZaiGetsujiZandaka) to cite.
    ''' </summary>
    Friend Class CmmZaiSelectDac
        Inherits DacBase

        ''' <summary>
        ''' Names the empty table that NewResult creates, and is the key used to read the result
        ''' back. The two must stay the same, or Tables returns Nothing.
        ''' </summary>
        Private Const TableName As String = "M_CmmKomonsakiInfo"

        Public Function SelectZaiKomonsaki(ByVal jimushoID As String) As DataTable
            ' The EXISTS clause keeps a client-year only if at least one T_ZaiGetsujiZandaka row
            ' shares its JimushoID and NaibuID. Sorting groups each client's years together,
            ' earliest FromJigyoNendo first.
            Dim sql As String = "SELECT K.NaibuID, K.KomonsakiID, K.KomonsakiName, K.FromJigyoNendo, K.ToJigyoNendo " &
                                "FROM M_CmmKomonsakiInfo K " &
                                "WHERE (K.JimushoID = @JimushoID) " &
                                "AND EXISTS (SELECT * FROM T_ZaiGetsujiZandaka Z WHERE (Z.JimushoID = K.JimushoID) AND (Z.NaibuID = K.NaibuID)) " &
                                "ORDER BY K.KomonsakiID, K.FromJigyoNendo"
            Dim params As New ParameterCollection()
            params.Add("@JimushoID", jimushoID)
            Return ExecSelect(sql, params, AddressOf NewResult).Tables(TableName)
        End Function

        ''' <summary>
        ''' Supplies the DataSet that ExecSelect is given, holding one table named TableName.
        ''' </summary>
        Private Function NewResult() As DataSet
            Dim ds As New DataSet()
            ds.Tables.Add(TableName)
            Return ds
        End Function

    End Class

End Namespace
