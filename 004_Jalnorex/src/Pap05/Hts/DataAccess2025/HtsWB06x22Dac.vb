' Reads, inserts and deletes M_HtsWB06x22 rows for one JimushoID and NaibuID pair through DacBase,
' using the typed HtsWB06x22Data set. DataTableName names the table inside the data set and
' DBTableName the database table. CorrectionTableName maps generated text onto DBTableName for
' both select and delete, so those reach the same table InsertInfo writes. SelectInfo runs
' SelectSQL's text with the two keys bound. With con Nothing the connectionless base overloads
' run; otherwise the caller's connection and transaction are used.
Imports Jalnorex.Pap05.Framework.DataAccess
Namespace Pap05.Hts.DataAccess2025
Public Class HtsWB06x22Dac
    Inherits DacBase
    Implements IHtsDac

    Private Const DataTableName As String = "M_HtsWB06x22"
    ''' <summary>
    ''' The x before %NENDO% is what separates this from the M_HtsWB06x22%NENDO% text that
    ''' CorrectionTableName searches for.
    ''' </summary>
    Private Const DBTableName As String = "M_HtsWB06x22x%NENDO%"

    ''' <summary>
    ''' 強い型のデータセットIDを取得します。
    ''' </summary>
    ''' <returns>String　強い型のデータセットID</returns>
    ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsWB06x22Data"
        End Get
    End Property
    Private Function GetStrongTypeDataSet() As System.Data.DataSet
        Return New Jalnorex.Pap05.Hts.Data2025.HtsWB06x22Data
    End Function
    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
        ' SelectSQL has already applied CorrectionTableName, so this second pass finds no unmapped
        ' name and leaves the text as it is.
        Dim sql As String = CorrectionTableName(SelectSQL())
        Dim paramList As New DacBase.ParameterCollection
        paramList.Add("@JimushoID", jimushoID)
        paramList.Add("@NaibuID", naibuID)

        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, paramList, AddressOf GetStrongTypeDataSet, dataVersion)

        Else
            Return MyBase.ExecSelect(con, trans, sql, paramList, AddressOf GetStrongTypeDataSet, dataVersion)

        End If
    End Function

    Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0, Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo

        ' The time is captured once, so every row in the batch receives an identical
        ' LastUpdateTime.
        Dim l_SysDateTime As DateTime = DateTime.Now
        ' If ds holds no table named DataTableName, Tables returns Nothing and reading Rows throws
        ' before any insert runs.
        For Each row As DataRow In ds.Tables(DataTableName).Rows
            row("LastUpdateUserID") = userId
            row("LastUpdateTime") = l_SysDateTime
        Next

        If con Is Nothing Then
            Return MyBase.ExecInsert(ds, DataTableName, DBTableName, dataVersion)
        Else
            Return MyBase.ExecInsert(ds, DataTableName, DBTableName, con, trans, dataVersion)
        End If
    End Function
    Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        'パラメータ作成
        Dim paramList As New DacBase.ParameterCollection

        'パラメータ追加
        paramList.Add("@JimushoID", jimushoID)
        paramList.Add("@NaibuID", naibuID)

        ' The delete text is mapped to DBTableName before it runs, so it targets the table that
        ' InsertInfo fills.
        Dim strSql As String = CorrectionTableName(MyBase.GetDeleteSQL(DataTableName, paramList))

        If con Is Nothing Then
            Return MyBase.ExecDelete(strSql, paramList, dataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSql, paramList, dataVersion)
        End If

    End Function
    ''' <summary>
    ''' Parameters carry names only; SelectInfo must bind values under exactly these names. No ORDER
    ''' BY is appended here, unlike the other Dac classes in this folder.
    ''' </summary>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim strSql As New System.Text.StringBuilder(2000)
        Dim paramList As New DacBase.ParameterCollection
        paramList.Add("@JimushoID")
        paramList.Add("@NaibuID")
        strSql.Append(CorrectionTableName(MyBase.GetSelectSQL(GetStrongTypeDataSet, paramList, DataTableName)))

        Return strSql.ToString()
    End Function
    ''' <summary>
    ''' This is a plain substring replace, so M_HtsWB06x22%NENDO% becomes M_HtsWB06x22x%NENDO%. Text
    ''' already in the x form is untouched because the x breaks the match.
    ''' </summary>
    Private Function CorrectionTableName(ByVal sql As String) As String
        Return sql.Replace("M_HtsWB06x22%NENDO%", DBTableName)
    End Function
End Class
End Namespace
