' Reads, inserts and deletes M_HtsSaigaiEkikin rows for one JimushoID and NaibuID through DacBase,
' and implements IHtsDac so it can join a batch select or a caller's transaction. SelectSQL
' derives the SELECT text from the typed HtsSaigaiEkikinData dataset, which GetStrongTypeDataSet
' also supplies as the fill target of ExecSelect. Each public method picks the standalone Exec
' overload when con is Nothing and the connection-and-transaction overload otherwise.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient
Imports System.Text
Namespace Pap05.Hts.DataAccess2025
Public Class HtsSaigaiEkikinDac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>
    ''' This name is used for the table inside the typed dataset and as the base of the database
    ''' table name; the insert appends the %NENDO% token to it.
    ''' </summary>
    Private Const TableName As String = "M_HtsSaigaiEkikin"

#Region "IHtsDac_IF"
    Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsSaigaiEkikinData"
        End Get
    End Property


    Public Function SelectInfo(jimushoID As String, naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

        Dim sql As String = SelectSQL()

        ' パラメタ
        Dim param As New DacBase.ParameterCollection()
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)

        If con Is Nothing Then
            Return ExecSelect(sql, param, AddressOf GetStrongTypeDataSet, dataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, AddressOf GetStrongTypeDataSet, dataVersion)
        End If
    End Function


    ''' <summary>
    ''' A new typed dataset is made on each call; it serves as the ExecSelect target and as the
    ''' column source for SelectSQL.
    ''' </summary>
    Private Function GetStrongTypeDataSet() As DataSet
        Dim ds As New HtsSaigaiEkikinData
        Return ds
    End Function

    Public Function InsertInfo(ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0, Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo
        ' Every row gets userId and the current local time, so the dataset must hold a table named
        ' TableName.
        For Each row As DataRow In ds.Tables(TableName).Rows
            '最終更新者ID (テーブル共通カラム引数設定)
            row.Item("LastUpdateUserID") = userId
            '最終更新日時 (テーブル共通カラム引数設定)
            row.Item("LastUpdateTime") = Now()
        Next

        If con Is Nothing Then
            Return ExecInsert(ds, TableName, "M_HtsSaigaiEkikin%NENDO%", dataVersion)
        Else
            Return ExecInsert(ds, TableName, "M_HtsSaigaiEkikin%NENDO%", con, trans, dataVersion)
        End If

    End Function

    Public Function DeleteInfo(jimushoID As String, naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        ' パラメータコレクション作成
        Dim param As New DacBase.ParameterCollection
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)

        ' GetDeleteSQL receives the same collection that ExecDelete binds, so the parameter names
        ' in the text and the bound values match.
        Dim sql As String = MyBase.GetDeleteSQL(TableName, param)
        If con Is Nothing Then
            Return ExecDelete(sql, param, dataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, dataVersion)
        End If
    End Function
#End Region

    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim sql As New StringBuilder(2000)

        ' パラメータ
        Dim param As New DacBase.ParameterCollection
        ' Only names are added here; SelectInfo or a batch select's shared parameters supply the
        ' values.
        param.Add("@JimushoID")
        param.Add("@NaibuID")

        sql.Append(GetSelectSQL(GetStrongTypeDataSet(), param, TableName))

        ' Rows come back ordered by JimushoID and then NaibuID; the appended text relies on the
        ' generated SELECT ending in whitespace.
        sql.Append("ORDER BY JimushoID, NaibuID")

        Return sql.ToString
    End Function

End Class
End Namespace
