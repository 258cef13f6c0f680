' Handles the HtsB16x10 detail rows by mixing the two styles above. SELECT and DELETE text come
' from the DacBase generators, driven by the typed DataSet Data2025.HtsB16x10MeisaiData and
' TableName. InsertInfo stamps the audit columns into the caller's rows and hands the whole
' DataSet to the DataSet-based ExecInsert. No table-name rewrite is done here: the insert target
' is M_HtsB16x10Meisai%NENDO%, and the generated statements run exactly as produced.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB16x10MeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Used both as the DataSet table name and as the generators' table argument.
        ''' </summary>
        Private Const TableName As String = "M_HtsB16x10Meisai"

        ''' <summary>
        ''' Equals the class name of the typed DataSet Data2025.HtsB16x10MeisaiData.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB16x10MeisaiData"
            End Get
        End Property

        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Int32, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo

            ' 条件設定
            Dim parameters As ParameterCollection = New ParameterCollection()
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            Dim sql As String = SelectSQL()

            If con Is Nothing Then
                Return Me.ExecSelect(sql, parameters, AddressOf GetHtsB16x10MeisaiSet, DataVersion)
            Else
                Return Me.ExecSelect(con, trans, sql, parameters, AddressOf GetHtsB16x10MeisaiSet, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' A new typed DataSet for each query; CaseSensitive = True makes string comparisons in
        ''' that table case-sensitive.
        ''' </summary>
        Private Function GetHtsB16x10MeisaiSet() As System.Data.DataSet
            Dim ds As New Data2025.HtsB16x10MeisaiData()

            'M_HtsB16x10Meisaiテーブル名大文字小文字区別
            ds.M_HtsB16x10Meisai.CaseSensitive = True

            Return ds
        End Function

        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            ' The table must exist in ds. The stamps are written into the caller's rows and stay
            ' there after the call, and Now is read once per row.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                '保守項目へ値を設定する
                dr("LastUpdateUserID") = UserId
                dr("LastUpdateTime") = System.DateTime.Now
            Next

            '登録クエリ発行
            If con Is Nothing Then
                ' The source table in ds is TableName; the target text keeps its %NENDO% token,
                ' and the helper's count is returned.
                Return Me.ExecInsert(ds, TableName, "M_HtsB16x10Meisai%NENDO%", DataVersion)
            Else
                Return Me.ExecInsert(ds, TableName, "M_HtsB16x10Meisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Int32, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            ' 条件設定
            Dim parameters As ParameterCollection = New ParameterCollection()
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            ' Deletes every detail row of the pair.
            Dim sql As String = GetDeleteSQL(TableName, parameters)

            If con Is Nothing Then
                Return Me.ExecDelete(sql, parameters, DataVersion)
            Else
                Return Me.ExecDelete(con, trans, sql, parameters, DataVersion)
            End If
        End Function

        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' The typed DataSet only describes the columns for the generator.
            Dim ds As New Data2025.HtsB16x10MeisaiData()
            Dim parameters As ParameterCollection = New ParameterCollection()
            parameters.Add("@JimushoID")
            parameters.Add("@NaibuID")

            Dim sql As String = GetSelectSQL(ds, parameters, TableName)
            ' The leading space keeps ORDER BY apart from the generated text; MeisaiID as the last
            ' key orders the details within the pair.
            sql += " ORDER BY JimushoID, NaibuID, MeisaiID"
            Return sql
        End Function
    End Class
End Namespace
