' Two data-access classes read, insert and delete rows of a header table and a detail (Meisai)
' table, both keyed by JimushoID and NaibuID. Each implements IHtsDac the same way: SelectInfo
' runs the text from SelectSQL and passes a factory that shapes the result DataSet, InsertInfo
' writes every row of the matching DataTable, and DeleteInfo removes all rows for one key. Table
' names carry a %NENDO% token that is handed unresolved to the DacBase Exec methods together with
' DataVersion. Every public method runs on the caller's connection and transaction when one is
' given, so a delete and an insert can share one transaction.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.DataAccess.DacBase
Imports System.Text
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
  ''' <summary>
  ''' Header-table access: its InsertInfo builds an explicit INSERT and runs it once per row, unlike
  ''' the detail class below.
  ''' </summary>
  <ClassVersion("11.3.0")> _
  Public Class HtsC06x02x05Dac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>
    ''' Identifier of the typed DataSet this class serves; the detail class returns a different
    ''' value.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
      Get
        Return "HtsC06x02x05Data"
      End Get
    End Property

    ''' <summary>
    ''' Binds both key values and runs SelectSQL, so the result holds every header row whose
    ''' JimushoID and NaibuID both match.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
            ) As DataSet Implements IHtsDac.SelectInfo
      Dim sql As String = SelectSQL()
      Dim pc As New ParameterCollection
      pc.Add("@JimushoID", JimushoID)
      pc.Add("@NaibuID", NaibuID)
      ' With no connection the DacBase overload without connection arguments is used; otherwise
      ' con and trans are passed through together.
      If con Is Nothing Then
        ' The factory delegate gives ExecSelect a DataSet whose single table is named
        ' M_HtsC06x02x05.
        Return ExecSelect(sql, pc, AddressOf GetHtsC06x02x05, DataVersion)
      Else
        Return ExecSelect(con, trans, sql, pc, AddressOf GetHtsC06x02x05, DataVersion)
      End If
    End Function

    ''' <summary>
    ''' Returns a DataSet with one empty table and no columns; the table name must stay equal to the
    ''' one InsertInfo looks up.
    ''' </summary>
    Private Function GetHtsC06x02x05() As DataSet
      Dim ds As New DataSet
      ds.Tables.Add("M_HtsC06x02x05")
      Return ds
    End Function

    ''' <summary>
    ''' Builds the SQL and the 26 parameters once, then overwrites the parameter values for each row
    ''' and executes once per row, summing the counts. An empty table returns 0; if the DataSet has
    ''' no table of that name, ds.Tables returns Nothing and the loop throws.
    ''' </summary>
    Public Function InsertInfo(ByVal ds As DataSet _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
            , Optional ByVal UserID As String = "" _
            ) As Integer Implements IHtsDac.InsertInfo
      Dim pc As New ParameterCollection
      Dim sbInsert As New StringBuilder
      ' The %NENDO% token stays in the statement text and reaches ExecInsert as is.
      sbInsert.Append("INSERT INTO M_HtsC06x02x05x%NENDO% ")
      sbInsert.Append("   ( JimushoID, NaibuID, ")
      sbInsert.Append("SubTotalKojoKampuHojinZei, SubTotalKiKojoGaku, SubTotalKojoMisaiGaku, SubTotalTokiKojoGaku, SubTotalYokukiKurikoshiGaku, ")
      sbInsert.Append("TokiKojoKampuHojinZei, TokiKojoKampuHojinZeiKbn, TokiKojoMisaiGaku, TokiKojoGaku, ")
      sbInsert.Append("TokiYokukiKurikoshiGaku, TotalKojoKampuHojinZei, TotalKiKojoGaku, ")
      sbInsert.Append("TotalKojoKampuHojinZeiDojo, TotalKojoMisaiGakuDojo, TotalTokiKojoGakuDojo, TotalYokukiKurikoshiGakuDojo, ")
      sbInsert.Append("TotalKojoKampuHojinZeiDojoSoto, TotalKojoMisaiGakuDojoSoto, TotalYokukiKurikoshiGakuDojoSoto, ")
      ' The list has 26 columns; RowVersion, which SelectSQL reads, isn't among them.
      sbInsert.Append("TotalKojoMisaiGaku, TotalTokiKojoGaku, TotalYokukiKurikoshiGaku, LastUpdateUserID, LastUpdateTime) ")
      sbInsert.Append("VALUES    ( @JimushoID, @NaibuID, ")
      sbInsert.Append("@SubTotalKojoKampuHojinZei, @SubTotalKiKojoGaku, @SubTotalKojoMisaiGaku, @SubTotalTokiKojoGaku, @SubTotalYokukiKurikoshiGaku, ")
      sbInsert.Append("@TokiKojoKampuHojinZei, @TokiKojoKampuHojinZeiKbn, @TokiKojoMisaiGaku, @TokiKojoGaku, ")
      sbInsert.Append("@TokiYokukiKurikoshiGaku, @TotalKojoKampuHojinZei, @TotalKiKojoGaku, ")
      sbInsert.Append("@TotalKojoKampuHojinZeiDojo, @TotalKojoMisaiGakuDojo, @TotalTokiKojoGakuDojo, @TotalYokukiKurikoshiGakuDojo, ")
      sbInsert.Append("@TotalKojoKampuHojinZeiDojoSoto, @TotalKojoMisaiGakuDojoSoto, @TotalYokukiKurikoshiGakuDojoSoto, ")
      sbInsert.Append("@TotalKojoMisaiGaku, @TotalTokiKojoGaku, @TotalYokukiKurikoshiGaku, @LastUpdateUserID, @LastUpdateTime) ")
      Dim sql As String = sbInsert.ToString
      ' Parameters are added without values. Each placeholder in the VALUES list needs an entry
      ' here, or the lookups by name inside the loop have nothing to set.
      pc.Add("@JimushoID")
      pc.Add("@NaibuID")
      pc.Add("@SubTotalKojoKampuHojinZei")
      pc.Add("@SubTotalKiKojoGaku")
      pc.Add("@SubTotalKojoMisaiGaku")
      pc.Add("@SubTotalTokiKojoGaku")
      pc.Add("@SubTotalYokukiKurikoshiGaku")
      pc.Add("@TokiKojoKampuHojinZei")
      pc.Add("@TokiKojoKampuHojinZeiKbn")
      pc.Add("@TokiKojoMisaiGaku")
      pc.Add("@TokiKojoGaku")
      pc.Add("@TokiYokukiKurikoshiGaku")
      pc.Add("@TotalKojoKampuHojinZeiDojo")
      pc.Add("@TotalKojoMisaiGakuDojo")
      pc.Add("@TotalTokiKojoGakuDojo")
      pc.Add("@TotalYokukiKurikoshiGakuDojo")
      pc.Add("@TotalKojoKampuHojinZeiDojoSoto")
      pc.Add("@TotalKojoMisaiGakuDojoSoto")
      pc.Add("@TotalYokukiKurikoshiGakuDojoSoto")
      pc.Add("@TotalKojoKampuHojinZei")
      pc.Add("@TotalKiKojoGaku")
      pc.Add("@TotalKojoMisaiGaku")
      pc.Add("@TotalTokiKojoGaku")
      pc.Add("@TotalYokukiKurikoshiGaku")
      pc.Add("@LastUpdateUserID")
      pc.Add("@LastUpdateTime")
      Dim InsertCount As Integer = 0
      ' Each row must contain every column named below, or the DataRow indexer throws; a DBNull
      ' value is copied into the parameter unchanged.
      For Each dr As DataRow In ds.Tables("M_HtsC06x02x05").Rows
        pc("@JimushoID").Value = dr("JimushoID")
        pc("@NaibuID").Value = dr("NaibuID")
        pc("@SubTotalKojoKampuHojinZei").Value = dr("SubTotalKojoKampuHojinZei")
        pc("@SubTotalKiKojoGaku").Value = dr("SubTotalKiKojoGaku")
        pc("@SubTotalKojoMisaiGaku").Value = dr("SubTotalKojoMisaiGaku")
        pc("@SubTotalTokiKojoGaku").Value = dr("SubTotalTokiKojoGaku")
        pc("@SubTotalYokukiKurikoshiGaku").Value = dr("SubTotalYokukiKurikoshiGaku")
        pc("@TokiKojoKampuHojinZei").Value = dr("TokiKojoKampuHojinZei")
        pc("@TokiKojoKampuHojinZeiKbn").Value = dr("TokiKojoKampuHojinZeiKbn")
        pc("@TokiKojoMisaiGaku").Value = dr("TokiKojoMisaiGaku")
        pc("@TokiKojoGaku").Value = dr("TokiKojoGaku")
        pc("@TokiYokukiKurikoshiGaku").Value = dr("TokiYokukiKurikoshiGaku")
        pc("@TotalKojoKampuHojinZeiDojo").Value = dr("TotalKojoKampuHojinZeiDojo")
        pc("@TotalKojoMisaiGakuDojo").Value = dr("TotalKojoMisaiGakuDojo")
        pc("@TotalTokiKojoGakuDojo").Value = dr("TotalTokiKojoGakuDojo")
        pc("@TotalYokukiKurikoshiGakuDojo").Value = dr("TotalYokukiKurikoshiGakuDojo")
        pc("@TotalKojoKampuHojinZeiDojoSoto").Value = dr("TotalKojoKampuHojinZeiDojoSoto")
        pc("@TotalKojoMisaiGakuDojoSoto").Value = dr("TotalKojoMisaiGakuDojoSoto")
        pc("@TotalYokukiKurikoshiGakuDojoSoto").Value = dr("TotalYokukiKurikoshiGakuDojoSoto")
        pc("@TotalKojoKampuHojinZei").Value = dr("TotalKojoKampuHojinZei")
        pc("@TotalKiKojoGaku").Value = dr("TotalKiKojoGaku")
        pc("@TotalKojoMisaiGaku").Value = dr("TotalKojoMisaiGaku")
        pc("@TotalTokiKojoGaku").Value = dr("TotalTokiKojoGaku")
        pc("@TotalYokukiKurikoshiGaku").Value = dr("TotalYokukiKurikoshiGaku")
        ' Audit values come from the arguments, not the row. UserID defaults to an empty string,
        ' and Now is read for every row, so rows written in one call can get slightly different
        ' times.
        pc("@LastUpdateUserID").Value = UserID
        pc("@LastUpdateTime").Value = Now
        ' Chooses the ExecInsert overload for each row in the same way SelectInfo chooses its
        ' ExecSelect overload.
        If con Is Nothing Then
          InsertCount += ExecInsert(sql, pc, DataVersion)
        Else
          InsertCount += ExecInsert(con, trans, sql, pc, DataVersion)
        End If
      Next
      Return InsertCount
    End Function

    ''' <summary>
    ''' Removes every header row for the key pair and returns the count from ExecDelete; a key with
    ''' no rows gives whatever ExecDelete reports for zero affected rows.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
            ) As Integer Implements IHtsDac.DeleteInfo
      Dim pc As New ParameterCollection
      Dim sql As String = ""
      sql &= "DELETE FROM M_HtsC06x02x05x%NENDO% "
      sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
      pc.Add("@JimushoID", JimushoID)
      pc.Add("@NaibuID", NaibuID)
      If con Is Nothing Then
        Return ExecDelete(sql, pc, DataVersion)
      Else
        Return ExecDelete(con, trans, sql, pc, DataVersion)
      End If
    End Function

    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
      Dim sb As New StringBuilder
      sb.Append("SELECT JimushoID, NaibuID, ")
      sb.Append("SubTotalKojoKampuHojinZei, SubTotalKiKojoGaku, SubTotalKojoMisaiGaku, SubTotalTokiKojoGaku, SubTotalYokukiKurikoshiGaku, ")
      sb.Append("TokiKojoKampuHojinZei, TokiKojoKampuHojinZeiKbn, TokiKojoMisaiGaku, TokiKojoGaku, ")
      sb.Append("TokiYokukiKurikoshiGaku, TotalKojoKampuHojinZei, TotalKiKojoGaku, ")
      sb.Append("TotalKojoKampuHojinZeiDojo, TotalKojoMisaiGakuDojo, TotalTokiKojoGakuDojo, TotalYokukiKurikoshiGakuDojo, ")
      sb.Append("TotalKojoKampuHojinZeiDojoSoto, TotalKojoMisaiGakuDojoSoto, TotalYokukiKurikoshiGakuDojoSoto, ")
      sb.Append("TotalKojoMisaiGaku, TotalTokiKojoGaku, TotalYokukiKurikoshiGaku, RowVersion, LastUpdateUserID, LastUpdateTime ")
      sb.Append("FROM  M_HtsC06x02x05x%NENDO% ")
      sb.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
      ' Both ORDER BY keys are fixed by the WHERE clause, so this clause doesn't set the order
      ' among the returned rows.
      sb.Append("ORDER BY JimushoID, NaibuID")
      Return sb.ToString
    End Function

  End Class

  ''' <summary>
  ''' Detail-table access with the same method shapes as the header class; InsertInfo hands the
  ''' whole DataTable to DacBase instead of writing its own INSERT.
  ''' </summary>
  <ClassVersion("11.3.0")> _
  Public Class HtsC06x02x05MeisaiDac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>
    ''' Returns a different identifier from the header class, which tells the two IHtsDac
    ''' implementations apart.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
      Get
        Return "HtsC06x02x05MeisaiData"
      End Get
    End Property

    ''' <summary>
    ''' Same key binding and connection choice as the header SelectInfo, but it uses the detail
    ''' factory and the detail SelectSQL.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
            ) As DataSet Implements IHtsDac.SelectInfo
      Dim sql As String = SelectSQL()
      Dim pc As New ParameterCollection
      pc.Add("@JimushoID", JimushoID)
      pc.Add("@NaibuID", NaibuID)
      If con Is Nothing Then
        Return ExecSelect(sql, pc, AddressOf GetHtsC06x02x05Meisai, DataVersion)
      Else
        Return ExecSelect(con, trans, sql, pc, AddressOf GetHtsC06x02x05Meisai, DataVersion)
      End If
    End Function

    ''' <summary>
    ''' The table name here equals the source name InsertInfo passes to ExecInsert, so a DataSet
    ''' from SelectInfo has the table name InsertInfo expects.
    ''' </summary>
    Private Function GetHtsC06x02x05Meisai() As DataSet
      Dim ds As New DataSet
      ds.Tables.Add("M_HtsC06x02x05Meisai")
      Return ds
    End Function

    ''' <summary>
    ''' Writes the audit columns into the caller's own DataRows before inserting, so the passed
    ''' DataSet is changed even if the insert fails. The rows must have LastUpdateUserID and
    ''' LastUpdateTime columns, or the assignment throws.
    ''' </summary>
    Public Function InsertInfo(ByVal ds As DataSet _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
            , Optional ByVal UserID As String = "" _
            ) As Integer Implements IHtsDac.InsertInfo
      ' Now is read for each row here as well, so times can differ slightly across rows.
      For Each dr As DataRow In ds.Tables("M_HtsC06x02x05Meisai").Rows
        dr("LastUpdateUserID") = UserID
        dr("LastUpdateTime") = Now
      Next
      ' ExecInsert receives the source DataTable name and the target table name with its %NENDO%
      ' token; which columns are written is decided there, not in this class.
      If con Is Nothing Then
        Return ExecInsert(ds, "M_HtsC06x02x05Meisai", "M_HtsC06x02x05Meisai%NENDO%", DataVersion)
      Else
        Return ExecInsert(ds, "M_HtsC06x02x05Meisai", "M_HtsC06x02x05Meisai%NENDO%", con, trans, DataVersion)
      End If
    End Function

    ''' <summary>
    ''' Removes all detail rows for the key pair, the same way DeleteInfo removes header rows.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
            ) As Integer Implements IHtsDac.DeleteInfo
      Dim pc As New ParameterCollection
      Dim sql As String = ""
      sql &= "DELETE FROM M_HtsC06x02x05Meisai%NENDO% "
      sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
      pc.Add("@JimushoID", JimushoID)
      pc.Add("@NaibuID", NaibuID)
      If con Is Nothing Then
        Return ExecDelete(sql, pc, DataVersion)
      Else
        Return ExecDelete(con, trans, sql, pc, DataVersion)
      End If
    End Function

    ''' <summary>
    ''' Reads the detail columns plus RowVersion and the audit columns for one key pair.
    ''' </summary>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
      Dim sb As New StringBuilder
      sb.Append("SELECT JimushoID, NaibuID, ")
      sb.Append("MeisaiID, JigyoNendoFrom, JigyoNendoTo, KojoKampuHojinZei, KiKojoGaku, ")
      sb.Append("KojoMisaiGaku, TokiKojoGaku, YokukiKurikoshiGaku, RowVersion, LastUpdateUserID, LastUpdateTime ")
      sb.Append("FROM  M_HtsC06x02x05Meisai%NENDO% ")
      sb.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
      ' The first two ORDER BY keys are fixed by the WHERE clause, so detail rows come back in
      ' MeisaiID order. A caller that needs fiscal-year order must sort the rows itself.
      sb.Append("ORDER BY JimushoID, NaibuID, MeisaiID")
      Return sb.ToString
    End Function

  End Class

End Namespace
