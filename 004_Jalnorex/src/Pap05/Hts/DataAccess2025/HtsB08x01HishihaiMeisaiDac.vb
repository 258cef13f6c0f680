' Reads, inserts and deletes the M_HtsB08x01HishihaiMeisai detail rows that belong to one
' JimushoID and NaibuID pair, using the DacBase helpers behind the IHtsDac contract. SelectInfo
' takes its query from SelectSQL and gives ExecSelect a factory for an empty skeleton DataSet.
' InsertInfo and DeleteInfo target the same table and leave the %NENDO% token in place for the
' base class, which also receives DataVersion. When a connection is supplied, every operation
' forwards con and trans, so callers can group them in one transaction.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Text

Namespace Pap05.Hts.DataAccess2025
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsB08x01HishihaiMeisaiDac
        Inherits DacBase
        Implements IHtsDac

        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB08x01HishihaiMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' 情報取得処理
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' Me. is needed because this local shadows the SelectSQL method; the query text is
            ' rebuilt on every call.
            Dim SelectSQL As String = Me.SelectSQL
            Dim prmArray As ParameterCollection = New ParameterCollection
            prmArray.Add("@JimushoID", JimushoID)
            prmArray.Add("@NaibuID", NaibuID)
            ' With no connection, the overload without one is used; otherwise con and trans are
            ' forwarded as given.
            If con Is Nothing Then
                Return ExecSelect(SelectSQL, prmArray, AddressOf GetHtsB08x01HishihaiMeisai, DataVersion)
            Else
                Return ExecSelect(con, trans, SelectSQL, prmArray, AddressOf GetHtsB08x01HishihaiMeisai, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' テーブルの構造を定義したデータセットを返す
        ''' </summary>
        Private Function GetHtsB08x01HishihaiMeisai() As DataSet
            ' Handed to ExecSelect as a delegate rather than called here; its only table has no
            ' columns and bears the name InsertInfo later looks up.
            Dim ds As DataSet = New DataSet
            ds.Tables.Add("M_HtsB08x01HishihaiMeisai")
            Return ds
        End Function

        ''' <summary>
        ''' 新規登録
        ''' </summary>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            ' Stamps the audit columns on the caller's own rows before inserting, so the caller's
            ' DataSet is changed. UserID defaults to an empty string and Now is read once per row.
            ' A DataSet without this table makes the lookup return Nothing and the loop throw.
            For Each dr As DataRow In ds.Tables("M_HtsB08x01HishihaiMeisai").Rows
                dr.Item("LastUpdateUserID") = UserID
                dr.Item("LastUpdateTime") = Now
            Next

            ' The first name picks the DataTable inside ds; the name with %NENDO% is the target
            ' table handed to the base class.
            If con Is Nothing Then
                Return ExecInsert(ds, "M_HtsB08x01HishihaiMeisai", "M_HtsB08x01HishihaiMeisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB08x01HishihaiMeisai", "M_HtsB08x01HishihaiMeisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 登録済のレコードを全て削除
        ''' </summary>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim prmArray As New ParameterCollection
            Dim sql As String = ""

            ' Deletes every detail row of the record, whatever its MeisaiID; the trailing spaces
            ' keep the joined fragments apart.
            sql &= "DELETE FROM M_HtsB08x01HishihaiMeisai%NENDO% "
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

            ' Names only: this collection just shapes the query text, and SelectInfo supplies the
            ' values under the same names.
            prmArray.Add("@JimushoID")
            prmArray.Add("@NaibuID")

            sql.Append(GetSelectSQL(New HtsB08x01HishihaiMeisaiData, prmArray, "M_HtsB08x01HishihaiMeisai"))
            sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return sql.ToString
        End Function

    End Class
End Namespace
