' Fills the payment-list tables of a DataSet with per-tax totals. Each public method finds one row
' of M_HtsNoufuListMeisai through that table's DefaultView, either by a RowFilter on MeisaiID or
' by position after sorting on MeisaiID. It then writes summed amounts into that row, commits the
' edit and clears the view's filter and sort again. The sums come from the detail tables M_HtsC06,
' M_HtsC06Sono2 and M_HtsJigyoListMeisai, and some methods also write the first row of
' M_HtsNoufuList. Because all methods share the same DefaultView, the positional lookups need
' every earlier call to have left the filter empty, and the total methods must run after the
' methods that fill the rows they add up.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsNofuzeigakuCalcLogic
    Inherits BusinessLogicBase


    ''' <summary>
    ''' Acts only when the basic-info row's JigyoYoshikiKbn is "1"; for any other value the DataSet
    ''' comes back unchanged. It sums the M_HtsC06Sono2 rows into the MeisaiID '03' detail row and
    ''' the first M_HtsNoufuList row, then adds the next-period amounts from M_HtsJigyoListMeisai.
    ''' M_HtsBasicInfo, a '03' detail row and an M_HtsNoufuList row must each exist, because Rows(0)
    ''' and view index 0 throw on an empty table or view.
    ''' </summary>
    Public Function NofuJigyozeiCalcSono2(
                ByVal UserContext As UserContextData,
                ByVal ds As DataSet) _
            As DataSet
        ' 領域用　基本情報行
        Dim basicInfoRow As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        ' 税種別が1の場合
        If NStr(basicInfoRow("JigyoYoshikiKbn")) = "1" Then
            '納付事業税内訳用Viewオブジェクトの宣言
            Dim NofuJigyoZeiMeisaiView As DataView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            'フィルター適用
            NofuJigyoZeiMeisaiView.RowFilter = "MeisaiID = '03'"
            '納付事業税内訳の行になる
            Dim NofuJigyoZeiMeisaiRowView As DataRowView = NofuJigyoZeiMeisaiView(0)

            '計算に使う変数宣言
            Dim NenzeiGaku As Decimal = 0
            Dim YoteiChukanNofuGaku As Decimal = 0
            Dim ShinkokuNofuUpGaku As Decimal = 0
            Dim ShinkokuNofuDownGaku As Decimal = 0
            Dim MikomiNofuGaku As Decimal = 0
            Dim SashihikiNofuUpGaku As Decimal = 0
            Dim SashihikiNofuDownGaku As Decimal = 0

            '科目欄に表示する金額の計算
            Dim Nofu2020BKeisananHojinZeigaku As Decimal = 0
            Dim NofuJitsuzeiBFukakachiGaku As Decimal = 0
            Dim NofuJitsuzeiBGaku As Decimal = 0
            Dim NofuJitsuzeiBShunyuGaku As Decimal = 0
            Dim JigyoJitsuzeiBShotokuwariGaku As Decimal = 0
            Dim JigyoJitsuzeiBFukakachiGaku As Decimal = 0
            Dim JigyoJitsuzeiBShihonGaku As Decimal = 0
            Dim JigyoJitsuzeiBShunyuGaku As Decimal = 0

            '計算ロジック本部
            For Each C06Sono2Row As DataRow In ds.Tables("M_HtsC06Sono2").Rows
                ' Annual tax per row is the confirmed interim amount plus the payment amount, so
                ' rows with (1000, -300) and (2000, 500) give a total of 3200.
                NenzeiGaku += NDec(C06Sono2Row("KakuteiToukiJigyoZeiGaku")) + NDec(C06Sono2Row("NofuJigyoZeiGaku"))

                YoteiChukanNofuGaku += NDec(C06Sono2Row("KakuteiToukiJigyoZeiGaku"))

                ' Negative payment amounts go into ShinkokuNofuUpGaku and zero or positive ones
                ' into ShinkokuNofuDownGaku; the rows above give -300 and 500, and a zero lands on
                ' the Down side.
                If NDec(C06Sono2Row("NofuJigyoZeiGaku")) < 0 Then
                    ShinkokuNofuUpGaku += NDec(C06Sono2Row("NofuJigyoZeiGaku"))
                Else
                    ShinkokuNofuDownGaku += NDec(C06Sono2Row("NofuJigyoZeiGaku"))
                End If

                MikomiNofuGaku += NDec(C06Sono2Row("NofuJigyoZeiMikomiGaku"))

                ' The difference column is split by sign in the same way, negatives to the Up
                ' total and zero or positives to the Down total.
                If NDec(C06Sono2Row("SashihikiJigyoZei")) < 0 Then
                    SashihikiNofuUpGaku += NDec(C06Sono2Row("SashihikiJigyoZei"))
                Else
                    SashihikiNofuDownGaku += NDec(C06Sono2Row("SashihikiJigyoZei"))
                End If

                ' These sums feed the ShinkokuNofu* columns of the M_HtsNoufuList row; each adds a
                ' component's D1 and D3 columns, except Shunyu, which reads only a D3 column.
                Nofu2020BKeisananHojinZeigaku += NDec(C06Sono2Row("D1NofuJigyoZeiShotokuwariGaku")) + NDec(C06Sono2Row("D3NofuJigyoZeiShotokuwariGaku"))
                NofuJitsuzeiBFukakachiGaku += NDec(C06Sono2Row("D1NofuJigyoZeiFukakachiGaku")) + NDec(C06Sono2Row("D3NofuJigyoZeiFukakachiGaku"))
                NofuJitsuzeiBGaku += NDec(C06Sono2Row("D1NofuJigyoZeiShihonGaku")) + NDec(C06Sono2Row("D3NofuJigyoZeiShihonGaku"))
                NofuJitsuzeiBShunyuGaku += NDec(C06Sono2Row("D3NofuJigyoZeiShunyuGaku"))

                ' Same pattern for the interim (Chukan) components, which end up in the
                ' YoteiChukanNofu* columns.
                JigyoJitsuzeiBShotokuwariGaku += NDec(C06Sono2Row("D1ChukanShotokuwariGaku")) + NDec(C06Sono2Row("D3ChukanShotokuwariGaku"))
                JigyoJitsuzeiBFukakachiGaku += NDec(C06Sono2Row("D1ChukanFukakachiGaku")) + NDec(C06Sono2Row("D3ChukanFukakachiGaku"))
                JigyoJitsuzeiBShihonGaku += NDec(C06Sono2Row("D1ChukanShihonGaku")) + NDec(C06Sono2Row("D3ChukanShihonGaku"))
                JigyoJitsuzeiBShunyuGaku += NDec(C06Sono2Row("D3ChukanShunyuGaku"))
            Next

            '事業税（納付事業税のみ(B)）部分の集計
            '年税額
            NofuJigyoZeiMeisaiRowView.Item("Nenzei") = NenzeiGaku

            '事業税（うち、(A)部分の予定中間分・２欄）
            NofuJigyoZeiMeisaiRowView.Item("YoteichukanNofu") = YoteiChukanNofuGaku

            '事業税（うち、(A)部分の請求による納付額+・３欄）
            NofuJigyoZeiMeisaiRowView.Item("ShinkokuNofuUp") = ShinkokuNofuUpGaku

            '事業税（うち、(A)部分の請求による納付額－・４欄）
            NofuJigyoZeiMeisaiRowView.Item("ShinkokuNofuDown") = ShinkokuNofuDownGaku

            '事業税（うち、(A)部分の未納付額（5欄）
            NofuJigyoZeiMeisaiRowView.Item("MikomiNofu") = MikomiNofuGaku

            '事業税（うち、(A)部分の差引請求による納付額（６欄）＋
            NofuJigyoZeiMeisaiRowView.Item("SashihikiNofuUp") = SashihikiNofuUpGaku

            '事業税（うち、(A)部分の差引請求による納付額（６欄）－
            NofuJigyoZeiMeisaiRowView.Item("SashihikiNofuDown") = SashihikiNofuDownGaku

            'ここから(B)部分の計算
            Dim NofuJitsuzeiBRow As DataRow = ds.Tables("M_HtsNoufuList").Rows(0)

            ' Row 0 of M_HtsNoufuList is assigned directly as a DataRow, so unlike the filtered
            ' view row it needs no EndEdit.
            NofuJitsuzeiBRow.Item("ShinkokuNofuShotoku") = Nofu2020BKeisananHojinZeigaku
            NofuJitsuzeiBRow.Item("ShinkokuNofuNengaku") = NofuJitsuzeiBFukakachiGaku
            NofuJitsuzeiBRow.Item("ShinkokuNofuShihon") = NofuJitsuzeiBGaku
            NofuJitsuzeiBRow.Item("ShinkokuNofuShunyu") = NofuJitsuzeiBShunyuGaku

            NofuJitsuzeiBRow.Item("YoteiChukanNofuShotoku") = JigyoJitsuzeiBShotokuwariGaku
            NofuJitsuzeiBRow.Item("YoteiChukanNofuNengaku") = JigyoJitsuzeiBFukakachiGaku
            NofuJitsuzeiBRow.Item("YoteiChukanNofuShihon") = JigyoJitsuzeiBShihonGaku
            NofuJitsuzeiBRow.Item("YoteiChukanNofuShunyu") = JigyoJitsuzeiBShunyuGaku

            '来期以降の納付（B)計算用
            Dim RaikiNofuGaku As Decimal = 0

            '計算ロジック本部
            For Each JigyoListMeisaiRow As DataRow In ds.Tables("M_HtsJigyoListMeisai").Rows
                ' Summed over every M_HtsJigyoListMeisai row; an empty table leaves RaikiyoteiNofu
                ' at 0.
                RaikiNofuGaku += NDec(JigyoListMeisaiRow("JigyoRaikiyoteiNofu"))
            Next

            '来期以降の納付 (B)
            NofuJigyoZeiMeisaiRowView.Item("RaikiyoteiNofu") = RaikiNofuGaku

            ' Commits the edit opened by the Item assignments on the row view before the filter
            ' change below rebuilds the view.
            NofuJigyoZeiMeisaiRowView.EndEdit()

            'フィルター解除
            NofuJigyoZeiMeisaiView.RowFilter = ""
            ' Restores the shared DefaultView so later methods that index it by position start
            ' from an unfiltered view.
            NofuJigyoZeiMeisaiView.Sort = ""
        End If

        ' Returns the same DataSet instance, modified in place.
        Return ds

    End Function

    ''' <summary>
    ''' Fills the MeisaiID '05' detail row. When Jigyoshoor6or20UmuKbn returns False, it recombines
    ''' the row's existing YoteichukanNofu and ShinkokuNofuDown values and sets the refund columns
    ''' of the first M_HtsNoufuList row. Otherwise it rebuilds the row from C06 or C06Sono2 sums
    ''' plus M_HtsJigyoListMeisai sums. The filtered view must contain at least one row.
    ''' </summary>
    Public Function NofuHojinDofuCalc(
        ByVal UserContext As UserContextData,
        ByVal ds As DataSet) _
    As DataSet
        '都道府県民税（法人税割）行ビューオブジェクト宣言
        Dim NofuDofuRowView As DataRowView

        Dim NofuListMeisaiView As DataView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
        'フィルター適用
        NofuListMeisaiView.RowFilter = "MeisaiID = '05'"
        ' Index 0 of the filtered view; if several rows carry '05', only the first is updated.
        NofuDofuRowView = NofuListMeisaiView(0)

        '個別計算フラグが'0'（適用未入力）の場合、Ａに明細計算欄の[予定中間納付]と[請求による納付]がプラスの税額の場合は加算、マイナスの税額の場合は還付税額として集計する
        If Jigyoshoor6or20UmuKbn(UserContext, ds) = False Then
            '[請求による納付＋]欄＝０
            NofuDofuRowView.Item("ShinkokuNofuUp") = 0
            '年税額＝A-(B)＋請求による納付－
            NofuDofuRowView.Item("Nenzei") = NDec(NofuDofuRowView.Item("YoteichukanNofu")) + NDec(NofuDofuRowView.Item("ShinkokuNofuDown"))
            ' Example: YoteichukanNofu 5000 and ShinkokuNofuDown -1000 give Nenzei 4000,
            ' ShinkokuNofuTotalUp -1000 and ShinkokuNofuTotalDown 0. With ShinkokuNofuDown 800
            ' instead, Nenzei is 5800, TotalUp 0 and TotalDown 800. NofuKintoDofuCalc writes the
            ' same two M_HtsNoufuList columns, so whichever method runs later decides their final
            ' values.
            If NDec(NofuDofuRowView.Item("ShinkokuNofuDown")) < 0 Then
                '[（A)-(B)・請求による納付－]欄にマイナス税額がある場合（例：-1000円）
                '[還付額＋]欄に税額（-1000）を"マイナス"せずに設定
                ds.Tables("M_HtsNoufuList").Rows(0).Item("ShinkokuNofuTotalUp") = NofuDofuRowView.Item("ShinkokuNofuDown")
                '[還付額－]欄に0を設定
                ds.Tables("M_HtsNoufuList").Rows(0).Item("ShinkokuNofuTotalDown") = 0
            Else
                '[還付額＋]欄に"０"を設定
                ds.Tables("M_HtsNoufuList").Rows(0).Item("ShinkokuNofuTotalUp") = 0
                '[還付額－]欄に税額を設定
                ds.Tables("M_HtsNoufuList").Rows(0).Item("ShinkokuNofuTotalDown") = NofuDofuRowView.Item("ShinkokuNofuDown")
            End If
        Else
            ' The accumulators start at zero, so empty source tables write zeros into the row.
            Dim NenzeiGaku As Decimal = 0
            Dim YoteiChukanNofuGaku As Decimal = 0
            Dim ShinkokuNofuUpGaku As Decimal = 0
            Dim ShinkokuNofuDownGaku As Decimal = 0
            Dim RaikiyoteiNofuGaku As Decimal = 0

            '基本情報行
            Dim basicInfoRow As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            '事業所得等の配分計算
            '税種別が0（事業所得も譲渡所得もある）の場合
            If NStr(basicInfoRow("JigyoYoshikiKbn")) = "0" Then
                '確定申告のデータを使用
                For Each C06Row As DataRow In ds.Tables("M_HtsC06").Rows
                    ' The annual amount per row is the difference amount minus the deduction; for
                    ' example, 10000 and 2000 add 8000.
                    NenzeiGaku += NDec(C06Row("SashihikiHojinZeiwariGaku")) - NDec(C06Row("SozeiHojinZeiwariKojoGaku"))
                    YoteiChukanNofuGaku += NDec(C06Row("KakuteiToukiHojinZeiwariGaku"))
                Next
            Else
                '総譲渡所得、総山林所得どちらも控除しない場合で、データ作成
                For Each C06Sono2Row As DataRow In ds.Tables("M_HtsC06Sono2").Rows
                    NenzeiGaku += NDec(C06Sono2Row("SashihikiHojinZeiwariGaku")) - NDec(C06Sono2Row("SozeiHojinZeiwariKojoGaku"))
                    YoteiChukanNofuGaku += NDec(C06Sono2Row("KakuteiToukiHojinZeiwariGaku"))
                Next
            End If

            '[請求による納付＋]欄の集計
            For Each JigyoListMeisaiRow As DataRow In ds.Tables("M_HtsJigyoListMeisai").Rows
                ' The plus and minus payment columns are summed as stored and are not re-split by
                ' sign.
                ShinkokuNofuUpGaku += NDec(JigyoListMeisaiRow("HojinShinkokuNofuUp"))
                '[請求による納付－]欄の集計
                ShinkokuNofuDownGaku += NDec(JigyoListMeisaiRow("HojinShinkokuNofuDown"))

                RaikiyoteiNofuGaku += NDec(JigyoListMeisaiRow("HojinRaikiyoteiNofu"))
            Next

            '年税額 (納付分)
            NofuDofuRowView.Item("Nenzei") = NenzeiGaku
            '予定中間納付額（H31.3納付分)
            NofuDofuRowView.Item("YoteichukanNofu") = YoteiChukanNofuGaku
            '[請求による納付＋]欄
            NofuDofuRowView.Item("ShinkokuNofuUp") = ShinkokuNofuUpGaku
            '[請求による納付－]欄
            NofuDofuRowView.Item("ShinkokuNofuDown") = ShinkokuNofuDownGaku

            '来期以降の納付 (B)
            NofuDofuRowView.Item("RaikiyoteiNofu") = RaikiyoteiNofuGaku
        End If

        ' Commits the edits from whichever branch ran, since both assign through the row view.
        NofuDofuRowView.EndEdit()
        ' Clears the '05' filter so that the methods which index the sorted view by position see
        ' every row.
        NofuListMeisaiView.RowFilter = ""
        NofuListMeisaiView.Sort = ""


        Return ds

    End Function

    ''' <summary>
    ''' Same calculation as NofuHojinDofuCalc, but it reads the Kintowari and Kinto columns and
    ''' finds its target row by position: the sixth row in MeisaiID order, with any filter removed
    ''' first. The table needs at least six rows or the index throws.
    ''' </summary>
    Public Function NofuKintoDofuCalc(
            ByVal UserContext As UserContextData,
            ByVal ds As DataSet) _
            As DataSet
        '都道府県民税（均等割額）行ビューオブジェクト宣言
        Dim NofuDofuRowView As DataRowView

        Dim NofuListMeisaiView As DataView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
        'フィルター適用なし
        NofuListMeisaiView.RowFilter = ""
        ' Sorting by MeisaiID makes the positional index independent of the order in which rows
        ' were inserted.
        NofuListMeisaiView.Sort = "MeisaiID"
        '都道府県民税（均等割額）行
        NofuDofuRowView = NofuListMeisaiView(5)

        '適用未入力の場合
        If Jigyoshoor6or20UmuKbn(UserContext, ds) = False Then
            '[請求による納付＋]欄＝０
            NofuDofuRowView.Item("ShinkokuNofuUp") = 0
            '年税額＝A-(B)＋請求による納付－
            NofuDofuRowView.Item("Nenzei") = NDec(NofuDofuRowView.Item("YoteichukanNofu")) + NDec(NofuDofuRowView.Item("ShinkokuNofuDown"))
            ' Same sign split as in NofuHojinDofuCalc. For example, ShinkokuNofuDown -200 sets
            ' TotalUp to -200 and TotalDown to 0.
            If NDec(NofuDofuRowView.Item("ShinkokuNofuDown")) < 0 Then
                '[（A)-(B)・請求による納付－]欄にマイナス税額がある場合（例：-1000円）
                ds.Tables("M_HtsNoufuList").Rows(0).Item("ShinkokuNofuTotalUp") = NofuDofuRowView.Item("ShinkokuNofuDown")
                '[還付額－]欄に0を設定
                ds.Tables("M_HtsNoufuList").Rows(0).Item("ShinkokuNofuTotalDown") = 0
            Else
                '[還付額＋]欄に"０"を設定
                ds.Tables("M_HtsNoufuList").Rows(0).Item("ShinkokuNofuTotalUp") = 0
                '[還付額－]欄に税額を設定
                ds.Tables("M_HtsNoufuList").Rows(0).Item("ShinkokuNofuTotalDown") = NofuDofuRowView.Item("ShinkokuNofuDown")
            End If
        Else
            Dim NenzeiGaku As Decimal = 0
            Dim YoteiChukanNofuGaku As Decimal = 0
            Dim ShinkokuNofuUpGaku As Decimal = 0
            Dim ShinkokuNofuDownGaku As Decimal = 0
            Dim RaikiyoteiNofuGaku As Decimal = 0

            '基本情報行
            Dim basicInfoRow As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            '事業所得等の配分計算
            '税種別が0（事業所得も譲渡所得もある）の場合
            If NStr(basicInfoRow("JigyoYoshikiKbn")) = "0" Then
                '確定申告のデータを使用
                For Each C06Row As DataRow In ds.Tables("M_HtsC06").Rows
                    ' The annual and interim amounts come straight from the Kintowari columns,
                    ' with no deduction subtracted.
                    NenzeiGaku += NDec(C06Row("KintowariNenKintowariGaku"))
                    YoteiChukanNofuGaku += NDec(C06Row("KintowariKakuteiKintowariGaku"))
                Next
            Else
                '総譲渡所得、総山林所得どちらも控除しない場合で、データ作成
                For Each C06Sono2Row As DataRow In ds.Tables("M_HtsC06Sono2").Rows
                    NenzeiGaku += NDec(C06Sono2Row("KintowariNenKintowariGaku"))
                    YoteiChukanNofuGaku += NDec(C06Sono2Row("KintowariKakuteiKintowariGaku"))
                Next
            End If

            '[請求による納付＋]欄の集計
            '[請求による納付－]欄の集計
            For Each JigyoListMeisaiRow As DataRow In ds.Tables("M_HtsJigyoListMeisai").Rows
                ShinkokuNofuUpGaku += NDec(JigyoListMeisaiRow("KintoShinkokuNofuUp"))
                ShinkokuNofuDownGaku += NDec(JigyoListMeisaiRow("KintoShinkokuNofuDown"))

                RaikiyoteiNofuGaku += NDec(JigyoListMeisaiRow("KintoRaikiyoteiNofu"))
            Next

            '年税額 (納付分)
            NofuDofuRowView.Item("Nenzei") = NenzeiGaku
            '予定中間納付額（H31.3納付分)
            NofuDofuRowView.Item("YoteichukanNofu") = YoteiChukanNofuGaku
            '[請求による納付＋]欄
            NofuDofuRowView.Item("ShinkokuNofuUp") = ShinkokuNofuUpGaku
            '[請求による納付－]欄
            NofuDofuRowView.Item("ShinkokuNofuDown") = ShinkokuNofuDownGaku

            '来期以降の納付 (B)
            NofuDofuRowView.Item("RaikiyoteiNofu") = RaikiyoteiNofuGaku
        End If

        ' Commits the edit and resets the shared view, including the sort set above.
        NofuDofuRowView.EndEdit()
        NofuListMeisaiView.RowFilter = ""
        NofuListMeisaiView.Sort = ""

        Return ds
    End Function

    ''' <summary>
    ''' Fills the row at index 6 of the MeisaiID-sorted view. RowFilter is not cleared before
    ''' indexing, so it must already be empty; each method here clears it on exit. In the False case
    ''' this row is the sum of the rows at indexes 4 and 5, so those rows must already hold their
    ''' results. Otherwise every column comes from summed Dofu* columns of M_HtsJigyoListMeisai.
    ''' </summary>
    Public Function NofuDofuTotalCalc(
            ByVal UserContext As UserContextData,
            ByVal ds As DataSet) _
            As DataSet
        '都道府県民税合計行ビュー定義
        Dim NofuDofuTotalRowView As DataRowView
        Dim NofuListMeisaiView As DataView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
        NofuListMeisaiView.Sort = "MeisaiID"
        '行用ビューオブジェクト定義
        NofuDofuTotalRowView = NofuListMeisaiView(6)

        '個別計算フラグが'0'（適用未入力）の場合、
        If Jigyoshoor6or20UmuKbn(UserContext, ds) = False Then
            Dim NofuDofuJigyoZeiRowView As DataRowView = NofuListMeisaiView(4)
            Dim NofuDofuKokuhoRowView As DataRowView = NofuListMeisaiView(5)

            ' The rows at indexes 4 and 5 are added column by column; MikomiNofu is not summed but
            ' read from the total row as it already stands.
            NofuDofuTotalRowView.Item("Nenzei") = _
                NDec(NofuDofuJigyoZeiRowView.Item("Nenzei")) + _
                NDec(NofuDofuKokuhoRowView.Item("Nenzei"))
            NofuDofuTotalRowView.Item("YoteichukanNofu") = _
                NDec(NofuDofuJigyoZeiRowView.Item("YoteichukanNofu")) + _
                NDec(NofuDofuKokuhoRowView.Item("YoteichukanNofu"))
            NofuDofuTotalRowView.Item("ShinkokuNofuUp") = _
                NDec(NofuDofuJigyoZeiRowView.Item("ShinkokuNofuUp")) + _
                NDec(NofuDofuKokuhoRowView.Item("ShinkokuNofuUp"))
            NofuDofuTotalRowView.Item("ShinkokuNofuDown") = _
                NDec(NofuDofuJigyoZeiRowView.Item("ShinkokuNofuDown")) + _
                NDec(NofuDofuKokuhoRowView.Item("ShinkokuNofuDown"))
            ' The difference is the summed minus-side payment less the total row's current
            ' MikomiNofu.
            Dim SashihikiNofuDown As Decimal = _
                NDec(NofuDofuTotalRowView.Item("ShinkokuNofuDown")) - _
                NDec(NofuDofuTotalRowView.Item("MikomiNofu"))
            NofuDofuTotalRowView.Item("SashihikiNofuUp") = NDec(NofuDofuTotalRowView.Item("ShinkokuNofuUp"))
            ' Example: ShinkokuNofuUp 300, ShinkokuNofuDown 1000 and MikomiNofu 1500 give a
            ' difference of -500, so SashihikiNofuUp becomes -200 and SashihikiNofuDown 0. With
            ' MikomiNofu 400, the difference is 600, SashihikiNofuUp stays 300 and
            ' SashihikiNofuDown is 600.
            If SashihikiNofuDown < 0 Then
                NofuDofuTotalRowView.Item("SashihikiNofuUp") = NDec(NofuDofuTotalRowView.Item("SashihikiNofuUp")) + SashihikiNofuDown
            End If
            If SashihikiNofuDown < 0 Then
                NofuDofuTotalRowView.Item("SashihikiNofuDown") = 0
            Else
                NofuDofuTotalRowView.Item("SashihikiNofuDown") = SashihikiNofuDown
            End If
            NofuDofuTotalRowView.Item("RaikiyoteiNofu") = _
                NDec(NofuDofuJigyoZeiRowView.Item("RaikiyoteiNofu")) + _
                NDec(NofuDofuKokuhoRowView.Item("RaikiyoteiNofu"))
        Else

            ' In this branch MikomiNofu and both Sashihiki columns are summed from the detail rows
            ' as stored, without the sign recombination of the other branch.
            Dim DofuNofuGakuG As Decimal = 0
            Dim DofuChukanNofuH As Decimal = 0
            Dim DofuShinkokuNofuUpI As Decimal = 0
            Dim DofuShinkokuNofuDownJ As Decimal = 0
            Dim DofuMikomiNofuK As Decimal = 0
            Dim DofuSashihikiNofuUpL As Decimal = 0
            Dim DofuSashihikiNofuDownM As Decimal = 0
            Dim DofuRaikiyoteiNofuB As Decimal = 0

            For Each JigyoListMeisaiRow As DataRow In ds.Tables("M_HtsJigyoListMeisai").Rows
                '年税額 (納付分)
                DofuNofuGakuG += NDec(JigyoListMeisaiRow("DofuNofuGaku"))
                '予定中間納付額（H30.12.9納付分)
                DofuChukanNofuH += NDec(JigyoListMeisaiRow("DofuChukanNofu"))
                '[請求による納付＋]欄
                DofuShinkokuNofuUpI += NDec(JigyoListMeisaiRow("DofuShinkokuNofuUp"))
                '[請求による納付－]欄
                DofuShinkokuNofuDownJ += NDec(JigyoListMeisaiRow("DofuShinkokuNofuDown"))
                DofuMikomiNofuK += NDec(JigyoListMeisaiRow("DofuMikomiNofu"))
                DofuSashihikiNofuUpL += NDec(JigyoListMeisaiRow("DofuSashihikiNofuUp"))
                DofuSashihikiNofuDownM += NDec(JigyoListMeisaiRow("DofuSashihikiNofuDown"))

                '来期以降の納付 (B)
                DofuRaikiyoteiNofuB += NDec(JigyoListMeisaiRow("DofuRaikiyoteiNofu"))
            Next


            '年税額 (納付分)
            NofuDofuTotalRowView.Item("Nenzei") = DofuNofuGakuG
            '予定中間納付額（H30.12.9納付分)
            NofuDofuTotalRowView.Item("YoteichukanNofu") = DofuChukanNofuH
            '[請求による納付＋]欄
            NofuDofuTotalRowView.Item("ShinkokuNofuUp") = DofuShinkokuNofuUpI
            '[請求による納付－]欄
            NofuDofuTotalRowView.Item("ShinkokuNofuDown") = DofuShinkokuNofuDownJ
            NofuDofuTotalRowView.Item("MikomiNofu") = DofuMikomiNofuK
            NofuDofuTotalRowView.Item("SashihikiNofuUp") = DofuSashihikiNofuUpL
            NofuDofuTotalRowView.Item("SashihikiNofuDown") = DofuSashihikiNofuDownM

            '来期以降の納付 (B)
            NofuDofuTotalRowView.Item("RaikiyoteiNofu") = DofuRaikiyoteiNofuB
        End If

        ' Commits the edit and clears the sort set at the start, so later callers see the view's
        ' default order.
        NofuDofuTotalRowView.EndEdit()
        NofuListMeisaiView.RowFilter = ""
        NofuListMeisaiView.Sort = ""

        Return ds
    End Function

    ''' <summary>
    ''' Fills the row at index 7 of the MeisaiID-sorted view with the sums of the JigyoDofu* columns
    ''' over all M_HtsJigyoListMeisai rows, with no flag check and no sign handling. As in
    ''' NofuDofuTotalCalc, the view's RowFilter must already be empty, and the table needs at least
    ''' eight rows.
    ''' </summary>
    Public Function NofuJigyoDofuTotalCalc(
            ByVal UserContext As UserContextData,
            ByVal ds As DataSet) _
            As DataSet

        Dim NofuListMeisaiView As DataView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
        NofuListMeisaiView.Sort = "MeisaiID"

        '合計行用ビューオブジェクト定義
        Dim NofuJigyoZeiDofuTotalM7RowView As DataRowView = NofuListMeisaiView(7)

        '事業分都道府県民税の合計行の計算ロジック
        '年税額 (納付分)
        Dim DofuNofuGakuG As Decimal = 0
        '予定中間納付額（H30.12.9納付分)
        Dim DofuChukanNofuH As Decimal = 0
        '[請求による納付＋]欄
        Dim DofuShinkokuNofuUpI As Decimal = 0
        '[請求による納付－]欄
        Dim DofuShinkokuNofuDownJ As Decimal = 0
        '未納付額（K)
        Dim DofuMikomiNofuK As Decimal = 0
        '差引請求による納付額+L
        Dim DofuSashihikiNofuUpL As Decimal = 0
        '差引請求による納付額-M
        Dim DofuSashihikiNofuDownM As Decimal = 0
        '来期以降の納付 (B)
        Dim DofuRaikiyoteiNofuB As Decimal = 0

        ' An empty detail table leaves every accumulator at zero, so zeros are written into each
        ' column.
        For Each JigyoListMeisaiRow As DataRow In ds.Tables("M_HtsJigyoListMeisai").Rows
            '年税額 (納付分)
            DofuNofuGakuG += NDec(JigyoListMeisaiRow("JigyoDofuNofuGaku"))
            '予定中間納付額（H30.12.9納付分)
            DofuChukanNofuH += NDec(JigyoListMeisaiRow("JigyoDofuChukanNofu"))
            '[請求による納付＋]欄
            DofuShinkokuNofuUpI += NDec(JigyoListMeisaiRow("JigyoDofuShinkokuNofuUp"))
            '[請求による納付－]欄
            DofuShinkokuNofuDownJ += NDec(JigyoListMeisaiRow("JigyoDofuShinkokuNofuDown"))
            DofuMikomiNofuK += NDec(JigyoListMeisaiRow("JigyoDofuMikomiNofu"))
            DofuSashihikiNofuUpL += NDec(JigyoListMeisaiRow("JigyoDofuSashihikiNofuUp"))
            DofuSashihikiNofuDownM += NDec(JigyoListMeisaiRow("JigyoDofuSashihikiNofuDown"))

            '来期以降の納付 (B)
            DofuRaikiyoteiNofuB += NDec(JigyoListMeisaiRow("JigyoDofuRaikiyoteiNofu"))
        Next


        '年税額 (納付分)
        NofuJigyoZeiDofuTotalM7RowView.Item("Nenzei") = DofuNofuGakuG
        '予定中間納付額（H30.12.9納付分)
        NofuJigyoZeiDofuTotalM7RowView.Item("YoteichukanNofu") = DofuChukanNofuH
        '[請求による納付＋]欄
        NofuJigyoZeiDofuTotalM7RowView.Item("ShinkokuNofuUp") = DofuShinkokuNofuUpI
        '[請求による納付－]欄
        NofuJigyoZeiDofuTotalM7RowView.Item("ShinkokuNofuDown") = DofuShinkokuNofuDownJ
        NofuJigyoZeiDofuTotalM7RowView.Item("MikomiNofu") = DofuMikomiNofuK
        NofuJigyoZeiDofuTotalM7RowView.Item("SashihikiNofuUp") = DofuSashihikiNofuUpL
        NofuJigyoZeiDofuTotalM7RowView.Item("SashihikiNofuDown") = DofuSashihikiNofuDownM

        '来期以降の納付 (B)
        NofuJigyoZeiDofuTotalM7RowView.Item("RaikiyoteiNofu") = DofuRaikiyoteiNofuB

        ' Commits the edit and resets the shared view for later callers.
        NofuJigyoZeiDofuTotalM7RowView.EndEdit()
        NofuListMeisaiView.RowFilter = ""
        NofuListMeisaiView.Sort = ""

        ' Returns the input DataSet, modified in place.
        Return ds
    End Function

End Class
End Namespace
