Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>The data lists of the sub systems: which tables hold a client's data.</summary>
    Public Class DataListLogic
        Inherits BusinessLogicBase

        ''' <summary>Data kind of GetDataList: the tables that hold the clients' own rows (those with NaibuID).</summary>
        Private Const KomonsakiDataKbn As String = "2"

        ''' <summary>
        ''' The names of the sub system's tables of the data version (see KomonsakiUtilDac) that hold
        ''' data of the kind dataKbn ("2": the clients' rows); Nothing when there are none.
        ''' </summary>
        Public Function GetDataList(ByVal userContext As UserContextData, ByVal subSystemID As String, ByVal dataVersion As Integer, ByVal dataKbn As String) As String()
            If dataKbn <> KomonsakiDataKbn Then
                Throw New Pap05ArgumentException(String.Format("データリストの区分 {0} は扱えません。", dataKbn))
            End If
            Dim dac As New KomonsakiUtilDac()
            Dim names As List(Of String) = dac.GetTableNames(subSystemID, dataVersion, Nothing, Nothing) _
                                              .Where(Function(name) dac.GetColumns(name, Nothing, Nothing).Contains("NaibuID")).ToList()
            If names.Count = 0 Then Return Nothing
            Return names.ToArray()
        End Function

    End Class

End Namespace
