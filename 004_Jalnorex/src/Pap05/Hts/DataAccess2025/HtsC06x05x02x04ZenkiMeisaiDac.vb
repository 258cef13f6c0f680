' Reads, inserts and deletes the detail lines for one JimushoID/NaibuID pair, using an in-memory
' table named M_HtsC06x05x02x04ZenkiMeisai and the database table of the same name followed by
' %NENDO%. InsertInfo writes the UserID and the current time into each of the caller's rows, then
' passes the whole table to the base ExecInsert with both table names. SelectInfo loads rows
' through the base ExecSelect into the DataSet built by GetHtsC06x05x02x04ZenkiMeisai, and
' DeleteInfo removes all lines for the key.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' ＨtsC06x05x02x04ZenkiMeisaiData のＤＡクラス
''' </summary>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x02x04ZenkiMeisaiDac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>
    ''' データセットID取得
    ''' </summary>
    ''' <value>データセットID</value>
    ''' <returns>データセットID</returns>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x05x02x04ZenkiMeisaiData"
        End Get
    End Property

    ''' <summary>
    ''' キー条件に一致するデータを取得します
    ''' </summary>
    ''' <returns>検索結果のデータセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String _
                             , ByVal NaibuID As Integer _
                             , Optional ByVal con As SqlConnection = Nothing _
                             , Optional ByVal trans As SqlTransaction = Nothing _
                             , Optional ByVal DataVersion As Integer = 0 _
                             ) As DataSet Implements IHtsDac.SelectInfo

        Dim SQL As String = SelectSQL()
        Dim Params As New DacBase.ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' The delegate lets the base class create the DataSet with the table name that
            ' InsertInfo later expects.
            Return ExecSelect(SQL, Params, AddressOf GetHtsC06x05x02x04ZenkiMeisai, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, Params, AddressOf GetHtsC06x05x02x04ZenkiMeisai, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' The table name here must match the one InsertInfo reads, or the insert loop finds Nothing.
    ''' </summary>
    Private Function GetHtsC06x05x02x04ZenkiMeisai() As DataSet
        Dim ds As New DataSet
        ds.Tables.Add("M_HtsC06x05x02x04ZenkiMeisai")
        Return ds
    End Function

    ''' <summary>
    ''' データセットの内容をデータベースに保存する
    ''' </summary>
    ''' <param name="ds">保存対象のデータが格納されたデータセット</param>
    ''' <returns>更新件数</returns>
    Public Function InsertInfo(ByVal ds As DataSet _
                             , Optional ByVal con As SqlConnection = Nothing _
                             , Optional ByVal trans As SqlTransaction = Nothing _
                             , Optional ByVal DataVersion As Integer = 0 _
                             , Optional ByVal UserID As String = "" _
                             ) As Integer Implements IHtsDac.InsertInfo

        ' Changes the caller's rows in place, so ds keeps the stamped values afterwards; a missing
        ' table makes the loop throw.
        For Each dr As DataRow In ds.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows
            dr("LastUpdateUserID") = UserID
            ' Now is read per row, so LastUpdateTime can differ slightly between rows of one call.
            dr("LastUpdateTime") = Now
        Next

        If con Is Nothing Then
            ' The DataSet table name comes first and the database table name second; the insert
            ' columns are chosen by the base method.
            Return ExecInsert(ds, "M_HtsC06x05x02x04ZenkiMeisai", "M_HtsC06x05x02x04ZenkiMeisai%NENDO%", DataVersion)
        Else
            Return ExecInsert(ds, "M_HtsC06x05x02x04ZenkiMeisai", "M_HtsC06x05x02x04ZenkiMeisai%NENDO%", con, trans, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' キー条件に一致するデータを削除します
    ''' </summary>
    ''' <returns>削除件数</returns>
    Public Function DeleteInfo(ByVal JimushoID As String _
                             , ByVal NaibuID As Integer _
                             , Optional ByVal con As SqlConnection = Nothing _
                             , Optional ByVal trans As SqlTransaction = Nothing _
                             , Optional ByVal DataVersion As Integer = 0 _
                             ) As Integer Implements IHtsDac.DeleteInfo

        Dim Params As New DacBase.ParameterCollection
        Dim SQL As String = ""
        ' Deletes all detail lines for the key pair regardless of MeisaiID.
        SQL = SQL & "DELETE FROM M_HtsC06x05x02x04ZenkiMeisai%NENDO% "
        SQL = SQL & "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' Passing con and trans lets this delete share a transaction with a later InsertInfo.
            Return ExecDelete(SQL, Params, DataVersion)
        Else
            Return ExecDelete(con, trans, SQL, Params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' キー条件に一致するデータを取得するSQLを生成します
    ''' </summary>
    ''' <returns>データ取得のためのselect文</returns>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

        Dim SQL As String = ""
        SQL = SQL & "SELECT JimushoID, NaibuID, "
        SQL = SQL & "MeisaiID, KogaishaName, KogaishaAddress, HakkoKabu, HoyuJikoKabu, KansetsuHoyuKabu, MochikabuRate, HoyuKabuChoboGaku, KashitsukeGaku, ShasaiGaku, "
        SQL = SQL & "KashitukeShasaiGaku, RowVersion, LastUpdateUserID, LastUpdateTime "
        SQL = SQL & "FROM  M_HtsC06x05x02x04ZenkiMeisai%NENDO% "
        ' No ORDER BY is appended, unlike the ToukiMeisai select, so this statement does not fix
        ' the row order.
        SQL = SQL & "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        Return SQL

    End Function

End Class
End Namespace
