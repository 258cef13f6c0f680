' Reads, deletes and inserts the M_HtsJigyoshoInfo%NENDO% rows of a single JimushoID and NaibuID
' pair. SelectInfo runs the hand-built column list from SelectSQL into the one-table DataSet from
' GetHtsJigyoshoInfo. InsertInfo stamps audit columns on the caller's rows and passes the DataSet
' to ExecInsert, and DeleteInfo removes the pair with the same WHERE clause.
' HtsJigyoshoInfoEntryMainDac calls DeleteInfo and then InsertInfo with one connection and
' transaction, which selects the DacBase overloads taking con and trans; a Nothing con selects the
' others.
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")>
Public Class HtsJigyoshoInfoDac
    Inherits DacBase
    Implements IHtsDac

    Public ReadOnly Property TypeDataSetId() As String _
        Implements IHtsDac.TypeDataSetId
        Get
            ' Key that HtsJigyoshoInfoEntryMainDac passes to FindDataset for both loading and
            ' saving.
            Return "HtsJigyoshoInfoData"
        End Get
    End Property
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

        Dim sql As String
        Dim Params As ParameterCollection

        sql = Me.SelectSQL()

        Params = New ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecSelect(sql, Params, AddressOf Me.GetHtsJigyoshoInfo, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, Params, AddressOf Me.GetHtsJigyoshoInfo, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Factory passed by AddressOf to ExecSelect; the table name M_HtsJigyoshoInfo is the one
    ''' InsertInfo reads back.
    ''' </summary>
    Private Function GetHtsJigyoshoInfo() As DataSet
        Dim ds As New DataSet
        ds.Tables.Add("M_HtsJigyoshoInfo")
        Return ds
    End Function
    Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
        ' Writes the user and the current time into the caller's rows before the insert, and each
        ' row gets its own Now. If the DataSet holds no M_HtsJigyoshoInfo table, the lookup gives
        ' Nothing and the loop fails.
        For Each r As DataRow In ds.Tables("M_HtsJigyoshoInfo").Rows
            r("LastUpdateUserID") = UserID
            r("LastUpdateTime") = Now
        Next

        If con Is Nothing Then
            Return ExecInsert(ds, "M_HtsJigyoshoInfo", "M_HtsJigyoshoInfo%NENDO%", DataVersion)
        Else
            Return ExecInsert(ds, "M_HtsJigyoshoInfo", "M_HtsJigyoshoInfo%NENDO%", con, trans, DataVersion)
        End If

    End Function
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        Dim sql As String
        Dim Params As ParameterCollection

        Params = New ParameterCollection

        sql = ""
        ' Same WHERE clause as SelectSQL, so this clears exactly the rows a select would load for
        ' the pair before InsertInfo writes their replacement.
        sql &= "DELETE FROM M_HtsJigyoshoInfo%NENDO% "
        sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(sql, Params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, Params, DataVersion)
        End If
    End Function
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim sql As New StringBuilder()

        sql.Append("SELECT JimushoID, NaibuID, ")
        ' The column list is fixed text, so a column added to the table must be added here or
        ' SelectInfo will not return it.
        sql.Append("JigyoshoNumber, JigyoshoName, ShuJigyoshoKbn, Todoufuken, ShichosonCode, Shichoson, Address, Tel, Shurui, Tsukisu, MatsujitsuKbn, ")
        sql.Append("Jugyoshasu, Jugyoshasu2, Jigyozei, JigyozeiKbn, Jigyoshosu, JigyoshosuKbn, Juminzei, JuminzeiKbn, JigyoBunkatsuKijunTotalUp, JigyoBunkatsuKijunTotalDown, ")
        sql.Append("JigyoBunkatsuKijunTotal, JigyoShotoku400UnderUp, JigyoShotoku400UnderDown, JigyoShotoku400UnderTotal, JigyoShotoku800UnderUp, JigyoShotoku800UnderDown, JigyoShotoku800UnderTotal, JigyoShotoku800OverUp, JigyoShotoku800OverDown, JigyoShotoku800OverTotal, ")
        sql.Append("JigyoShotokuUp, JigyoShotokuDown, JigyoShotokuTotal, JigyoFukakachiUp, JigyoFukakachiDown, JigyoFukakachiTotal, JigyoShihonkinUp, JigyoShihonkinDown, JigyoShihonkinTotal, JigyoShunyuUp, ")
        sql.Append("JigyoShunyuDown, JigyoShunyuTotal, DofukenBunkatsuKijunNin, DofukenBunkatsuStandard, RowVersion, LastUpdateUserID, LastUpdateTime ")
        sql.Append("FROM  M_HtsJigyoshoInfo%NENDO% ")
        sql.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
        ' Within one pair, rows come back by JigyoshoNumber. Numbers 2, 10 and 1 return as 1, 2,
        ' 10 if the column is numeric, or as 1, 10, 2 if it holds text.
        sql.Append("ORDER BY JimushoID, NaibuID, JigyoshoNumber")

        Return sql.ToString()
    End Function

End Class
End Namespace
