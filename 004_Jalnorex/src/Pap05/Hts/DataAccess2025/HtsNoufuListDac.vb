' Reads, inserts and deletes rows of M_HtsNoufuList for one JimushoID and NaibuID pair through the
' DacBase helpers, as one IHtsDac implementation. SelectInfo runs the text from SelectSQL and
' gives GetHtsNoufuList as the shape of its result. InsertInfo writes every row of the caller's
' M_HtsNoufuList table. Each public data method passes DataVersion through. It uses the plain
' helper overload when con is Nothing, and otherwise the overload taking con and trans.
Imports System.Text
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
<ClassVersionAttribute("11.3.0")>
Public Class HtsNoufuListDac
    Inherits DacBase
    Implements IHtsDac

    '-----------------------------------------------
    ' DataSet名取得
    '-----------------------------------------------
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            ' SelectDataEach in HtsNofushoShichosonOutputDac passes this name to FindDataset, so
            ' the name decides which dataset of the result receives this DAC's rows.
            Return "HtsNoufuListData"
        End Get
    End Property

    '-----------------------------------------------
    ' SELECT
    '-----------------------------------------------
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0 _
                              ) As System.Data.DataSet Implements IHtsDac.SelectInfo
        '実行するSELECT文を取得
        Dim sql As String = SelectSQL()
        'パラメータ設定
        Dim prmArray As ParameterCollection = New ParameterCollection
        ' These names must match the @JimushoID and @NaibuID placeholders that SelectSQL declares.
        prmArray.Add("@JimushoID", JimushoID)
        prmArray.Add("@NaibuID", NaibuID)
        'Transactionの有無
        If con Is Nothing Then
            Return Me.ExecSelect(sql, prmArray, AddressOf GetHtsNoufuList, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, prmArray, AddressOf GetHtsNoufuList, DataVersion)
        End If
    End Function

    '-----------------------------------------------
    ' 初期カラム定義
    '-----------------------------------------------
    Private Function GetHtsNoufuList() As System.Data.DataSet
        Dim ds As New DataSet
        ' InsertInfo looks up the same name "M_HtsNoufuList" in the DataSet it is given, so both
        ' places must change together.
        ds.Tables.Add("M_HtsNoufuList")
        Return ds
    End Function

    '-----------------------------------------------
    ' INSERT
    '-----------------------------------------------
    Public Function InsertInfo(ByVal ds As System.Data.DataSet _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0 _
                                , Optional ByVal UserID As String = "" _
                              ) As Integer Implements IHtsDac.InsertInfo

        'パラメータ設定
        Dim prmArray As ParameterCollection = New ParameterCollection()
        '実行するINSERT文を取得
        Dim sql As String = Me.GetInsertSQL(ds, "M_HtsNoufuList")
        'カラム情報をもとにパラメータ情報を作る
        Dim colData As ArrayList = GetColumnInfos(ds, False, "M_HtsNoufuList")
        ' Parameters are created by name only, and their values are filled per row below. The
        ' comparison is upper-cased, so @LastUpdateTime is skipped in any letter case.
        For Each item As String In colData
            '最終更新日時はINSERT後にトリガーでセットされるため対象外
            If (item.ToUpper <> "@LASTUPDATETIME") Then
                prmArray.Add(item)
            End If
        Next

        Dim r As DataRow
        Dim key As String
        Dim insertCount As Integer = 0
        ' One parameter collection is reused for every row, and each row overwrites the values
        ' before its insert. A table with no rows executes nothing and returns 0.
        For Each r In ds.Tables("M_HtsNoufuList").Rows
            For Each key In colData
                If key.ToUpper() = "@LASTUPDATEUSERID" Then
                    ' The last-update user comes from the UserID argument, not from the row, and
                    ' is empty when the caller omits it.
                    prmArray(key).Value = UserID
                ElseIf (key.ToUpper() = "@LASTUPDATETIME") Then
                    'トリガーでセットされるため対象外
                Else
                    ' The row column is the parameter name without @; for example, @NaibuID reads
                    ' r("NaibuID"). A DataRow lacking that column throws ArgumentException.
                    prmArray(key).Value = r(key.Replace("@", ""))
                End If
            Next
            'Transactionの有無
            If con Is Nothing Then
                ' Counts are summed across rows; for example, three rows each reporting 1 affected
                ' row return 3.
                insertCount = insertCount + ExecInsert(sql, prmArray, DataVersion)
            Else
                insertCount = insertCount + ExecInsert(con, trans, sql, prmArray, DataVersion)
            End If
        Next

        'Return成功件数
        Return insertCount
    End Function


    '-----------------------------------------------
    ' DELETE
    '-----------------------------------------------
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                                , Optional ByVal con As SqlConnection = Nothing _
                                , Optional ByVal trans As SqlTransaction = Nothing _
                                , Optional ByVal DataVersion As Integer = 0 _
                              ) As Integer Implements IHtsDac.DeleteInfo

        'パラメータ設定
        Dim prmArray As ParameterCollection = New ParameterCollection

        Dim sql As String = ""
        ' Removes every row for the JimushoID and NaibuID pair, with %NENDO% left in the text as
        ' given to ExecDelete.
        sql += "DELETE FROM M_HtsNoufuList%NENDO% "
        sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        prmArray.Add("@JimushoID", JimushoID)
        prmArray.Add("@NaibuID", NaibuID)

        'Transactionの有無
        If con Is Nothing Then
            Return Me.ExecDelete(sql, prmArray, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prmArray, DataVersion)
        End If
    End Function


    '-----------------------------------------------
    ' SelectSQL生成
    '-----------------------------------------------
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim sql As New StringBuilder

        'パラメータ設定
        Dim prmArray As ParameterCollection = New ParameterCollection
        ' This collection holds names only and is used just to build the SQL text. SelectInfo
        ' supplies its own collection carrying the values.
        prmArray.Add("@JimushoID")
        prmArray.Add("@NaibuID")

        sql.Append(GetSelectSQL(New HtsNoufuListData, prmArray, "M_HtsNoufuList"))

        ' Results come back sorted by JimushoID, then NaibuID.
        sql.Append("ORDER BY JimushoID, NaibuID")

        Return sql.ToString
    End Function

End Class
End Namespace
