' Reads, inserts and deletes the M_HtsC07x02x02Meisai rows keyed by JimushoID and NaibuID, for the
' IHtsDac interface. Unlike the header class, no table name is rewritten. Inserts stamp the audit
' columns onto the caller's rows and then pass the whole table to the dataset-level ExecInsert.
' Each method runs on its own when con is Nothing, and on the caller's con and trans otherwise.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' [HtsC07x02x02MeisaiDac]DACクラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersion("11.4.0")> _
        Public Class HtsC07x02x02MeisaiDac
        Inherits DacBase
        Implements IHtsDac

        '---------------------------------------------------------------------------------
        '   定数宣言
        '---------------------------------------------------------------------------------
#Region "定数宣言"
        Private Const TableName As String = "M_HtsC07x02x02Meisai"
#End Region

        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsC07x02x02MeisaiData"
            End Get
        End Property

        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim p As New ParameterCollection

            p.Add("@JimushoID", JimushoID)
            p.Add("@NaibuID", NaibuID)

            Dim strSql = SelectSQL()

            If con Is Nothing Then
                Return ExecSelect(strSql, p, AddressOf GetHtsC07x02x02MeisaiSet, DataVersion)
            Else
                Return ExecSelect(con, trans, strSql, p, AddressOf GetHtsC07x02x02MeisaiSet, DataVersion)
            End If
        End Function

        Private Function GetHtsC07x02x02MeisaiSet() As DataSet
            Dim ds As New HtsC07x02x02MeisaiData
            ' Makes string comparisons inside the returned table case-sensitive.
            ds.M_HtsC07x02x02Meisai.CaseSensitive = True
            Return ds
        End Function

        Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim dr As DataRow
            ' Stamps every row of the caller's DataSet in place before inserting, so the caller
            ' sees the new LastUpdateUserID and LastUpdateTime afterwards. Both columns must exist
            ' in the table.
            For Each dr In ds.Tables(TableName).Rows
                dr("LastUpdateUserID") = UserId
                ' Now is read again for each row, so the times can differ between rows of one
                ' call.
                dr("LastUpdateTime") = Now
            Next
            If con Is Nothing Then
                ' The third argument names the target table with its %NENDO% token. No renaming to
                ' an x-suffixed name happens here.
                Return ExecInsert(ds, TableName, "M_HtsC07x02x02Meisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, TableName, "M_HtsC07x02x02Meisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim p As New ParameterCollection
            p.Add("@JimushoID", JimushoID)
            p.Add("@NaibuID", NaibuID)

            ' No Replace follows, so the delete targets whatever name GetDeleteSQL builds from
            ' TableName.
            Dim strSql = GetDeleteSQL(TableName, p)
            If con Is Nothing Then
                Return ExecDelete(strSql, p, DataVersion)
            Else
                Return ExecDelete(con, trans, strSql, p, DataVersion)
            End If
        End Function

        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim p As New ParameterCollection
            p.Add("@JimushoID")
            p.Add("@NaibuID")

            Dim strSql As String = GetSelectSQL(New HtsC07x02x02MeisaiData, p, TableName)
            ' The leading space separates ORDER BY from the built text. Sorting by MeisaiID last
            ' gives a fixed detail order within each key.
            strSql = strSql + " ORDER BY JimushoID, NaibuID, MeisaiID"
            Return strSql
        End Function
    End Class
End Namespace
