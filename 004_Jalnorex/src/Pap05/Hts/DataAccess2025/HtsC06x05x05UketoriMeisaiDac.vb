' Reads, bulk-inserts and deletes the receipt detail rows for one JimushoID/NaibuID pair through
' the DacBase helpers. The DataSet side uses the table name M_HtsC06x05x05UketoriMeisai, in the
' factory and in InsertInfo's row loop. Every SQL text and the physical name given to ExecInsert
' use M_HtsC06x05x05xUketoriMeisai%NENDO%, with an x after 05x05. SelectInfo builds on SelectSQL;
' InsertInfo stamps the audit columns in place before the bulk insert. A supplied connection and
' transaction are passed through; otherwise the base class's own overload runs.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute



Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' M_HtsC06x05x05UketoriMeisai（受取名細）テーブルのデータアクセスのクラスを表す。
''' </summary>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x05UketoriMeisaiDac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>
    ''' Literal data set type key for IHtsDac callers; nothing in this class reads it.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x05x05UketoriMeisaiData"
        End Get
    End Property

    ''' <summary>
    ''' Returns the receipt detail rows for both keys in SelectSQL's order; DataVersion is forwarded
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
            SelectInfo = Me.ExecSelect(strSql, params, AddressOf GetHtsC06x05x05UketoriMeisai, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, strSql, params, AddressOf GetHtsC06x05x05UketoriMeisai, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Its table name has no x after 05x05, and InsertInfo looks up the same name in ds.
    ''' </summary>
    Private Function GetHtsC06x05x05UketoriMeisai() As System.Data.DataSet
        Dim ds As System.Data.DataSet
        ds = New System.Data.DataSet
        ds.Tables.Add("M_HtsC06x05x05UketoriMeisai")

        Return ds
    End Function

    ''' <summary>
    ''' Returns the base ExecInsert result; the rows in ds are changed in place, so the caller's
    ''' DataSet keeps the audit values.
    ''' </summary>
    Public Function InsertInfo(ByVal ds As System.Data.DataSet, _
      Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
      Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
      Optional ByVal DataVersion As Integer = 0, _
      Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        Dim dr As System.Data.DataRow
        ' Fails if ds lacks this table or the audit columns; an omitted UserID is stored as the
        ' empty string, and Now is read once per row.
        For Each dr In ds.Tables("M_HtsC06x05x05UketoriMeisai").Rows
            dr("LastUpdateUserID") = UserID
            dr("LastUpdateTime") = Now
        Next

        If con Is Nothing Then
            ' The rows come from M_HtsC06x05x05UketoriMeisai in ds but are written to the
            ' x-suffixed physical name, the same one the DELETE and SELECT use.
            InsertInfo = Me.ExecInsert(ds, "M_HtsC06x05x05UketoriMeisai", "M_HtsC06x05x05xUketoriMeisai%NENDO%", DataVersion)
        Else
            InsertInfo = Me.ExecInsert(ds, "M_HtsC06x05x05UketoriMeisai", "M_HtsC06x05x05xUketoriMeisai%NENDO%", con, trans, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Removes every receipt detail row for the pair, across all JigyoYoshikiKbn and MeisaiID
    ''' values.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

        Dim params As DacBase.ParameterCollection
        Dim strSql As String

        params = New DacBase.ParameterCollection

        strSql = ""
        strSql &= "DELETE FROM M_HtsC06x05x05xUketoriMeisai%NENDO% "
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
        ' The columns mirror the payment detail query, except that the party and amount columns
        ' are KarinushiName, KarinushiAddress, UketoriChinshakuGaku and UketoriBiko.
        strSql &= "JigyoYoshikiKbn, MeisaiID, TochiYoto, TochiAddress, KarinushiName, KarinushiAddress, KeiyakuKikanDateFrom, KeiyakuKikanDateTo, UketoriChinshakuGaku, UketoriBiko, RowVersion, "
        strSql &= "LastUpdateUserID, LastUpdateTime "
        strSql &= "FROM  M_HtsC06x05x05xUketoriMeisai%NENDO% "
        strSql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        ' MeisaiID breaks ties within a JigyoYoshikiKbn, so rows come back in a fixed order.
        strSql &= "ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID "


        SelectSQL = strSql
    End Function

End Class
End Namespace
