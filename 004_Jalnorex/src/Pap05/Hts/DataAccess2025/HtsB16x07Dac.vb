' Reads, inserts and deletes the rows of one JimushoID/NaibuID pair in a table whose SQL name
' carries the %NENDO% token, using the DacBase execution helpers. Each public method picks one of
' two helper overloads: when con is Nothing it calls the form without a connection, and otherwise
' it passes con and trans on, so several calls can share one transaction. SelectInfo takes its
' text from SelectSQL and passes GetHtsB16x07x to ExecSelect to build the result DataSet. That
' DataSet's table is named M_HtsB16x07, the same name InsertInfo reads its rows from.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB16x07Dac
        Inherits Framework.DataAccess.DacBase
        Implements IHtsDac
        ''' <summary>
        ''' Constant identifier of the DataSet type for this class, the same on every call.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB16x07Data"
            End Get
        End Property
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As System.Int32, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo

            Dim Sql As String = SelectSQL()

            '条件設定
            Dim parameters = New DacBase.ParameterCollection()
            ' These names must match the @ markers in SelectSQL's WHERE clause; NaibuID is bound
            ' as an Int32.
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            ' trans is forwarded only on the connection branch, so a transaction passed without a
            ' connection is not used.
            If con Is Nothing Then
                Return Me.ExecSelect(Sql, parameters, AddressOf GetHtsB16x07x, DataVersion)
            Else
                Return Me.ExecSelect(con, trans, Sql, parameters, AddressOf GetHtsB16x07x, DataVersion)
            End If
        End Function
        ''' <summary>
        ''' Passed by delegate to ExecSelect; it returns a new untyped DataSet holding one table
        ''' with no columns defined here, named M_HtsB16x07 rather than the SQL name
        ''' M_HtsB16x07x%NENDO%.
        ''' </summary>
        Private Function GetHtsB16x07x() As System.Data.DataSet
            Dim DS As New System.Data.DataSet()
            '必要なテーブルアダプタを設定
            DS.Tables.Add("M_HtsB16x07")
            Return DS
        End Function

        ''' <summary>
        ''' 登録処理を実施します。
        ''' </summary>
        ''' <param name="ds">登録対象が格納されたDataSet</param>
        ''' <param name="con">コネクション（使用する場合のみ）</param>
        ''' <param name="trans">トランザクション（使用する場合のみ）</param>
        ''' <param name="UserId">操作ユーザーID.記録する場合のみ</param>
        ''' <returns>処理件数</returns>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            '条件設定
            Dim parameters = New DacBase.ParameterCollection()
            ' Declared once without values and reused for every row; each loop pass overwrites all
            ' five values before the insert runs.
            parameters.Add("@JimushoID")
            parameters.Add("@NaibuID")
            parameters.Add("@TokiShutokuGakuTotal")
            parameters.Add("@LastUpdateUserID")
            parameters.Add("@LastUpdateTime")

            '登録クエリ発行
            Dim Sql As String = "" _
            & "INSERT INTO M_HtsB16x07x%NENDO% " _
            & "   ( JimushoID, NaibuID, " _
            & "TokiShutokuGakuTotal, LastUpdateUserID, LastUpdateTime) " _
            & "VALUES    ( @JimushoID, @NaibuID, " _
            & "@TokiShutokuGakuTotal, @LastUpdateUserID, @LastUpdateTime) "

            'データセットの行数分, ループする
            Dim Count As Integer = 0


            ' The DataSet must contain a table named M_HtsB16x07, otherwise the indexer returns
            ' Nothing and .Rows throws; an empty table inserts nothing and returns 0. Each row
            ' supplies only three columns, and RowVersion is not inserted.
            For Each dr As DataRow In ds.Tables("M_HtsB16x07").Rows

                'パラメタへ値を設定する
                parameters("@JimushoID").Value = dr("JimushoID")
                parameters("@NaibuID").Value = dr("NaibuID")
                parameters("@TokiShutokuGakuTotal").Value = dr("TokiShutokuGakuTotal")
                ' The user comes from the argument, not from the row, so the default empty string
                ' is stored when no UserId is given.
                parameters("@LastUpdateUserID").Value = UserId
                ' Read once per row, so rows inserted in the same call can get slightly different
                ' times.
                parameters("@LastUpdateTime").Value = System.DateTime.Now

                'クエリ発行
                If con Is Nothing Then
                    ' Adds up whatever each helper call returns; for example, three rows that each
                    ' report 1 give a total of 3.
                    Count = Count + Me.ExecInsert(Sql, parameters, DataVersion)
                Else
                    Count = Count + Me.ExecInsert(con, trans, Sql, parameters, DataVersion)
                End If
            Next

            Return Count
        End Function

        ''' <summary>
        ''' 削除処理を実施します。
        ''' </summary>
        ''' <param name="JimushoID">BIND用KEY</param>
        ''' <param name="NaibuID">BIND用KEY</param>
        ''' <param name="con">コネクション（使用する場合のみ）</param>
        ''' <param name="trans">トランザクション（使用する場合のみ）</param>
        ''' <returns>処理件数</returns>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As System.Int32, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            '条件設定
            Dim parameters = New DacBase.ParameterCollection()
            ' Deletes every row with this key pair, however many there are, and returns the
            ' helper's count.
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            '削除クエリ発行
            Dim Sql As String = "" _
                   & "DELETE FROM M_HtsB16x07x%NENDO% " _
                   & "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "


            'クエリを発行し、結果を返却する
            If con Is Nothing Then
                Return Me.ExecDelete(Sql, parameters, DataVersion)
            Else
                Return Me.ExecDelete(con, trans, Sql, parameters, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' SELECT用SQLを取得します。
        ''' </summary>
        ''' <returns>SELECT SQL</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            '取得クエリ発行
            Return "" _
                & "SELECT JimushoID, NaibuID, " _
                & "TokiShutokuGakuTotal, RowVersion, LastUpdateUserID, LastUpdateTime " _
                & "FROM  M_HtsB16x07x%NENDO% " _
                & "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) " _
                & "ORDER BY JimushoID, NaibuID"
        End Function
    End Class
End Namespace
