' Reads, inserts and deletes the rows of one HTS table keyed by a JimushoID and NaibuID pair,
' through the helpers inherited from DacBase. SelectSQL builds the query text and SelectInfo binds
' the two key values into it, so the parameter names in both places must match. Every statement
' built here has M_HtsB06x03%NENDO% rewritten to M_HtsB06x03x%NENDO% before it runs. InsertInfo
' runs one INSERT per row. When con is Nothing each operation runs without a caller connection;
' otherwise it uses the caller's con and trans.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' ＨＴＳ－Ｂ０６ｘ０３のDAｸﾗｽ
    ''' </summary>
    <ClassVersion("11.3.0")> _
    Public Class HtsB06x03Dac
        Inherits DacBase
        Implements IHtsDac

#Region "定数定義"

        ' 使用テーブル
        Private Const TableName As String = "M_HtsB06x03"

#End Region

        ''' <summary>
        ''' このDacが保持するDataSet名称をHmsDlClassVersion.xmlへのキーを取得します。
        ''' </summary>
        ''' <remarks>HmsDlClassVersion.xmlへはDataSet名称をキーにしてバージョン情報を登録します。</remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Matches the typed DataSet class HtsB06x03Data that GetHtsB06x03xSet creates.
                Return "HtsB06x03Data"
            End Get
        End Property

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０３を検索します。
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

            ' These values are bound by name into the SelectSQL text, so both places must use the
            ' same two names.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID", JimushoID)
            pc.Add("@NaibuID", NaibuID)

            Dim selsql As String = SelectSQL()

            ' Only con selects the overload; a trans without a con has no effect.
            If con Is Nothing Then
                ' GetHtsB06x03xSet is passed as the factory for the typed DataSet that receives
                ' the result.
                Return ExecSelect(selsql, pc, AddressOf GetHtsB06x03xSet, DataVersion)
            Else
                Return ExecSelect(con, trans, selsql, pc, AddressOf GetHtsB06x03xSet, DataVersion)
            End If

        End Function
        ''' <summary>
        ''' Creates an empty HtsB06x03Data and makes its M_HtsB06x03 table case-sensitive, so "a"
        ''' and "A" differ in that table's filters, sorts and unique-key checks.
        ''' </summary>
        Private Function GetHtsB06x03xSet() As DataSet
            Dim ds As New HtsB06x03Data
            ds.M_HtsB06x03.CaseSensitive = True
            Return ds
        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０３を追加します。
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

            ' Replace only changes the text if it contains M_HtsB06x03%NENDO% exactly, and leaves
            ' %NENDO% itself in place.
            Dim insSql As String = GetInsertSQL(ds, TableName)
            insSql = insSql.Replace("M_HtsB06x03%NENDO%", "M_HtsB06x03x%NENDO%")

            ' A single parameter set is built from the column list and refilled for each row;
            ' LastUpdateTime, matched in any letter case, is not given a parameter.
            Dim cols As ArrayList = GetColumnInfos(ds, False, TableName)
            For Each col As String In cols
                If col.ToUpper = "@LASTUPDATETIME" Then
                    Continue For
                End If
                pc.Add(col)
            Next

            ' Each row is inserted by its own statement and iCount totals the ExecInsert results;
            ' an empty table returns 0.
            Dim iCount As Integer = 0
            For Each dr As DataRow In ds.Tables(TableName).Rows
                For Each col As String In cols
                    ' LastUpdateUserID is set from UserId, empty by default, never from the row.
                    If col.ToUpper = "@LASTUPDATEUSERID" Then
                        pc(col).Value = UserId
                    ElseIf col.ToUpper = "@LASTUPDATETIME" Then
                        Continue For
                    Else
                        ' The value comes from the row column named like the parameter without
                        ' "@", so @NaibuID reads dr("NaibuID").
                        pc(col).Value = dr(col.Replace("@", ""))
                    End If
                Next

                ' Each row's insert uses the same con and trans when a connection is given.
                If con Is Nothing Then
                    iCount += ExecInsert(insSql, pc, DataVersion)
                Else
                    iCount += ExecInsert(con, trans, insSql, pc, DataVersion)
                End If
            Next

            Return iCount

        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０３を削除します。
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

            ' Both keys and their values are passed to GetDeleteSQL and bound by ExecDelete, whose
            ' count is returned as is.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID", JimushoID)
            pc.Add("@NaibuID", NaibuID)

            Dim delsql As String = GetDeleteSQL(TableName, pc)
            ' Same token rewrite as in SelectSQL and InsertInfo, so the delete targets the same
            ' x-suffixed table.
            delsql = delsql.Replace("M_HtsB06x03%NENDO%", "M_HtsB06x03x%NENDO%")

            If con Is Nothing Then
                Return ExecDelete(delsql, pc, DataVersion)
            Else
                Return ExecDelete(con, trans, delsql, pc, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０３検索SQLを取得します。
        ''' </summary>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' Only the names are added; SelectInfo supplies the values at run time.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID")
            pc.Add("@NaibuID")

            ' GetSelectSQL is given a new, empty HtsB06x03Data, so the text depends only on the
            ' typed DataSet, the key names and TableName.
            Dim selSql As String = GetSelectSQL(New HtsB06x03Data, pc, TableName)
            ' Because the rewrite happens in this public method, any caller of SelectSQL gets the
            ' x-suffixed name.
            selSql = selSql.Replace("M_HtsB06x03%NENDO%", "M_HtsB06x03x%NENDO%")

            Return selSql

        End Function
    End Class
End Namespace
