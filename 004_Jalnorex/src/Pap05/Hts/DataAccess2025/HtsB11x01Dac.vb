' Reads, inserts and deletes the M_HtsB11x01 record for a JimushoID and NaibuID pair. The database
' table is M_HtsB11x01x%NENDO%, while ds keeps the name M_HtsB11x01. SelectSQL derives columns
' from HtsB11x01Data but hands ExecSelect an untyped skeleton. It then rewrites the generated
' table name, and InsertInfo does the same to the generated INSERT. InsertInfo issues one
' parameterised INSERT per row, sets LastUpdateUserID from UserID and sends no LastUpdateTime
' parameter. DeleteInfo names the x table directly, and each call forwards con and trans when a
' connection is supplied.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Text

Namespace Pap05.Hts.DataAccess2025
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsB11x01Dac
        Inherits DacBase
        Implements IHtsDac

        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Returned through IHtsDac; it matches the typed class SelectSQL uses for its
                ' column list.
                Return "HtsB11x01Data"
            End Get
        End Property

        ''' <summary>
        ''' 情報取得処理
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' Me. reaches the method past the local that shares its name.
            Dim SelectSQL As String = Me.SelectSQL
            Dim prmArray As ParameterCollection = New ParameterCollection
            prmArray.Add("@JimushoID", JimushoID)
            prmArray.Add("@NaibuID", NaibuID)
            ' con decides the overload; trans is forwarded only together with a connection.
            If con Is Nothing Then
                Return ExecSelect(SelectSQL, prmArray, AddressOf GetHtsB11x01x, DataVersion)
            Else
                Return ExecSelect(con, trans, SelectSQL, prmArray, AddressOf GetHtsB11x01x, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' テーブルの構造を定義したデータセットを返す
        ''' </summary>
        Private Function GetHtsB11x01x() As DataSet
            ' The skeleton table is named without the x, matching the name InsertInfo reads rows
            ' from.
            Dim ds As DataSet = New DataSet
            ds.Tables.Add("M_HtsB11x01")
            Return ds
        End Function

        ''' <summary>
        ''' 新規登録
        ''' </summary>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim prmArray As ParameterCollection = New ParameterCollection
            Dim sql As String = GetInsertSQL(ds, "M_HtsB11x01")
            ' Only the %NENDO%-suffixed form is rewritten; for example, M_HtsB11x01%NENDO% becomes
            ' M_HtsB11x01x%NENDO%.
            sql = sql.Replace("M_HtsB11x01%NENDO%", "M_HtsB11x01x%NENDO%")

            Dim srtColumnInfos As ArrayList = GetColumnInfos(ds, False, "M_HtsB11x01")
            For Each coluName As String In srtColumnInfos
                ' Names carry an @ prefix and are matched through ToUpper. @LastUpdateTime is left
                ' out of the parameters, so no value for it is sent from here.
                If coluName.ToUpper <> "@LASTUPDATETIME" Then
                    prmArray.Add(coluName)
                End If
            Next

            Dim loopCount As Integer = 0

            ' One parameter collection serves every row, and each value is overwritten before that
            ' row's insert.
            For Each dr As DataRow In ds.Tables("M_HtsB11x01").Rows
                For Each colname As String In srtColumnInfos

                    ' The audit user comes from the UserID argument, never from the row.
                    If colname.ToUpper = "@LASTUPDATEUSERID" Then
                        prmArray.Items(colname).Value = UserID
                    ElseIf colname.ToUpper = "@LASTUPDATETIME" Then
                    Else
                        ' Drops the @ to read the row column, for example @JimushoID from
                        ' dr.Item("JimushoID").
                        prmArray.Items(colname).Value = dr.Item(colname.Replace("@", ""))
                    End If
                Next

                If con Is Nothing Then
                    loopCount += ExecInsert(sql, prmArray, DataVersion)
                Else
                    loopCount += ExecInsert(con, trans, sql, prmArray, DataVersion)
                End If
            Next
            ' Total of the per-row ExecInsert results, 0 for an empty table.
            Return loopCount
        End Function

        ''' <summary>
        ''' 登録済のレコードを全て削除
        ''' </summary>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim prmArray As New ParameterCollection
            Dim sql As String = ""

            ' Names the x table directly, the same one InsertInfo and SelectSQL reach by
            ' rewriting.
            sql &= "DELETE FROM M_HtsB11x01x%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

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

            sql.Append(GetSelectSQL(New HtsB11x01Data, prmArray, "M_HtsB11x01"))
            ' Orders by the key only; this table has no MeisaiID in its ordering.
            sql.Append("ORDER BY JimushoID, NaibuID")

            ' Redirects the generated query to the x table while the filled DataTable keeps the
            ' name M_HtsB11x01.
            sql.Replace("M_HtsB11x01%NENDO%", "M_HtsB11x01x%NENDO%")
            Return sql.ToString
        End Function

    End Class
End Namespace
