' Reads, inserts and deletes the detail rows of one HTS table that belong to a JimushoID and
' NaibuID pair, through DacBase's SQL helpers. SelectInfo binds the two keys into the text from
' SelectSQL, which adds a fixed ORDER BY so rows come back in MeisaiID order within each key pair.
' InsertInfo stamps the audit columns on the caller's rows and hands the whole table to DacBase in
' one call, naming M_HtsB06x02GenzanMeisai%NENDO% as the target. Each operation runs without a
' caller connection when con is Nothing, and on the caller's con and trans otherwise.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Text

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' ＨＴＳ－Ｂ０６ｘ０２(減算額の明細）のDAｸﾗｽ
    ''' </summary>
    <ClassVersion("11.4.0")> _
    Public Class HtsB06x02GenzanMeisaiDac
        Inherits DacBase
        Implements IHtsDac

#Region "定数定義"

        ' 使用テーブル
        Private Const TableName As String = "M_HtsB06x02GenzanMeisai"

#End Region

        ''' <summary>
        ''' このDacが保持するDataSet名称をHmsDlClassVersion.xmlへのキーを取得します。
        ''' </summary>
        ''' <remarks>HmsDlClassVersion.xmlへはDataSet名称をキーにしてバージョン情報を登録します。</remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Matches the typed DataSet class HtsB06x02GenzanMeisaiData that
                ' GetHtsB06x02GenzanMeisaiSet builds.
                Return "HtsB06x02GenzanMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２(減算額の明細）を検索します。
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

            ' These names must match the ones SelectSQL adds, since its text refers to them.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID", jimushoID)
            pc.Add("@NaibuID", naibuID)

            Dim selsql As String = SelectSQL()

            ' Only con decides the overload; a trans given without con is not used.
            If con Is Nothing Then
                ' The factory passed by AddressOf supplies the typed, case-sensitive DataSet for
                ' the result.
                Return ExecSelect(selsql, pc, AddressOf GetHtsB06x02GenzanMeisaiSet, dataVersion)
            Else
                Return ExecSelect(con, trans, selsql, pc, AddressOf GetHtsB06x02GenzanMeisaiSet, dataVersion)
            End If

        End Function
        ''' <summary>
        ''' Supplies an empty HtsB06x02GenzanMeisaiData whose detail table compares strings
        ''' case-sensitively in filters, sorts and unique-key checks.
        ''' </summary>
        Private Function GetHtsB06x02GenzanMeisaiSet() As DataSet
            Dim ds As New HtsB06x02GenzanMeisaiData
            ds.M_HtsB06x02GenzanMeisai.CaseSensitive = True
            Return ds
        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２(減算額の明細）を追加します。
        ''' </summary>
        ''' <param name="ds">追加するDataSet</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="dataVersion">データのVersion</param>
        Public Function InsertInfo(ByVal ds As DataSet _
                , Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal dataVersion As Integer = 0, Optional ByVal userId As String = "") _
                As Integer Implements IHtsDac.InsertInfo

            ' The rows belong to the caller's DataSet, so after this loop the caller also sees
            ' LastUpdateUserID set to userId and LastUpdateTime set to the local time read as each
            ' row was visited.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                dr("LastUpdateUserID") = userId
                dr("LastUpdateTime") = Now
            Next

            ' No parameter loop is built here: the stamped DataSet, its table name and the target
            ' table token go to ExecInsert, and its count is returned as is.
            If con Is Nothing Then
                Return ExecInsert(ds, TableName, "M_HtsB06x02GenzanMeisai%NENDO%", dataVersion)
            Else
                Return ExecInsert(ds, TableName, "M_HtsB06x02GenzanMeisai%NENDO%", con, trans, dataVersion)
            End If

        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２(減算額の明細）を削除します。
        ''' </summary>
        ''' <param name="jimushoID">事務所ID</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="dataVersion">データのVersion</param>
        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer _
                , Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal dataVersion As Integer = 0) _
                As Integer Implements IHtsDac.DeleteInfo

            ' The two keys and their values go to GetDeleteSQL and are bound by ExecDelete; this
            ' text is used without any table-name rewrite.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID", jimushoID)
            pc.Add("@NaibuID", naibuID)

            Dim delsql As String = GetDeleteSQL(TableName, pc)

            If con Is Nothing Then
                Return ExecDelete(delsql, pc, dataVersion)
            Else
                Return ExecDelete(con, trans, delsql, pc, dataVersion)
            End If

        End Function

        ''' <summary>
        ''' ＨＴＳ－Ｂ０６ｘ０２(減算額の明細）検索SQLを取得します。
        ''' </summary>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' Names only, no values; SelectInfo binds the values later.
            Dim pc As New DacBase.ParameterCollection
            pc.Add("@JimushoID")
            pc.Add("@NaibuID")

            Dim selSql As New StringBuilder(GetSelectSQL(New HtsB06x02GenzanMeisaiData, pc, TableName))
            ' The clause is appended after the text GetSelectSQL returns, and its leading space
            ' keeps it apart from the last token; MeisaiID sets the order of detail rows within
            ' one JimushoID and NaibuID.
            selSql.Append(" ORDER BY JimushoID, NaibuID, MeisaiID")

            Return selSql.ToString()

        End Function
    End Class
End Namespace
