' Reads, inserts and deletes the rows of M_HtsB06x01KobetsuMeisai%NENDO% keyed by JimushoID and
' NaibuID, through the DacBase helpers. The select text is generated from the
' HtsB06x01KobetsuMeisaiData columns and run into the DataSet that GetHtsB06x01KobetsuMeisai
' creates. Inserts first stamp the caller's rows, then send the table to the base class in one
' call. Every method takes its own connection when con is Nothing, or the caller's connection and
' transaction when one is given.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB06x01KobetsuMeisaiDac

        Inherits DacBase
        Implements IHtsDac
        ''' <summary>
        ''' Identifies this class's data set through IHtsDac.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements Hts.DataAccess2025.IHtsDac.TypeDataSetId
            Get
                Return "HtsB06x01KobetsuMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' Loads all rows for the pair. The keys are passed as parameters.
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

            ' Any supplied trans goes along with con, Nothing included.
            If con Is Nothing Then
                Return ExecSelect(sql, parameters, AddressOf GetHtsB06x01KobetsuMeisai _
                    , DataVersion)
            Else
                Return ExecSelect(con, trans, sql, parameters, AddressOf GetHtsB06x01KobetsuMeisai _
                    , DataVersion)
            End If

        End Function

        ''' <summary>
        ''' The delegate target for ExecSelect. The table it adds has a name and no columns.
        ''' </summary>
        Private Function GetHtsB06x01KobetsuMeisai() As DataSet

            Dim ds As New DataSet

            ds.Tables.Add("M_HtsB06x01KobetsuMeisai")

            Return ds

        End Function

        ''' <summary>
        ''' Stamps and writes the caller's whole table and returns the base result. Without the
        ''' table or its stamp columns, the loop throws before anything is inserted.
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet _
                , Optional ByVal con As SqlConnection = Nothing _
                , Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal DataVersion As Integer = 0 _
                , Optional ByVal UserID As String = "" _
                ) As Integer Implements Hts.DataAccess2025.IHtsDac.InsertInfo

            '更新用の情報を設定する
            For Each dr As DataRow In ds.Tables("M_HtsB06x01KobetsuMeisai").Rows
                ' The caller's rows keep these stamps after the call. The default UserID writes an
                ' empty string.
                dr("LastUpdateUserID") = UserID
                ' Now is read per row, so the times within one call may differ slightly.
                dr("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                Return ExecInsert(ds, "M_HtsB06x01KobetsuMeisai", "M_HtsB06x01KobetsuMeisai%NENDO%" _
                                  , DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB06x01KobetsuMeisai", "M_HtsB06x01KobetsuMeisai%NENDO%" _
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

            ' This uses the same token as the select and insert paths, so a delete followed by an
            ' insert replaces the pair's rows.
            sql += "DELETE FROM M_HtsB06x01KobetsuMeisai%NENDO% "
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
        ''' The columns come from the typed data set rather than a hand-written list.
        ''' </summary>
        Public Function SelectSQL() As String Implements Hts.DataAccess2025.IHtsDac.SelectSQL

            Dim builder As New StringBuilder
            Dim parameters As New DacBase.ParameterCollection

            parameters.Add("@JimushoID")
            parameters.Add("@NaibuID")
            builder.Append(GetSelectSQL(New Data2025.HtsB06x01KobetsuMeisaiData, parameters, "M_HtsB06x01KobetsuMeisai"))
            ' MeisaiID gives a stable order within each pair.
            builder.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return builder.ToString

        End Function
    End Class
End Namespace
