' Keeps a per-office list of assemblies to check in M_CmmCommonVersionCheckList, with reading and
' deleting limited to one JimushoID. SelectInfo binds @JimushoID into the filtered query from
' SelectSQL. It hands ExecSelect a builder for a DataSet containing an empty table of that name,
' the same name InsertInfo looks up when writing. InsertInfo takes JimushoID from each row instead
' of from an argument, so DeleteInfo for an office removes only the rows whose JimushoID matches
' it. Each method runs on the caller's connection and transaction when one is passed, and
' otherwise through the overload that takes no connection.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports System.Data
Imports System.Data.SqlClient
Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' [Dac]共通契約先毎バージョンチェック対象一覧
    ''' </summary>
    <ClassVersion("11.3.0")> _
    Public Class CmmCommonVersionCheckListDac
        Inherits DacBase
        Implements IHtsDac

#Region " プロパティ "

        ''' <summary>
        ''' データセットＩＤ◇型付けデータセットの種類を識別する
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "CmmCommonVersionCheckListData"
            End Get
        End Property

#End Region

#Region " 選択 "

        ''' <summary>
        ''' 該当するデータを選択する
        ''' </summary>
        ''' <returns>選択結果のデータセット</returns>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Optional con As SqlConnection = Nothing, ByVal Optional trans As SqlTransaction = Nothing, ByVal Optional DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = Me.SelectSQL()
            Dim params As New ParameterCollection
            ' The two-argument Add binds the value at once, and SelectSQL's WHERE clause relies on
            ' this @JimushoID.
            params.Add("@JimushoID", JimushoID)
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf Me.GetCmmCommonVersionCheckList, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, params, AddressOf Me.GetCmmCommonVersionCheckList, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 自動生成されたデータセットを渡すことでプロパティ設定を可能にする
        ''' </summary>
        ''' <returns>デフォルトのデータセット</returns>
        Private Function GetCmmCommonVersionCheckList() As DataSet
            Dim ds As New DataSet
            ds.Tables.Add("M_CmmCommonVersionCheckList")
            Return ds
        End Function

#End Region

#Region " 挿入 "

        ''' <summary>
        ''' 新しいデータを挿入する
        ''' </summary>
        ''' <param name="ds">対象データセット</param>
        ''' <returns>正常の場合は０以上</returns>
        Public Function InsertInfo(ByVal ds As DataSet, ByVal Optional con As SqlConnection = Nothing, ByVal Optional trans As SqlTransaction = Nothing, ByVal Optional DataVersion As Integer = 0, ByVal Optional UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim params As New ParameterCollection
            Dim sql As String = ""
            sql += "INSERT INTO M_CmmCommonVersionCheckList "
            sql += "   ( JimushoID, SubSystemID, "
            sql += "TargetAssemblyFileName, TargetAssemblyDisplayName, SortNumber, LastUpdateUserID, LastUpdateTime) "
            sql += "VALUES    ( @JimushoID, @SubSystemID, "
            sql += "@TargetAssemblyFileName, @TargetAssemblyDisplayName, @SortNumber, @LastUpdateUserID, @LastUpdateTime) "
            ' These names are only registered here. Their values are set row by row in the loop
            ' below, and each name must match a placeholder in the VALUES list above.
            params.Add("@JimushoID")
            params.Add("@SubSystemID")
            params.Add("@TargetAssemblyFileName")
            params.Add("@TargetAssemblyDisplayName")
            params.Add("@SortNumber")
            params.Add("@LastUpdateUserID")
            params.Add("@LastUpdateTime")
            Dim count As Integer = 0
            ' There is one ExecInsert per row, and the results are summed: two rows each reporting
            ' 1 return 2, and an empty table returns 0. The DataSet must hold a table named
            ' M_CmmCommonVersionCheckList with all five source columns, or the lookups below fail.
            For Each dr As DataRow In ds.Tables("M_CmmCommonVersionCheckList").Rows
                params("@JimushoID").Value = dr("JimushoID")
                params("@SubSystemID").Value = dr("SubSystemID")
                params("@TargetAssemblyFileName").Value = dr("TargetAssemblyFileName")
                params("@TargetAssemblyDisplayName").Value = dr("TargetAssemblyDisplayName")
                params("@SortNumber").Value = dr("SortNumber")
                ' The audit columns come from the UserID argument and from the clock, which is
                ' read for each row, not from the DataRow.
                params("@LastUpdateUserID").Value = UserID
                params("@LastUpdateTime").Value = Now
                If con Is Nothing Then
                    count += ExecInsert(sql, params, DataVersion)
                Else
                    count += ExecInsert(con, trans, sql, params, DataVersion)
                End If
            Next
            Return count
        End Function

#End Region

#Region " 削除 "

        ''' <summary>
        ''' データを削除する
        ''' </summary>
        ''' <returns>正常の場合は０以上</returns>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Optional con As SqlConnection = Nothing, ByVal Optional trans As SqlTransaction = Nothing, ByVal Optional DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim params As New ParameterCollection
            Dim sql As String = ""
            sql += "DELETE FROM M_CmmCommonVersionCheckList "
            ' Only rows with the given JimushoID go; other offices' rows stay. A delete followed
            ' by an insert of that JimushoID's rows therefore replaces just that office's list.
            sql += "WHERE (JimushoID = @JimushoID)"
            params.Add("@JimushoID", JimushoID)
            If con Is Nothing Then
                Return ExecDelete(sql, params, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, params, DataVersion)
            End If
        End Function

#End Region

#Region " SQL "

        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sql As String = ""
            sql += "SELECT JimushoID, SubSystemID, "
            sql += "TargetAssemblyFileName, TargetAssemblyDisplayName, SortNumber, RowVersion, LastUpdateUserID, LastUpdateTime "
            sql += "FROM  M_CmmCommonVersionCheckList "
            sql += "WHERE (JimushoID = @JimushoID)"
            ' The sort runs by JimushoID, then SubSystemID, then TargetAssemblyFileName.
            ' SortNumber is returned but plays no part in the order.
            sql += "ORDER BY JimushoID, SubSystemID, TargetAssemblyFileName "
            Return sql
        End Function

#End Region

    End Class
End Namespace
