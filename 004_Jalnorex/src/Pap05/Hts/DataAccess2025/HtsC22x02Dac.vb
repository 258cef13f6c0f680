' Handles the rows of M_HtsC22x02x%NENDO% for one JimushoID and NaibuID pair, using SQL written
' out by hand instead of the DacBase generators. The in-memory table is a plain DataSet table
' named M_HtsC22x02. SelectInfo fills a set created empty by GetHtsC22x02x, and InsertInfo reads
' rows from a table of that same name. InsertInfo runs one INSERT per row and stamps the user ID
' and time through parameters, leaving the caller's rows untouched. Every public method chooses
' the own-connection or the caller-connection overload by testing con for Nothing.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")> Public Class HtsC22x02Dac
        Inherits Jalnorex.Pap05.Framework.DataAccess.DacBase
        Implements IHtsDac

        ''' <summary>データセットID</summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' This is a fixed string. The SQL in this class uses the table names M_HtsC22x02
                ' and M_HtsC22x02x%NENDO%, not this value.
                Return "HtsC22x02Data"
            End Get
        End Property

        ''' <summary>
        ''' 情報取得
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>取得データセット</returns>
        ''' <remarks>
        ''' [引き数1]の事務所IDを主キーとする情報を取得する。<br/>
        ''' </remarks>
        Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            ' The text does not depend on the parameter values, so building it before or after
            ' paramC makes no difference.
            Dim Sql As String = SelectSQL()

            Dim paramC As New ParameterCollection
            paramC.Add("@JimushoID", JimushoID)
            paramC.Add("@NaibuID", NaibuID)

            ' 情報を取得し返却
            If (con Is Nothing) Then

                ' With a connection, con and trans are passed through so the read can join the
                ' caller's transaction.
                Return ExecSelect(Sql, paramC, AddressOf GetHtsC22x02x, DataVersion)
            Else
                Return ExecSelect(con, trans, Sql, paramC, AddressOf GetHtsC22x02x, DataVersion)
            End If
        End Function

        Private Function GetHtsC22x02x() As DataSet
            ' The result is an untyped DataSet holding one table with no columns defined here.
            ' InsertInfo expects a table of the same name, M_HtsC22x02, so the two names must
            ' change together.
            Dim ds As New DataSet

            ds.Tables.Add("M_HtsC22x02")

            Return ds
        End Function

        ''' <summary>
        ''' 情報を挿入する
        ''' </summary>
        ''' <param name="ds">登録するデータセット</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <param name="UserId">ユーザID</param>
        ''' <remarks></remarks>
        Public Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim paramC As New ParameterCollection

            Dim Sql As String = ""
            ' The target, M_HtsC22x02x%NENDO%, has one extra x compared with the DataTable name
            ' M_HtsC22x02. The %NENDO% token remains in the text as written.
            Sql &= "INSERT INTO M_HtsC22x02x%NENDO% "
            Sql &= "   ( JimushoID, NaibuID, "
            Sql &= "BunkatsuKijunJugyoshaTotal, BunkatsuStandardTotal, LastUpdateUserID, LastUpdateTime) "
            Sql &= "VALUES    ( @JimushoID, @NaibuID, "
            Sql &= "@BunkatsuKijunJugyoshaTotal, @BunkatsuStandardTotal, @LastUpdateUserID, @LastUpdateTime) "

            ' Each name declared here must appear in the VALUES list above. The names are declared
            ' once, and only their values change per row.
            paramC.Add("@JimushoID")
            paramC.Add("@NaibuID")
            paramC.Add("@BunkatsuKijunJugyoshaTotal")
            paramC.Add("@BunkatsuStandardTotal")
            paramC.Add("@LastUpdateUserID")
            paramC.Add("@LastUpdateTime")

            Dim count As Integer = 0
            ' ds must contain a table named M_HtsC22x02. DataTableCollection returns Nothing for a
            ' missing name, and reading Rows then throws.
            For Each dr As DataRow In ds.Tables("M_HtsC22x02").Rows
                ' Each row must have all four data columns. Values, including DBNull, are copied
                ' exactly as they stand.
                paramC("@JimushoID").Value = dr("JimushoID")
                paramC("@NaibuID").Value = dr("NaibuID")
                paramC("@BunkatsuKijunJugyoshaTotal").Value = dr("BunkatsuKijunJugyoshaTotal")
                paramC("@BunkatsuStandardTotal").Value = dr("BunkatsuStandardTotal")
                paramC("@LastUpdateUserID").Value = UserID
                ' The row itself is not modified. Now is taken again for every row, so the rows of
                ' one call can get slightly different times.
                paramC("@LastUpdateTime").Value = Now

                If (con Is Nothing) Then
                    ' count adds up the per-row results, and a table with no rows returns 0.
                    count = count + ExecInsert(Sql, paramC, DataVersion)
                Else
                    count = count + ExecInsert(con, trans, Sql, paramC, DataVersion)
                End If
            Next
            Return count
        End Function

        ''' <summary>
        ''' 情報を削除する
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <remarks></remarks>
        Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
           Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim paramC As New ParameterCollection

            Dim Sql As String = ""
            ' The DELETE targets the same physical table as the INSERT and SELECT in this class,
            ' so a delete followed by an insert replaces one key's rows.
            Sql &= "DELETE FROM M_HtsC22x02x%NENDO% "
            Sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            paramC.Add("@JimushoID", JimushoID)
            paramC.Add("@NaibuID", NaibuID)

            If (con Is Nothing) Then
                Return ExecDelete(Sql, paramC, DataVersion)
            Else
                Return ExecDelete(con, trans, Sql, paramC, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 情報を取得するＳＱＬ文を返す
        ''' </summary>
        ''' <returns>情報を取得するＳＱＬ文</returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim Sql As String = ""
            Sql &= "SELECT JimushoID, NaibuID, "
            ' RowVersion is read here but is absent from InsertInfo's column list, so this class
            ' never writes it.
            Sql &= "BunkatsuKijunJugyoshaTotal, BunkatsuStandardTotal, RowVersion, LastUpdateUserID, LastUpdateTime "
            Sql &= "FROM  M_HtsC22x02x%NENDO% "
            Sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' Both ORDER BY columns are fixed by the WHERE clause, so this clause imposes no order
            ' among the rows returned.
            Sql &= "ORDER BY JimushoID, NaibuID "
            Return Sql
        End Function

    End Class
End Namespace
