' Reads, inserts, deletes and updates rows of M_CmmKomonsakiEigyoSeiseki for one JimushoID and
' NaibuID pair, with Kisu as a further key. SelectSQL and InsertInfo take their SQL from the
' DacBase generators GetSelectSQL and GetInsertSQL. They then replace the %NENDO% suffix after the
' table name with the plain table name. InsertInfo derives its parameter names from GetColumnInfos
' and fills each one from the row column of the same name without the @. UpdateInfoForTransfer is
' not part of IHtsDac and changes five columns plus the audit user on rows that already match all
' three keys.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' 顧問先営業成績マスタデータアクセスクラス
    ''' </summary>
    <ClassVersionAttribute("11.3.0")> _
    Public Class CmmKomonsakiEigyoSeisekiDac
        Inherits DacBase
        Implements IHtsDac

#Region " インターフェース定義 "

        ''' <summary>DataSet定義体のファイル名称(拡張子なし)を設定します。</summary>
        ''' <value>DataSet定義体のファイル名称(拡張子なし)</value>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "CmmKomonsakiEigyoSeisekiData"
            End Get
        End Property

        ''' <summary>
        ''' データ取得
        ''' </summary>
        ''' <param name="JimushoID">JimushoID</param>
        '''  <param name="NaibuID">NaibuID</param>
        ''' <param name="con">SQL Connection</param>
        ''' <param name="trans">SQL Transaction</param>
        ''' <param name="DataVersion">Data Version</param>
        ''' <returns>DataSet</returns>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = SelectSQL()
            Dim Param As New DacBase.ParameterCollection
            Param.Add("@JimushoID", JimushoID)
            ' Both placeholders used in the generated WHERE text are bound here with real values;
            ' SelectSQL itself only supplies the names.
            Param.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                Return ExecSelect(sql, Param, AddressOf GetCmmKomonsakiEigyoSeiseki, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, Param, AddressOf GetCmmKomonsakiEigyoSeiseki, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 顧問先営業成績マスタDataSet作成
        ''' </summary>
        ''' <returns>DataSet:顧問先営業成績マスタDataSet</returns>
        Private Function GetCmmKomonsakiEigyoSeiseki() As DataSet
            Dim ds As New DataSet
            Dim dt As DataTable
            ' The result DataSet gets one table named M_CmmKomonsakiEigyoSeiseki with no columns
            ' defined here; InsertInfo and UpdateInfoForTransfer read rows under this same name.
            dt = ds.Tables.Add("M_CmmKomonsakiEigyoSeiseki")
            Return ds
        End Function

        ''' <summary>
        ''' データ登録
        ''' </summary>
        ''' <param name="ds">DataSet</param>
        '''<param name="con">SQL Connection</param>
        ''' <param name="trans">SQL Transaction</param>
        ''' <param name="DataVersion">Data Version</param>
        ''' <returns>Insertされた件数</returns>
        Public Function InsertInfo(ByVal ds As DataSet, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim Param As New DacBase.ParameterCollection
            ' The INSERT text is generated from ds and the table name rather than written out; the
            ' next statement strips the %NENDO% suffix that may follow the table name in it.
            Dim SQL As String = Me.GetInsertSQL(ds, "M_CmmKomonsakiEigyoSeiseki")
            Dim columnInfos As ArrayList
            ' Only the exact text M_CmmKomonsakiEigyoSeiseki%NENDO% is replaced; any other
            ' spelling of the placeholder would reach the database as it stands.
            SQL = (SQL.Replace("M_CmmKomonsakiEigyoSeiseki%NENDO%", "M_CmmKomonsakiEigyoSeiseki"))
            ' Each entry is used as a parameter name with a leading @, for example @Kisu, which
            ' the loop below maps to the row column Kisu.
            columnInfos = GetColumnInfos(ds, False, "M_CmmKomonsakiEigyoSeiseki")
            For Each key As String In columnInfos
                ' The comparison is made case-insensitive through ToUpper: @LastUpdateTime becomes
                ' @LASTUPDATETIME, is skipped, and so gets no parameter at all.
                If (key.ToUpper() <> "@LASTUPDATETIME") Then
                    Param.Add(key)
                End If
            Next
            ' Sums the ExecInsert results over all rows; a table without rows returns 0 and sends
            ' nothing.
            Dim cntRow As Integer = 0
            For Each row As DataRow In ds.Tables("M_CmmKomonsakiEigyoSeiseki").Rows
                For Each key As String In columnInfos
                    ' Also case-insensitive; the UserID argument replaces whatever the row holds,
                    ' so all rows of one call get the same user.
                    If (key.ToUpper() = "@LASTUPDATEUSERID") Then
                        Param.Items(key).Value = UserID
                    ElseIf (key.ToUpper() = "@LASTUPDATETIME") Then
                        '最終更新日
                        'sql生成時nowで代替されるため処理を行わない
                    Else
                        ' Replace removes every @ in the key, so @Kisu reads row("Kisu"); a key
                        ' whose column is missing from the table makes the indexer throw
                        ' ArgumentException.
                        Param.Items(key).Value = row(key.Replace("@", ""))
                    End If
                Next

                ' The same SQL text and parameter collection are reused for every row; only the
                ' values change between executions.
                If (con Is Nothing) Then
                    cntRow += ExecInsert(SQL, Param, DataVersion)
                Else
                    cntRow += ExecInsert(con, trans, SQL, Param, DataVersion)
                End If
            Next
            Return cntRow
        End Function

        ''' <summary>
        ''' データ削除
        ''' </summary>
        ''' <param name="JimushoID">JimushoID</param>
        '''  <param name="NaibuID">NaibuID</param>
        ''' <param name="con">SQL Connection</param>
        ''' <param name="trans">SQL Transaction</param>
        ''' <param name="DataVersion">Data Version</param>
        ''' <returns>Deleteされた件数</returns>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim Param As New DacBase.ParameterCollection
            Dim sql As String = ""
            sql &= "DELETE FROM M_CmmKomonsakiEigyoSeiseki "
            ' Same key condition as the generated select, so a delete followed by InsertInfo
            ' replaces the whole set for the pair.
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            Param.Add("@JimushoID", JimushoID)
            Param.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                Return ExecDelete(sql, Param, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, Param, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' データ更新(資料データ連動用)
        ''' </summary>
        ''' <param name="ds">ds</param>
        ''' <param name="con">con</param>
        ''' <param name="trans">trans</param>
        ''' <param name="DataVersion">dataVersion</param>
        ''' <param name="UserID">ユーザID</param>
        ''' <returns>更新件数</returns>
        Public Function UpdateInfoForTransfer(ByVal ds As DataSet, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "") As Integer
            Dim Param As New DacBase.ParameterCollection
            ' Only the columns named in SET are changed, so every other column of a matching row
            ' keeps its stored value.
            Dim sql As New System.Text.StringBuilder
            sql.Append("UPDATE M_CmmKomonsakiEigyoSeiseki ")
            sql.Append("SET ")
            sql.Append("KazeiShotoku = @KazeiShotoku, ")
            sql.Append("HojinzeiShotokuzei = @HojinzeiShotokuzei, ")
            sql.Append("Jigyozei = @Jigyozei, ")
            sql.Append("Juminzei = @Juminzei, ")
            sql.Append("KurikoshiKessonkin = @KurikoshiKessonkin, ")
            sql.Append("LastUpdateUserID = @LastUpdateUserID, ")
            ' getdate() takes the time from the database server, unlike the inserts that send
            ' DateTime.Now from the client; that is why no @LastUpdateTime parameter is declared.
            sql.Append("LastUpdateTime = getdate() ")
            sql.Append("WHERE JimushoID = @JimushoID ")
            sql.Append("AND NaibuID = @NaibuID ")
            ' A ds row whose JimushoID, NaibuID and Kisu match nothing in the table changes
            ' nothing, and no insert is attempted for it.
            sql.Append("AND Kisu = @Kisu ")

            ' Declared once without values; the loop overwrites each value for every row before
            ' executing.
            Param.Add("@JimushoID")
            Param.Add("@NaibuID")
            Param.Add("@Kisu")
            Param.Add("@KazeiShotoku")
            Param.Add("@HojinzeiShotokuzei")
            Param.Add("@Jigyozei")
            Param.Add("@Juminzei")
            Param.Add("@KurikoshiKessonkin")
            Param.Add("@LastUpdateUserID")

            ' Sums whatever ExecUpdate returns for each row; an empty table returns 0.
            Dim cntRow As Integer = 0
            ' The rows must carry the three key columns and the five updated columns, or the row
            ' indexer throws ArgumentException.
            For Each row As DataRow In ds.Tables("M_CmmKomonsakiEigyoSeiseki").Rows
                Param.Items("@JimushoID").Value = row("JimushoID")
                Param.Items("@NaibuID").Value = row("NaibuID")
                Param.Items("@Kisu").Value = row("Kisu")
                Param.Items("@KazeiShotoku").Value = row("KazeiShotoku")
                Param.Items("@HojinzeiShotokuzei").Value = row("HojinzeiShotokuzei")
                Param.Items("@Jigyozei").Value = row("Jigyozei")
                Param.Items("@Juminzei").Value = row("Juminzei")
                Param.Items("@KurikoshiKessonkin").Value = row("KurikoshiKessonkin")
                ' The user comes from the argument, not the row, so the row needs no
                ' LastUpdateUserID column here.
                Param.Items("@LastUpdateUserID").Value = UserID
                If (con Is Nothing) Then
                    ' sql.ToString() yields the same text on every pass; the choice between helper
                    ' overloads follows con as in the other methods.
                    cntRow += ExecUpdate(sql.ToString(), Param, DataVersion)
                Else
                    cntRow += ExecUpdate(con, trans, sql.ToString(), Param, DataVersion)
                End If
            Next
            Return cntRow
        End Function

        ''' <summary>
        ''' データ取得用Select文作成
        ''' </summary>
        ''' <returns>データ取得用Select文</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            'SQL文の生成
            Dim sql As New System.Text.StringBuilder
            'コマンドパラメータ設定
            Dim Param As New DacBase.ParameterCollection
            ' This collection only carries the parameter names into GetSelectSQL; SelectInfo binds
            ' the actual values under the same names in its own collection.
            Param.Add("@JimushoID")
            Param.Add("@NaibuID")

            'Select文
            sql.Append(GetSelectSQL(New CmmKomonsakiEigyoSeisekiData, Param, _
                                    "M_CmmKomonsakiEigyoSeiseki"))
            ' ORDER BY is appended straight after the generated text, which therefore has to end
            ' where a clause can follow; rows come back ordered by Kisu within the key pair.
            sql.Append("ORDER BY JimushoID, NaibuID, Kisu ")
            ' StringBuilder.Replace changes the builder in place and returns it, so the assignment
            ' keeps the same object holding the final text.
            sql = (sql.Replace("M_CmmKomonsakiEigyoSeiseki%NENDO%", "M_CmmKomonsakiEigyoSeiseki"))
            Return sql.ToString()
        End Function

#End Region

    End Class
End Namespace
