' Reads, bulk-inserts and deletes the rows of the M_HtsC06x05x04UketoriMeisai year table for one
' JimushoID/NaibuID pair, and exposes these operations through IHtsDac. SelectInfo runs the text
' from SelectSQL and fills the untyped DataSet that GetHtsC06x05x04UketoriMeisai creates.
' InsertInfo expects a DataSet table with that same name, stamps the audit columns on each row and
' hands the whole set to the base ExecInsert. Each public operation takes an optional connection
' and transaction; when one is given it is passed through, so several calls can share one
' connection and transaction.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute



Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' M_HtsC06x05x04UketoriMeisai（受取名細）テーブルのデータアクセスのクラスを表す。
''' </summary>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x04UketoriMeisaiDac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>
    ''' Literal key that identifies this DAC's data set type to IHtsDac callers; no method in this
    ''' class reads it.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x05x04UketoriMeisaiData"
        End Get
    End Property

    ''' <summary>
    ''' Returns the rows matching both keys, in the order SelectSQL sets; DataVersion is forwarded
    ''' to the base executor unchanged.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
     Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
     Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo

        Dim strSql As String
        Dim params As DacBase.ParameterCollection
        ' The parameter names added below must match the @JimushoID and @NaibuID markers inside
        ' the SelectSQL text.
        strSql = Me.SelectSQL()

        params = New DacBase.ParameterCollection
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' With no connection the overload without con/trans runs, so a trans given without con is
        ' ignored.
        If con Is Nothing Then
            SelectInfo = Me.ExecSelect(strSql, params, AddressOf GetHtsC06x05x04UketoriMeisai, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, strSql, params, AddressOf GetHtsC06x05x04UketoriMeisai, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Passed by AddressOf as the factory for the result container; its one empty table has the
    ''' name that InsertInfo later looks up in the DataSet it receives.
    ''' </summary>
    Private Function GetHtsC06x05x04UketoriMeisai() As System.Data.DataSet
        Dim ds As System.Data.DataSet
        ds = New System.Data.DataSet
        ds.Tables.Add("M_HtsC06x05x04UketoriMeisai")

        Return ds
    End Function

    ''' <summary>
    ''' Writes every row of the M_HtsC06x05x04UketoriMeisai table in ds and returns what ExecInsert
    ''' returns; the rows are changed in place, so the caller's DataSet keeps the new audit values.
    ''' </summary>
    Public Function InsertInfo(ByVal ds As System.Data.DataSet, _
      Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
      Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
      Optional ByVal DataVersion As Integer = 0, _
      Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        Dim dr As System.Data.DataRow
        ' Fails if ds lacks this table or the two audit columns; UserID defaults to the empty
        ' string and is stored as given. Now is read once per row, so rows can get slightly
        ' different timestamps.
        For Each dr In ds.Tables("M_HtsC06x05x04UketoriMeisai").Rows
            dr("LastUpdateUserID") = UserID
            dr("LastUpdateTime") = Now
        Next

        If con Is Nothing Then
            ' The first name picks the DataSet table to write; the second is the physical table,
            ' with the %NENDO% token still in it.
            InsertInfo = Me.ExecInsert(ds, "M_HtsC06x05x04UketoriMeisai", "M_HtsC06x05x04UketoriMeisai%NENDO%", DataVersion)
        Else
            InsertInfo = Me.ExecInsert(ds, "M_HtsC06x05x04UketoriMeisai", "M_HtsC06x05x04UketoriMeisai%NENDO%", con, trans, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Removes every detail row for the pair, whatever its JigyoYoshikiKbn or MeisaiID, and returns
    ''' the base class's result for the DELETE.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

        Dim params As DacBase.ParameterCollection
        Dim strSql As String

        params = New DacBase.ParameterCollection

        strSql = ""
        strSql &= "DELETE FROM M_HtsC06x05x04UketoriMeisai%NENDO% "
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
        strSql &= "JigyoYoshikiKbn, MeisaiID, UketoriKbn, KashitsukeName, KashitsukeAddress, UketoriRishiGaku, KashitsukeKimatsuGenzaiGaku, UketoriBiko, RowVersion, LastUpdateUserID, LastUpdateTime "
        strSql &= "FROM  M_HtsC06x05x04UketoriMeisai%NENDO% "
        strSql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        ' Sorts details within the pair; for example, (JigyoYoshikiKbn, MeisaiID) rows (1,2),
        ' (2,1), (1,1) come back as (1,1), (1,2), (2,1).
        strSql &= "ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID "


        SelectSQL = strSql
    End Function

End Class
End Namespace
