' Reads, inserts and deletes the M_HtsB10x08 record for a JimushoID and NaibuID pair. The
' in-memory table keeps the name M_HtsB10x08, but every SQL statement targets M_HtsB10x08x%NENDO%
' instead. SelectSQL and InsertInfo rewrite generated text to reach that table, and DeleteInfo
' builds it directly. The typed HtsB10x08Data serves both as the SelectInfo skeleton and as the
' column source for the query. InsertInfo issues one parameterised INSERT per row instead of the
' DataSet-level insert, supplies UserID itself and sends no LastUpdateTime parameter.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Text

Namespace Pap05.Hts.DataAccess2025
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsB10x08Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Logical name of the DataTable; the physical table adds an x after it.
        ''' </summary>
        Const TableName As String = "M_HtsB10x08"

        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB10x08Data"
            End Get
        End Property

        ''' <summary>
        ''' 情報取得処理
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            Dim SelectSQL As String = Me.SelectSQL
            Dim prmArray As ParameterCollection = New ParameterCollection
            prmArray.Add("@JimushoID", JimushoID)
            prmArray.Add("@NaibuID", NaibuID)
            If con Is Nothing Then
                Return ExecSelect(SelectSQL, prmArray, AddressOf GetHtsDs, DataVersion)
            Else
                Return ExecSelect(con, trans, SelectSQL, prmArray, AddressOf GetHtsDs, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' テーブルの構造を定義したデータセットを返す
        ''' </summary>
        Private Function GetHtsDs() As DataSet
            ' Both ExecSelect and GetSelectSQL use this, so the typed data class fixes the columns
            ' read and the table name filled.
            Return New HtsB10x08Data()
        End Function

        ''' <summary>
        ''' 新規登録
        ''' </summary>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim prmArray As ParameterCollection = New ParameterCollection
            Dim sql As String = GetInsertSQL(ds, TableName)
            ' For example, M_HtsB10x08%NENDO% in the generated text becomes M_HtsB10x08x%NENDO%;
            ' every occurrence of the name is replaced.
            sql = sql.Replace(TableName, "M_HtsB10x08x")

            Dim srtColumnInfos As ArrayList = GetColumnInfos(ds, False, TableName)
            For Each coluName As String In srtColumnInfos
                ' Column names arrive with an @ prefix and are compared case-insensitively through
                ' ToUpper. @LastUpdateTime gets no parameter, so no value for it is sent from
                ' here.
                If coluName.ToUpper <> "@LASTUPDATETIME" Then
                    prmArray.Add(coluName)
                End If
            Next

            Dim loopCount As Integer = 0

            ' The same parameter collection is reused for every row, so each value is overwritten
            ' before that row's ExecInsert.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                For Each colname As String In srtColumnInfos
                    ' LastUpdateUserID comes from the UserID argument, never from the row.
                    If colname.ToUpper = "@LASTUPDATEUSERID" Then
                        prmArray.Items(colname).Value = UserID
                    ElseIf colname.ToUpper = "@LASTUPDATETIME" Then
                    Else
                        ' Stripping the prefix maps the parameter to its row column; for example,
                        ' @NaibuID reads dr.Item("NaibuID").
                        prmArray.Items(colname).Value = dr.Item(colname.Replace("@", ""))
                    End If
                Next

                If con Is Nothing Then
                    loopCount += ExecInsert(sql, prmArray, DataVersion)
                Else
                    loopCount += ExecInsert(con, trans, sql, prmArray, DataVersion)
                End If
            Next

            ' Sum of the per-row ExecInsert results, or 0 when the table has no rows.
            Return loopCount
        End Function


        ''' <summary>
        ''' 登録済のレコードを全て削除
        ''' </summary>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            ' {0}x expands to M_HtsB10x08x%NENDO%, the same table InsertInfo and SelectSQL use.
            Dim sql As String = String.Format("DELETE FROM {0}x%NENDO% WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ", TableName)
            Dim prmArray As ParameterCollection = New ParameterCollection
            prmArray.Add("@JimushoID", JimushoID)
            prmArray.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, prmArray, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, prmArray, DataVersion)
            End If
        End Function

        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sql As New StringBuilder
            Dim prmArray As New ParameterCollection

            prmArray.Add("@JimushoID")
            prmArray.Add("@NaibuID")

            sql.Append(GetSelectSQL(GetHtsDs, prmArray, TableName))
            ' Orders by the key alone, since this table has no MeisaiID ordering like the detail
            ' tables.
            sql.Append("ORDER BY JimushoID, NaibuID")

            ' Rewrites the generated text so the query reads M_HtsB10x08x%NENDO% while the filled
            ' table keeps the logical name.
            sql.Replace(TableName, "M_HtsB10x08x")

            Return sql.ToString
        End Function

    End Class
End Namespace
