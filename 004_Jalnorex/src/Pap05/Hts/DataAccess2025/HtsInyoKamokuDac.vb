' Reads, deletes and inserts the M_HtsInyoKamoku%NENDO% rows that belong to one JimushoID and
' NaibuID pair, using the DacBase helpers. SelectInfo runs the text from SelectSQL and gives
' ExecSelect the one-table DataSet made by GetHtsInyoKamoku as its result container. InsertInfo
' writes back a DataSet holding a table of that same name, and DeleteInfo clears the pair with the
' same WHERE clause that SelectSQL uses. In each method a Nothing con selects the helper overload
' without a connection; otherwise con and trans are passed so the work joins the caller's
' transaction.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")>
Public Class HtsInyoKamokuDac
    Inherits DacBase
    Implements IHtsDac

    Public ReadOnly Property TypeDataSetId() As String _
        Implements IHtsDac.TypeDataSetId
        Get
            ' Key that a caller passes to FindDataset, as HtsJigyoshoInfoEntryMainDac does with
            ' its DACs, to find the DataSet this DAC fills and inserts from.
            Return "HtsInyoKamokuData"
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
            Return ExecSelect(sql, Params, AddressOf Me.GetHtsInyoKamoku, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, Params, AddressOf Me.GetHtsInyoKamoku, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Factory handed to ExecSelect by AddressOf; it returns an untyped DataSet whose only table is
    ''' named M_HtsInyoKamoku, the same name InsertInfo looks up.
    ''' </summary>
    Private Function GetHtsInyoKamoku() As DataSet
        Dim ds As New DataSet
        ds.Tables.Add("M_HtsInyoKamoku")
        Return ds
    End Function
    Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
        ' Stamps every row of the caller's DataSet in place before the insert, so the caller sees
        ' the new user and time afterwards; Now is read per row, so rows can differ slightly. A
        ' DataSet without an M_HtsInyoKamoku table makes Tables(...) return Nothing and the loop
        ' fails, while an empty table stamps nothing.
        For Each r As DataRow In ds.Tables("M_HtsInyoKamoku").Rows
            r("LastUpdateUserID") = UserID
            r("LastUpdateTime") = Now
        Next

        If con Is Nothing Then
            ' The DataSet table name and the %NENDO%-tagged database table name are passed as
            ' separate arguments.
            Return ExecInsert(ds, "M_HtsInyoKamoku", "M_HtsInyoKamoku%NENDO%", DataVersion)
        Else
            Return ExecInsert(ds, "M_HtsInyoKamoku", "M_HtsInyoKamoku%NENDO%", con, trans, DataVersion)
        End If

    End Function
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        Dim sql As String
        Dim Params As ParameterCollection

        Params = New ParameterCollection

        sql = ""
        sql &= "DELETE FROM M_HtsInyoKamoku%NENDO% "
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
        ' Fixed column list: a column added to the table must be added here, or SelectInfo will
        ' not return it.
        sql &= "MeisaiID, InyoChohyoKbn, InyoKamokuCode1, InyoKamokuCode2, InyokamokuName, InyokamokuKingaku, RowVersion, LastUpdateUserID, LastUpdateTime "
        sql &= "FROM  M_HtsInyoKamoku%NENDO% "
        sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        ' The WHERE clause fixes JimushoID and NaibuID, so rows in effect come back in MeisaiID
        ' order; stored MeisaiID values 3, 1 and 2 are returned as 1, 2, 3.
        sql &= "ORDER BY JimushoID, NaibuID, MeisaiID"

        Return sql
    End Function

End Class
End Namespace
