' Reads, inserts and deletes the rows of M_HtsB05x01fMeisai%NENDO% for one JimushoID and NaibuID
' pair, using the DacBase helpers. SelectInfo takes its query from SelectSQL, and
' GetHtsB05x01fMeisai builds the DataSet that ExecSelect fills. InsertInfo stamps the rows the
' caller passes in and writes them as one table. Each method opens its own path when con is
' Nothing, and otherwise joins the caller's connection and transaction. The %NENDO% token and
' DataVersion are both handed to the base class untouched.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB05x01fMeisaiDac

        Inherits DacBase
        Implements IHtsDac
        ''' <summary>
        ''' A constant string exposed through IHtsDac to identify the data set this class serves.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements Hts.DataAccess2025.IHtsDac.TypeDataSetId
            Get
                Return "HtsB05x01fMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' Fetches every row stored under the given JimushoID and NaibuID. The keys travel as SQL
        ''' parameters.
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
          ) As DataSet Implements Hts.DataAccess2025.IHtsDac.SelectInfo

            Dim sql As String = SelectSQL()

            ' The parameter names have to match the markers in the SelectSQL text exactly.
            Dim parameters As New DacBase.ParameterCollection
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            ' The caller's trans goes along with con, even when trans is Nothing.
            If con Is Nothing Then
                Return ExecSelect(sql, parameters, AddressOf GetHtsB05x01fMeisai _
                    , DataVersion)
            Else
                Return ExecSelect(con, trans, sql, parameters, AddressOf GetHtsB05x01fMeisai _
                    , DataVersion)
            End If

        End Function

        ''' <summary>
        ''' The factory ExecSelect calls through a delegate. The table it creates has a name but no
        ''' columns.
        ''' </summary>
        Private Function GetHtsB05x01fMeisai() As DataSet

            Dim ds As New DataSet

            ds.Tables.Add("M_HtsB05x01fMeisai")

            Return ds

        End Function

        ''' <summary>
        ''' Writes the caller's M_HtsB05x01fMeisai table in one base call and returns that call's
        ''' result. If the table is absent, or lacks a stamp column, the loop throws first.
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet _
                , Optional ByVal con As SqlConnection = Nothing _
                , Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal DataVersion As Integer = 0 _
                , Optional ByVal UserID As String = "" _
                ) As Integer Implements Hts.DataAccess2025.IHtsDac.InsertInfo

            '更新用の情報を設定する
            For Each dr As DataRow In ds.Tables("M_HtsB05x01fMeisai").Rows
                ' The caller's rows are changed in place, so the stamp survives the call. The
                ' default UserID stores an empty string.
                dr("LastUpdateUserID") = UserID
                ' Now is read once per row, so the rows in one call can carry slightly different
                ' times.
                dr("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                Return ExecInsert(ds, "M_HtsB05x01fMeisai", "M_HtsB05x01fMeisai%NENDO%" _
                                  , DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB05x01fMeisai", "M_HtsB05x01fMeisai%NENDO%" _
                              , con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' Removes every row for the pair and returns the base result. No row data is needed.
        ''' </summary>
        Public Function DeleteInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
           ) As Integer Implements Hts.DataAccess2025.IHtsDac.DeleteInfo

            Dim peters As New DacBase.ParameterCollection
            Dim sql As String = ""

            ' This targets the same token as SelectSQL and InsertInfo, so DeleteInfo then
            ' InsertInfo replaces the pair's rows.
            sql += "DELETE FROM M_HtsB05x01fMeisai%NENDO% "
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            peters.Add("@JimushoID", JimushoID)
            peters.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, peters _
                , DataVersion)
            Else
                Return ExecDelete(con, trans, sql, peters _
                , DataVersion)
            End If

        End Function

        ''' <summary>
        ''' The column list is written out by hand, so a column missing here is never returned by
        ''' SelectInfo.
        ''' </summary>
        Public Function SelectSQL() As String Implements Hts.DataAccess2025.IHtsDac.SelectSQL

            Dim sql As String = ""

            sql += "SELECT JimushoID, NaibuID, "
            sql += "MeisaiID, KabuShurui, KishuShihon, TokiGensho, TokiZoka, SashihikiShihon, RowVersion, LastUpdateUserID, LastUpdateTime "
            sql += "FROM  M_HtsB05x01fMeisai%NENDO% "
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' MeisaiID keeps the row order stable inside each pair.
            sql += "ORDER BY JimushoID, NaibuID, MeisaiID"

            Return sql

        End Function
    End Class
End Namespace
