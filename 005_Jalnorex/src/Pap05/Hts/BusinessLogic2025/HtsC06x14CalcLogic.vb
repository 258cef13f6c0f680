Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
    '''<summary>
    '''ロジッククラス
    '''</summary>
    <Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("1.0.4")> _
    Public Class HtsC06x14CalcLogic
        Inherits Jalnorex.Pap05.Framework.BusinessLogic.BusinessLogicBase

#Region " 計算メソッド "

        ''' <summary>
        ''' 計算処理を行う(分類コントロール)
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks>酒類分類コントロールより呼ばれる</remarks>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            '都道府県取得(分類コントロール用)
            Dim htsZeiritsuInyo As New HtsZeiritsuInyo
            '分類コントロール用処理呼び出し
            ds = htsZeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, False)
            '計算処理呼び出し
            ds = Calc(UserContext, ds)

            ' Calc edits the rows of the dataset it receives and hands that same DataSet back, so
            ' the caller gets the updated M_HtsC06x14 rows.
            Return ds
        End Function

        ''' <summary>
        ''' 計算処理を行う(分類個別)
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks>酒類分類個別より呼ばれる</remarks>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            '都道府県取得(個別用)
            Dim htsZeiritsuInyo As New HtsZeiritsuInyo
            '個別用処理呼び出し
            ds = htsZeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, False)

            '計算処理呼び出し
            ds = Calc(UserContext, ds)

            ' Both entry points pass False to the prefecture step and then run Calc, so as shown
            ' they follow the same path and give the same result.
            Return ds
        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks>個別、分類より呼ばれる</remarks>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Chosen once per call and used for every target row; both the prefecture search and
            ' the amount reads go to this table.
            Dim TableName As String '控除税額保存テーブル
            ' Put in front of the source column names for the income-based amounts: empty for
            ' M_HtsC06, "D1" for M_HtsC06Sono2.
            Dim Postfix As String ' sono2の後ろに付く文字列
            ' After the search loop, holds the index of the matched source row; it is read only
            ' when result is True, because with no match the loop leaves it equal to the row
            ' count.
            Dim i As Integer '汎用カウンタ
            Dim HtsBasicInfoRow As DataRow
            Dim result As Boolean
            Dim RowIndex As Integer
            ' Only the first row of M_HtsBasicInfo is read; the table must have at least one row
            ' or this line throws.
            HtsBasicInfoRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            Postfix = String.Empty

            '控除税額保存テーブルにより、取得元用の変数に対応するテーブル名を入れる
            'テーブル名はここで集中管理するため、呼び出し先で変数名を決定する。
            If NStr(HtsBasicInfoRow("JigyoYoshikiKbn")) = "0" Then
                '「0：通常／法人税等　なし」の場合
                TableName = "M_HtsC06"
            Else
                ' Any JigyoYoshikiKbn other than "0", including "1", reads from M_HtsC06Sono2.
                TableName = "M_HtsC06Sono2"
                Postfix = "D1"
            End If

            ' M_HtsC06x14
            If ds.Tables("M_HtsC06x14").Rows.Count = 0 Then
                ' With no target rows there is nothing to fill, so the dataset is returned without
                ' running the loop.
                Return ds
            End If

            For RowIndex = 0 To ds.Tables("M_HtsC06x14").Rows.Count - 1

                Dim M_HtsC06x14Row As DataRow = ds.Tables("M_HtsC06x14").Rows(RowIndex)

                '行単位でループ処理を行う
                result = False '存在フラグクリア
                ' Linear search in which the first source row with a matching code wins, so
                ' duplicate codes in the source table resolve to the earliest one.
                For i = 0 To ds.Tables(TableName).Rows.Count - 1
                    '従業地都道府県コードが一致しているか比較
                    '数字項目のため、NStrによる文字列型へのキャストの後に
                    If NStr(M_HtsC06x14Row("TodofukenCode")) = NStr(ds.Tables(TableName).Rows(i)("TodofukenCode")) Then
                        '全部事業用データと一致する従業地都道府県コードが見つかった場合処理を行う
                        result = True '存在フラグON
                        ' Leaving the loop here keeps i on the matched row for the reads below.
                        Exit For
                    End If
                Next

                ' When DenkiKyokyuGyoKbn is True, the whole income-based block is cleared instead
                ' of computed. KijunhojinTotal, worked out inside this branch, adds only the three
                ' bracket amounts; the Keigen amount stays separate.
                If Not NBool(HtsBasicInfoRow("DenkiKyokyuGyoKbn")) Then
                    'ここでは「1：電気供給業　あり」でない場合の処理を行う
                    If result = True Then
                        ' M_HtsC06x14
                        M_HtsC06x14Row("ShotokuGakuTotal") = NDec(ds.Tables(TableName).Rows(i)(Postfix & "ShotokuwariSogakuKazeiGaku"))
                    Else
                        ' M_HtsC06x14
                        M_HtsC06x14Row("ShotokuGakuTotal") = 0
                    End If

                    ' Each copy is guarded by result, so an unmatched prefecture feeds zero bases
                    ' into the formulas. Each tax amount is base × rate ÷ 100, then RoundDown(…,
                    ' -2). For example, a base of 1,234,567 at a rate of 3.75 gives 46,296.2625
                    ' before the rounding.
                    If result = True Then
                        ' M_HtsC06x14
                        M_HtsC06x14Row("Nen400ikaShotokuwari") = NDec(ds.Tables(TableName).Rows(i)(Postfix & "Shotokuwari400UnderKazeiGaku"))
                    Else
                        ' M_HtsC06x14
                        M_HtsC06x14Row("Nen400ikaShotokuwari") = 0
                    End If

                    '*********************************************************
                    ' 計算
                    '*********************************************************
                    '400百万以下所得税額の標準税率適用分課税標準額×標準税率
                    ' M_HtsC06x14
                    M_HtsC06x14Row("Nen400ikaKijunhojin") = RoundDown(Divide(NDec(M_HtsC06x14Row("Nen400ikaShotokuwari")) * NDec(M_HtsC06x14Row("Nen400ikaZeiritsu")), 100, 10), -2)
                    '*********************************************************

                    If result = True Then
                        ' M_HtsC06x14
                        M_HtsC06x14Row("Nen800ikaShotokuwari") = NDec(ds.Tables(TableName).Rows(i)(Postfix & "Shotokuwari800UnderKazeiGaku"))
                    Else
                        ' M_HtsC06x14
                        M_HtsC06x14Row("Nen800ikaShotokuwari") = 0
                    End If

                    '*********************************************************
                    ' 計算
                    '*********************************************************
                    '400百万超800百万以下所得税額の標準税率適用分課税標準額×標準税率
                    ' M_HtsC06x14
                    M_HtsC06x14Row("Nen800ikaKijunhojin") = RoundDown(Divide(NDec(M_HtsC06x14Row("Nen800ikaShotokuwari")) * NDec(M_HtsC06x14Row("Nen800ikaZeiritsu")), 100, 10), -2)
                    '*********************************************************

                    If result = True Then
                        ' 800百万超所得税額の標準税率適用分課税標準額
                        M_HtsC06x14Row("Nen800choShotokuwari") = NDec(ds.Tables(TableName).Rows(i)(Postfix & "Shotokuwari800OverKazeiGaku"))
                    Else
                        ' 800百万超所得税額の標準税率適用分課税標準額
                        M_HtsC06x14Row("Nen800choShotokuwari") = 0
                    End If

                    '*********************************************************
                    ' 計算
                    '*********************************************************
                    '800百万超所得税額の標準税率適用分課税標準額×標準税率
                    ' M_HtsC06x14
                    M_HtsC06x14Row("Nen800choKijunhojin") = RoundDown(Divide(NDec(M_HtsC06x14Row("Nen800choShotokuwari")) * NDec(M_HtsC06x14Row("Nen800choZeiritsu")), 100, 10), -2)
                    '*********************************************************

                    If result = True Then
                        ' 税抜課税標準額
                        M_HtsC06x14Row("ShotokuwariTotal") = NDec(ds.Tables(TableName).Rows(i)(Postfix & "ShotokuwariKazeiTotalGaku"))
                    Else
                        ' 税抜課税標準額
                        M_HtsC06x14Row("ShotokuwariTotal") = 0
                    End If
                    '*********************************************************
                    ' 計算
                    '*********************************************************
                    '標準税率適用分課税標準額に対する所得税額
                    ' M_HtsC06x14
                    M_HtsC06x14Row("KijunhojinTotal") = NDec(M_HtsC06x14Row("Nen400ikaKijunhojin")) + NDec(M_HtsC06x14Row("Nen800ikaKijunhojin")) + NDec(M_HtsC06x14Row("Nen800choKijunhojin"))
                    '*********************************************************

                    If result = True Then
                        'M_HtsC06x14
                        M_HtsC06x14Row("KeigenShotokuwari") = NDec(ds.Tables(TableName).Rows(i)(Postfix & "ShotokuwariKeigenKazeiGaku"))
                    Else
                        'M_HtsC06x14
                        M_HtsC06x14Row("KeigenShotokuwari") = 0
                    End If

                    '*********************************************************
                    ' 計算
                    '*********************************************************
                    '軽減()
                    'M_HtsC06x14
                    M_HtsC06x14Row("KeigenKijunhojin") = RoundDown(Divide(NDec(M_HtsC06x14Row("KeigenShotokuwari")) * NDec(M_HtsC06x14Row("KeigenZeiritsu")), 100, 10), -2)
                    '*********************************************************

                Else
                    ' 項目クリア
                    Dim arrlist As New List(Of String)
                    ' Unlike the computed path, this clear also removes the rates and their Kbn
                    ' flags, which the computed path only reads.
                    arrlist.Add("ShotokuGakuTotal")
                    arrlist.Add("Nen400ikaShotokuwari")
                    arrlist.Add("Nen400ikaZeiritsu")
                    arrlist.Add("Nen400ikaZeiritsuKbn")
                    arrlist.Add("Nen400ikaKijunhojin")
                    arrlist.Add("Nen800ikaShotokuwari")
                    arrlist.Add("Nen800ikaZeiritsu")
                    arrlist.Add("Nen800ikaZeiritsuKbn")
                    arrlist.Add("Nen800ikaKijunhojin")
                    arrlist.Add("Nen800choShotokuwari")
                    arrlist.Add("Nen800choZeiritsu")
                    arrlist.Add("Nen800ChoZeiritsuKbn")
                    arrlist.Add("Nen800choKijunhojin")
                    arrlist.Add("ShotokuwariTotal")
                    arrlist.Add("KijunhojinTotal")
                    arrlist.Add("KeigenShotokuwari")
                    arrlist.Add("KeigenZeiritsu")
                    arrlist.Add("KeigenZeiritsuKbn")
                    arrlist.Add("KeigenKijunhojin")
                    ' CalcClear sets the names containing "Kbn" to False and the rest of this list
                    ' to DBNull.
                    CalcClear(M_HtsC06x14Row, arrlist)
                End If

                '税抜課税標準額に対する所得税額 - 所得割
                'M_HtsC06x14
                M_HtsC06x14Row("ShunyugakuKijunhojin") = RoundDown(Divide(NDec(M_HtsC06x14Row("ShunyugakuShunyuwari")) * NDec(M_HtsC06x14Row("ShunyugakuZeiritsu")), 100, 10), -2)

                ' ShunyugakuKijunhojin above is computed for every row, whatever either flag
                ' holds, from values already in the row. This block runs only when JigyoYoshikiKbn
                ' is "1", so TableName is then M_HtsC06Sono2, and its D3 columns are read without
                ' Postfix.
                If NStr(HtsBasicInfoRow("JigyoYoshikiKbn")) = "1" Then
                    ' An unmatched prefecture gets zero for both copied amounts, as in the
                    ' income-based block.
                    If result = True Then
                        ' M_HtsC06x14
                        M_HtsC06x14Row("JigyoShunyugakuTotal") = NDec(ds.Tables(TableName).Rows(i)("D3ShunyuSogaku"))
                    Else
                        ' M_HtsC06x14
                        M_HtsC06x14Row("JigyoShunyugakuTotal") = 0
                    End If

                    If result = True Then
                        '　M_HtsC06x14
                        M_HtsC06x14Row("JigyoShunyugakuShunyuwari") = NDec(ds.Tables(TableName).Rows(i)("D3ShunyuKazeiGaku"))
                    Else
                        '　M_HtsC06x14
                        M_HtsC06x14Row("JigyoShunyugakuShunyuwari") = 0
                    End If

                    '*********************************************************
                    ' 計算
                    '*********************************************************
                    ' M_HtsC06x14
                    M_HtsC06x14Row("JigyoShunyugakuKijunhojin") = RoundDown(Divide(NDec(M_HtsC06x14Row("JigyoShunyugakuShunyuwari")) * NDec(M_HtsC06x14Row("JigyoShunyugakuZeiritsu")), 100, 10), -2)
                    '*********************************************************
                Else
                    ' 項目クリア
                    Dim arrlist As New List(Of String)
                    ' For "0" and any value other than "1", these amounts, rates and flags are
                    ' cleared instead.
                    arrlist.Add("JigyoShunyugakuTotal")
                    arrlist.Add("JigyoShunyugakuShunyuwari")
                    arrlist.Add("JigyoShunyugakuZeiritsu")
                    arrlist.Add("JigyoShunyugakuZeiritsuKbn")
                    arrlist.Add("JigyoShunyugakuKijunhojin")
                    CalcClear(M_HtsC06x14Row, arrlist)
                End If

            Next

            ' The source tables and M_HtsBasicInfo are only read; only columns of M_HtsC06x14 rows
            ' are written.
            Return ds
        End Function

        ' データなし行でのクリア処理
        ' clearItemsにはリストでフィールド名を設定する。
        Private Sub CalcClear(ByVal row As DataRow, ByVal clearItems As List(Of String))
            ' Every name in clearItems must be a column of the row, or the assignment throws; an
            ' empty list changes nothing.
            Dim i As Integer
            '項目クリア
            For i = 0 To clearItems.Count - 1
                ' InStrRev returns 0 when "Kbn" does not occur, so a match anywhere in the name,
                ' not only at its end, picks the False branch.
                If InStrRev(clearItems(i), "Kbn") = 0 Then
                    ' Amount and rate columns become DBNull, so later reads see no value rather
                    ' than zero.
                    row(clearItems(i)) = DBNull.Value
                Else
                    ' Names containing "Kbn" are set to False instead of DBNull.
                    row(clearItems(i)) = False
                End If
            Next
        End Sub


#End Region

    End Class
End Namespace
