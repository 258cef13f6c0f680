' Reads, inserts row by row, and deletes M_HtsTokubetsuKojoMeisai data for one JimushoID and
' NaibuID pair. Its SQL is built by DacBase helpers from the TableName constant and the typed
' HtsTokubetsuKojoMeisaiData dataset instead of hand-written text. SelectInfo fills a fresh typed
' dataset whose table is made case-sensitive. InsertInfo reuses one ParameterCollection for all
' rows, refills its values for each row, and adds up the counts from ExecInsert. Passing no
' connection selects the connectionless overloads, and any transaction is then not used.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.DataAccess.DacBase
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient
Imports System.Text

Namespace Pap05.Hts.DataAccess2025
Public Class HtsTokubetsuKojoMeisaiDac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>
    ''' Shared by the insert, delete and select SQL builders and by the ds.Tables lookup in
    ''' InsertInfo, so all of them follow one change.
    ''' </summary>
    Private Const TableName As String = "M_HtsTokubetsuKojoMeisai"

#Region " プロパティ "

#Region " TypeDataSetId "
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsTokubetsuKojoMeisaiData"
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
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetHtsTokubetsuKojoMeisai, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetHtsTokubetsuKojoMeisai, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 空データセット取得
    ''' </summary>
    ''' <returns>空データセット</returns>
    Private Function GetHtsTokubetsuKojoMeisai() As DataSet
        Dim ds As New HtsTokubetsuKojoMeisaiData
        ' This makes string comparisons inside this DataTable, such as searching and filtering,
        ' distinguish letter case.
        ds.M_HtsTokubetsuKojoMeisai.CaseSensitive = True
        Return ds
    End Function

#End Region

#Region " InsertInfo "
    Public Function InsertInfo(ByVal ds As DataSet,
                               Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing,
                               Optional ByVal DataVersion As Integer = 0,
                               Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo
        Dim pc As New ParameterCollection
        Dim sql As String = GetInsertSQL(ds, TableName)
        ' The names returned carry an @ prefix, which is why the loops compare against
        ' "@LASTUPDATEUSERID" and strip "@" to reach the row column.
        Dim columns As ArrayList = GetColumnInfos(ds, False, TableName)
        For Each column As String In columns
            ' LastUpdateTime gets no parameter here and no value below, so neither the row nor the
            ' clock supplies it; ToUpper makes the name match ignore case.
            If column.ToUpper() <> "@LASTUPDATETIME" Then pc.Add(column)
        Next
        Dim ret As Integer = 0
        ' The same pc serves every row, with values overwritten before each ExecInsert; two rows
        ' each returning 1 give ret = 2, and an empty table returns 0.
        For Each dataRow As DataRow In ds.Tables(TableName).Rows
            For Each column As String In columns
                If column.ToUpper() = "@LASTUPDATEUSERID" Then
                    ' UserId replaces any LastUpdateUserID held in the row, but only in the
                    ' parameter; the DataSet itself is left unchanged.
                    pc.Items(column).Value = UserId
                Else
                    If column.ToUpper() = "@LASTUPDATETIME" Then
                    Else
                        ' For example, "@NaibuID" reads dataRow("NaibuID"); Replace removes every
                        ' "@", not only the leading one.
                        pc.Items(column).Value = dataRow(column.Replace("@", ""))
                    End If
                End If
            Next
            If con Is Nothing Then
                ret += ExecInsert(sql, pc, DataVersion)
            Else
                ret += ExecInsert(con, trans, sql, pc, DataVersion)
            End If
        Next
        Return ret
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
        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)
        ' pc is filled first because it is passed to GetDeleteSQL with TableName, and the same pc
        ' then supplies the key values to ExecDelete.
        Dim sql As String = GetDeleteSQL(TableName, pc)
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
        Dim pc As ParameterCollection = Nothing
        pc = New ParameterCollection
        ' Only parameter names are added here; SelectInfo supplies the values in its own
        ' collection.
        pc.Add("@JimushoID")
        pc.Add("@NaibuID")
        sql.Append(GetSelectSQL(New HtsTokubetsuKojoMeisaiData, pc, TableName))
        ' Ordering uses only the key columns, which the WHERE filter fixes, so rows sharing a key
        ' have no guaranteed order.
        sql.Append("ORDER BY JimushoID, NaibuID")
        Return sql.ToString
    End Function
#End Region

#End Region

End Class
End Namespace
