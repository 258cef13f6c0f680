' Reads, bulk-inserts and deletes the payment detail rows of the M_HtsC06x05x05ShiharaiMeisai year
' table for one JimushoID/NaibuID pair through the DacBase helpers. SelectInfo runs SelectSQL's
' text and fills an untyped DataSet from GetHtsC06x05x05ShiharaiMeisai, whose table name is the
' one InsertInfo reads from. InsertInfo stamps the audit columns on each row in place and hands
' the DataSet to ExecInsert together with the physical table name. Every public method uses the
' caller's connection and transaction when a connection is given, and otherwise the base class's
' own overload.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute



Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' M_HtsC06x05x05ShiharaiMeisai（支払名細）テーブルのデータアクセスのクラスを表す。
''' </summary>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x05ShiharaiMeisaiDac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>
    ''' Literal data set type key for IHtsDac callers; nothing in this class reads it.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x05x05ShiharaiMeisaiData"
        End Get
    End Property

    ''' <summary>
    ''' Returns the payment detail rows for both keys in SelectSQL's order; DataVersion is forwarded
    ''' unchanged.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
     Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
     Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo

        Dim strSql As String
        Dim params As DacBase.ParameterCollection
        strSql = Me.SelectSQL()

        params = New DacBase.ParameterCollection
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' A trans passed without con is ignored, because only the second branch forwards it.
        If con Is Nothing Then
            SelectInfo = Me.ExecSelect(strSql, params, AddressOf GetHtsC06x05x05ShiharaiMeisai, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, strSql, params, AddressOf GetHtsC06x05x05ShiharaiMeisai, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Passed by AddressOf as the result factory; its one empty table has the name that InsertInfo
    ''' later looks up.
    ''' </summary>
    Private Function GetHtsC06x05x05ShiharaiMeisai() As System.Data.DataSet
        Dim ds As System.Data.DataSet
        ds = New System.Data.DataSet
        ds.Tables.Add("M_HtsC06x05x05ShiharaiMeisai")

        Return ds
    End Function

    ''' <summary>
    ''' Returns the base ExecInsert result; the rows in ds are changed in place, so the caller sees
    ''' the new audit values afterwards.
    ''' </summary>
    Public Function InsertInfo(ByVal ds As System.Data.DataSet, _
      Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
      Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
      Optional ByVal DataVersion As Integer = 0, _
      Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        Dim dr As System.Data.DataRow
        ' Fails if ds lacks this table or the audit columns; an omitted UserID is stored as the
        ' empty string, and Now is read once per row.
        For Each dr In ds.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows
            dr("LastUpdateUserID") = UserID
            dr("LastUpdateTime") = Now
        Next

        If con Is Nothing Then
            ' The DataSet table name and the physical table name are the same here apart from the
            ' %NENDO% token.
            InsertInfo = Me.ExecInsert(ds, "M_HtsC06x05x05ShiharaiMeisai", "M_HtsC06x05x05ShiharaiMeisai%NENDO%", DataVersion)
        Else
            InsertInfo = Me.ExecInsert(ds, "M_HtsC06x05x05ShiharaiMeisai", "M_HtsC06x05x05ShiharaiMeisai%NENDO%", con, trans, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Removes every payment detail row for the pair, not a single MeisaiID.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

        Dim params As DacBase.ParameterCollection
        Dim strSql As String

        params = New DacBase.ParameterCollection

        strSql = ""
        strSql &= "DELETE FROM M_HtsC06x05x05ShiharaiMeisai%NENDO% "
        strSql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            DeleteInfo = Me.ExecDelete(strSql, params, DataVersion)
        Else
            DeleteInfo = Me.ExecDelete(con, trans, strSql, params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Public so IHtsDac callers can get the query text; it holds only parameter markers, no
    ''' values.
    ''' </summary>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim strSql As String

        strSql = ""
        strSql &= "SELECT JimushoID, NaibuID, "
        ' KeiyakuKikanDateFrom and KeiyakuKikanDateTo come back as two separate columns; nothing
        ' here checks that From is not later than To.
        strSql &= "JigyoYoshikiKbn, MeisaiID, TochiYoto, TochiAddress, KashinushiName, KashinushiAddress, KeiyakuKikanDateFrom, KeiyakuKikanDateTo, ShiharaiChinshakuGaku, ShiharaiBiko, RowVersion, "
        strSql &= "LastUpdateUserID, LastUpdateTime "
        strSql &= "FROM  M_HtsC06x05x05ShiharaiMeisai%NENDO% "
        strSql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        ' MeisaiID breaks ties within a JigyoYoshikiKbn, so detail rows come back in a fixed order
        ' for the pair.
        strSql &= "ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID "


        SelectSQL = strSql
    End Function

End Class
End Namespace
