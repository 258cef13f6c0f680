' Reads, inserts and deletes the rows of one HTS table keyed by a JimushoID and NaibuID pair,
' using the SQL builders and executors inherited from DacBase. SelectInfo binds the two key values
' into the text that SelectSQL builds, so the parameter names in both places must stay identical.
' Every statement built here has its table token rewritten from M_HtsB06x02%NENDO% to
' M_HtsB06x02x%NENDO% before it runs. Each public operation runs without a caller connection when
' con is Nothing, or on the caller's con and trans otherwise.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' ＨＴＳ－Ｂ０６ｘ０２のDAｸﾗｽ
    ''' </summary>
    <ClassVersion("11.4.0")> _
    Public Class HtsB06x02Dac
        Inherits DacBase
        Implements IHtsDac

#Region "定数定義"

        ' 使用テーブル
        Private Const TableName As String = "M_HtsB06x02"

#End Region

        ''' <summary>
        ''' このDacが保持するDataSet名称をHmsDlClassVersion.xmlへのキーを取得します。
        ''' </summary>
        ''' <remarks>HmsDlClassVersion.xmlへはDataSet名称をキーにしてバージョン情報を登録します。</remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' The returned name matches the typed DataSet class HtsB06x02Data that
                ' GetHtsB06x02Set creates.
                Return "HtsB06x02Data"
            End Get
        End Property

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２を検索します。
        ''' </summary>
        ''' <param name="jimushoID">事務所ID</param>
        ''' <param name="naibuID">内部ID</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="dataVersion">データのVersion</param>
        ''' <returns>検索されたDataSet</returns>
        Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer _
                , Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal dataVersion As Integer = 0) _
                As DataSet Implements IHtsDac.SelectInfo

            ' The values bound here are looked up by name in the text from SelectSQL, so both
            ' lists must use the same two names.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID", jimushoID)
            pc.Add("@NaibuID", naibuID)

            Dim selsql As String = SelectSQL()

            ' Only con decides which overload runs; a trans passed while con is Nothing is not
            ' used.
            If con Is Nothing Then
                ' AddressOf GetHtsB06x02Set gives ExecSelect the factory that supplies the typed
                ' DataSet for the result.
                Return ExecSelect(selsql, pc, AddressOf GetHtsB06x02Set, dataVersion)
            Else
                Return ExecSelect(con, trans, selsql, pc, AddressOf GetHtsB06x02Set, dataVersion)
            End If

        End Function
        ''' <summary>
        ''' Creates an empty HtsB06x02Data and makes its M_HtsB06x02 table case-sensitive, so string
        ''' filters, sorts and unique-key checks on that table treat "a" and "A" as different
        ''' values.
        ''' </summary>
        Private Function GetHtsB06x02Set() As DataSet
            Dim ds As New HtsB06x02Data
            ds.M_HtsB06x02.CaseSensitive = True
            Return ds
        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２を追加します。
        ''' </summary>
        ''' <param name="ds">追加するDataSet</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="dataVersion">データのVersion</param>
        Public Function InsertInfo(ByVal ds As DataSet _
                , Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal dataVersion As Integer = 0, Optional ByVal userId As String = "") _
                As Integer Implements IHtsDac.InsertInfo
            Dim pc As New DacBase.ParameterCollection

            ' The Replace only takes effect if the generated text contains M_HtsB06x02%NENDO%
            ' exactly, and it leaves the %NENDO% token itself in place.
            Dim insSql As String = GetInsertSQL(ds, TableName)
            insSql = insSql.Replace("M_HtsB06x02%NENDO%", "M_HtsB06x02x%NENDO%")

            ' One parameter set is built from the column list and reused for every row;
            ' LastUpdateTime, matched without regard to case, gets no parameter at all.
            Dim cols As ArrayList = GetColumnInfos(ds, False, TableName)
            For Each col As String In cols
                If col.ToUpper = "@LASTUPDATETIME" Then
                    Continue For
                End If
                pc.Add(col)
            Next

            ' Rows are inserted one statement at a time and iCount sums what each ExecInsert
            ' returns; a table with no rows gives 0.
            Dim iCount As Integer = 0
            For Each dr As DataRow In ds.Tables(TableName).Rows
                For Each col As String In cols
                    ' LastUpdateUserID is always taken from userId, an empty string by default,
                    ' and never from the row.
                    If col.ToUpper = "@LASTUPDATEUSERID" Then
                        pc(col).Value = userId
                    ElseIf col.ToUpper = "@LASTUPDATETIME" Then
                        Continue For
                    Else
                        ' Other values come from the row column named like the parameter without
                        ' "@", so @NaibuID reads dr("NaibuID").
                        pc(col).Value = dr(col.Replace("@", ""))
                    End If
                Next

                ' Each row's insert uses the same con and trans when they are given.
                If con Is Nothing Then
                    iCount += ExecInsert(insSql, pc, dataVersion)
                Else
                    iCount += ExecInsert(con, trans, insSql, pc, dataVersion)
                End If
            Next

            Return iCount

        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２を削除します。
        ''' </summary>
        ''' <param name="jimushoID">事務所ID</param>
        ''' <param name="naibuID">内部ID</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="dataVersion">データのVersion</param>
        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer _
                , Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal dataVersion As Integer = 0) _
                As Integer Implements IHtsDac.DeleteInfo

            ' The two keys and their values go to GetDeleteSQL, and ExecDelete binds them; its
            ' result is returned unchanged.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID", jimushoID)
            pc.Add("@NaibuID", naibuID)

            Dim delsql As String = GetDeleteSQL(TableName, pc)
            ' The same token rewrite as in SelectSQL and InsertInfo, so the delete is aimed at the
            ' same x-suffixed table.
            delsql = delsql.Replace("M_HtsB06x02%NENDO%", "M_HtsB06x02x%NENDO%")
            If con Is Nothing Then
                Return ExecDelete(delsql, pc, dataVersion)
            Else
                Return ExecDelete(con, trans, delsql, pc, dataVersion)
            End If

        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２検索SQLを取得します。
        ''' </summary>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' Only names are added here, without values; SelectInfo supplies the values when the
            ' query runs.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID")
            pc.Add("@NaibuID")

            ' GetSelectSQL gets a new, empty HtsB06x02Data instead of caller data, so the text
            ' depends only on the typed DataSet, the key names and TableName.
            Dim selSql As String = GetSelectSQL(New HtsB06x02Data, pc, TableName)
            ' The rewrite happens inside this public method, so any other caller of SelectSQL also
            ' gets the x-suffixed table name.
            selSql = selSql.Replace("M_HtsB06x02%NENDO%", "M_HtsB06x02x%NENDO%")
            Return selSql

        End Function
    End Class
End Namespace
