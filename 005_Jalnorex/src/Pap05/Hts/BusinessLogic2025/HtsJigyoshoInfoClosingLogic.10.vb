' Rebuilds report tables in the shared DataSet from the office rows in M_HtsJigyoshoInfo, ignoring
' rows whose Shurui is '3', and from the division codes in the first row of M_HtsChihoBasicInfo.
' One method fills fields of the single M_HtsC07x02 row. The others clear a detail table and
' append rows numbered by MeisaiID from 0. Offices are grouped into runs of consecutive rows, in
' JigyoshoNumber order, that share a code prefix or the full ShichosonCode, and the loop index is
' advanced inside an inner Do so the For resumes after each run. A row flagged by ShuJigyoshoKbn,
' otherwise the run's first row, supplies the code, name and address, and most amount and employee
' fields are left as DBNull.
Imports System.Math
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Common
Imports Jalnorex.Pap05.Framework.Common.Properties
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Exceptions
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.BusinessLogic2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsJigyoshoInfoClosingLogic
  Inherits BusinessLogicBase

  ''' <summary>
  '''  C.法人事業税の事務所数（課税の特例）（東京都）の作成
  ''' </summary>
  ''' <param name="userContext"></param>
  ''' <param name="ds"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function RemakeM_HtsC07x02(ByVal userContext As UserContextData,
                                    ByVal ds As DataSet) As DataSet
    '特別区内の事業所
    Dim dataRows() As DataRow = ds.Tables("M_HtsJigyoshoInfo").Select("ShichosonCode LIKE '131%' AND Shurui <> '3'", "JigyoshoNumber")
    ' Ends up as the first ward row in JigyoshoNumber order whose ShuJigyoshoKbn is set, otherwise
    ' the lowest-numbered ward row, and stays Nothing only when no ward office exists.
    Dim specialRow As DataRow = Nothing '主とする事業所
    ' CountAll and CountSpecial compare all offices with those whose code starts with '131';
    ' equality means every office is in a ward, which clears the fields below. Example: 3 offices
    ' with 2 in wards gives 3 versus 2, so the fields are filled.
    Dim CountAll As Integer = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", " Shurui NOT LIKE '3'")) 'すべて
    Dim CountSpecial As Integer = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '131%' AND Shurui NOT LIKE '3'")) '特別区内

    For Each rowTmp As DataRow In dataRows
      If NBool(rowTmp.Item("ShuJigyoshoKbn")) Then '主たる事業所
        specialRow = rowTmp
        Exit For
      End If
    Next

    ' The fallback runs only when the loop found no flagged row; the Length check keeps an empty
    ' selection from indexing dataRows(0).
    If specialRow Is Nothing AndAlso 0 < dataRows.Length Then
      '主とする事業所が存在しない場合、連番が一番小さい行を採用する
      specialRow = dataRows(0)
    End If

    ' Division codes "0" and "4" clear the three fields regardless of office counts; both
    ' M_HtsChihoBasicInfo and M_HtsC07x02 must already hold at least one row, since Rows(0) is
    ' read without a check.
    If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")).Equals("0") OrElse _
      NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")).Equals("4") Then
      '道府県の分割区分が対象外の場合
      ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialName") = DBNull.Value
      ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialNameKasho") = DBNull.Value
      ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialAddress") = DBNull.Value
      Return ds
    ElseIf CountSpecial = CountAll OrElse specialRow Is Nothing Then
      'すべての事業所が特別区内にある場合
      '特別区内に事業所が存在しない場合
      ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialName") = DBNull.Value
      ' Because of the fallback above, specialRow is Nothing here only when dataRows is empty,
      ' that is when no office lies in a ward.
      ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialNameKasho") = DBNull.Value
      ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialAddress") = DBNull.Value
      Return ds
    End If

    '主たる事業所名、その他の特別区内の事業所数、主たる事業所の所在地
    ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialName") = MidB(NStr(specialRow.Item("JigyoshoName")), 1, 40)
    ' The count excludes the main office itself: with 2 ward offices this stores 1, and a single
    ' ward office would store 0, but that case already returned above since every office would be
    ' in a ward.
    ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialNameKasho") = dataRows.Length - 1
    ' Prefecture and city are trimmed of trailing spaces before the street address is appended
    ' untrimmed, and the joined text is cut with MidB(…, 1, 40) like the name.
    ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialAddress") = MidB(NStr(specialRow.Item("Todoufuken")).TrimEnd() + NStr(specialRow.Item("Shichoson")).TrimEnd() + NStr(specialRow.Item("Address")), 1, 40)

    Return ds
  End Function

  ''' <summary>
  '''  G2-1.2 東京都以外の道府県に所在する事業所の特定資料 の作成
  ''' </summary>
  ''' <param name="userContext"></param>
  ''' <param name="ds"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function RemakeM_HtsC07x02Sono1Meisai(ByVal userContext As UserContextData,
                                               ByVal ds As DataSet) As DataSet
    Dim newRow As DataRow
    Dim Index As Integer

    ' The table is cleared before the early returns, so a skipped case leaves it empty rather than
    ' keeping earlier rows.
    ds.Tables("M_HtsC07x02Sono1Meisai").Rows.Clear()

    '東京都以外の事業所
    Dim dataRows() As DataRow = _
        ds.Tables("M_HtsJigyoshoInfo").Select("ShichosonCode NOT LIKE '13%' AND Shurui <> '3'", "JigyoshoNumber")

    ' Same division codes "0" and "4" as the M_HtsC07x02 method; dataRows holds only offices whose
    ' code does not start with '13'.
    If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")).Equals("0") OrElse _
      NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")).Equals("4") Then
      '道府県の分割区分が対象外の場合は集計されない
      Return ds
    ElseIf dataRows.Length = 0 Then
      '東京都以外に事業所が一つもない場合集計されない
      Return ds
    End If

    Dim tmpRow As DataRow = Nothing
    Index = 0

    Dim Code As String   '都道府県コード
    ' Each pass handles one run of consecutive rows sharing the two-character prefix taken by
    ' Left; the inner Do moves i to the run's last row, so Next continues with the following run.
    For i As Integer = 0 To dataRows.Length - 1
      Code = Left(NStr(dataRows(i).Item("ShichosonCode")), 2)

      ' Defaults to the run's first row; every flagged row met afterwards overwrites it, so the
      ' last flagged row in the run wins.
      tmpRow = dataRows(i) '同じ都道府県の主たる事業所
      Do
        If NBool(dataRows(i).Item("ShuJigyoshoKbn")) Then
          tmpRow = dataRows(i)
        End If
        ' Testing i against the last index first keeps dataRows(i + 1) in range; the run ends at
        ' the array end or when the next prefix differs.
        If i >= dataRows.Length - 1 OrElse Not Code.Equals(Left(NStr(dataRows(i + 1).Item("ShichosonCode")), 2)) Then
          Exit Do
        End If
        i = i + 1
      Loop

      newRow = ds.Tables("M_HtsC07x02Sono1Meisai").NewRow()
      newRow.Item("JimushoID") = userContext.JimushoID                                                 '事務所ID'
      newRow.Item("NaibuID") = userContext.Komonsaki.NaibuID                                           '内部ID
      ' MeisaiID is a 0-based sequence in output order.
      newRow.Item("MeisaiID") = Index                                                                  '明細ID（行番号）

      newRow.Item("TodofukenCode") = Code

      ' The code comes from the chosen representative, which need not be the run's first row.
      newRow.Item("ShikuchosonCode") = tmpRow.Item("ShichosonCode")                                    '所在地市区町村コード

      ' NameKasho below counts every non-'3' row in the whole table whose code starts with this
      ' prefix, minus one for the representative: three offices under one prefix give 2.
      newRow.Item("Name") = MidB(NStr(tmpRow.Item("JigyoshoName")), 1, 40)                             '名称 40
      '主たる事業所以外の事業所を数える
      newRow.Item("NameKasho") = _
        NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", _
                                                    String.Format("ShichosonCode LIKE '{0}%' AND Shurui <> '3'", Code))) - 1
      newRow.Item("Address") = MidB(NStr(tmpRow.Item("Todoufuken")).TrimEnd + NStr(tmpRow.Item("Shichoson")).TrimEnd + NStr(tmpRow.Item("Address")), 1, 40) '所在地 40

      newRow.Item("JugyoshaSu") = DBNull.Value                                                         '従業者数
      newRow.Item("KojoSubekiForeignZei") = DBNull.Value                                               '控除すべき外国税額（法人住民税）
      newRow.Item("HojinzeiWarigaku") = DBNull.Value                                                   '法人税割額
      newRow.Item("KojoForeignZei") = DBNull.Value                                                     '控除外国税額

      ds.Tables("M_HtsC07x02Sono1Meisai").Rows.Add(newRow)
      ' Index advances only when a row is added, so MeisaiID values have no gaps.
      Index += 1

    Next

    Return ds
  End Function
  ''' <summary>
  '''  G2-2.2 市町村の特定資料 の作成
  ''' </summary>
  ''' <param name="userContext"></param>
  ''' <param name="ds"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function RemakeM_HtsC07x02Sono2Meisai(ByVal userContext As UserContextData,
                                            ByVal ds As DataSet) As DataSet
    Dim newRow As DataRow
    Dim Index As Integer
    Dim tmpTable As DataTable

    ' A copy is taken before clearing so the tax amounts and their flags saved earlier for Tokyo
    ' municipalities can be restored into the rebuilt rows below.
    tmpTable = ds.Tables("M_HtsC07x02Sono2Meisai").Copy

    ds.Tables("M_HtsC07x02Sono2Meisai").Rows.Clear()

    '特別区以外の事業所
    Dim dataRows() As DataRow = _
        ds.Tables("M_HtsJigyoshoInfo").Select("ShichosonCode NOT LIKE '131%' AND Shurui <> '3'", "JigyoshoNumber")

    ' Uses the municipal division code, where "0" or "2" leaves the table empty; the selection
    ' drops ward codes but keeps the rest of Tokyo and all other prefectures.
    If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")).Equals("0") OrElse _
      NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")).Equals("2") Then
      '市町村の分割区分が対象外の場合は集計されない
      Return ds
    ElseIf dataRows.Length = 0 Then
      '特別区以外に事業所が一つもない場合集計されない
      Return ds
    End If

    Dim Code As String
    Dim tmpRow As DataRow = Nothing
    Index = 0
    ' Runs are consecutive rows with the identical full ShichosonCode, so each output row stands
    ' for one municipality run.
    For i As Integer = 0 To dataRows.Length - 1
      Code = NStr(dataRows(i).Item("ShichosonCode"))

      ' As in the prefecture method, the last flagged row in the run becomes the representative.
      tmpRow = dataRows(i) '同じ市町村の主たる事業所
      Do
        If NBool(dataRows(i).Item("ShuJigyoshoKbn")) Then
          tmpRow = dataRows(i)
        End If
        If i >= dataRows.Length - 1 OrElse _
          Not Code.Equals(NStr(dataRows(i + 1).Item("ShichosonCode"))) _
          Then
          Exit Do
        End If
        i = i + 1
      Loop

      newRow = ds.Tables("M_HtsC07x02Sono2Meisai").NewRow()
      newRow.Item("JimushoID") = userContext.JimushoID                          '事務所ID'
      newRow.Item("NaibuID") = userContext.Komonsaki.NaibuID                    '内部ID
      newRow.Item("MeisaiID") = Index                                           '明細ID（行番号）

      ' The prefecture code is the first two characters of the municipality code.
      newRow.Item("TodofukenCode") = Left(Code, 2)

      newRow.Item("ShikuchosonCode") = Code

      ' NameKasho below uses an exact code match across the whole table, so two offices with the
      ' same code give 1.
      newRow.Item("Name") = MidB(NStr(tmpRow.Item("JigyoshoName")), 1, 40)      '名称 40
      '主たる事業所以外の事業所を数える
      newRow.Item("NameKasho") = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", _
                                                                             String.Format("ShichosonCode = '{0}' AND Shurui <> '3'", Code))) - 1
      newRow.Item("Address") = MidB(NStr(tmpRow.Item("Todoufuken")).TrimEnd + NStr(tmpRow.Item("Shichoson")).TrimEnd + NStr(tmpRow.Item("Address")), 1, 40) '所在地 40

      newRow.Item("TodofukenJugyoshaSu") = DBNull.Value
      newRow.Item("TodofukenKojoSubekiForeignZei") = DBNull.Value
      newRow.Item("TodofukenKojoForeignZei") = DBNull.Value

      newRow.Item("ShichosonJugyoshaSu") = DBNull.Value
      newRow.Item("ShichosonKojoSubekiForeignZei") = DBNull.Value
      newRow.Item("ShichosonKojoForeignZei") = DBNull.Value

      Dim results() As DataRow = tmpTable.Select(String.Format("TodofukenCode = '13' AND ShikuchosonCode = '{0}'", Code))
      If 0 < results.Length Then

        ' Each amount is restored only when its saved flag is true, otherwise it is cleared, while
        ' the flag itself is copied either way; the first match is used if several exist.
        If NBool(results(0).Item("TodofukenHojinzeiWarigakuKbn")) Then
          newRow.Item("TodofukenHojinzeiWarigaku") = results(0).Item("TodofukenHojinzeiWarigaku")
        Else
          newRow.Item("TodofukenHojinzeiWarigaku") = DBNull.Value
        End If
        newRow.Item("TodofukenHojinzeiWarigakuKbn") = results(0).Item("TodofukenHojinzeiWarigakuKbn")
        If NBool(results(0).Item("ShichosonHojinzeiWarigakuKbn")) Then
          newRow.Item("ShichosonHojinzeiWarigaku") = results(0).Item("ShichosonHojinzeiWarigaku")
        Else
          newRow.Item("ShichosonHojinzeiWarigaku") = DBNull.Value
        End If
        newRow.Item("ShichosonHojinzeiWarigakuKbn") = results(0).Item("ShichosonHojinzeiWarigakuKbn")
      Else

        ' With no saved row, both amounts are DBNull and both flags False.
        newRow.Item("TodofukenHojinzeiWarigaku") = DBNull.Value
        newRow.Item("TodofukenHojinzeiWarigakuKbn") = False
        newRow.Item("ShichosonHojinzeiWarigaku") = DBNull.Value
        newRow.Item("ShichosonHojinzeiWarigakuKbn") = False
      End If

      ds.Tables("M_HtsC07x02Sono2Meisai").Rows.Add(newRow)
      Index += 1

    Next

    Return ds
  End Function
  ''' <summary>
  '''  G3-2.2 分割法人における道府県民税
  ''' </summary>
  ''' <param name="userContext"></param>
  ''' <param name="ds"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function RemakeM_HtsC07x02x02Meisai(ByVal userContext As UserContextData,
                                              ByVal ds As DataSet) As DataSet
    Dim newRow As DataRow
    Dim Index As Integer

    ' Cleared before the early returns, so skipped cases leave no rows.
    ds.Tables("M_HtsC07x02x02Meisai").Rows.Clear()

    Dim dataRows() As DataRow = _
        ds.Tables("M_HtsJigyoshoInfo").Select("Shurui <> '3'", "JigyoshoNumber")

    ' Three counts over non-'3' rows: all offices, ward offices ('131'), and Tokyo offices outside
    ' the wards ('13' but not '131'); if every office falls into one Tokyo group, nothing is
    ' produced. Example: 1 ward office and 3 other Tokyo offices give 4, 1 and 3, so rows are
    ' built.
    Dim CountAll As Integer = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", " Shurui NOT LIKE '3'")) 'すべて
    Dim CountSpecial As Integer = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '131%' AND Shurui NOT LIKE '3'")) '特別区内
    Dim CountTokyo As Integer = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '13%' AND ShichosonCode NOT LIKE '131%' AND Shurui NOT LIKE '3'")) '東京都（特別区以外）

    If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")).Equals("0") OrElse _
      NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")).Equals("4") Then
      '道府県の分割区分が対象外の場合は集計されない
      Return ds
    ElseIf CountAll = CountSpecial Then
      'すべての事業所が特別区内にある場合
      Return ds
    ElseIf CountAll = CountTokyo Then
      'すべての事業所が特別区以外の都内にある場合
      Return ds
    ElseIf dataRows.Length = 0 Then
      '事業所が一つもない場合集計されない
      Return ds
    End If

    ' Holds the representatives for the current Tokyo run, at most one ward row and one non-ward
    ' row, in the order they will be written.
    Dim tmpRowHead As List(Of DataRow) = New List(Of DataRow)


    Dim Code As String   '都道府県コード
    Dim tmpRowTokyoTokubetsu As DataRow = Nothing
    Dim tmpRowTokyoNot As DataRow = Nothing

    Dim tmpRow As DataRow = Nothing
    Index = 0

    For i As Integer = 0 To dataRows.Length - 1
      Code = Left(NStr(dataRows(i).Item("ShichosonCode")), 2)

      ' A '13' run can produce two rows, one for the wards and one for the rest of Tokyo; every
      ' other prefix run produces one.
      If Code.Equals("13") Then
        tmpRowHead.Clear()
        tmpRowTokyoTokubetsu = Nothing
        tmpRowTokyoNot = Nothing

        Do
          '最初の行を特別区または特別区以外の行として採用

          If (tmpRowTokyoTokubetsu Is Nothing AndAlso Left(NStr(dataRows(i).Item("ShichosonCode")), 3).Equals("131")) Then
            tmpRowTokyoTokubetsu = dataRows(i)
            tmpRowHead.Add(tmpRowTokyoTokubetsu)
          ElseIf tmpRowTokyoNot Is Nothing AndAlso Not Left(NStr(dataRows(i).Item("ShichosonCode")), 3).Equals("131") Then
            tmpRowTokyoNot = dataRows(i)
            tmpRowHead.Add(tmpRowTokyoNot)
          End If
          ' A flagged row replaces the representative of its own group; Remove followed by Add
          ' moves that entry to the end. Example: ward A, non-ward B, flagged ward C give [A],
          ' then [A, B], then [B, C], so the non-ward row is written first.
          If NBool(dataRows(i).Item("ShuJigyoshoKbn")) Then
            If (Left(NStr(dataRows(i).Item("ShichosonCode")), 3).Equals("131")) Then '特別区なら
              tmpRowHead.Remove(tmpRowTokyoTokubetsu)
              tmpRowTokyoTokubetsu = dataRows(i)
              tmpRowHead.Add(tmpRowTokyoTokubetsu)
            ElseIf Not Left(NStr(dataRows(i).Item("ShichosonCode")), 3).Equals("131") Then '特別区外なら
              tmpRowHead.Remove(tmpRowTokyoNot)
              tmpRowTokyoNot = dataRows(i)
              tmpRowHead.Add(tmpRowTokyoNot)
            End If
          End If

          ' The run ends at the array end or when the next row leaves prefix '13', so wards and
          ' other Tokyo codes stay in one run.
          If i >= dataRows.Length - 1 OrElse Not Code.Equals(Left(NStr(dataRows(i + 1).Item("ShichosonCode")), 2)) Then
            Exit Do
          End If
          i = i + 1
        Loop

        '特別区と東京都特別区以外を作成
        Dim results() As DataRow = tmpRowHead.ToArray
        For Each tmpRowSpecial As DataRow In results

          If Not tmpRowSpecial Is Nothing Then
            newRow = ds.Tables("M_HtsC07x02x02Meisai").NewRow()
            newRow.Item("JimushoID") = userContext.JimushoID                                       '事務所ID'
            newRow.Item("NaibuID") = userContext.Komonsaki.NaibuID                                 '内部ID
            newRow.Item("MeisaiID") = Index                                                        '明細ID（行番号）
            newRow.Item("TodofukenCode") = Code

            '市区町村コード
            newRow.Item("ShikuchosonCode") = tmpRowSpecial.Item("ShichosonCode")

            ' The label depends only on the representative's code: a '131' prefix gets the ward
            ' label, anything else the municipal label.
            If Left(NStr(tmpRowSpecial.Item("ShichosonCode")), 3).Equals("131") Then
              newRow.Item("TodofukenName") = "東京都(特別区)"
            Else
              newRow.Item("TodofukenName") = "東京都(市町村)"
            End If

            newRow.Item("JugyoshaSu") = DBNull.Value                                      '従業者数
            newRow.Item("AnbunHojinzeiKojoGendogaku") = DBNull.Value                      '限度額（法人税額を按分した額から控除する額）
            newRow.Item("Zeiritsu") = DBNull.Value                                        '税率
            newRow.Item("DofukenZeiKojoGendogaku") = DBNull.Value                         '限度額（道府県民税額から控除する額）
            newRow.Item("HoseigoJugyoshaSu") = DBNull.Value

            ds.Tables("M_HtsC07x02x02Meisai").Rows.Add(newRow)
            Index += 1

          End If
        Next

      Else '東京都以外
        tmpRow = dataRows(i)  '事業所
        Do
          If NBool(dataRows(i).Item("ShuJigyoshoKbn")) Then
            tmpRow = dataRows(i)
          End If

          If i >= dataRows.Length - 1 OrElse Not Code.Equals(Left(NStr(dataRows(i + 1).Item("ShichosonCode")), 2)) Then
            Exit Do
          End If
          i = i + 1
        Loop

        newRow = ds.Tables("M_HtsC07x02x02Meisai").NewRow()
        newRow.Item("JimushoID") = userContext.JimushoID                            '事務所ID'
        newRow.Item("NaibuID") = userContext.Komonsaki.NaibuID                      '内部ID
        newRow.Item("MeisaiID") = Index                                             '明細ID（行番号）
        newRow.Item("TodofukenCode") = Code

        '市区町村コード
        newRow.Item("ShikuchosonCode") = tmpRow.Item("ShichosonCode")

        newRow.Item("TodofukenName") = tmpRow.Item("Todoufuken")      '道府県名
        newRow.Item("JugyoshaSu") = DBNull.Value                                      '従業者数
        newRow.Item("AnbunHojinzeiKojoGendogaku") = DBNull.Value                      '限度額（法人税額を按分した額から控除する額）
        newRow.Item("Zeiritsu") = DBNull.Value                                        '税率
        newRow.Item("DofukenZeiKojoGendogaku") = DBNull.Value                         '限度額（道府県民税額から控除する額）
        newRow.Item("HoseigoJugyoshaSu") = DBNull.Value

        ds.Tables("M_HtsC07x02x02Meisai").Rows.Add(newRow)
        Index += 1

      End If
    Next

    Return ds
  End Function

  ''' <summary>
  '''  市区町村別の事業所明細の作成
  ''' </summary>
  ''' <param name="userContext"></param>
  ''' <param name="ds"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function RemakeM_HtsC20x04Meisai(ByVal userContext As UserContextData,
                                           ByVal ds As DataSet) As DataSet
    Dim newRow As DataRow
    Dim Index As Integer

    ' Cleared before the early returns, as in the other detail methods.
    ds.Tables("M_HtsC20x04Meisai").Rows.Clear()

    Dim dataRows() As DataRow = _
        ds.Tables("M_HtsJigyoshoInfo").Select("Shurui <> '3'", "JigyoshoNumber")

    ' Same municipal division codes as the M_HtsC07x02Sono2Meisai method, but here ward offices
    ' are included in the selection.
    If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")).Equals("0") OrElse _
      NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")).Equals("2") Then
      '市町村の分割区分が対象外の場合は集計されない
      Return ds
    ElseIf dataRows.Length = 0 Then
      '事業所が一つもない場合集計されない
      Return ds
    End If

    Dim Code As String   '市町村コード
    Dim tmpRow As DataRow = Nothing
    Dim tmpRowSpecial As DataRow = Nothing

    Index = 0

    For i As Integer = 0 To dataRows.Length - 1
      Code = NStr(dataRows(i).Item("ShichosonCode"))

      ' Consecutive ward rows form one run regardless of their individual ward codes, so the wards
      ' collapse into a single output row, while other codes group by exact match.
      If Left(Code, 3).Equals("131") Then '特別区なら
        tmpRowSpecial = dataRows(i) '特別区の主たる事業所
        Do
          If NBool(dataRows(i).Item("ShuJigyoshoKbn")) Then
            tmpRowSpecial = dataRows(i)
          End If

          ' The run continues while the next row also starts with '131', even if its full code
          ' differs.
          If i >= dataRows.Length - 1 OrElse Not Left(NStr(dataRows(i + 1).Item("ShichosonCode")), 3).Equals("131") Then
            Exit Do
          End If
          i = i + 1
        Loop

        newRow = ds.Tables("M_HtsC20x04Meisai").NewRow()
        newRow.Item("JimushoID") = userContext.JimushoID                                 '事務所ID'
        newRow.Item("NaibuID") = userContext.Komonsaki.NaibuID                           '内部ID
        newRow.Item("MeisaiID") = Index                                                  '明細ID（行番号）

        ' The ward row takes the representative's own code rather than a common ward code.
        newRow.Item("ShikuchosonCode") = tmpRowSpecial.Item("ShichosonCode")             '所在地市区町村コード

        ' NameKasho below counts every ward row in the whole table minus one, the same total
        ' however many ward runs occur: three ward offices give 2.
        newRow.Item("Name") = MidB(NStr(tmpRowSpecial.Item("JigyoshoName")), 1, 40)      '名称 40
        '主たる事業所以外の事業所を数える
        newRow.Item("NameKasho") = _
         NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", _
                                                      "ShichosonCode LIKE '131%' AND Shurui <> '3'")) - 1
        newRow.Item("Address") = MidB(NStr(tmpRowSpecial.Item("Todoufuken")).TrimEnd + NStr(tmpRowSpecial.Item("Shichoson")).TrimEnd + NStr(tmpRowSpecial.Item("Address")), 1, 40) '所在地 40

        newRow.Item("JugyoshaSu") = DBNull.Value                                         '従業者数
        newRow.Item("KojoSubekiForeignZei") = DBNull.Value                               '控除すべき外国税額（法人住民税）
        newRow.Item("HojinzeiWarigaku") = DBNull.Value                                   '法人税割額
        newRow.Item("KojoForeignZei") = DBNull.Value                                     '控除外国税額

        ds.Tables("M_HtsC20x04Meisai").Rows.Add(newRow)
        Index += 1

      Else '特別区以外なら
        tmpRow = dataRows(i)

        Do
          If NBool(dataRows(i).Item("ShuJigyoshoKbn")) Then
            tmpRow = dataRows(i)
          End If
          ' Non-ward runs end as soon as the next row's full code differs.
          If i >= dataRows.Length - 1 OrElse Not Code.Equals(NStr(dataRows(i + 1).Item("ShichosonCode"))) Then
            Exit Do
          End If
          i = i + 1
        Loop

        newRow = ds.Tables("M_HtsC20x04Meisai").NewRow()
        newRow.Item("JimushoID") = userContext.JimushoID                                 '事務所ID'
        newRow.Item("NaibuID") = userContext.Komonsaki.NaibuID                           '内部ID
        newRow.Item("MeisaiID") = Index                                                  '明細ID（行番号）

        ' Code was read from the run's first row and equals every row's code in the run.
        newRow.Item("ShikuchosonCode") = Code                                            '所在地市区町村コード

        newRow.Item("Name") = MidB(NStr(tmpRow.Item("JigyoshoName")), 1, 40)             '名称 40
        '主たる事業所以外の事業所を数える
        newRow.Item("NameKasho") = _
         NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", _
                                                      String.Format("ShichosonCode = '{0}' AND Shurui <> '3'", Code))) - 1
        newRow.Item("Address") = MidB(NStr(tmpRow.Item("Todoufuken")).TrimEnd + NStr(tmpRow.Item("Shichoson")).TrimEnd + NStr(tmpRow.Item("Address")), 1, 40) '所在地 40

        newRow.Item("JugyoshaSu") = DBNull.Value                                         '従業者数
        newRow.Item("KojoSubekiForeignZei") = DBNull.Value                               '控除すべき外国税額（法人住民税）
        newRow.Item("HojinzeiWarigaku") = DBNull.Value                                   '法人税割額
        newRow.Item("KojoForeignZei") = DBNull.Value                                     '控除外国税額

        ds.Tables("M_HtsC20x04Meisai").Rows.Add(newRow)
        Index += 1

      End If

    Next

    ' Returns the same DataSet that was passed in; as in every method here, the tables are changed
    ' in place.
    Return ds

  End Function


End Class

End Namespace
