' Reads, inserts and deletes M_HtsC06x11Meisai rows for one JimushoID and NaibuID pair under the
' plain table name, with no x-suffix rewrite. SelectInfo runs SelectSQL's statement into a typed
' HtsC06x11MeisaiData made case-sensitive. InsertInfo stamps audit columns on the caller's rows
' and hands the whole table to DacBase, and DeleteInfo uses DacBase-generated delete SQL. Passing
' con runs each operation on the caller's connection and transaction.
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
Public Class HtsC06x11MeisaiDac
	Inherits DacBase
	Implements IHtsDac

#Region " 定義 "
    ''' <summary>
    ''' Shared by the schema lookup, insert, delete and select generation, so changing it moves all
    ''' four together.
    ''' </summary>
    Private Const TableName As String = "M_HtsC06x11Meisai"

#End Region

#Region " プロパティー "
    ''' <summary>
    ''' IHtsDac identifier matching the typed set created in GetHtsC06x11MeisaiSet.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x11MeisaiData"
        End Get
    End Property
#End Region

#Region " 照会処理 "

    ''' <summary>
    ''' 照会処理
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
                           ByVal NaibuID As Integer, _
                           Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                           Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                           Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

        'パラメータ変数初期化
        Dim [Parameter] As New DacBase.ParameterCollection
        ' These names must match the ones SelectSQL registers for the key columns.
        [Parameter].Add("@JimushoID", JimushoID)
        [Parameter].Add("@NaibuID", NaibuID)

        '照会SQL生成
        Dim SelectSQLValue As String = SelectSQL()

        If con Is Nothing Then
            Return MyBase.ExecSelect(SelectSQLValue, [Parameter], AddressOf GetHtsC06x11MeisaiSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, SelectSQLValue, [Parameter], AddressOf GetHtsC06x11MeisaiSet, DataVersion)
        End If


    End Function


    ''' <summary>
    ''' スキーマー取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetHtsC06x11MeisaiSet() As DataSet

        Dim Ds As DataSet
        Ds = New Data2025.HtsC06x11MeisaiData
        ' Makes string comparisons within the result table case-sensitive; if the typed set lacks
        ' a table named TableName, this line throws.
        Ds.Tables(TableName).CaseSensitive = True

        Return Ds

    End Function


#End Region

#Region " 登録処理 "

    ''' <summary>
    ''' 新規登録処理
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [InsertInfo](ByVal ds As DataSet, _
                                  Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                  Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                  Optional ByVal DataVersion As Integer = 0, _
                                  Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo


        'データセット中にあるユーザー情報を変更する
        For Each dr As DataRow In ds.Tables(TableName).Rows
            ' Writes into the caller's rows, so they keep these values after the call; the default
            ' UserId stores an empty string, and Now is local clock time.
            dr("LastUpdateUserID") = UserId
            dr("LastUpdateTime") = Now
        Next dr

        If con Is Nothing Then
            ' Passes the plain table name plus %NENDO% as the target; the count returned is
            ' whatever ExecInsert reports.
            Return Me.ExecInsert(ds, TableName, TableName & "%NENDO%", DataVersion)
        Else
            Return Me.ExecInsert(ds, TableName, TableName & "%NENDO%", con, trans, DataVersion)
        End If


    End Function


#End Region

#Region " 削除処理 "

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [DeleteInfo](ByVal JimushoID As String, _
                                  ByVal NaibuID As Integer, _
                                  Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                  Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                  Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

        Dim Parameter As New DacBase.ParameterCollection
        Parameter.Add("@JimushoID", JimushoID)
        Parameter.Add("@NaibuID", NaibuID)
        ' Built from TableName and the two key parameters and used unchanged, so it targets the
        ' same name InsertInfo passes.
        Dim DeleteSQLValue As String = MyBase.GetDeleteSQL(TableName, [Parameter])


        ' Returns the count ExecDelete reports for the key pair.
        If con Is Nothing Then
            Return MyBase.ExecDelete(DeleteSQLValue, [Parameter], DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, DeleteSQLValue, [Parameter], DataVersion)
        End If
    End Function


#End Region

#Region " SQL生成処理 "

    ''' <summary>
    ''' 照会のSQL文を取得処理
    ''' </summary>
    ''' <returns>SQL文</returns>
    ''' <remarks></remarks>
    Public Function [SelectSQL]() As String Implements IHtsDac.SelectSQL
        Dim Parameter As New DacBase.ParameterCollection
        Parameter.Add("@JimushoID")
        Parameter.Add("@NaibuID")

        ' Key names only; SelectInfo supplies their values under the same names.
        Dim SelectSQLValue As String = MyBase.GetSelectSQL(New Data2025.HtsC06x11MeisaiData, [Parameter], TableName)
        ' The leading space separates ORDER BY from the generated text; rows come back by key,
        ' then JigyoYoshikiKbn, then MeisaiID.
        SelectSQLValue = SelectSQLValue & " ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID"

        Return SelectSQLValue
    End Function

#End Region

End Class
End Namespace
