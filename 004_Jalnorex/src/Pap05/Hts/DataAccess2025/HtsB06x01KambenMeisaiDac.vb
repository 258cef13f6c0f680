' Reads, inserts and deletes the rows of M_HtsB06x01KambenMeisai%NENDO% for one JimushoID and
' NaibuID pair through DacBase. SelectSQL asks the base class to build the query from the
' HtsB06x01KambenMeisaiData columns. SelectInfo runs that query into the DataSet made by
' GetHtsB06x01KambenMeisai. InsertInfo stamps the caller's rows and writes the whole table in one
' base call. Each public method uses its own connection when con is Nothing, and the caller's
' connection and transaction otherwise, with %NENDO% and DataVersion passed on unchanged.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB06x01KambenMeisaiDac

        Inherits DacBase
        Implements IHtsDac
        ''' <summary>
        ''' A constant identifier reported through IHtsDac.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements Hts.DataAccess2025.IHtsDac.TypeDataSetId
            Get
                Return "HtsB06x01KambenMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' Returns the pair's rows. The two keys are bound as parameters.
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
          ) As DataSet Implements Hts.DataAccess2025.IHtsDac.SelectInfo

            Dim sql As String = SelectSQL()

            Dim parameters As New DacBase.ParameterCollection
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            ' When con is given, trans is forwarded as is, even if it is Nothing.
            If con Is Nothing Then
                Return ExecSelect(sql, parameters, AddressOf GetHtsB06x01KambenMeisai _
                    , DataVersion)
            Else
                Return ExecSelect(con, trans, sql, parameters, AddressOf GetHtsB06x01KambenMeisai _
                    , DataVersion)
            End If

        End Function

        ''' <summary>
        ''' Invoked by ExecSelect through a delegate. It creates only the named, column-less table.
        ''' </summary>
        Private Function GetHtsB06x01KambenMeisai() As DataSet

            Dim ds As New DataSet

            ds.Tables.Add("M_HtsB06x01KambenMeisai")

            Return ds

        End Function

        ''' <summary>
        ''' Stamps every row in the caller's table, then inserts the table in one base call and
        ''' returns its result. A missing table or stamp column makes the loop throw first.
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet _
                , Optional ByVal con As SqlConnection = Nothing _
                , Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal DataVersion As Integer = 0 _
                , Optional ByVal UserID As String = "" _
                ) As Integer Implements Hts.DataAccess2025.IHtsDac.InsertInfo

            '更新用の情報を設定する
            For Each dr As DataRow In ds.Tables("M_HtsB06x01KambenMeisai").Rows
                ' This edits the caller's own rows, so the stamps remain after the call. An
                ' omitted UserID writes an empty string.
                dr("LastUpdateUserID") = UserID
                dr("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                Return ExecInsert(ds, "M_HtsB06x01KambenMeisai", "M_HtsB06x01KambenMeisai%NENDO%" _
                                  , DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB06x01KambenMeisai", "M_HtsB06x01KambenMeisai%NENDO%" _
                              , con, trans, DataVersion)
            End If
        End Function

        Public Function DeleteInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
           ) As Integer Implements Hts.DataAccess2025.IHtsDac.DeleteInfo

            Dim peters As New DacBase.ParameterCollection
            Dim sql As String = ""

            ' The table token matches SelectSQL and InsertInfo, so deleting and then inserting
            ' replaces the pair's rows.
            sql += "DELETE FROM M_HtsB06x01KambenMeisai%NENDO% "
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            peters.Add("@JimushoID", JimushoID)
            peters.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, peters _
                , DataVersion)
            Else
                Return ExecDelete(con, trans, sql, peters _
                , DataVersion)
            End If

        End Function

        ''' <summary>
        ''' The column list comes from the typed data set, so a column added there appears in
        ''' SelectInfo's query.
        ''' </summary>
        Public Function SelectSQL() As String Implements Hts.DataAccess2025.IHtsDac.SelectSQL

            Dim builder As New StringBuilder
            Dim parameters As New DacBase.ParameterCollection

            parameters.Add("@JimushoID")
            parameters.Add("@NaibuID")
            builder.Append(GetSelectSQL(New Data2025.HtsB06x01KambenMeisaiData, parameters, "M_HtsB06x01KambenMeisai"))
            ' MeisaiID keeps the row order fixed inside a pair.
            builder.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return builder.ToString

        End Function
    End Class
End Namespace
