' Reads, inserts and deletes the M_HtsC07x02 rows of one JimushoID and NaibuID pair through the
' IHtsDac members on DacBase. SelectSQL, InsertInfo and DeleteInfo each take SQL from a DacBase
' generator and then rename the table text M_HtsC07x02%NENDO% to M_HtsC07x02x%NENDO%. All three
' must therefore be edited together, or reads and writes would reach different tables. Each public
' method takes an optional connection and transaction: when con is Nothing it calls the DacBase
' overload without them, otherwise it passes both on.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>Da層(Table)：M_HtsC07x02</summary>
    <ClassVersion("11.4.0")> _
    Public Class HtsC07x02Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Selects the DataTable in the caller's DataSet and is the name the DacBase SQL generators
        ''' start from; their output is renamed afterwards.
        ''' </summary>
        Private Const TableName As String = "M_HtsC07x02"

        ''' <summary>データセットID取得</summary>
        ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Matches the name of the typed DataSet class that GetHtsC07x02xSet creates.
                Return "HtsC07x02Data"
            End Get
        End Property

        ''' <summary>表計算用リスト</summary>
        ''' <param name="DataVersion">DBのMDIE</param>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            ' Values are keyed by the same names SelectSQL puts in its condition, so renaming a
            ' key means renaming it in both places.
            Dim prms As New ParameterCollection
            prms.Add("@JimushoID", JimushoID)
            prms.Add("@NaibuID", NaibuID)
            Dim sql As String = SelectSQL()
            If con Is Nothing Then
                ' The factory goes over as a delegate, not as an instance, so every call of it
                ' yields a fresh typed DataSet.
                Return MyBase.ExecSelect(sql, prms, AddressOf GetHtsC07x02xSet, DataVersion)
            Else
                Return MyBase.ExecSelect(con, trans, sql, prms, AddressOf GetHtsC07x02xSet, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' データセットを返す補助関数        
        ''' </summary>
        ''' <remarks>
        ''' 拡張プロパティをつけるためのもの
        ''' </remarks>
        Private Function GetHtsC07x02xSet() As DataSet
            Dim ds As New HtsC07x02Data
            ' With CaseSensitive on, string comparisons inside this DataTable, such as Select
            ' filters and unique constraints, treat upper and lower case as different.
            ds.M_HtsC07x02.CaseSensitive = True '空白の↔なしを区別するため（SQLServerはデフォルトでは大文字小文字の区別をしない）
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

            Dim prms As New ParameterCollection
            ' One INSERT text is built here and reused for every row. String.Replace matches
            ' exactly and case-sensitively, so M_HtsC07x02%NENDO% becomes M_HtsC07x02x%NENDO%,
            ' while M_HtsC07x02Meisai%NENDO% would stay as it is.
            Dim InsSql As String = MyBase.GetInsertSQL(ds, TableName)
            '*CHANGE START 2025/08/20 -----------------------------------------------------------
            InsSql = InsSql.Replace("M_HtsC07x02%NENDO%", "M_HtsC07x02x%NENDO%")
            '*CHANGE END 2025/08/20 -------------------------------------------------------------

            Dim columnInfos As ArrayList = MyBase.GetColumnInfos(ds, False, TableName)
            ' Column names carry a leading @, as the comparisons below show. Every name except
            ' LastUpdateTime gets one parameter, created once before the row loop.
            For Each dname As String In columnInfos
                'LastUpdateTimeは ExecInsert メソッドの中で登録されるのでここではスルーします
                If (dname.ToUpper <> "@LASTUPDATETIME") Then
                    prms.Add(dname)
                End If
            Next

            ' Sum of the counts from each INSERT; an empty table runs none and returns 0.
            Dim rowCount As Integer = 0
            For Each dr As DataRow In ds.Tables(TableName).Rows
                ' The same parameter objects are refilled on each pass, so a column skipped here
                ' would send the previous row's value.
                For Each colname As String In columnInfos
                    If colname.ToUpper = "@LASTUPDATEUSERID" Then
                        ' The UserId argument overrides whatever the row holds in this column.
                        prms.Item(colname).Value = UserId
                    ElseIf colname.ToUpper = "@LASTUPDATETIME" Then
                        'LastUpdateTimeは ExecInsert メソッドの中で登録されるのでここではスルーします
                    Else
                        ' ToUpper makes the name checks case-insensitive. Replace strips every @,
                        ' so @NaibuID reads column NaibuID. A name with no matching column makes
                        ' the DataRow indexer throw.
                        prms.Item(colname).Value = dr(colname.Replace("@", ""))
                    End If
                Next
                'INSERTを実行し件数を取得
                If con Is Nothing Then
                    rowCount += MyBase.ExecInsert(InsSql, prms, DataVersion)
                Else
                    rowCount += MyBase.ExecInsert(con, trans, InsSql, prms, DataVersion)
                End If
            Next

            Return rowCount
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
            ' Targets every row matching both keys, using the same table rename as the insert and
            ' select so all three reach one table. The count from ExecDelete is returned
            ' unchanged.
            Dim Sql As String = GetDeleteSQL(TableName, prms)
            '*CHANGE START 2025/08/20 -----------------------------------------------------------
            Sql = Sql.Replace("M_HtsC07x02%NENDO%", "M_HtsC07x02x%NENDO%")
            '*CHANGE END 2025/08/20 -------------------------------------------------------------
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
            ' These parameters carry no values; they only give GetSelectSQL the key names. A new,
            ' empty HtsC07x02Data supplies the column list, and the result gets the same table
            ' rename as the insert and delete.
            prms.Add("@JimushoID")
            prms.Add("@NaibuID")
            '基本となるSQL文を生成する
            Dim strSQL As String = GetSelectSQL(New HtsC07x02Data, prms, TableName)
            '*CHANGE START 2025/08/20 -----------------------------------------------------------
            strSQL = strSQL.Replace("M_HtsC07x02%NENDO%", "M_HtsC07x02x%NENDO%")
            '*CHANGE END 2025/08/20 -------------------------------------------------------------
            Return strSQL
        End Function

    End Class
End Namespace
