' Defines the shared contract of the rate DACs, so a caller can load, delete and insert each table
' through identical calls. TypeDataSetId lets the caller choose which dataset receives a DAC's
' rows.
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    <ClassVersionAttribute("11.3.0")> _
    Public Interface IHtsDac
        ReadOnly Property TypeDataSetId() As String
        ''' <summary>
        ''' When con and trans are given, the shown implementations pass both to the base class.
        ''' Without them they take the overload that needs no connection.
        ''' </summary>
        Function SelectInfo(ByVal JimushoID As String _
                           , ByVal NaibuID As Integer _
                           , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                           , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                           , Optional ByVal DataVersion As Integer = 0 _
                           ) As DataSet
        Function DeleteInfo(ByVal JimushoID As String _
                           , ByVal NaibuID As Integer _
                           , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                           , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                           , Optional ByVal DataVersion As Integer = 0 _
                           ) As Integer
        ''' <summary>
        ''' In the shown implementations, the DataSet must hold a table named after the DAC's
        ''' database table, and the result is the summed insert count.
        ''' </summary>
        Function InsertInfo(ByVal ds As DataSet _
                           , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                           , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                           , Optional ByVal DataVersion As Integer = 0 _
                           , Optional ByVal UserID As String = "" _
                           ) As Integer
        ''' <summary>
        ''' Exposes the same query text that SelectInfo runs in the shown implementations.
        ''' </summary>
        Function SelectSQL() As String
    End Interface
End Namespace
