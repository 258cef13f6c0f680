' Reads, inserts and deletes the rows of one HTS table keyed by JimushoID and NaibuID, using
' DacBase's SQL builders and executors. SelectInfo binds the two keys into the text SelectSQL
' builds, so the parameter names in both must agree. Every statement built here has
' M_HtsB06x02x02%NENDO% rewritten to M_HtsB06x02x02x%NENDO% before it runs. InsertInfo sends one
' INSERT per row, reusing a single parameter set. Each public operation runs without a caller
' connection when con is Nothing, or on the caller's con and trans otherwise.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' ＨＴＳ－Ｂ０６ｘ０２ｘ０２のDAｸﾗｽ
    ''' </summary>
    <ClassVersion("11.3.0")> _
    Public Class HtsB06x02x02Dac
        Inherits DacBase
        Implements IHtsDac

#Region "定数定義"

        ' 使用テーブル
        Private Const TableName As String = "M_HtsB06x02x02"

#End Region

        ''' <summary>
        ''' このDacが保持するDataSet名称をHmsDlClassVersion.xmlへのキーを取得します。
        ''' </summary>
        ''' <remarks>HmsDlClassVersion.xmlへはDataSet名称をキーにしてバージョン情報を登録します。</remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Equals the name of the typed DataSet class HtsB06x02x02Data that
                ' GetHtsB06x02x02Set creates.
                Return "HtsB06x02x02Data"
            End Get
        End Property

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２ｘ０２を検索します。
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="DataVersion">データのVersion</param>
        ''' <returns>検索されたDataSet</returns>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                , Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal DataVersion As Integer = 0) _
                As DataSet Implements IHtsDac.SelectInfo

            ' These values are matched by name to the parameters in the SelectSQL text, so the two
            ' lists must use the same names.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID", JimushoID)
            pc.Add("@NaibuID", NaibuID)

            Dim selsql As String = SelectSQL()

            ' con alone picks the overload; a trans passed with con set to Nothing is not used.
            If con Is Nothing Then
                ' GetHtsB06x02x02Set is handed over as the factory for the typed DataSet that
                ' holds the result.
                Return ExecSelect(selsql, pc, AddressOf GetHtsB06x02x02Set, DataVersion)
            Else
                Return ExecSelect(con, trans, selsql, pc, AddressOf GetHtsB06x02x02Set, DataVersion)
            End If

        End Function
        ''' <summary>
        ''' Builds an empty HtsB06x02x02Data and sets its M_HtsB06x02x02 table to case-sensitive, so
        ''' filters, sorts and unique-key checks on it distinguish upper and lower case.
        ''' </summary>
        Private Function GetHtsB06x02x02Set() As DataSet
            Dim ds As New HtsB06x02x02Data
            ds.M_HtsB06x02x02.CaseSensitive = True
            Return ds
        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２ｘ０２を追加します。
        ''' </summary>
        ''' <param name="ds">追加するDataSet</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="DataVersion">データのVersion</param>
        Public Function InsertInfo(ByVal ds As DataSet _
                , Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") _
                As Integer Implements IHtsDac.InsertInfo

            Dim pc As New DacBase.ParameterCollection

            ' The Replace changes the text only if it contains M_HtsB06x02x02%NENDO% exactly, and
            ' keeps the %NENDO% token as it is.
            Dim insSql As String = GetInsertSQL(ds, TableName)
            insSql = insSql.Replace("M_HtsB06x02x02%NENDO%", "M_HtsB06x02x02x%NENDO%")

            ' The parameter set is built once from this column list and refilled for each row;
            ' LastUpdateTime, matched in any letter case, is left out.
            Dim cols As ArrayList = GetColumnInfos(ds, False, TableName)
            For Each col As String In cols
                If col.ToUpper = "@LASTUPDATETIME" Then
                    Continue For
                End If
                pc.Add(col)
            Next

            ' One INSERT runs per row and iCount adds up the ExecInsert results; with no rows the
            ' result is 0.
            Dim iCount As Integer = 0
            For Each dr As DataRow In ds.Tables(TableName).Rows
                For Each col As String In cols
                    ' LastUpdateUserID always comes from UserId, an empty string if not given, and
                    ' not from the row.
                    If col.ToUpper = "@LASTUPDATEUSERID" Then
                        pc(col).Value = UserId
                    ElseIf col.ToUpper = "@LASTUPDATETIME" Then
                        Continue For
                    Else
                        ' Every other value is read from the row column named like the parameter
                        ' minus "@", e.g. @JimushoID reads dr("JimushoID").
                        pc(col).Value = dr(col.Replace("@", ""))
                    End If
                Next

                ' With a caller connection, every row's insert runs on that same con and trans.
                If con Is Nothing Then
                    iCount += ExecInsert(insSql, pc, DataVersion)
                Else
                    iCount += ExecInsert(con, trans, insSql, pc, DataVersion)
                End If
            Next

            Return iCount

        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２ｘ０２を削除します。
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="DataVersion">データのVersion</param>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                , Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal DataVersion As Integer = 0) _
                As Integer Implements IHtsDac.DeleteInfo

            ' GetDeleteSQL receives both keys with their values, and ExecDelete binds them; its
            ' count is returned unchanged.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID", JimushoID)
            pc.Add("@NaibuID", NaibuID)

            Dim delsql As String = GetDeleteSQL(TableName, pc)
            ' Same rewrite as in SelectSQL and InsertInfo, so the delete is aimed at the same
            ' x-suffixed table.
            delsql = delsql.Replace("M_HtsB06x02x02%NENDO%", "M_HtsB06x02x02x%NENDO%")

            If con Is Nothing Then
                Return ExecDelete(delsql, pc, DataVersion)
            Else
                Return ExecDelete(con, trans, delsql, pc, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２ｘ０２検索SQLを取得します。
        ''' </summary>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' Names only; SelectInfo attaches the values when it runs the query.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID")
            pc.Add("@NaibuID")

            ' A new, empty HtsB06x02x02Data goes to GetSelectSQL, so the text depends only on the
            ' typed DataSet, these names and TableName.
            Dim selSql As String = GetSelectSQL(New HtsB06x02x02Data, pc, TableName)
            ' The rewrite is inside this public method, so every caller of SelectSQL gets the
            ' x-suffixed table name.
            selSql = selSql.Replace("M_HtsB06x02x02%NENDO%", "M_HtsB06x02x02x%NENDO%")

            Return selSql

        End Function
    End Class
End Namespace
