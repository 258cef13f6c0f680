' Reads, inserts and deletes rows of M_HtsC06x06ShunyuMeisai for one JimushoID and NaibuID pair,
' leaving SQL text generation and execution to DacBase. SelectInfo takes its statement from
' SelectSQL and hands ExecSelect a delegate to GetStrongTypeDataSet, so results land in the typed
' HtsC06x06ShunyuMeisaiData. Each of the three data operations runs on a connection the base
' overload handles when con is Nothing. When con is given, it runs on the caller's connection and
' transaction, so several DAC calls can share one transaction.
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
Public Class HtsC06x06ShunyuMeisaiDac
    Inherits DacBase
    Implements IHtsDac

#Region " 定義 "

    'テーブル名
    Private Const TableName As String = "M_HtsC06x06ShunyuMeisai"

#End Region

#Region " プロパティー "

    ''' <summary>
    ''' Identifier exposed through IHtsDac; it matches the typed DataSet class that
    ''' GetStrongTypeDataSet creates.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x06ShunyuMeisaiData"
        End Get
    End Property

#End Region

#Region " データーセットスキーマ取得メソッド "

    ''' <summary>
    ''' Schema factory passed as a delegate to ExecSelect and also used by SelectSQL for its column
    ''' list; each call creates a new instance.
    ''' </summary>
    Private Function GetStrongTypeDataSet() As DataSet
        Return New Data2025.HtsC06x06ShunyuMeisaiData
    End Function

#End Region

#Region " 照会メソッド "

    ''' <summary>
    ''' データセットを返す
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                               ) As DataSet Implements IHtsDac.SelectInfo
        '照会SQL生成
        Dim SelectSQLValue As String = SelectSQL()

        'パラメータ変数初期化
        Dim [Parameter] As New DacBase.ParameterCollection
        ' These names must match the ones SelectSQL registers, since that statement is generated
        ' from those names.
        [Parameter].Add("@JimushoID", jimushoID)
        [Parameter].Add("@NaibuID", naibuID)

        ' With no connection the base overload is used; otherwise the query runs on the caller's
        ' connection, and trans is passed through as given, including Nothing.
        If con Is Nothing Then
            Return MyBase.ExecSelect(SelectSQLValue, [Parameter], AddressOf GetStrongTypeDataSet, dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, SelectSQLValue, [Parameter], AddressOf GetStrongTypeDataSet, dataVersion)
        End If

    End Function

#End Region

#Region " 登録メソッド "

    ''' <summary>
    ''' 新規登録します
    ''' </summary>
    ''' <returns>登録レコード数</returns>
    ''' <remarks></remarks>
    Public Function InsertInfo(ByVal ds As DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0, _
                               Optional ByVal userId As String = "" _
                               ) As Integer Implements IHtsDac.InsertInfo

        'データセット中にあるユーザー情報を変更する
        For Each dr As DataRow In ds.Tables(TableName).Rows
            ' Overwrites the audit columns on every row of the caller's DataSet, so the caller
            ' sees these values after the call; with the default userId the column gets an empty
            ' string. If the table is missing, ds.Tables(TableName) is Nothing and the loop
            ' throws.
            dr("LastUpdateUserID") = userId
            dr("LastUpdateTime") = Now
        Next dr

        If con Is Nothing Then
            ' Passes the DataSet table name plus the target table name with the %NENDO% token left
            ' in place; the returned count comes straight from ExecInsert.
            Return MyBase.ExecInsert(ds, TableName, TableName & "%NENDO%", dataVersion)
        Else
            Return MyBase.ExecInsert(ds, TableName, TableName & "%NENDO%", con, trans, dataVersion)
        End If

    End Function

#End Region

#Region " 削除メソッド "

    ''' <summary>
    ''' 削除メソッド
    ''' </summary>
    ''' <returns>削除レコード数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                               ) As Integer Implements IHtsDac.DeleteInfo

        'パラメータ変数初期化
        Dim [Parameter] As New DacBase.ParameterCollection
        ' Both key values feed GetDeleteSQL, which builds the statement from this same parameter
        ' collection.
        [Parameter].Add("@JimushoID", jimushoID)
        [Parameter].Add("@NaibuID", naibuID)
        '削除SQL生成
        Dim DeleteSQLValue As String = MyBase.GetDeleteSQL(TableName, [Parameter])

        If con Is Nothing Then
            Return MyBase.ExecDelete(DeleteSQLValue, [Parameter], dataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, DeleteSQLValue, [Parameter], dataVersion)
        End If
    End Function

#End Region

#Region " SQL生成メソッド "

    ''' <summary>
    ''' 照会のSQL文を取得処理
    ''' </summary>
    ''' <returns>SQL文</returns>
    ''' <remarks></remarks>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        ' The 2000-character capacity is only an initial buffer size; longer SQL still grows the
        ' builder.
        Dim strSQL As New System.Text.StringBuilder(2000)
        Dim [Parameter] As New DacBase.ParameterCollection
        ' Names only, without values: they describe the key columns for GetSelectSQL, while
        ' SelectInfo binds the values under the same names.
        [Parameter].Add("@JimushoID")
        [Parameter].Add("@NaibuID")

        ' The generated text is followed directly by the ORDER BY clause, so rows come back sorted
        ' by JimushoID and then NaibuID.
        strSQL.Append(MyBase.GetSelectSQL(GetStrongTypeDataSet(), [Parameter], TableName))
        '主キーでの絞込みを行う
        strSQL.Append("ORDER BY JimushoID, NaibuID")

        Return strSQL.ToString
    End Function

#End Region

End Class
End Namespace
