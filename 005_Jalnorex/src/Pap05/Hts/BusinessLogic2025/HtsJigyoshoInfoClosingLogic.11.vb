' Rebuilds the detail table M_HtsC20x04x02Meisai from the establishment rows in M_HtsJigyoshoInfo.
' It makes one output row for each run of adjacent establishments that share a municipality code,
' or, for codes starting with "131", one row for each run of such codes, and it leaves the amount
' columns empty. The same partial class also holds a helper that copies typed values from a
' DataRowView into a DataRow and a helper that turns blank strings into DBNull. It also has public
' *_Test methods that only forward to private builders of the class. Every builder takes a
' DataSet, edits its tables in place and returns that same DataSet.
Option Strict Off
Option Explicit On 

Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.BusinessLogic2025

    Partial Public Class HtsJigyoshoInfoClosingLogic
        Inherits BusinessLogicBase

        '------------------------------------------
        ' （都）国民健康保険組合分　保険料計員数等内訳(１／２)
        '------------------------------------------
        Private Function RemakeM_HtsC20x04x02Meisai(ByVal userContext As UserContextData, _
                                                    ByVal ds As DataSet) As DataSet

            ' Clearing first makes each call rebuild the table from scratch, so running it twice
            ' never duplicates rows; on the early-exit path below, the table is returned empty.
            ds.Tables("M_HtsC20x04x02Meisai").Rows.Clear()

            Dim dr As DataRow
            Dim jigyoshos() As DataRow
            Dim ShichosonCode As String
            Dim MeisaiCount As Integer
            Dim jigyoshoCount As Integer
            ' taishoJigyoshoMin and taishoJigyosho hold the representative row of the current
            ' group: the group's first row, replaced by any row whose ShuJigyoshoKbn is true (the
            ' last such row if there are several).
            Dim taishoJigyoshoMin As DataRow
            Dim taishoJigyosho As DataRow

            '=========================================================================================================================
            ' 集計表の生成
            '=========================================================================================================================
            ' 事業所情報一覧の読み込み
            ' 帳票明細行の生成
            '=========================================================================================================================
            jigyoshos = ds.Tables("M_HtsJigyoshoInfo").Select("Shurui <> '3'", "JigyoshoNumber")

            '=========================================================================================================================
            ' 事業所件数が郡指定都市だった場合処理を抜ける
            '=========================================================================================================================
            ' 事業所数
            jigyoshoCount = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", " Shurui NOT LIKE '3'"))
            ' 郡指定都市から個々に成り代わっている都道府県（東京都）分の事業所数
            Dim tokubetuCityJigyoshoCount As Integer
            ' 郡指定都市の事業所数(北海道を除く)
            tokubetuCityJigyoshoCount = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '131%' AND Shurui NOT LIKE '3'"))
            ' 政令市等（郡指定を除く）の事業所数(北海道を除く)
            Dim shiseikudsCount As Integer

            ' Counts codes with prefix "13" that do not start with "131", so the check below can
            ' detect a set made up of only one of the two kinds. Shurui NOT LIKE '3' has no
            ' wildcard, so it filters the same rows as the Shurui <> '3' used by the Select above.
            shiseikudsCount = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '13%' AND ShichosonCode NOT LIKE '131%' AND Shurui NOT LIKE '3'"))

            ' Nothing is built when ShichosonBunkatukbn is "0" or "2", when every counted
            ' establishment falls into the "131" group or all fall into the other "13" group, or
            ' when no row passes the filter. M_HtsChihoBasicInfo must have at least one row, or
            ' Rows(0) throws. Example: codes 131010, 131020, 132012, 132012, 141003 give counts 5,
            ' 2 and 2, so processing continues.
            If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonBunkatukbn")).Equals("0") _
                OrElse NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonBunkatukbn")).Equals("2") _
                OrElse jigyoshoCount = tokubetuCityJigyoshoCount _
                OrElse jigyoshoCount = shiseikudsCount _
                OrElse jigyoshos.Length = 0 Then
                ' ※分割区分:(0:都) or (2:政令市等)ならば処理なし
                ' ※事業所数=郡指定都市の事業所数 or 事業所数=政令市等の事業所数ならば処理なし

                '=========================================================================================================================
                ' 処理を抜ける
                '=========================================================================================================================
                Return (ds)

            End If

            '=========================================================================================================================
            ' 郡指定都市＋政令市の事業所集計
            '=========================================================================================================================
            taishoJigyoshoMin = Nothing
            taishoJigyosho = Nothing

            MeisaiCount = 0
            ' The body moves i forward over each group and leaves it on the group's last row, so
            ' the For's own increment lands on the first row of the next group. Grouping depends
            ' on adjacency in JigyoshoNumber order: equal codes separated by a different code
            ' become separate output rows.
            For i As Integer = 0 To jigyoshos.Length - 1

                ' 次の明細が郡指定都市（個々）ならば
                ShichosonCode = NStr(jigyoshos(i)("ShichosonCode"))
                ' Any run of consecutive rows whose code starts with "131" is merged into one row,
                ' even when the full codes differ; in the example, 131010 and 131020 become a
                ' single row with the fixed name.
                If Left(ShichosonCode, 3).Equals("131") Then

                    ' 郡指定都市（個々）　生成寸前の1行目事業所を記録
                    taishoJigyoshoMin = jigyoshos(i)

                    ' 郡指定都市の事業所
                    Do
                        ' 主たる事業所の記録
                        If NBool(jigyoshos(i)("ShuJigyoshoKbn")) Then
                            taishoJigyoshoMin = jigyoshos(i)
                        End If

                        ' Stops on the last array element before jigyoshos(i + 1) would be read
                        ' out of range, or when the next row no longer starts with "131".
                        If i >= jigyoshos.Length - 1 Then
                            Exit Do

                        ElseIf Not Left(NStr(jigyoshos(i + 1)("ShichosonCode")), 3).Equals("131") Then
                            Exit Do

                        End If
                        i = i + 1
                    Loop

                    ' 新規行生成
                    dr = ds.Tables("M_HtsC20x04x02Meisai").NewRow()

                    dr("JimushoID") = userContext.JimushoID
                    dr("NaibuID") = userContext.Komonsaki.NaibuID
                    dr("MeisaiID") = MeisaiCount
                    dr("TodofukenCode") = Left(ShichosonCode, 2)
                    dr("ShikuchosonCode") = taishoJigyoshoMin("ShichosonCode")
                    dr("ShikuchosonName") = "東京都(特別区)"
                    dr("JugyoshaSu") = DBNull.Value
                    dr("AnbunKokuzeiKojoGendogaku") = DBNull.Value
                    dr("Zeiritsu") = DBNull.Value
                    dr("ShichosonZeiKojoGendogaku") = DBNull.Value
                    dr("HoseigoJugyoshaSu") = DBNull.Value
                    ds.Tables("M_HtsC20x04x02Meisai").Rows.Add(dr)
                    ' カウントアップ
                    MeisaiCount += 1

                Else
                    ' 郡指定都市〜政令市の事業所(個々)　生成寸前の1行目事業所を記録
                    taishoJigyosho = jigyoshos(i)

                    ' 郡指定都市の事業所
                    Do
                        ' 主たる事業所の記録
                        If NBool(jigyoshos(i)("ShuJigyoshoKbn")) Then
                            taishoJigyosho = jigyoshos(i)
                        End If

                        ' Unlike the "131" branch, this run continues only while the next row's
                        ' code equals ShichosonCode exactly. In the example, 132012 and 132012
                        ' become one row and 141003 another, with MeisaiIDs 1 and 2.
                        If i >= jigyoshos.Length - 1 Then
                            Exit Do

                        ElseIf Not ShichosonCode.Equals(NStr(jigyoshos(i + 1)("ShichosonCode"))) Then
                            Exit Do

                        End If
                        i = i + 1
                    Loop

                    ' 新規行生成
                    dr = ds.Tables("M_HtsC20x04x02Meisai").NewRow()

                    dr("JimushoID") = userContext.JimushoID
                    dr("NaibuID") = userContext.Komonsaki.NaibuID
                    dr("MeisaiID") = MeisaiCount
                    dr("TodofukenCode") = Left(ShichosonCode, 2)
                    dr("ShikuchosonCode") = taishoJigyosho("ShichosonCode")
                    dr("ShikuchosonName") = NStr(taishoJigyosho("Todoufuken")) & NStr(taishoJigyosho("Shichoson"))
                    dr("JugyoshaSu") = DBNull.Value
                    dr("AnbunKokuzeiKojoGendogaku") = DBNull.Value
                    dr("Zeiritsu") = DBNull.Value
                    dr("ShichosonZeiKojoGendogaku") = DBNull.Value
                    dr("HoseigoJugyoshaSu") = DBNull.Value
                    ds.Tables("M_HtsC20x04x02Meisai").Rows.Add(dr)
                    ' カウントアップ
                    MeisaiCount += 1

                End If
            Next

            Return (ds)
        End Function

        '------------------------------------------
        ' DataRowViewからデータベース登録用行にデータを移行
        ' make row for insert from view row
        '------------------------------------------
        Private Function makeRowFromViewRow(ByVal row As DataRow _
                                            , ByVal columns As DataColumnCollection _
                                            , ByVal viewRow As DataRowView) As DataRow

            ' Copies each column in columns from viewRow into row by name, converting the value to
            ' the column's declared type, so viewRow must have a column of every such name. DBNull
            ' is carried over unchanged. A column whose type is not String, Int32, Boolean,
            ' Decimal, Byte or DateTime is not written, so row keeps its earlier value there.
            For Each column As DataColumn In columns

                If IsDBNull(viewRow.Item(column.ColumnName)) Then
                    row(column.ColumnName) = DBNull.Value

                Else
                    ' insert column data by type
                    If column.DataType.Equals(GetType(String)) Then
                        row(column.ColumnName) = NStr(viewRow.Item(column.ColumnName))

                    ElseIf column.DataType.Equals(GetType(Int32)) Then
                        row(column.ColumnName) = NInt(viewRow.Item(column.ColumnName))

                    ElseIf column.DataType.Equals(GetType(Boolean)) Then
                        row(column.ColumnName) = NBool(viewRow.Item(column.ColumnName))

                    ElseIf column.DataType.Equals(GetType(Decimal)) Then
                        row(column.ColumnName) = NDec(viewRow.Item(column.ColumnName))

                    ElseIf column.DataType.Equals(GetType(Byte)) Then
                        row(column.ColumnName) = CByte(viewRow.Item(column.ColumnName))

                    ElseIf column.DataType.Equals(GetType(DateTime)) Then
                        row(column.ColumnName) = CDate(viewRow.Item(column.ColumnName))

                    End If

                End If

            Next
            ' Returns the same row instance that was passed in, now filled.
            Return row

        End Function

        '------------------------------------------
        ' ＤＢＮｕｌｌ変換メソッド
        '------------------------------------------
        Private Function replaceDBNull(ByVal stringData As String) As Object
            ' Nothing and an empty string both become DBNull.Value, so blank text is stored as a
            ' database null; any other string is returned as is.
            If stringData Is Nothing OrElse stringData = "" Then
                Return DBNull.Value
            Else
                Return stringData
            End If
        End Function

        ''' <summary>
        ''' テストコード#2853（都条例高齢）からの暫定的な呼び出し用
        ''' </summary>
        Public Function jigyoshoSort_Test(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' These public methods pass their arguments straight to private builders of this class
            ' and return the result, so test code can call those builders.
            Return jigyoshoSort(UserContext, ds)
        End Function
        Public Function remakeM_HtsC06_Test(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return remakeM_HtsC06(UserContext, ds)
        End Function
        Public Function remakeM_HtsY07_Test(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' This wrapper forwards to remakeM_HtsYoteiDofuken, not to a method named after Y07.
            Return remakeM_HtsYoteiDofuken(UserContext, ds)
        End Function
        Public Function remakeM_HtsC20Meisai_Test(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return remakeM_HtsC20Meisai(UserContext, ds)
        End Function
        Public Function remakeM_HtsC20x03_Test(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return remakeM_HtsC20x03(UserContext, ds)
        End Function
        Public Function remakeM_HtsC10_Test(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return remakeM_HtsC10(UserContext, ds)
        End Function
        Public Function remakeM_HtsC22x02Meisai_Test(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return remakeM_HtsC22x02Meisai(UserContext, ds)
        End Function
        Public Function remakeM_HtsJigyoListMeisai_Test(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return remakeM_HtsJigyoListMeisai(UserContext, ds)
        End Function
        Public Function remakeM_HtsShityoListMeisai_Test(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return remakeM_HtsShityoListMeisai(UserContext, ds)
        End Function
        Public Function remakeM_HtsChihoBasicInfo_Test(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return remakeM_HtsChihoBasicInfo(UserContext, ds)
        End Function

    End Class
End Namespace
