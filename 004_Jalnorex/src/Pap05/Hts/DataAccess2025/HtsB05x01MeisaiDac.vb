' Reads, inserts and deletes the rows of the M_HtsB05x01Meisai%NENDO% table for one JimushoID and
' NaibuID pair by delegating to DacBase. SelectInfo runs the text from SelectSQL and lets
' GetHtsB05x01Meisai supply the DataSet that receives the rows. InsertInfo expects the caller's
' DataSet to hold a table with that same in-memory name. Each public method runs on its own
' connection when con is Nothing, and on the caller's connection and transaction otherwise, so a
' caller can run DeleteInfo and InsertInfo under one transaction. The %NENDO% token is never
' filled in here; it goes to the base class along with DataVersion.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB05x01MeisaiDac

        Inherits DacBase
        Implements IHtsDac
        ''' <summary>
        ''' A fixed string reported through IHtsDac, so changing it changes what every user of the
        ''' interface sees for this class.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements Hts.DataAccess2025.IHtsDac.TypeDataSetId
            Get
                Return "HtsB05x01MeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' Returns every row of one pair. Both keys are bound as parameters and are never
        ''' concatenated into the SQL text.
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
          ) As DataSet Implements Hts.DataAccess2025.IHtsDac.SelectInfo

            Dim sql As String = SelectSQL()

            ' These names must match the @JimushoID and @NaibuID markers that SelectSQL writes.
            Dim parameters As New DacBase.ParameterCollection
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            ' When a connection is given, trans is forwarded even if it is Nothing.
            If con Is Nothing Then
                Return ExecSelect(sql, parameters, AddressOf GetHtsB05x01Meisai _
                    , DataVersion)
            Else
                Return ExecSelect(con, trans, sql, parameters, AddressOf GetHtsB05x01Meisai _
                    , DataVersion)
            End If

        End Function

        ''' <summary>
        ''' Passed by delegate to ExecSelect. It names the table but defines no columns.
        ''' </summary>
        Private Function GetHtsB05x01Meisai() As DataSet

            Dim ds As New DataSet

            ds.Tables.Add("M_HtsB05x01Meisai")

            Return ds

        End Function

        ''' <summary>
        ''' Stamps each row, then hands the whole table to the base class and returns its result. If
        ''' the table or either stamp column is missing, the loop throws before anything is written.
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet _
                , Optional ByVal con As SqlConnection = Nothing _
                , Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal DataVersion As Integer = 0 _
                , Optional ByVal UserID As String = "" _
                ) As Integer Implements Hts.DataAccess2025.IHtsDac.InsertInfo

            '更新用の情報を設定する
            For Each dr As DataRow In ds.Tables("M_HtsB05x01Meisai").Rows
                ' This writes into the caller's own rows, so the stamps stay visible after the
                ' call. An omitted UserID stores an empty string.
                dr("LastUpdateUserID") = UserID
                dr("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' The first name selects the in-memory table and the second is the target, with
                ' %NENDO% left in place.
                Return ExecInsert(ds, "M_HtsB05x01Meisai", "M_HtsB05x01Meisai%NENDO%" _
                                  , DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB05x01Meisai", "M_HtsB05x01Meisai%NENDO%" _
                              , con, trans, DataVersion)
            End If
        End Function

        Public Function DeleteInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
           ) As Integer Implements Hts.DataAccess2025.IHtsDac.DeleteInfo

            Dim peters As New DacBase.ParameterCollection
            Dim sql As String = ""

            ' This is the same table token as SelectSQL and InsertInfo, so a delete followed by an
            ' insert replaces the pair's rows.
            sql += "DELETE FROM M_HtsB05x01Meisai%NENDO% "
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
        ''' The column list is fixed here, so a new table column must be added by hand before
        ''' SelectInfo returns it.
        ''' </summary>
        Public Function SelectSQL() As String Implements Hts.DataAccess2025.IHtsDac.SelectSQL

            Dim sql As String = ""

            sql += "SELECT JimushoID, NaibuID, "
            sql += "MeisaiID, KbnName, KishuTsumitate, KichuGensho, KichuZoka, SashihikiTsumitate, TenkiKbn, RowVersion, LastUpdateUserID, LastUpdateTime "
            sql += "FROM  M_HtsB05x01Meisai%NENDO% "
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' MeisaiID fixes the row order within one pair.
            sql += "ORDER BY JimushoID, NaibuID, MeisaiID"

            Return sql

        End Function
    End Class
End Namespace
