' Fetches the guide messages stored for a single form. It selects FormID, GuideID and GuideInfo
' from M_HtsFixGuideMap%NENDO% where FormID matches, and returns them in an untyped DataSet. The
' connection and transaction follow the same rule as the other data access classes: the caller's
' are used when given, and otherwise DacBase runs the query on its own.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Text
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 帳票毎に表示するメッセージを取得しに行く為のメソッド
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("1.7.0")> _
    Public Class HtsFixGuideDac : Inherits DacBase


        ''' <summary>
        ''' 該当するFormIDをメソッドに取る事により、メッセージを取得する
        ''' </summary>
        ''' <param name="FormID">該当するメッセージを取得する帳票のFormID</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetFixGuide(ByVal UserContext As UserContextData, _
                                 ByVal FormID As String, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As DataSet

            ' Only @FormID is bound, so every guide row of the form is returned, whatever the user
            ' context holds.
            Dim Params As New ParameterCollection

            Dim strSql As New StringBuilder()
            strSql.Append("SELECT FormID, ")
            strSql.Append("       GuideID, ")
            strSql.Append("       GuideInfo ")
            strSql.Append("FROM   M_HtsFixGuideMap%NENDO% ")
            strSql.Append("WHERE FormID = @FormID ")

            Dim sqlstr As String = strSql.ToString


            Params.Add("@FormID", FormID)

            ' When con is Nothing, the overload without a connection runs. Otherwise trans is
            ' passed along with con.
            If con Is Nothing Then
                Return ExecSelect(sqlstr, Params, _
                                  New GetDataSet(AddressOf GetFixGuideInfo), DataVersion)
            Else
                Return ExecSelect(con, trans, sqlstr, Params, _
                                  New GetDataSet(AddressOf GetFixGuideInfo), DataVersion)
            End If

        End Function


        ''' <summary>
        ''' 下部メッセージ格納テーブル取得
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetFixGuideInfo() As DataSet

            ' DacBase receives an untyped data set whose only table is named FixGuideInfo, rather
            ' than a typed schema.
            Dim ds As New DataSet
            ds.Tables.Add("FixGuideInfo")

            Return ds

        End Function

    End Class
End Namespace
