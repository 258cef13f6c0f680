' Reads, inserts and deletes the M_HtsC07x02Sono2Meisai rows of one JimushoID and NaibuID pair
' through the IHtsDac members on DacBase. SelectInfo runs the SQL from SelectSQL, ordered by
' JimushoID, NaibuID and MeisaiID, into a typed DataSet from the private factory. InsertInfo
' writes the audit columns into each row of the caller's table, then sends the whole DataSet to
' DacBase with the target M_HtsC07x02Sono2Meisai%NENDO%. The table name is not rewritten anywhere.
' Each method calls the DacBase overload with con and trans only when con is given.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>Da層(Table)：M_HtsC07x02Sono2Meisai</summary>
    <ClassVersion("11.4.0")> _
    Public Class HtsC07x02Sono2MeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Used to find the DataTable in the DataSet and as the table name for the SQL generators.
        ''' </summary>
        Private Const TableName As String = "M_HtsC07x02Sono2Meisai"

        ''' <summary>データセットID取得</summary>
        ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Same as the name of the typed DataSet class that GetHtsC07x02Sono2MeisaiSet
                ' creates.
                Return "HtsC07x02Sono2MeisaiData"
            End Get
        End Property

        ''' <summary>表計算用リスト</summary>
        ''' <param name="DataVersion">DBのMDIE</param>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            ' Keys follow the names SelectSQL hands to GetSelectSQL; both must be renamed
            ' together.
            Dim prms As New ParameterCollection
            prms.Add("@JimushoID", JimushoID)
            prms.Add("@NaibuID", NaibuID)
            Dim sql As String = SelectSQL()
            If con Is Nothing Then
                Return MyBase.ExecSelect(sql, prms, AddressOf GetHtsC07x02Sono2MeisaiSet, DataVersion)
            Else
                Return MyBase.ExecSelect(con, trans, sql, prms, AddressOf GetHtsC07x02Sono2MeisaiSet, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' データセットを返す補助関数        
        ''' </summary>
        ''' <remarks>
        ''' 拡張プロパティをつけるためのもの
        ''' </remarks>
        Private Function GetHtsC07x02Sono2MeisaiSet() As DataSet
            ' Each call gives a new DataSet. CaseSensitive set to True makes comparisons on string
            ' columns inside it case-aware.
            Dim ds As New HtsC07x02Sono2MeisaiData
            ds.M_HtsC07x02Sono2Meisai.CaseSensitive = True '空白の↔なしを区別するため（SQLServerはデフォルトでは大文字小文字の区別をしない）
            Return ds
        End Function

        ''' <summary>登録処理</summary>
        ''' <param name="ds">登録情報</param>
        ''' <param name="DataVersion">DBのMDIE</param>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            ' Stamps are written into the caller's own rows, which keep them afterwards. Without
            ' the audit columns, the indexer throws.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                dr("LastUpdateUserID") = UserId
                ' Now is evaluated for every row, so times from one call can differ slightly.
                dr("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' Hands over the DataSet, TableName and the %NENDO% target in one call and returns
                ' the resulting count as is.
                Return MyBase.ExecInsert(ds, TableName, "M_HtsC07x02Sono2Meisai%NENDO%", DataVersion)
            Else
                Return MyBase.ExecInsert(ds, TableName, "M_HtsC07x02Sono2Meisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>削除処理</summary>
        ''' <param name="DataVersion">DBのMDIE</param>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim prms As New ParameterCollection
            prms.Add("@JimushoID", JimushoID)
            prms.Add("@NaibuID", NaibuID)
            ' Deletes all rows having both key values; the result is the count from ExecDelete.
            Dim Sql As String = GetDeleteSQL(TableName, prms)
            If con Is Nothing Then
                Return MyBase.ExecDelete(Sql, prms, DataVersion)
            Else
                Return MyBase.ExecDelete(con, trans, Sql, prms, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' データ取得用SQL文（条件・取得項目はDACによって異なります）
        ''' </summary>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            'パラメータ用意
            Dim prms As New ParameterCollection
            ' The parameters have no values and only name the keys for GetSelectSQL; SelectInfo
            ' fills them in.
            prms.Add("@JimushoID")
            prms.Add("@NaibuID")
            '基本となるSQL文を生成する
            Dim strSQL As String = GetSelectSQL(New HtsC07x02Sono2MeisaiData, prms, TableName)
            'ORDER BY
            strSQL += " ORDER BY JimushoID, NaibuID, MeisaiID"
            ' The ORDER BY text is concatenated after a space, so the SQL from GetSelectSQL must
            ' be able to end with it.
            Return strSQL
        End Function

    End Class
End Namespace
