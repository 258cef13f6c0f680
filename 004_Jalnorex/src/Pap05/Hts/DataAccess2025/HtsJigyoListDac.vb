' Reads, deletes and inserts M_HtsJigyoList%NENDO% rows for one JimushoID and NaibuID. Select and
' delete follow the same pattern as the other DACs here, with SelectInfo running SelectSQL into
' the one-table DataSet from GetHtsJigyoList. InsertInfo instead writes its own parameterized
' INSERT and runs it once per row, reusing one ParameterCollection. In each method the con Nothing
' check chooses between the DacBase helpers without a connection and the overloads that run inside
' the caller's connection and transaction.
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")>
Public Class HtsJigyoListDac
    Inherits DacBase
    Implements IHtsDac

    Public ReadOnly Property TypeDataSetId() As String _
        Implements IHtsDac.TypeDataSetId
        Get
            ' Key that callers match with FindDataset to locate this DAC's DataSet.
            Return "HtsJigyoListData"
        End Get
    End Property
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

        Dim sql As String
        Dim Params As ParameterCollection

        sql = Me.SelectSQL()

        Params = New ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecSelect(sql, Params, AddressOf Me.GetHtsJigyoList, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, Params, AddressOf Me.GetHtsJigyoList, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Passed to ExecSelect by AddressOf; its single table is named M_HtsJigyoList, the name
    ''' InsertInfo later reads rows from.
    ''' </summary>
    Private Function GetHtsJigyoList() As DataSet
        Dim ds As New DataSet
        ds.Tables.Add("M_HtsJigyoList")
        Return ds
    End Function
    Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
        Dim Params As New ParameterCollection
        Dim sqlInsert As New StringBuilder()

        ' The column list and the VALUES list must stay in the same order and match the Params
        ' names added below. RowVersion, which SelectSQL reads, is not in the INSERT list, so any
        ' value in that DataSet column is not written.
        sqlInsert.Append("INSERT INTO M_HtsJigyoList%NENDO% ")
        sqlInsert.Append("   ( JimushoID, NaibuID, ")
        sqlInsert.Append("GokeiNenzei, GokeiTyukanNofu, GokeiShinkokuNofuUp, GokeiShinkokuNofuDown, GokeiMikomiNofu, GokeiSashihikiNofuUp, GokeiSashihikiNofuDown, GokeiRaikiyoteiNofu, LastUpdateUserID, ")
        sqlInsert.Append("LastUpdateTime) ")
        sqlInsert.Append("VALUES    ( @JimushoID, @NaibuID, ")
        sqlInsert.Append("@GokeiNenzei, @GokeiTyukanNofu, @GokeiShinkokuNofuUp, @GokeiShinkokuNofuDown, @GokeiMikomiNofu, @GokeiSashihikiNofuUp, @GokeiSashihikiNofuDown, @GokeiRaikiyoteiNofu, @LastUpdateUserID, ")
        sqlInsert.Append("@LastUpdateTime) ")
        Dim sql As String = sqlInsert.ToString()

        ' Parameters are created once without values and refilled for each row, so the same SQL
        ' text and collection serve every insert.
        Params.Add("@JimushoID")
        Params.Add("@NaibuID")
        Params.Add("@GokeiNenzei")
        Params.Add("@GokeiTyukanNofu")
        Params.Add("@GokeiShinkokuNofuUp")
        Params.Add("@GokeiShinkokuNofuDown")
        Params.Add("@GokeiMikomiNofu")
        Params.Add("@GokeiSashihikiNofuUp")
        Params.Add("@GokeiSashihikiNofuDown")
        Params.Add("@GokeiRaikiyoteiNofu")
        Params.Add("@LastUpdateUserID")
        Params.Add("@LastUpdateTime")

        Dim ret As Integer = 0
        ' Each row sets every parameter before its insert, so no value carries over from the
        ' previous row, and every named column must exist in the row or the DataRow indexer
        ' throws. A table with no rows makes no call and returns 0.
        For Each r As DataRow In ds.Tables("M_HtsJigyoList").Rows
            Params.Items("@JimushoID").Value = r("JimushoID")
            Params.Items("@NaibuID").Value = r("NaibuID")
            Params.Items("@GokeiNenzei").Value = r("GokeiNenzei")
            Params.Items("@GokeiTyukanNofu").Value = r("GokeiTyukanNofu")
            Params.Items("@GokeiShinkokuNofuUp").Value = r("GokeiShinkokuNofuUp")
            Params.Items("@GokeiShinkokuNofuDown").Value = r("GokeiShinkokuNofuDown")
            Params.Items("@GokeiMikomiNofu").Value = r("GokeiMikomiNofu")
            Params.Items("@GokeiSashihikiNofuUp").Value = r("GokeiSashihikiNofuUp")
            Params.Items("@GokeiSashihikiNofuDown").Value = r("GokeiSashihikiNofuDown")
            Params.Items("@GokeiRaikiyoteiNofu").Value = r("GokeiRaikiyoteiNofu")
            ' The user and time go only into the parameters; unlike the other DACs in this folder,
            ' this one does not stamp the caller's DataRow.
            Params.Items("@LastUpdateUserID").Value = UserID
            Params.Items("@LastUpdateTime").Value = Now
            If con Is Nothing Then
                ' ret adds up what each call returns; if each call returns 1, a table of three
                ' rows gives 3.
                ret += ExecInsert(sql, Params, DataVersion)
            Else
                ret += ExecInsert(con, trans, sql, Params, DataVersion)
            End If
        Next

        Return ret
    End Function
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        Dim sql As String
        Dim Params As ParameterCollection

        Params = New ParameterCollection

        sql = ""
        ' This uses the same WHERE clause as SelectSQL, so a delete removes exactly the rows
        ' SelectInfo would return for the pair.
        sql &= "DELETE FROM M_HtsJigyoList%NENDO% "
        sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(sql, Params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, Params, DataVersion)
        End If
    End Function
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim sql As String

        sql = ""
        sql &= "SELECT JimushoID, NaibuID, "
        sql &= "GokeiNenzei, GokeiTyukanNofu, GokeiShinkokuNofuUp, GokeiShinkokuNofuDown, GokeiMikomiNofu, GokeiSashihikiNofuUp, GokeiSashihikiNofuDown, GokeiRaikiyoteiNofu, RowVersion, LastUpdateUserID, "
        sql &= "LastUpdateTime "
        sql &= "FROM  M_HtsJigyoList%NENDO% "
        sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        ' Sorting stops at NaibuID, which the WHERE already fixes, so this query sets no order
        ' among several rows for one pair.
        sql &= "ORDER BY JimushoID, NaibuID "

        Return sql
    End Function

End Class
End Namespace
