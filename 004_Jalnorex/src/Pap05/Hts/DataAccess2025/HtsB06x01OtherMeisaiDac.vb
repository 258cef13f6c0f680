' Reads, inserts and deletes the rows of M_HtsB06x01OtherMeisai%NENDO% for one JimushoID and
' NaibuID pair, using DacBase. SelectSQL builds the query from the columns of
' HtsB06x01OtherMeisaiData, and SelectInfo runs it into the DataSet from GetHtsB06x01OtherMeisai.
' InsertInfo stamps the caller's rows and writes the table in a single base call. Each method
' works on its own connection when con is Nothing, and on the caller's connection and transaction
' otherwise, leaving %NENDO% and DataVersion to the base class.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB06x01OtherMeisaiDac

        Inherits DacBase
        Implements IHtsDac
        ''' <summary>
        ''' The constant string this class returns through IHtsDac.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements Hts.DataAccess2025.IHtsDac.TypeDataSetId
            Get
                Return "HtsB06x01OtherMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' Returns the pair's rows, with both keys bound as parameters.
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

            ' When a connection is given, trans is forwarded even if it is Nothing.
            If con Is Nothing Then
                Return ExecSelect(sql, parameters, AddressOf GetHtsB06x01OtherMeisai _
                    , DataVersion)
            Else
                Return ExecSelect(con, trans, sql, parameters, AddressOf GetHtsB06x01OtherMeisai _
                    , DataVersion)
            End If

        End Function

        ''' <summary>
        ''' Supplies the column-less, named table that ExecSelect receives through the delegate.
        ''' </summary>
        Private Function GetHtsB06x01OtherMeisai() As DataSet

            Dim ds As New DataSet

            ds.Tables.Add("M_HtsB06x01OtherMeisai")

            Return ds

        End Function

        ''' <summary>
        ''' Stamps the caller's rows, then writes the whole table in one base call and returns its
        ''' result. The loop throws if the table or a stamp column is missing.
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet _
                , Optional ByVal con As SqlConnection = Nothing _
                , Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal DataVersion As Integer = 0 _
                , Optional ByVal UserID As String = "" _
                ) As Integer Implements Hts.DataAccess2025.IHtsDac.InsertInfo

            '更新用の情報を設定する
            For Each dr As DataRow In ds.Tables("M_HtsB06x01OtherMeisai").Rows
                ' These are in-place edits to the caller's rows, so they persist after the call.
                ' An omitted UserID stores an empty string.
                dr("LastUpdateUserID") = UserID
                dr("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                Return ExecInsert(ds, "M_HtsB06x01OtherMeisai", "M_HtsB06x01OtherMeisai%NENDO%" _
                                  , DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB06x01OtherMeisai", "M_HtsB06x01OtherMeisai%NENDO%" _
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

            ' The token is the same one the select and insert use, so a delete followed by an
            ' insert replaces the pair's rows.
            sql += "DELETE FROM M_HtsB06x01OtherMeisai%NENDO% "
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
        ''' The query's columns follow HtsB06x01OtherMeisaiData. The keys are named only, since this
        ''' method builds text and binds no values.
        ''' </summary>
        Public Function SelectSQL() As String Implements Hts.DataAccess2025.IHtsDac.SelectSQL

            Dim builder As New StringBuilder
            Dim parameters As New DacBase.ParameterCollection

            parameters.Add("@JimushoID")
            parameters.Add("@NaibuID")
            builder.Append(GetSelectSQL(New Data2025.HtsB06x01OtherMeisaiData, parameters, "M_HtsB06x01OtherMeisai"))
            ' MeisaiID settles the row order within a pair.
            builder.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return builder.ToString

        End Function
    End Class
End Namespace
