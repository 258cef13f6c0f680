' Reads, inserts and deletes the summary rows of the M_HtsC06x05x05x year table for one
' JimushoID/NaibuID pair. Unlike the detail DACs, InsertInfo does not pass the DataSet to a bulk
' insert. It declares one parameterised INSERT, fills its eight parameters from each row of the
' DataSet table M_HtsC06x05x05 and runs the statement once per row, adding up the results.
' SelectInfo fills an untyped DataSet whose single table has that same name, so data read here can
' be handed back to InsertInfo. Every SQL text names the physical table with an x suffix; the
' DataSet table name has none.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute



Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' M_HtsC06x05x05x（その他地代・借賃）テーブルのデータアクセスのクラスを表す。
''' </summary>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x05Dac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>
    ''' Literal data set type key for IHtsDac callers; nothing in this class reads it.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x05x05Data"
        End Get
    End Property

    ''' <summary>
    ''' Runs SelectSQL's text with both keys bound; rows are ordered by JigyoYoshikiKbn within the
    ''' pair.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
     Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
     Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo

        Dim strSql As String
        Dim params As DacBase.ParameterCollection
        strSql = Me.SelectSQL()

        params = New DacBase.ParameterCollection
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' A trans passed without con is ignored, because only the second branch forwards it.
        If con Is Nothing Then
            SelectInfo = Me.ExecSelect(strSql, params, AddressOf GetHtsC06x05x05x, DataVersion)
        Else
            SelectInfo = Me.ExecSelect(con, trans, strSql, params, AddressOf GetHtsC06x05x05x, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Its table name, M_HtsC06x05x05, is the one InsertInfo loops over; the x-suffixed name
    ''' appears only in SQL text.
    ''' </summary>
    Private Function GetHtsC06x05x05x() As System.Data.DataSet
        Dim ds As System.Data.DataSet
        ds = New System.Data.DataSet
        ds.Tables.Add("M_HtsC06x05x05")

        Return ds
    End Function

    ''' <summary>
    ''' Returns the sum of the per-row ExecInsert results; an empty table runs no statement and
    ''' returns 0.
    ''' </summary>
    Public Function InsertInfo(ByVal ds As System.Data.DataSet, _
      Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
      Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
      Optional ByVal DataVersion As Integer = 0, _
      Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        Dim retInteger As Integer
        Dim params As DacBase.ParameterCollection
        Dim strSql As String
        Dim dr As System.Data.DataRow

        ' One collection serves every row: the parameters are declared once below, and only their
        ' values change on each pass.
        params = New DacBase.ParameterCollection

        strSql = ""
        ' vbCrLf only splits the text; the column list and the VALUES list must stay in the same
        ' order, one to one.
        strSql &= "INSERT INTO M_HtsC06x05x05x%NENDO% " & vbCrLf
        strSql &= "   ( JimushoID, NaibuID, " & vbCrLf
        strSql &= "JigyoYoshikiKbn, ShiharaiChinshakuTotal, UketoriChinshakuTotal, SashihikiChinshakuTotal, LastUpdateUserID, LastUpdateTime) " & vbCrLf
        strSql &= "VALUES    ( @JimushoID, @NaibuID, " & vbCrLf
        strSql &= "@JigyoYoshikiKbn, @ShiharaiChinshakuTotal, @UketoriChinshakuTotal, @SashihikiChinshakuTotal, @LastUpdateUserID, @LastUpdateTime) "


        ' Added without values; the loop sets each Value through Items before every execution.
        params.Add("@JimushoID")
        params.Add("@NaibuID")

        params.Add("@JigyoYoshikiKbn")
        params.Add("@ShiharaiChinshakuTotal")
        params.Add("@UketoriChinshakuTotal")
        params.Add("@SashihikiChinshakuTotal")
        params.Add("@LastUpdateUserID")
        params.Add("@LastUpdateTime")

        ' Running total of the results of the per-row inserts.
        retInteger = 0
        ' Only the six listed row columns are copied; RowVersion and any other column in the row
        ' are ignored here.
        For Each dr In ds.Tables("M_HtsC06x05x05").Rows
            params.Items("@JimushoID").Value = dr("JimushoID")
            params.Items("@NaibuID").Value = dr("NaibuID")

            params.Items("@JigyoYoshikiKbn").Value = dr("JigyoYoshikiKbn")
            params.Items("@ShiharaiChinshakuTotal").Value = dr("ShiharaiChinshakuTotal")
            params.Items("@UketoriChinshakuTotal").Value = dr("UketoriChinshakuTotal")
            params.Items("@SashihikiChinshakuTotal").Value = dr("SashihikiChinshakuTotal")
            ' Audit values come from the argument and the clock, not from the row, and unlike the
            ' detail DACs the row itself is left unchanged.
            params.Items("@LastUpdateUserID").Value = UserID
            params.Items("@LastUpdateTime").Value = Now

            ' The same connection choice is made on every row; if each call returns 1, three rows
            ' give retInteger 3.
            If con Is Nothing Then
                retInteger = retInteger + Me.ExecInsert(strSql, params, DataVersion)
            Else
                retInteger = retInteger + Me.ExecInsert(con, trans, strSql, params, DataVersion)
            End If

        Next

        Return retInteger

    End Function

    ''' <summary>
    ''' Removes the summary rows for the pair from the same x-suffixed table the INSERT writes.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

        Dim params As DacBase.ParameterCollection
        Dim strSql As String

        params = New DacBase.ParameterCollection

        strSql = ""
        strSql &= "DELETE FROM M_HtsC06x05x05x%NENDO% "
        strSql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            DeleteInfo = Me.ExecDelete(strSql, params, DataVersion)
        Else
            DeleteInfo = Me.ExecDelete(con, trans, strSql, params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Public so IHtsDac callers can get the query text; it holds only parameter markers, no
    ''' values.
    ''' </summary>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim strSql As String

        strSql = ""
        strSql &= "SELECT JimushoID, NaibuID, "
        strSql &= "JigyoYoshikiKbn, ShiharaiChinshakuTotal, UketoriChinshakuTotal, SashihikiChinshakuTotal, RowVersion, LastUpdateUserID, LastUpdateTime "
        ' The table name is written out with the %NENDO% token left in place; SelectInfo hands
        ' this text and DataVersion to the base executor.
        strSql &= "FROM  M_HtsC06x05x05x%NENDO% "
        strSql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        ' Orders by JigyoYoshikiKbn within the pair; the select list has no MeisaiID column to
        ' sort on.
        strSql &= "ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn "


        SelectSQL = strSql
    End Function

End Class
End Namespace
