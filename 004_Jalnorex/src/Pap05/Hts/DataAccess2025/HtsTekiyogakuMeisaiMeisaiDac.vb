' Reads, inserts and deletes the M_HtsTekiyogakuMeisaiMeisai rows that belong to one JimushoID and
' NaibuID pair, through the IHtsDac contract and helpers inherited from DacBase. SelectInfo runs
' the text built by SelectSQL and gives ExecSelect a factory for an untyped DataSet holding one
' empty table of that name. InsertInfo stamps the update columns on every row and then passes the
' whole DataSet on. DeleteInfo removes rows by the same key pair that SelectInfo reads by. Each
' public method takes an optional connection and transaction, and with no connection the
' connectionless overload is used.
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.DataAccess.DacBase
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")> Public Class HtsTekiyogakuMeisaiMeisaiDac
    Inherits DacBase
    Implements IHtsDac

#Region " プロパティ "

#Region " TypeDataSetId "
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            ' Fixed identifier exposed through IHtsDac; in this class the dataset built for reads
            ' is an untyped DataSet, not a typed class.
            Return "HtsTekiyogakuMeisaiMeisaiData"
        End Get
    End Property
#End Region

#End Region

#Region " メソッド "

#Region " SelectInfo "
    Public Function SelectInfo(ByVal JimushoID As String,
                               ByVal NaibuID As Integer,
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing,
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
        Dim sql As String = SelectSQL()
        Dim pc As New ParameterCollection
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        ' With no connection given, the connectionless overload runs and any trans that was passed
        ' is ignored.
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetHtsTekiyogakuMeisaiMeisai, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetHtsTekiyogakuMeisaiMeisai, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 空データセット取得
    ''' </summary>
    ''' <returns>空データセット</returns>
    Private Function GetHtsTekiyogakuMeisaiMeisai() As DataSet
        Dim ds As New DataSet
        ' This name must match the one InsertInfo looks up with ds.Tables; a DataSet without it
        ' makes that lookup return Nothing and the loop fail.
        ds.Tables.Add("M_HtsTekiyogakuMeisaiMeisai")
        Return ds
    End Function
#End Region

#Region " InsertInfo "
    Public Function InsertInfo(ByVal ds As DataSet,
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing,
                               Optional ByVal DataVersion As Integer = 0,
                               Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

        ' 更新者IDと更新日時へのセット
        For Each dataRow As DataRow In ds.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows
            ' Values already in the rows are overwritten in place with the caller's UserId (empty
            ' by default) and the local clock, so the caller's DataSet is changed.
            dataRow("LastUpdateUserID") = UserId
            dataRow("LastUpdateTime") = Now
        Next

        If con Is Nothing Then
            ' The plain name selects the DataTable in ds, and the %NENDO% form is the same table
            ' name that DeleteInfo and SelectSQL use in their SQL.
            Return ExecInsert(ds, "M_HtsTekiyogakuMeisaiMeisai", "M_HtsTekiyogakuMeisaiMeisai%NENDO%", DataVersion)
        Else
            Return ExecInsert(ds, "M_HtsTekiyogakuMeisaiMeisai", "M_HtsTekiyogakuMeisaiMeisai%NENDO%", con, trans, DataVersion)
        End If

    End Function
#End Region

#Region " DeleteInfo "
    Public Function DeleteInfo(
                          ByVal JimushoID As String,
                          ByVal NaibuID As Integer,
                          Optional ByVal con As SqlConnection = Nothing,
                          Optional ByVal trans As SqlTransaction = Nothing,
                          Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        Dim pc As New ParameterCollection
        Dim sql As String = ""
        ' Each fragment ends in a space so the concatenated clauses stay apart.
        sql += "DELETE FROM M_HtsTekiyogakuMeisaiMeisai%NENDO% "
        sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        If con Is Nothing Then
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If
    End Function
#End Region

#Region " SelectSQL "
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim sql As New StringBuilder
        ' Columns are listed by name, so a column added to the table is not read until it is added
        ' here.
        sql.Append("SELECT JimushoID, NaibuID, ")
        sql.Append("MeisaiID, SochihoName, TekiyojokoJoMae, TekiyojokoJo, TekiyojokoJoKo, TekiyoJokoKo, TekiyoJokoKoGo, ")
        sql.Append("TekiyojokoGo, TekiyojokoGoIko, BeppyoName, BeppyoNumber, KobanName, KubunNumber, ")
        sql.Append("KubunNumberKbn, Tekiyogaku, TekiyogakuKbn, TenkiKbn, TekiyoMeisaiID, NaibuKubunNumber, KubunNumberSub, ")
        sql.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
        sql.Append("FROM  M_HtsTekiyogakuMeisaiMeisai%NENDO% ")
        sql.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
        ' JimushoID and NaibuID are fixed by the WHERE clause, so in practice only MeisaiID
        ' decides the row order.
        sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")
        Return sql.ToString
    End Function
#End Region

#End Region

End Class
End Namespace
