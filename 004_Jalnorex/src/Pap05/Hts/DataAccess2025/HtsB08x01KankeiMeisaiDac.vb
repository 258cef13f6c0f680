' Reads, inserts and deletes the M_HtsB08x01KankeiMeisai detail rows for one JimushoID and NaibuID
' pair through the IHtsDac contract and the DacBase helpers. SelectInfo runs the text built by
' SelectSQL and supplies a skeleton DataSet factory. InsertInfo stamps audit columns and passes
' the whole DataSet to the base insert. DeleteInfo clears all rows of the record. Each method
' forwards the caller's connection and transaction when one is given, and DataVersion always goes
' to the base class with the %NENDO% table name.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Text

Namespace Pap05.Hts.DataAccess2025
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsB08x01KankeiMeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Value returned through IHtsDac; it matches the typed data class SelectSQL uses to derive
        ''' the column list.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB08x01KankeiMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' 情報取得処理
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' The local shadows the method name, so Me. is what makes this a call to SelectSQL.
            Dim SelectSQL As String = Me.SelectSQL
            Dim prmArray As ParameterCollection = New ParameterCollection
            prmArray.Add("@JimushoID", JimushoID)
            prmArray.Add("@NaibuID", NaibuID)
            ' A Nothing connection picks the overload without connection arguments; otherwise con
            ' and trans pass through unchanged.
            If con Is Nothing Then
                Return ExecSelect(SelectSQL, prmArray, AddressOf GetHtsB08x01KankeiMeisai, DataVersion)
            Else
                Return ExecSelect(con, trans, SelectSQL, prmArray, AddressOf GetHtsB08x01KankeiMeisai, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' テーブルの構造を定義したデータセットを返す
        ''' </summary>
        Private Function GetHtsB08x01KankeiMeisai() As DataSet
            ' Passed as a delegate; it yields a DataSet whose one table has no columns, named as
            ' InsertInfo expects.
            Dim ds As DataSet = New DataSet
            ds.Tables.Add("M_HtsB08x01KankeiMeisai")
            Return ds
        End Function

        ''' <summary>
        ''' 新規登録
        ''' </summary>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            ' Overwrites LastUpdateUserID and LastUpdateTime on the caller's rows in place,
            ' whatever values they held. An empty UserID is written as an empty string. A missing
            ' table yields Nothing, and the loop throws.
            For Each dr As DataRow In ds.Tables("M_HtsB08x01KankeiMeisai").Rows
                dr.Item("LastUpdateUserID") = UserID
                dr.Item("LastUpdateTime") = Now
            Next

            ' The logical table name selects rows from ds, and the %NENDO% name is the table the
            ' base class writes to.
            If con Is Nothing Then
                Return ExecInsert(ds, "M_HtsB08x01KankeiMeisai", "M_HtsB08x01KankeiMeisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB08x01KankeiMeisai", "M_HtsB08x01KankeiMeisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 登録済のレコードを全て削除
        ''' </summary>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim prmArray As New ParameterCollection
            Dim sql As String = ""

            ' Removes every detail row under the key, not a single MeisaiID, so a full replacement
            ' can follow.
            sql &= "DELETE FROM M_HtsB08x01KankeiMeisai%NENDO% "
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

            ' Parameter names without values only shape the generated WHERE text; SelectInfo fills
            ' the values itself.
            prmArray.Add("@JimushoID")
            prmArray.Add("@NaibuID")

            sql.Append(GetSelectSQL(New HtsB08x01KankeiMeisaiData, prmArray, "M_HtsB08x01KankeiMeisai"))
            sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return sql.ToString
        End Function

    End Class
End Namespace
