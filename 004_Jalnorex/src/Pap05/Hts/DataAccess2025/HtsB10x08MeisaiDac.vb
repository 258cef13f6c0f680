' Reads, inserts and deletes the M_HtsB10x08Meisai detail rows of one JimushoID and NaibuID
' record. It uses the same table name for the in-memory DataTable and the database table, with no
' x suffix. The typed HtsB10x08MeisaiData returned by GetHtsMeisaiDs serves as the ExecSelect
' skeleton and as the column source for GetSelectSQL, so both stay in step. InsertInfo stamps
' audit columns and hands the whole DataSet to the base insert, and DeleteInfo clears the record.
' Each call forwards con and trans when a connection is given.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Text

Namespace Pap05.Hts.DataAccess2025
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsB10x08MeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Serves as both the DataTable name in ds and, with %NENDO% appended, the database table
        ''' name.
        ''' </summary>
        Const TableName As String = "M_HtsB10x08Meisai"

        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB10x08MeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' 情報取得処理
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' Me. calls the method that the same-named local hides.
            Dim SelectSQL As String = Me.SelectSQL
            Dim prmArray As ParameterCollection = New ParameterCollection
            prmArray.Add("@JimushoID", JimushoID)
            prmArray.Add("@NaibuID", NaibuID)
            ' The connectionless overload is used only when con is Nothing.
            If con Is Nothing Then
                Return ExecSelect(SelectSQL, prmArray, AddressOf GetHtsMeisaiDs, DataVersion)
            Else
                Return ExecSelect(con, trans, SelectSQL, prmArray, AddressOf GetHtsMeisaiDs, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' テーブルの構造を定義したデータセットを返す
        ''' </summary>
        Private Function GetHtsMeisaiDs() As DataSet
            ' A new typed instance per call, so no schema is shared between selects.
            Return New HtsB10x08MeisaiData()
        End Function

        ''' <summary>
        ''' 新規登録
        ''' </summary>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            ' Writes UserID and the current time into each of the caller's rows in place. A ds
            ' without this table makes the loop throw on Nothing.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                dr.Item("LastUpdateUserID") = UserID
                dr.Item("LastUpdateTime") = Now
            Next

            ' Inserts go to M_HtsB10x08Meisai%NENDO%, taking rows from the DataTable named
            ' TableName.
            If con Is Nothing Then
                Return ExecInsert(ds, TableName, "M_HtsB10x08Meisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, TableName, "M_HtsB10x08Meisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 登録済のレコードを全て削除
        ''' </summary>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            ' For example, this expands to DELETE FROM M_HtsB10x08Meisai%NENDO% WHERE ... and
            ' removes every detail row of the record.
            Dim sql As String = String.Format("DELETE FROM {0}%NENDO% WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ", TableName)
            Dim prmArray As ParameterCollection = New ParameterCollection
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

            ' Names only: SelectInfo binds the values under the same names.
            prmArray.Add("@JimushoID")
            prmArray.Add("@NaibuID")

            sql.Append(GetSelectSQL(GetHtsMeisaiDs, prmArray, TableName))
            ' MeisaiID last keeps the detail rows of one record in a fixed order.
            sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return sql.ToString
        End Function

    End Class
End Namespace
