' Reads, deletes and inserts M_HtsJigyoListMeisai%NENDO% rows for one JimushoID and NaibuID. The
' SELECT text comes from GetSelectSQL driven by the typed HtsJigyoListMeisaiData, but SelectInfo's
' result container from GetHtsJigyoListMeisai is a plain DataSet with one table of the same name.
' InsertInfo stamps the audit columns on the caller's rows and hands the whole DataSet to
' ExecInsert. HtsJigyoshoInfoEntryMainDac calls DeleteInfo and then InsertInfo to replace this
' data inside its transaction.
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")>
Public Class HtsJigyoListMeisaiDac
    Inherits DacBase
    Implements IHtsDac

    Public ReadOnly Property TypeDataSetId() As String _
        Implements IHtsDac.TypeDataSetId
        Get
            ' FindDataset key that HtsJigyoshoInfoEntryMainDac uses to find this DAC's DataSet
            ' when it selects and when it saves.
            Return "HtsJigyoListMeisaiData"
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
            Return ExecSelect(sql, Params, AddressOf Me.GetHtsJigyoListMeisai, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, Params, AddressOf Me.GetHtsJigyoListMeisai, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Untyped container for ExecSelect; its table name is the same string that SelectSQL passes to
    ''' GetSelectSQL and that InsertInfo reads.
    ''' </summary>
    Private Function GetHtsJigyoListMeisai() As DataSet
        Dim ds As New DataSet
        ds.Tables.Add("M_HtsJigyoListMeisai")
        Return ds
    End Function
    Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
        ' Changes the caller's rows in place, with Now read once per row. A missing table gives
        ' Nothing and the loop fails; a table with no rows stamps nothing.
        For Each r As DataRow In ds.Tables("M_HtsJigyoListMeisai").Rows
            r("LastUpdateUserID") = UserID
            r("LastUpdateTime") = Now
        Next

        If con Is Nothing Then
            ' The source table name and the %NENDO%-tagged target name are passed as separate
            ' arguments.
            Return ExecInsert(ds, "M_HtsJigyoListMeisai", "M_HtsJigyoListMeisai%NENDO%", DataVersion)
        Else
            Return ExecInsert(ds, "M_HtsJigyoListMeisai", "M_HtsJigyoListMeisai%NENDO%", con, trans, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Clears the pair with the same JimushoID and NaibuID filter that SelectSQL adds, so a
    ''' following InsertInfo replaces the data rather than adding to it.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        Dim sql As String
        Dim Params As ParameterCollection

        Params = New ParameterCollection

        sql = ""
        sql &= "DELETE FROM M_HtsJigyoListMeisai%NENDO% "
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
        Dim str As New StringBuilder(2000)
        Dim Params As New ParameterCollection
        ' Names only; at run time the values come from the separate collection that SelectInfo
        ' builds.
        Params.Add("@JimushoID")
        Params.Add("@NaibuID")
        ' No ORDER BY is appended, so row order is left to whatever the generated text and the
        ' database produce.
        str.Append(GetSelectSQL(New HtsJigyoListMeisaiData(), Params, "M_HtsJigyoListMeisai"))
        ' 順不同列はここへ追加

        Return str.ToString()
    End Function
End Class
End Namespace
