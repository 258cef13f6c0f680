' Reads, inserts and deletes the M_HtsB08x01OtherMeisai detail rows of a record identified by
' JimushoID and NaibuID, through the IHtsDac contract and the DacBase helpers. SelectSQL builds
' the query from the typed data class, and SelectInfo binds the two key values and runs it with a
' skeleton DataSet factory. InsertInfo stamps audit columns on the caller's rows and hands the
' DataSet to the base insert. DeleteInfo drops all rows for the key. Supplying con makes every
' call run on that connection and trans.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Text

Namespace Pap05.Hts.DataAccess2025
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsB08x01OtherMeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Returned through IHtsDac and equal to the typed data class name that SelectSQL uses.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB08x01OtherMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' 情報取得処理
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' Me.SelectSQL reaches the method past the local of the same name and builds the query
            ' afresh.
            Dim SelectSQL As String = Me.SelectSQL
            Dim prmArray As ParameterCollection = New ParameterCollection
            prmArray.Add("@JimushoID", JimushoID)
            prmArray.Add("@NaibuID", NaibuID)
            ' Only a non-Nothing con switches to the overload that takes the caller's connection
            ' and transaction.
            If con Is Nothing Then
                Return ExecSelect(SelectSQL, prmArray, AddressOf GetHtsB08x01OtherMeisai, DataVersion)
            Else
                Return ExecSelect(con, trans, SelectSQL, prmArray, AddressOf GetHtsB08x01OtherMeisai, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' テーブルの構造を定義したデータセットを返す
        ''' </summary>
        Private Function GetHtsB08x01OtherMeisai() As DataSet
            ' The factory ExecSelect receives; its single table is empty of columns and carries
            ' the logical name.
            Dim ds As DataSet = New DataSet
            ds.Tables.Add("M_HtsB08x01OtherMeisai")
            Return ds
        End Function

        ''' <summary>
        ''' 新規登録
        ''' </summary>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            ' The caller's DataSet is modified in place: each row gets UserID, empty by default,
            ' and the time read per row. If ds has no table of this name, the loop throws on
            ' Nothing.
            For Each dr As DataRow In ds.Tables("M_HtsB08x01OtherMeisai").Rows
                dr.Item("LastUpdateUserID") = UserID
                dr.Item("LastUpdateTime") = Now
            Next

            ' The plain name locates the DataTable in ds; the %NENDO% form names the destination
            ' table.
            If con Is Nothing Then
                Return ExecInsert(ds, "M_HtsB08x01OtherMeisai", "M_HtsB08x01OtherMeisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB08x01OtherMeisai", "M_HtsB08x01OtherMeisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 登録済のレコードを全て削除
        ''' </summary>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim prmArray As New ParameterCollection
            Dim sql As String = ""

            ' Matches on the record key alone, so all detail rows of that record go at once.
            sql &= "DELETE FROM M_HtsB08x01OtherMeisai%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            prmArray.Add("@JimushoID", JimushoID)
            prmArray.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, prmArray, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, prmArray, DataVersion)
            End If
        End Function

        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sql As New StringBuilder
            Dim prmArray As New ParameterCollection

            ' Added without values, since only the query text is produced here; SelectInfo binds
            ' the same names with values.
            prmArray.Add("@JimushoID")
            prmArray.Add("@NaibuID")

            sql.Append(GetSelectSQL(New HtsB08x01OtherMeisaiData, prmArray, "M_HtsB08x01OtherMeisai"))
            sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return sql.ToString
        End Function

    End Class
End Namespace
