' Reads, inserts and deletes the M_HtsB08x01RenketsuMeisai detail rows for one JimushoID and
' NaibuID pair through the IHtsDac contract and the DacBase helpers. Unlike sibling classes,
' SelectSQL writes its column list out by hand instead of deriving it from a typed data class.
' SelectInfo binds the key values to that text and passes a skeleton DataSet factory to
' ExecSelect. InsertInfo stamps audit columns before the base insert, and DeleteInfo clears the
' record. Every operation forwards con and trans when a connection is supplied.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Text

Namespace Pap05.Hts.DataAccess2025
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsB08x01RenketsuMeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Exposed through IHtsDac. SelectSQL here does not use this data class, so the two are not
        ''' tied together by code.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB08x01RenketsuMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' 情報取得処理
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' Me. selects the method, since the local variable hides its name.
            Dim SelectSQL As String = Me.SelectSQL
            Dim prmArray As ParameterCollection = New ParameterCollection
            prmArray.Add("@JimushoID", JimushoID)
            prmArray.Add("@NaibuID", NaibuID)
            ' A Nothing con uses the overload without connection arguments; otherwise con and
            ' trans are forwarded.
            If con Is Nothing Then
                Return ExecSelect(SelectSQL, prmArray, AddressOf GetHtsB08x01RenketsuMeisai, DataVersion)
            Else
                Return ExecSelect(con, trans, SelectSQL, prmArray, AddressOf GetHtsB08x01RenketsuMeisai, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' テーブルの構造を定義したデータセットを返す
        ''' </summary>
        Private Function GetHtsB08x01RenketsuMeisai() As DataSet
            ' Given to ExecSelect as a delegate; its one table has no columns and uses the name
            ' InsertInfo expects.
            Dim ds As DataSet = New DataSet
            ds.Tables.Add("M_HtsB08x01RenketsuMeisai")
            Return ds
        End Function

        ''' <summary>
        ''' 新規登録
        ''' </summary>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            ' Audit values are written straight into the caller's rows, one Now reading per row. A
            ' DataSet missing this table causes a Nothing lookup and an exception.
            For Each dr As DataRow In ds.Tables("M_HtsB08x01RenketsuMeisai").Rows
                dr.Item("LastUpdateUserID") = UserID
                dr.Item("LastUpdateTime") = Now
            Next

            ' The logical name selects the rows and the %NENDO% name is the target.
            If con Is Nothing Then
                Return ExecInsert(ds, "M_HtsB08x01RenketsuMeisai", "M_HtsB08x01RenketsuMeisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB08x01RenketsuMeisai", "M_HtsB08x01RenketsuMeisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 登録済のレコードを全て削除
        ''' </summary>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim prmArray As New ParameterCollection
            Dim sql As String = ""

            ' Deletes all rows of the record regardless of MeisaiID.
            sql &= "DELETE FROM M_HtsB08x01RenketsuMeisai%NENDO% "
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
            ' No ParameterCollection is needed here, because the WHERE clause is written directly
            ' with the same parameter names SelectInfo binds.
            Dim sql As New StringBuilder

            ' Columns are listed explicitly, so a column added to the table is not returned until
            ' it is added here too.
            sql.Append("SELECT JimushoID, NaibuID, ")
            sql.Append("MeisaiID, RenketsuName, RenketsuAddress, RenketsuHaitoKeisanKikanFrom, ")
            sql.Append("RenketsuHaitoKeisanKikanTo, RenketsuHaitoGaku, RowVersion, LastUpdateUserID, LastUpdateTime ")
            sql.Append("FROM  M_HtsB08x01RenketsuMeisai%NENDO% ")
            ' The trailing space lets the ORDER BY text be appended without a separator.
            sql.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
            ' Orders by record, then by detail ID so rows inside one record come back in a
            ' stable order.
            sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return sql.ToString
        End Function

    End Class
End Namespace
