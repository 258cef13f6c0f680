' Keeps the per-JimushoID rows of M_HtsTreePageOrder%NENDO%, each pairing a MeisaiID with
' ReleaseVersion, DefaultOrder, CustomOrder, DisplayKbn, group names and a ToolTip. SelectInfo
' executes SelectSQL's text with @JimushoID bound and GetHtsTreePageOrder supplying the DataSet
' shape. InsertInfo copies nine columns from each row of the same-named DataSet table into one
' INSERT, and DeleteInfo drops all rows for the JimushoID. A Nothing connection selects the
' DacBase overloads without connection and transaction; otherwise the caller's pair is passed
' through.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' HtsTreePageOrderのDACクラス
    ''' </summary>
    <ClassVersion("11.3.0")> _
    Public Class HtsTreePageOrderDac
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
                ' Constant, identical for every instance and independent of the data held.
                Return "HtsTreePageOrderData"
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

            ' SelectSQL's only placeholder is @JimushoID; NaibuID is not used, and DataVersion
            ' goes to ExecSelect rather than into the SQL.
            Dim strSQL As String = SelectSQL()
            Dim params As New ParameterCollection
            params.Add("@JimushoID", JimushoID)
            ' The branch tests con alone, so a trans given without con is ignored.
            If con Is Nothing Then
                Return Me.ExecSelect(strSQL, params, AddressOf GetHtsTreePageOrder, DataVersion)
            Else
                Return Me.ExecSelect(con, trans, strSQL, params, AddressOf GetHtsTreePageOrder, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' Sqlから得たテーブルデータ取得
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetHtsTreePageOrder() As DataSet
            Dim ds As New DataSet()
            ' The table name must match the one InsertInfo indexes, or the two methods would
            ' address different tables within a DataSet.
            ds.Tables.Add("M_HtsTreePageOrder")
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

            ' One collection serves all rows: its eleven parameters are declared once and refilled
            ' per row before each ExecInsert.
            Dim params As New ParameterCollection

            Dim strSQLHtsTreePageOrder As New StringBuilder
            strSQLHtsTreePageOrder.Append("INSERT INTO M_HtsTreePageOrder%NENDO% ")
            strSQLHtsTreePageOrder.Append("   ( JimushoID, ")
            ' Nine row columns plus two audit columns; RowVersion, read by SelectSQL, is left out
            ' of both the column list and the VALUES list.
            strSQLHtsTreePageOrder.Append("MeisaiID, ReleaseVersion, DefaultOrder, CustomOrder, DisplayKbn, GroupName, ")
            strSQLHtsTreePageOrder.Append("DisplayGroupName, ToolTip, LastUpdateUserID, LastUpdateTime) ")
            strSQLHtsTreePageOrder.Append("VALUES    ( @JimushoID, ")
            strSQLHtsTreePageOrder.Append("@MeisaiID, @ReleaseVersion, @DefaultOrder, @CustomOrder, @DisplayKbn, @GroupName, ")
            strSQLHtsTreePageOrder.Append("@DisplayGroupName, @ToolTip, @LastUpdateUserID, @LastUpdateTime) ")

            Dim strInsertHtsTreePageOrder As String = strSQLHtsTreePageOrder.ToString


            ' Names added here must match the placeholders in the statement above exactly, since
            ' values are later set by name.
            params.Add("@JimushoID")
            params.Add("@MeisaiID")
            params.Add("@ReleaseVersion")
            params.Add("@DefaultOrder")
            params.Add("@CustomOrder")
            params.Add("@DisplayKbn")
            params.Add("@GroupName")
            params.Add("@DisplayGroupName")
            params.Add("@ToolTip")
            params.Add("@LastUpdateUserID")
            params.Add("@LastUpdateTime")

            ' Accumulates the ExecInsert results; no rows gives 0, and five rows each reporting 1
            ' give 5.
            Dim rtn As Integer = 0
            ' The table must exist and hold every column read below: a missing table makes the
            ' indexer return Nothing so Rows throws, and a missing column throws on the first row.
            For Each r As DataRow In ds.Tables("M_HtsTreePageOrder").Rows
                params("@JimushoID").Value = r("JimushoID")
                params("@MeisaiID").Value = r("MeisaiID")
                params("@ReleaseVersion").Value = r("ReleaseVersion")
                params("@DefaultOrder").Value = r("DefaultOrder")
                params("@CustomOrder").Value = r("CustomOrder")
                params("@DisplayKbn").Value = r("DisplayKbn")
                params("@GroupName").Value = r("GroupName")
                params("@DisplayGroupName").Value = r("DisplayGroupName")
                params("@ToolTip").Value = r("ToolTip")
                ' UserID and Now replace whatever audit values the row carries; Now is taken per
                ' row, so one call can stamp slightly different times.
                params("@LastUpdateUserID").Value = UserID
                params("@LastUpdateTime").Value = Now
                ' Rechecked per row with the same outcome each time, since con does not change
                ' inside the loop.
                If con Is Nothing Then
                    rtn = rtn + Me.ExecInsert(strInsertHtsTreePageOrder, params, DataVersion)
                Else
                    rtn = rtn + Me.ExecInsert(con, trans, strInsertHtsTreePageOrder, params, DataVersion)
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
            ' Deletes by JimushoID alone, so calling it before InsertInfo with the same con and
            ' trans replaces the whole set in one transaction.
            strSQL &= "DELETE FROM M_HtsTreePageOrder%NENDO% "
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
            sql.Append("MeisaiID, ReleaseVersion, DefaultOrder, CustomOrder, DisplayKbn, GroupName, ")
            sql.Append("DisplayGroupName, ToolTip, RowVersion, LastUpdateUserID, LastUpdateTime ")
            sql.Append("FROM  M_HtsTreePageOrder%NENDO% ")
            sql.Append("WHERE (JimushoID = @JimushoID) ")
            ' Every row shares the filtered JimushoID, so this ORDER BY leaves their relative
            ' order to the server; neither DefaultOrder nor CustomOrder is used for sorting.
            sql.Append("ORDER BY JimushoID")

            Return sql.ToString()
        End Function

    End Class
End Namespace
