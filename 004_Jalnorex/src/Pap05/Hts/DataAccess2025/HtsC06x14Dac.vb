' Reads, inserts and deletes M_HtsC06x14 rows for one JimushoID and NaibuID pair, pointing the SQL
' at the x-suffixed table M_HtsC06x14x%NENDO%. SelectSQL and InsertInfo rewrite the generated
' table name, and DeleteInfo writes the x-suffixed name by hand. The DataSet side keeps the plain
' TableName. InsertInfo sets the user ID parameter once and then rebinds the other columns for
' each row. Passing con runs the work on the caller's connection and transaction.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")> Public Class HtsC06x14Dac : Inherits DacBase : Implements IHtsDac

#Region " 定義 "
    ''' <summary>
    ''' Plain name used for the DataSet table and in generated SQL before the rewrite.
    ''' </summary>
    Private Const TableName As String = "M_HtsC06x14"
#End Region

#Region " プロパティー "
    ''' <summary>
    ''' IHtsDac identifier naming the typed HtsC06x14Data that SelectSQL reads its columns from.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x14Data"
        End Get
    End Property
#End Region

#Region " 照会処理 "

    ''' <summary>
    ''' 照会処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [SelectInfo](ByVal JimushoID As String, _
                                 ByVal NaibuID As Integer, _
                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0 _
                               ) As DataSet Implements IHtsDac.SelectInfo

        '照会SQL生成
        Dim SelectSQLValue As String = [SelectSQL]()

        'パラメータ変数初期化
        Dim [Parameter] As New DacBase.ParameterCollection
        ' These must be the same names SelectSQL registers for the key columns.
        [Parameter].Add("@JimushoID", JimushoID)
        [Parameter].Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' Results go into the untyped set from GetHtsC06x14x, not the typed class named by
            ' TypeDataSetId.
            Return MyBase.ExecSelect(SelectSQLValue, [Parameter], AddressOf GetHtsC06x14x, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, SelectSQLValue, [Parameter], AddressOf GetHtsC06x14x, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' スキーマー取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetHtsC06x14x() As System.Data.DataSet
        ' An untyped DataSet with one empty table named TableName, created anew on each call.
        Dim Ds As New DataSet
        Ds.Tables.Add(TableName)
        Return Ds
    End Function
#End Region

#Region " 登録処理 "

    ''' <summary>
    ''' 新規登録処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [InsertInfo](ByVal ds As DataSet, _
                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0, _
                                 Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        Dim ExecCount As Integer

        ' Generated from the plain table name, then rewritten below so inserts reach the
        ' x-suffixed table.
        Dim InsertSQL As String = MyBase.GetInsertSQL(ds, TableName)

        '暫定領域への対応
        InsertSQL = InsertSQL.Replace(TableName & "%NENDO%", TableName & "x%NENDO%")

        ' Column names carry an @ prefix and serve directly as parameter names.
        Dim ColInfos As System.Collections.ArrayList = MyBase.GetColumnInfos(ds, False, TableName)

        Dim Parameter As New DacBase.ParameterCollection

        For Each colInfo As String In ColInfos
            ' Select Case True runs the first Case whose test is True; names are compared ignoring
            ' case, so @LASTUPDATEUSERID matches too.
            Select Case True
                Case {"@LastUpdateUserID"}.Contains(colInfo, StringComparer.OrdinalIgnoreCase)
                    Parameter.Add(colInfo)
                    ' Set once here and never touched in the row loop, so every inserted row gets
                    ' the same UserID.
                    Parameter.Items(colInfo).Value = UserID
                ' Left empty on purpose: @LastUpdateTime gets no parameter at all.
                Case {"@LastUpdateTime"}.Contains(colInfo, StringComparer.OrdinalIgnoreCase)
                Case Else
                    Parameter.Add(colInfo)
            End Select
        Next colInfo

        '新規登録処理実行
        ExecCount = 0
        For Each dr As DataRow In ds.Tables(TableName).Rows
            For Each colInfo As String In ColInfos
                Select Case True
                    ' Both audit columns are skipped here, because the user ID is already set and
                    ' the time has no parameter.
                    Case {"@LastUpdateUserID", "@LastUpdateTime"}.Contains(colInfo, StringComparer.OrdinalIgnoreCase)
                    Case Else
                        ' Strips the @ to read the row, e.g. @JimushoID reads dr("JimushoID"); the
                        ' previous row's values are overwritten.
                        Parameter.Items(colInfo).Value = dr(colInfo.Replace("@", ""))
                End Select
            Next colInfo
            If con Is Nothing Then
                ' Adds up the per-row results; an empty table returns 0.
                ExecCount += MyBase.ExecInsert(InsertSQL, Parameter, DataVersion)
            Else
                ExecCount += MyBase.ExecInsert(con, trans, InsertSQL, Parameter, DataVersion)
            End If
        Next dr

        Return ExecCount

    End Function

#End Region

#Region " 削除処理 "

    ''' <summary>
    ''' 削除メソッド
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [DeleteInfo](ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0 _
                               ) As Integer Implements IHtsDac.DeleteInfo

        'パラメータ変数初期化
        Dim Parameter As New DacBase.ParameterCollection

        Dim strSQL As String = ""

        ' Written by hand against the x-suffixed name, so deletes reach the table that the select
        ' and insert are rewritten to.
        strSQL &= "DELETE FROM M_HtsC06x14x%NENDO% "
        strSQL &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        Parameter.Add("@JimushoID", JimushoID)
        Parameter.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' Returns the count ExecDelete reports for the key pair.
            Return MyBase.ExecDelete(strSQL, Parameter, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, strSQL, Parameter, DataVersion)
        End If

    End Function
#End Region

#Region " 照会のSQL文を取得処理 "

    ''' <summary>
    ''' 照会のSQL文を取得処理
    ''' </summary>
    ''' <returns>SQL文</returns>
    ''' <remarks></remarks>
    Public Function [SelectSQL]() As String Implements IHtsDac.SelectSQL
        Dim Parameter As New DacBase.ParameterCollection
        Parameter.Add("@JimushoID")
        Parameter.Add("@NaibuID")

        ' Key names only; SelectInfo binds the values. Unlike the sibling DACs, no ORDER BY is
        ' appended, so row order is left to the generated SQL and the database.
        Dim SelectSQLValue As String = MyBase.GetSelectSQL(New Data2025.HtsC06x14Data, Parameter, TableName)

        '暫定領域への対応
        SelectSQLValue = SelectSQLValue.Replace("M_HtsC06x14%NENDO%", "M_HtsC06x14x%NENDO%")

        Return SelectSQLValue

    End Function

#End Region

End Class
End Namespace
