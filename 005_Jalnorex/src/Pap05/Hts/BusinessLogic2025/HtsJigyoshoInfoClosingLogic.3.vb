' Fills base amounts and print fields from the M_HtsJigyoshoInfo table of an office-information
' DataSet. SetBunkatsuKijun picks rows whose ShichosonCode starts with a given two-character code
' and writes summed tax columns onto a caller's row, splitting the total into special-ward and
' municipal parts when the code is "13". JigyoshoInfoInyo writes one office's name and address,
' plus a resident-tax total, onto a print row, and drops the main-office condition when that finds
' nothing. Both methods only read the table and write into the row passed in.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.MessageManager
Imports Jalnorex.Pap05.Hts.Data
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.DataAccess

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 自治体毎事業所別集計
    ''' </summary>
    Partial Public Class HtsJigyoshoInfoClosingLogic
        Inherits BusinessLogicBase

        ''' <summary> 分割納付区分別が「市町村」の場合の法人税割を設定 </summary>
        ''' <param name="userContext">ユーザコンテキスト情報 </param>
        ''' <param name="todofukenCode">都道府県コード </param>
        ''' <param name="row">分割納付基準情報</param>
        ''' <param name="ds">事業所情報データセット</param>
        Private Sub SetBunkatsuKijun(ByVal userContext As UserContextData, ByVal todofukenCode As String, _
                                ByVal row As DataRow, ByVal ds As DataSet)

            Dim shikuHoninQuery = From htsJigyoshoInfoData In ds.Tables("M_HtsJigyoshoInfo") _
                                  Where Left(htsJigyoshoInfoData.Field(Of String)("ShichosonCode"), 2) = todofukenCode _
                                    AndAlso htsJigyoshoInfoData.Field(Of Boolean)("ShuJigyoshoKbn") _
                                    AndAlso htsJigyoshoInfoData.Field(Of Integer)("BunkatsuNooSaki") = 3 _
                                    AndAlso htsJigyoshoInfoData.Field(Of Integer)("Fuka") = 1
                                  Select htsJigyoshoInfoData

            Dim shikuHonin() As DataRow = shikuHoninQuery.ToArray()
            Dim jigyoZei As Decimal = Decimal.Zero
            Dim houzei As Decimal = Decimal.Zero


            '市区町村（本人）以外の分割納付先をもつ課税自治体の事業税・法人税割・特別税を全て加算する
            If shikuHonin.Length <> 0 Then
                ' Sums every matched row, so Jigyozei values 100 and 250 give 350. A DBNull in
                ' Jigyozei or Hojinzeiwari throws from Field(Of Decimal).
                jigyoZei = shikuHonin.Sum(Function(htsJigyoshoInfoData) _
                                             htsJigyoshoInfoData.Field(Of Decimal)("Jigyozei"))
                houzei = shikuHonin.Sum(Function(htsJigyoshoInfoData) _
                                           htsJigyoshoInfoData.Field(Of Decimal)("Hojinzeiwari"))
            Else
                jigyoZei = Decimal.Zero
                houzei = Decimal.Zero
            End If

            ' The business-tax base is set for every code, before the branch on "13".
            row.Item("BunkatsuKijunJigyoZei") = jigyoZei

            '東京が選択されている場合、法人税割は算出しない
            If Not todofukenCode.Equals("13") Then
                ' For any other code, the ward and municipal columns are forced to zero, so they
                ' hold amounts only on the "13" path.
                row.Item("BunkatsuKijunHojinzeiwari") = houzei
                row.Item("BunkatsuKijunTokubetsuku") = Decimal.Zero
                row.Item("BunkatsuKijunShichoson") = Decimal.Zero
            Else
                ' For "13", the corporation-tax base stays zero and the matched rows are split
                ' into ward and municipal sums.
                row.Item("BunkatsuKijunHojinzeiwari") = Decimal.Zero

                '東京の場合の特別区を算出
                Dim tokyoKusHoninQuery = From htsJigyoshoInfoData In ds.Tables("M_HtsJigyoshoInfo") _
                                     Where Left(htsJigyoshoInfoData.Field(Of String)("ShichosonCode"), 2) = todofukenCode _
                                        AndAlso htsJigyoshoInfoData.Field(Of Boolean)("ShuJigyoshoKbn") _
                                        AndAlso htsJigyoshoInfoData.Field(Of Integer)("BunkatsuNooSaki") = 3 _
                                        AndAlso htsJigyoshoInfoData.Field(Of Integer)("Fuka") = 1 _
                                        AndAlso htsJigyoshoInfoData.Field(Of Integer)("TokubetsuJiminZei") = 2
                                     Select htsJigyoshoInfoData

                ' Same conditions as the first query plus TokubetsuJiminZei = 2, so these rows are
                ' a subset of shikuHonin.
                Dim tokyoKusHonin() As DataRow = tokyoKusHoninQuery.ToArray()

                Dim tokubetsuku As Decimal = Decimal.Zero
                If tokyoKusHonin.Length <> 0 Then
                    tokubetsuku = tokyoKusHonin.Sum(Function(htsJigyoshoInfoData) _
                                                      htsJigyoshoInfoData.Field(Of Decimal)("Tokubetsuku"))
                Else
                    tokubetsuku = Decimal.Zero
                End If

                row.Item("BunkatsuKijunTokubetsuku") = tokubetsuku

                ' Rows with TokubetsuJiminZei = 1 feed the municipal sum. A matched row with any
                ' other value counts toward neither column.
                Dim shichosonQuery = From htsJigyoshoInfoData In ds.Tables("M_HtsJigyoshoInfo") _
                                     Where Left(htsJigyoshoInfoData.Field(Of String)("ShichosonCode"), 2) = todofukenCode _
                                        AndAlso htsJigyoshoInfoData.Field(Of Boolean)("ShuJigyoshoKbn") _
                                        AndAlso htsJigyoshoInfoData.Field(Of Integer)("BunkatsuNooSaki") = 3 _
                                        AndAlso htsJigyoshoInfoData.Field(Of Integer)("Fuka") = 1 _
                                        AndAlso htsJigyoshoInfoData.Field(Of Integer)("TokubetsuJiminZei") = 1
                                     Select htsJigyoshoInfoData

                Dim shichoson() As DataRow = shichosonQuery.ToArray()

                Dim shichosonSum As Decimal = Decimal.Zero
                If shichoson.Length <> 0 Then
                    shichosonSum = shichoson.Sum(Function(htsJigyoshoInfoData) _
                                                    htsJigyoshoInfoData.Field(Of Decimal)("Shichoson"))
                Else
                    shichosonSum = Decimal.Zero
                End If

                row.Item("BunkatsuKijunShichoson") = shichosonSum

            End If

        End Sub

        ''' <summary>
        ''' 帳票に出力する事業所情報を設定する
        ''' </summary>
        ''' <param name="ds">事業所情報データセット</param>
        ''' <param name="row">納税通知書住所印字データ行</param>
        ''' <param name="isTokyoShichoson">東京・市町村 （True：東京 / False：市町村）</param>
        ''' <param name="inyoFilter">フィルター文字列</param>
        Private Sub JigyoshoInfoInyo(ByVal ds As DataSet, _
                                   ByVal row As DataRow, _
                                   ByVal isTokyoShichoson As Boolean, _
                                   ByVal inyoFilter As String)

            ' These are the default column names. When isTokyoShichoson is True, all three switch
            ' to the InyoTokyoShichoson names, so one lookup fills either block of the print row.
            Dim jigyoshoName As String = "InyoJigyoshoName"
            Dim jigyoshoAddress As String = "InyoAddress"
            Dim jigyoshaTotal As String = "InyoJugyoshaTotal"

            If isTokyoShichoson Then
                jigyoshoName = "InyoTokyoShichosonJigyoshoName"
                jigyoshoAddress = "InyoTokyoShichosonAddress"
                jigyoshaTotal = "InyoTokyoShichosonJugyoshaTotal"
            End If

            ' The caller's filter is a DataTable.Select expression. Rows are sorted by
            ' JigyoshoNumber ascending, and only the first row, the lowest office number, is
            ' printed.
            Dim jigyoshoInyo() As DataRow = ds.Tables("M_HtsJigyoshoInfo").Select(inyoFilter, "JigyoshoNumber Asc")
            If jigyoshoInyo.Length <> 0 Then
                row.Item(jigyoshoName) = MidB(NullReplace.NStr(jigyoshoInyo(0).Item("JigyoshoName")), 1, 40)
                ' Prefecture, municipality and address are each right-trimmed and joined with no
                ' separator, then cut by MidB from position 1 for 40.
                row.Item(jigyoshoAddress) = MidB(NullReplace.NStr(jigyoshoInyo(0).Item("Todoufuken")).TrimEnd _
                                          + NullReplace.NStr(jigyoshoInyo(0).Item("Shichoson")).TrimEnd _
                                          + NullReplace.NStr(jigyoshoInyo(0).Item("Address")).TrimEnd, 1, 40)
            Else
                '主たる事業所区分を条件から外して再取得（全事業所より検索するため）
                inyoFilter = Replace(inyoFilter, " AND ShuJigyoshoKbn = 'True'", String.Empty)
                ' The search widens only if the filter contains " AND ShuJigyoshoKbn = 'True'"
                ' with exactly that spacing and case, because Replace compares in binary by
                ' default. Otherwise the same filter runs again. inyoFilter is ByVal, so the
                ' caller's string is unchanged.
                jigyoshoInyo = ds.Tables("M_HtsJigyoshoInfo").Select(inyoFilter, "JigyoshoNumber Asc")
                If jigyoshoInyo.Length <> 0 Then
                    row.Item(jigyoshoName) = MidB(NullReplace.NStr(jigyoshoInyo(0).Item("JigyoshoName")), 1, 40)
                    row.Item(jigyoshoAddress) = MidB(NullReplace.NStr(jigyoshoInyo(0).Item("Todoufuken")).TrimEnd _
                                              + NullReplace.NStr(jigyoshoInyo(0).Item("Shichoson")).TrimEnd _
                                              + NullReplace.NStr(jigyoshoInyo(0).Item("Address")).TrimEnd, 1, 40)
                Else
                    ' With no match even among all offices, name and address are cleared instead
                    ' of keeping earlier values.
                    row.Item(jigyoshoName) = DBNull.Value
                    row.Item(jigyoshoAddress) = DBNull.Value
                End If
            End If
            '主たる事業所区分を条件から外して再取得（全事業所より集計するため）
            inyoFilter = Replace(inyoFilter, " AND ShuJigyoshoKbn = 'True'", String.Empty)
            ' The total always uses the filter without the main-office condition, so it sums
            ' Juminzei over every matching office, even when the name came from the main office.
            ' Compute returns DBNull when no row matches, and that result passes to
            ' NullReplace.NDec.
            row.Item(jigyoshaTotal) = DecimalUtil.CutDecimal(NullReplace.NDec(ds.Tables("M_HtsJigyoshoInfo").Compute("SUM(Juminzei)", inyoFilter)), 999999D, 0D)
        End Sub

    End Class
End Namespace
