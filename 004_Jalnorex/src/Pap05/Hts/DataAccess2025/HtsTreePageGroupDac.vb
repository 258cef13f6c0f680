' Reads, inserts and deletes the M_HtsTreePageGroup%NENDO% rows of one JimushoID for the IHtsDac
' interface, running every statement through the DacBase Exec helpers. SelectInfo runs the text
' from SelectSQL, with GetHtsTreePageGroup supplying the result DataSet shape. InsertInfo writes
' each row of a DataSet table of that same name, and DeleteInfo removes all rows of the JimushoID.
' Every public method takes an optional connection and transaction, so a caller can run a delete
' and an insert inside one transaction it owns.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' HtsTreePageGroupのDACクラス
    ''' </summary>
    <ClassVersion("11.3.0")> _
    Public Class HtsTreePageGroupDac
        Inherits Framework.DataAccess.DacBase
        Implements IHtsDac
        ''' <summary>
        '''     データセットID
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' A fixed string, so every instance reports the same id whatever data it handles.
                Return "HtsTreePageGroupData"
            End Get
        End Property

        ''' <summary>
        ''' 情報取得
        ''' </summary>
        ''' <param name="JimushoID"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String _
                                  , ByVal NaibuID As Integer _
                                  , Optional ByVal con As SqlConnection = Nothing _
                                  , Optional ByVal trans As SqlTransaction = Nothing _
                                  , Optional ByVal DataVersion As Integer = 0 _
                       ) As DataSet Implements IHtsDac.SelectInfo

            ' @JimushoID is the only placeholder in SelectSQL, so it is the only parameter bound;
            ' NaibuID plays no part in the query.
            Dim strSQL As String = SelectSQL()
            Dim params As New ParameterCollection
            params.Add("@JimushoID", JimushoID)
            ' Only con is tested: when it is Nothing any trans argument is dropped, otherwise
            ' trans is passed as given, even when it is Nothing.
            If con Is Nothing Then
                Return Me.ExecSelect(strSQL, params, AddressOf GetHtsTreePageGroup, DataVersion)
            Else
                Return Me.ExecSelect(con, trans, strSQL, params, AddressOf GetHtsTreePageGroup, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' Sqlから得たテーブルデータ取得
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetHtsTreePageGroup() As DataSet
            Dim ds As New DataSet()
            ' Uses the same table name that InsertInfo reads, so both methods address one table
            ' name inside a DataSet.
            ds.Tables.Add("M_HtsTreePageGroup")
            Return ds
        End Function

        ''' <summary>
        ''' 情報挿入
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet _
                                  , Optional ByVal con As SqlConnection = Nothing _
                                  , Optional ByVal trans As SqlTransaction = Nothing _
                                  , Optional ByVal DataVersion As Integer = 0 _
                                  , Optional ByVal UserID As String = "" _
                       ) As Integer Implements IHtsDac.InsertInfo

            ' Built once before the loop; its values are overwritten for each row, so all inserts
            ' reuse the same seven parameters.
            Dim params As New ParameterCollection

            Dim strSQLHtsTreePageGroup As New StringBuilder
            ' Keeps the %NENDO% suffix used by SelectSQL and DeleteInfo; RowVersion, which the
            ' select reads, is not in this column list.
            strSQLHtsTreePageGroup.Append("INSERT INTO M_HtsTreePageGroup%NENDO% ")
            strSQLHtsTreePageGroup.Append("   ( JimushoID, ")
            strSQLHtsTreePageGroup.Append("MeisaiID, GroupName, BeppyoName, TreeBeppyoName, LastUpdateUserID, LastUpdateTime) ")
            strSQLHtsTreePageGroup.Append("VALUES    ( @JimushoID, ")
            strSQLHtsTreePageGroup.Append("@MeisaiID, @GroupName, @BeppyoName, @TreeBeppyoName, @LastUpdateUserID, @LastUpdateTime) ")

            Dim strInsertHtsTreePageGroup As String = strSQLHtsTreePageGroup.ToString


            params.Add("@JimushoID")
            params.Add("@MeisaiID")
            params.Add("@GroupName")
            params.Add("@BeppyoName")
            params.Add("@TreeBeppyoName")
            params.Add("@LastUpdateUserID")
            params.Add("@LastUpdateTime")

            ' Sum of the ExecInsert results: an empty table skips the loop and returns 0, and if
            ' each call returns 1, three rows give 3.
            Dim rtn As Integer = 0
            ' A DataSet without this table makes the indexer yield Nothing, so reading Rows throws
            ' before any insert runs.
            For Each r As DataRow In ds.Tables("M_HtsTreePageGroup").Rows
                params("@JimushoID").Value = r("JimushoID")
                params("@MeisaiID").Value = r("MeisaiID")
                params("@GroupName").Value = r("GroupName")
                params("@BeppyoName").Value = r("BeppyoName")
                params("@TreeBeppyoName").Value = r("TreeBeppyoName")
                ' Audit values come from the arguments, not the row: every row gets the same
                ' UserID, empty when omitted, and Now is read per row, so times may differ within
                ' one call.
                params("@LastUpdateUserID").Value = UserID
                params("@LastUpdateTime").Value = Now
                If con Is Nothing Then
                    rtn = rtn + Me.ExecInsert(strInsertHtsTreePageGroup, params, DataVersion)
                Else
                    rtn = rtn + Me.ExecInsert(con, trans, strInsertHtsTreePageGroup, params, DataVersion)
                End If
            Next
            Return rtn
        End Function

        ''' <summary>
        ''' 情報削除
        ''' </summary>
        ''' <param name="JimushoID"></param>
        ''' <param name="NaibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String _
                                  , ByVal NaibuID As Integer _
                                  , Optional ByVal con As SqlConnection = Nothing _
                                  , Optional ByVal trans As SqlTransaction = Nothing _
                                  , Optional ByVal DataVersion As Integer = 0 _
                       ) As Integer Implements IHtsDac.DeleteInfo

            Dim params As New ParameterCollection
            Dim strSQL As String = ""
            ' No other condition is applied, so every row of the JimushoID is removed in one
            ' statement.
            strSQL &= "DELETE FROM M_HtsTreePageGroup%NENDO% "
            strSQL &= "WHERE (JimushoID = @JimushoID) "
            params.Add("@JimushoID", JimushoID)
            If con Is Nothing Then
                Return Me.ExecDelete(strSQL, params, DataVersion)
            Else
                Return Me.ExecDelete(con, trans, strSQL, params, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' SELECT句のSQL生成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sql As New StringBuilder

            sql.Append("SELECT JimushoID, ")
            sql.Append("MeisaiID, GroupName, BeppyoName, TreeBeppyoName, RowVersion, LastUpdateUserID, LastUpdateTime ")
            sql.Append("FROM  M_HtsTreePageGroup%NENDO% ")
            sql.Append("WHERE (JimushoID = @JimushoID) ")
            ' The WHERE clause fixes JimushoID, so all rows share this sort key and it does not
            ' set their order among themselves.
            sql.Append("ORDER BY JimushoID")

            Return sql.ToString()
        End Function

    End Class
End Namespace
