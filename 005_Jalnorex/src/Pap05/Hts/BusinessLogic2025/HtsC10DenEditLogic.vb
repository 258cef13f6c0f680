' Looks up prefecture and municipality data through HtsC10DenEditDac. Each public method creates
' its own data-access object, runs one query and reads only the first table of the returned
' DataSet. The designated-city list is returned with an added, computed ShokeiCode column. The two
' name lookups throw Pap05ArgumentException instead of returning an empty name when no row is
' found.
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersionAttribute("1.1.1")> Public Class HtsC10DenEditLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 都道府県の政令市情報を取得します。
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト。</param>
        ''' <param name="TodofukenCode">都道府県コード。</param>
        ''' <returns>データセット。</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function GetSeireiCityList(ByVal UserContext As UserContextData _
                                            , ByVal TodofukenCode As String) As DataSet

            Dim dac As New HtsC10DenEditDac
            Dim ret As DataSet
            Dim i As Integer

            ret = dac.SelectTodofukenSeireiInfo(TodofukenCode)

            ' A Nothing result skips the column work and is passed straight back to the caller.
            If ret IsNot Nothing Then
                ' The column is added after the query so it can be filled row by row; a DataColumn
                ' given only a name holds strings.
                ret.Tables(0).Columns.Add(New DataColumn("ShokeiCode"))
                For i = 0 To ret.Tables(0).Rows.Count - 1
                    Dim dr As DataRow = ret.Tables(0).Rows(i)

                    ' Compares the first four characters of the range bounds, so every code must
                    ' be at least four characters long or Substring throws.
                    If NStr(dr("MaxCode")).Substring(0, 4) = NStr(dr("MinCode")).Substring(0, 4) Then
                        ' When the bounds agree, as with MinCode 13101 and MaxCode 13109 sharing
                        ' "1310", only the fourth character of ShikuchosonCode is kept.
                        dr("ShokeiCode") = NStr(dr("ShikuchosonCode")).Substring(3, 1)
                    Else
                        ' When they differ, as with 13101 and 13123, the fourth characters form
                        ' the range "0-2".
                        dr("ShokeiCode") = NStr(dr("MinCode")).Substring(3, 1) + "-" + NStr(dr("MaxCode")).Substring(3, 1)
                    End If
                Next
            End If

            Return ret

        End Function

        ''' <summary>
        ''' 都道府県名を取得します。
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト。</param>
        ''' <param name="TodofukenCode">都道府県コード。</param>
        ''' <returns>都道府県名。</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function GetTodofukenName(ByVal UserContext As UserContextData _
                                        , ByVal TodofukenCode As String) As String

            Dim dac As New HtsC10DenEditDac

            Dim ret As DataSet = dac.GetTodofukenName(TodofukenCode)

            ' A Nothing result and an empty table are both treated as an unregistered code; if
            ' several rows match, only the first is read.
            If ret Is Nothing OrElse ret.Tables(0).Rows.Count = 0 Then
                Throw New Pap05ArgumentException("指定された都道府県コード" & TodofukenCode & "は都道府県コードテーブルに登録されていません。")
            End If

            Return NStr(ret.Tables(0).Rows(0)("TodofukenName"))

        End Function

        ''' <summary>
        ''' 指定された市区町村コードの市区町村名を取得します。
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト。</param>
        ''' <param name="ShikuchosonCode">市区町村コード。</param>
        ''' <returns>市区町村名。</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function GetShikuchosonName(ByVal UserContext As UserContextData _
                                        , ByVal ShikuchosonCode As String) As String

            Dim dac As New HtsC10DenEditDac

            Dim ret As DataSet = dac.GetShikuchosonName(ShikuchosonCode)

            ' Uses the same rule as the prefecture lookup: no row means the municipality code is
            ' not in the code table.
            If ret Is Nothing OrElse ret.Tables(0).Rows.Count = 0 Then
                Throw New Pap05ArgumentException("指定された市区町村コード" & ShikuchosonCode & "は市区町村コードテーブルに登録されていません。")
            End If

            Return NStr(ret.Tables(0).Rows(0)("ShikuchosonName"))

        End Function

    End Class

End Namespace
