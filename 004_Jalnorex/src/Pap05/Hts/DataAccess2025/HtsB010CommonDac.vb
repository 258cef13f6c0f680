' Reads, inserts, deletes and resets rows for one JimushoID and NaibuID pair, built on DacBase and
' IHtsDac. The SELECT and INSERT statements are produced by DacBase generators, from the
' HtsB010CommonData type and from the DataSet's M_HtsB010Common table. DeleteInfo and
' HtsB010CommonUpdate write their SQL by hand against M_HtsB010Common%NENDO%. SelectInfo and
' InsertInfo share the DataSet table name that GetHtsB010Common creates. Each operation uses the
' caller's connection and transaction when con is given, and the connectionless DacBase overloads
' otherwise.
Imports System.Text
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' HtsB010Commonクラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersionAttribute("11.3.0")>
    Public Class HtsB010CommonDac
        Inherits DacBase
        Implements IHtsDac

#Region "プロパティ（IHtsDac）"
        ''' <summary>
        ''' DataSet型のID
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB010CommonData"
            End Get
        End Property
#End Region

#Region "共通"
        ''' <summary>
        ''' ＳＥＬＥＣＴ
        ''' </summary>
        ''' <param name="JimushoID">抽出パラメータ：XXXXXX</param>
        ''' <param name="NaibuID">抽出パラメータ：99</param>
        ''' <param name="con">接続されているコネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <returns>取得したデータセット</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = SelectSQL()
            Dim pType As New DacBase.ParameterCollection()
            ' The values are bound under the same two names that SelectSQL gave GetSelectSQL, so
            ' the names line up with the placeholders in the generated text.
            pType.Add("@JimushoID", JimushoID)
            pType.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                ' With no connection, the connectionless ExecSelect is used and trans is not
                ' passed on. The delegate supplies the empty DataSet for the helper.
                Return ExecSelect(sql, pType, AddressOf GetHtsB010Common, DataVersion)
            End If
            ' Runs on the caller's connection and transaction, so the read can share a unit of
            ' work with other calls.
            Return ExecSelect(con, trans, sql, pType, AddressOf GetHtsB010Common, DataVersion)
        End Function

        Private Function GetHtsB010Common() As DataSet
            Dim ds As New DataSet()
            ' This is the same table name that InsertInfo later reads rows from.
            ds.Tables.Add("M_HtsB010Common")
            Return ds
        End Function

        ''' <summary>
        ''' INSERT
        ''' </summary>
        ''' <param name="ds">追加対象データセット</param>
        ''' <param name="con">利用するコネクション</param>
        ''' <param name="trans">利用するトランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <returns>追加したレコードの件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ds As DataSet, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0, Optional UserId As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim PType As New DacBase.ParameterCollection
            ' The INSERT text is generated by DacBase from ds and the table name, not written out
            ' here.
            Dim sql As String = GetInsertSQL(ds, "M_HtsB010Common")
            ' GetColumnInfos yields parameter-style names with a leading @, which the comparisons
            ' and the Replace below depend on.
            Dim columns As ArrayList = GetColumnInfos(ds, False, "M_HtsB010Common")
            For Each ColumnName As String In columns
                ' ToUpper makes the match case-insensitive, so LastUpdateTime in any casing gets
                ' no parameter at all.
                If ColumnName.ToUpper = "@LASTUPDATETIME" Then
                    Continue For
                End If
                PType.Add(ColumnName)
            Next

            Dim processCount As Integer = 0
            ' One INSERT runs per row, reusing the parameter objects and overwriting their values.
            ' An empty table returns 0 without any database call.
            For Each aRow As DataRow In ds.Tables("M_HtsB010Common").Rows
                For Each ColumnName As String In columns
                    ' LastUpdateUserID always takes the UserId argument, never the row's own
                    ' value. LastUpdateTime is left untouched.
                    If ColumnName.ToUpper = "@LASTUPDATEUSERID" Then
                        PType(ColumnName).Value = UserId
                    ElseIf ColumnName.ToUpper = "@LASTUPDATETIME" Then
                        'Noop
                    Else
                        ' Every other column is read from the row under its name with each @
                        ' removed. For example, @NaibuID reads aRow("NaibuID").
                        PType(ColumnName).Value = aRow(ColumnName.Replace("@", ""))
                    End If
                Next
                If (con Is Nothing) Then
                    ' The results of all the per-row inserts are added into processCount, and that
                    ' total is returned.
                    processCount += ExecInsert(sql, PType, DataVersion)
                Else
                    processCount += ExecInsert(con, trans, sql, PType, DataVersion)
                End If
            Next
            Return processCount
        End Function

        ''' <summary>
        ''' DELETE
        ''' </summary>
        ''' <param name="JimushoID">削除パラメータ:XXXXXX</param>
        ''' <param name="NaibuID">削除パラメータ:99</param>
        ''' <param name="con">利用するコネクション</param>
        ''' <param name="trans">利用するトランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <returns>削除したレコードの件数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim PType As New DacBase.ParameterCollection
            Dim SQL As String = ""
            ' Removes every row for the JimushoID and NaibuID pair. The %NENDO% token stays in the
            ' table name as written.
            SQL &= "DELETE FROM M_HtsB010Common%NENDO% "
            SQL &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            PType.Add("@JimushoID", JimushoID)
            PType.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                Return ExecDelete(SQL, PType, DataVersion)
            End If
            Return ExecDelete(con, trans, SQL, PType, DataVersion)
        End Function

        'HTS-7851_最終更新日を消し込まないように修正 START
        'HTS-7449_削除処理が残っている START
        Public Function HtsB010CommonUpdate(userContext As UserContextData, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing) As Integer
            ' Clears three Kbn flags to 0 for one JimushoID and NaibuID pair instead of deleting
            ' the row. The key, the user and the version are all taken from userContext.
            Dim JimushoID As String = userContext.JimushoID
            ' userContext.Komonsaki, and userContext.User on the next line, must be set, or
            ' reading them throws NullReferenceException.
            Dim NaibuID As Integer = userContext.Komonsaki.NaibuID
            Dim UserID As String = userContext.User.UserID
            Dim DataVersion As Integer = userContext.SubSystemVersion
            'HTS-7449_削除処理が残っている END

            Dim P As New DacBase.ParameterCollection
            Dim SBSQL As New StringBuilder

            ' The target is the same %NENDO% table name that DeleteInfo uses.
            SBSQL.Append(" UPDATE M_HtsB010Common%NENDO% ")
            'HTS-7851_最終更新日を消し込まないように修正 END
            SBSQL.Append(" SET ")
            SBSQL.Append(" HojinzeiShinkokushoKbn = 0")
            SBSQL.Append(" ,ChihoHojinzeiShinkokushoKbn = 0")
            SBSQL.Append(" ,ChihoHojinzeiKisaiFuyoKbn = 0")
            SBSQL.Append(" ,LastUpdateUserID = @UserID ")
            ' The timestamp comes from the database server's getdate(), not from the client clock.
            SBSQL.Append(" ,LastUpdateTime = getdate() ")
            SBSQL.Append(" WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID)")

            Dim SQL As String = SBSQL.ToString

            ' The three names must match the @ placeholders in the SET and WHERE clauses. Values
            ' are assigned separately below.
            P.Add("@JimushoID")
            P.Add("@NaibuID")
            P.Add("@UserID")
            P("@JimushoID").Value = JimushoID
            P("@NaibuID").Value = NaibuID
            P("@UserID").Value = UserID

            Dim ret As Integer
            If con Is Nothing Then
                ' ExecUpdate's result is returned to the caller as is.
                ret = ExecUpdate(SQL, P, DataVersion)
            Else
                ret = ExecUpdate(con, trans, SQL, P, DataVersion)
            End If

            Return ret

        End Function
#End Region

#Region "SQL定義"
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sb As New StringBuilder
            Dim PType As New DacBase.ParameterCollection
            ' Only names are added here. SelectInfo supplies the values later under the same
            ' names.
            PType.Add("@JimushoID")
            PType.Add("@NaibuID")
            ' GetSelectSQL builds the SELECT from the HtsB010CommonData type and the table name,
            ' with the two parameter names available to it. ORDER BY is then appended directly to
            ' that text.
            sb.Append(GetSelectSQL(New HtsB010CommonData, PType, "M_HtsB010Common"))
            sb.Append("ORDER BY JimushoID, NaibuID")
            Return sb.ToString()
        End Function
#End Region

    End Class
End Namespace
