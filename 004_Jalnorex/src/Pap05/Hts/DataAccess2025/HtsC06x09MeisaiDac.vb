' Reads, inserts and deletes M_HtsC06x09Meisai rows for one JimushoID and NaibuID pair, using the
' table name as is. SelectInfo runs the statement from SelectSQL and fills a plain DataSet
' produced by GetHtsC06x09Meisai. InsertInfo stamps the audit columns on the caller's rows and
' lets DacBase insert the whole table. DeleteInfo runs hand-written SQL for the key pair. With con
' set, each operation runs on the caller's connection and transaction.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")> Public Class HtsC06x09MeisaiDac : Inherits DacBase : Implements IHtsDac

#Region " プロパティー "
    ''' <summary>
    ''' IHtsDac identifier matching the typed HtsC06x09MeisaiData that SelectSQL takes its columns
    ''' from.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x09MeisaiData"
        End Get
    End Property
#End Region

#Region " 照会処理 "

    ''' <summary>
    ''' 照会処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [SelectInfo](ByVal JimushoID As String, _
                                 ByVal NaibuID As Integer, _
                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0 _
                               ) As DataSet Implements IHtsDac.SelectInfo

        '照会SQL生成
        Dim SelectSQLValue As String = [SelectSQL]()

        'パラメータ変数初期化
        Dim [Parameter] As New DacBase.ParameterCollection
        ' These names must match the ones SelectSQL registers for the key columns.
        [Parameter].Add("@JimushoID", JimushoID)
        [Parameter].Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' Results go into the plain DataSet from GetHtsC06x09Meisai, not into the typed class
            ' named by TypeDataSetId.
            Return MyBase.ExecSelect(SelectSQLValue, [Parameter], AddressOf GetHtsC06x09Meisai, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, SelectSQLValue, [Parameter], AddressOf GetHtsC06x09Meisai, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' スキーマー取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetHtsC06x09Meisai() As System.Data.DataSet
        ' Created new on each call; its single table has no columns when created.
        Dim Ds As New DataSet
        Ds.Tables.Add("M_HtsC06x09Meisai")
        Return Ds
    End Function
#End Region

#Region " 登録処理 "

    ''' <summary>
    ''' 新規登録処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [InsertInfo](ByVal ds As DataSet, _
                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0, _
                                 Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        'データセット中にあるユーザー情報を変更する
        For Each dr As DataRow In ds.Tables("M_HtsC06x09Meisai").Rows
            ' Writes into the caller's rows, so the DataSet keeps these values after the call; the
            ' default UserID stores an empty string.
            dr("LastUpdateUserID") = UserID
            dr("LastUpdateTime") = Now
        Next dr

        If con Is Nothing Then
            ' Passes the source table and a target name with %NENDO% still in it; unlike
            ' HtsC06x09Dac, no x-suffix rewrite is applied here.
            Return ExecInsert(ds, "M_HtsC06x09Meisai", "M_HtsC06x09Meisai%NENDO%", DataVersion)
        Else
            Return ExecInsert(ds, "M_HtsC06x09Meisai", "M_HtsC06x09Meisai%NENDO%", con, trans, DataVersion)
        End If
    End Function

#End Region

#Region " 削除処理 "

    ''' <summary>
    ''' 削除メソッド
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [DeleteInfo](ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0 _
                               ) As Integer Implements IHtsDac.DeleteInfo

        'パラメータ変数
        Dim Parameter As New DacBase.ParameterCollection

        '削除SQL生成
        Dim strSQL As String = ""

        ' Targets the same %NENDO% table name that InsertInfo passes to ExecInsert.
        strSQL &= "DELETE FROM M_HtsC06x09Meisai%NENDO% "
        strSQL &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        'パラメータ変数初期化
        Parameter.Add("@JimushoID", JimushoID)
        ' Removes every detail row for the key pair, whatever its JigyoYoshikiKbn or MeisaiID, and
        ' returns the count ExecDelete reports.
        Parameter.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(strSQL, Parameter, DataVersion)
        Else
            Return ExecDelete(con, trans, strSQL, Parameter, DataVersion)
        End If

    End Function
#End Region

#Region " 照会のSQL文を取得処理 "

    ''' <summary>
    ''' 照会のSQL文を取得処理
    ''' </summary>
    ''' <returns>SQL文</returns>
    ''' <remarks></remarks>
    Public Function [SelectSQL]() As String Implements IHtsDac.SelectSQL
        Dim strSQL As New System.Text.StringBuilder
        Dim Parameter As New DacBase.ParameterCollection
        Parameter.Add("@JimushoID")
        Parameter.Add("@NaibuID")

        ' Key names only; SelectInfo binds the values under the same names.
        strSQL.Append(MyBase.GetSelectSQL(New Data2025.HtsC06x09MeisaiData, Parameter, "M_HtsC06x09Meisai"))

        '主キーでの絞込み(ソート）を行う
        strSQL.Append("ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID")

        ' Sorts by the two keys, then JigyoYoshikiKbn, then MeisaiID, so rows sharing a
        ' JigyoYoshikiKbn come together in MeisaiID order.
        Return strSQL.ToString

    End Function

#End Region

End Class
End Namespace
