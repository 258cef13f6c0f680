' Fills the carry-forward columns of the first row of M_HtsChokaKoseigakuMeisai from the first
' rows of M_HtsB06x15, M_HtsB06x23 and M_HtsB06x24 and from every row of M_HtsB06x24f1Meisai, then
' writes prior-period totals into the same row. CalcControl and CalcBeppyo both hand the dataset
' straight to Calc, so either entry point gives the same result. Calc edits the rows in place and
' returns the same DataSet it was given. Each copy step runs before the total that reads the
' columns it sets.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.BusinessLogic2025

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 42_表16　機械等を取得した場合の特別償却または法人税額の特別控除に関する明細書のロジッククラス
    ''' </summary>
    <ClassVersion("11.4.0")>
    Public Class HtsB06x06fCalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

            ' The returned reference is the same dataset, already changed by Calc.
            ds = Calc(userContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

            ' Same path as CalcControl, kept as a separate entry point.
            ds = Calc(userContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 実体計算処理
        ''' </summary>
        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

            ' Rows(0) is read with no row-count check, so each of these four tables must hold at
            ' least one row or an exception is thrown before any column is written.
            Dim drK As DataRow = ds.Tables("M_HtsChokaKoseigakuMeisai").Rows(0)
            Dim dr15 As DataRow = ds.Tables("M_HtsB06x15").Rows(0)
            Dim dr23 As DataRow = ds.Tables("M_HtsB06x23").Rows(0)
            Dim dr24 As DataRow = ds.Tables("M_HtsB06x24").Rows(0)

            '①機械等を取得した場合の特別償却

            'この期、（A）欄の「4 適用額明細書」の
            'イ）機械等を取得した場合の特別償却 欄若しくは ハ）震災特別償却 欄又は 適用額明細書（別表十六(四)） の記入がある場合
            'lNULLの場合もあるので、判定に注意
            '　ロ）復興産業集積区域等において機械等を取得した場合の特別償却 （1） 機械その他の減価償却資産 欄及び
            '　ニ）復興特別区域域内において機械等を取得した場合の特別償却 （1） 機械その他の減価償却資産 欄が
            '全て0
            If Not IsDBNull(dr15.Item("YokukiChoka1JigyoNendoFrom")) AndAlso Not IsDBNull(dr15.Item("YokukiChoka1JigyoNendoTo")) Then
                ' Both the From and To dates of the first period must be non-null before anything
                ' is copied; one date alone is treated as no entry.
                drK.Item("ChushoKikaiShutokuJigyonendoFrom1") = dr15.Item("YokukiChoka1JigyoNendoFrom")
                drK.Item("ChushoKikaiShutokuJigyonendoTo1") = dr15.Item("YokukiChoka1JigyoNendoTo")
                drK.Item("ChushoKikaiShutokuTokiKojoKanogaku1") = NullReplace.NDec(dr15.Item("YokukiChoka1ToukiKojo"))

            Else
                ' The else branch clears the dates and sets the amount to an explicit zero, so
                ' stale values from an earlier run do not survive.
                drK.Item("ChushoKikaiShutokuJigyonendoFrom1") = DBNull.Value
                drK.Item("ChushoKikaiShutokuJigyonendoTo1") = DBNull.Value
                drK.Item("ChushoKikaiShutokuTokiKojoKanogaku1") = CDec(0)

            End If

            ' The second period follows the same both-dates rule, checked on its own, so period 2
            ' can be filled while period 1 is cleared.
            If Not IsDBNull(dr15.Item("YokukiChoka2JigyoNendoFrom")) AndAlso Not IsDBNull(dr15.Item("YokukiChoka2JigyoNendoTo")) Then
                drK.Item("ChushoKikaiShutokuJigyonendoFrom2") = dr15.Item("YokukiChoka2JigyoNendoFrom")
                drK.Item("ChushoKikaiShutokuJigyonendoTo2") = dr15.Item("YokukiChoka2JigyoNendoTo")
                drK.Item("ChushoKikaiShutokuTokiKojoKanogaku2") = NullReplace.NDec(dr15.Item("YokukiChoka2ToukiKojo"))
            Else
                drK.Item("ChushoKikaiShutokuJigyonendoFrom2") = DBNull.Value
                drK.Item("ChushoKikaiShutokuJigyonendoTo2") = DBNull.Value
                drK.Item("ChushoKikaiShutokuTokiKojoKanogaku2") = CDec(0)
            End If

            ' The deductible prior total comes directly from M_HtsB06x15.
            drK.Item("ChushoKikaiShutokuKojoKanogakuZenkiKei") = NullReplace.NDec(dr15.Item("ZenkiKojoKanoGaku"))
            ' The excess columns added here are not written in this method, so they must already
            ' be on the row.
            drK.Item("ChushoKikaiShutokuChokaKoseigakuZenkiKei") = NullReplace.NDec(drK.Item("ChushoKikaiShutokuChokaKoseigaku1")) + NullReplace.NDec(drK.Item("ChushoKikaiShutokuChokaKoseigaku2"))

            '①（復興）機械等を取得した場合の特別償却（3）の特別控除額
            drK.Item("OkinawaKikaishutokuKojoKanogakuZenkiKei") =
                NullReplace.NDec(drK.Item("OkinawaKikaishutokuTokiKojoKanogaku1")) + NullReplace.NDec(drK.Item("OkinawaKikaishutokuTokiKojoKanogaku2")) +
                NullReplace.NDec(drK.Item("OkinawaKikaishutokuTokiKojoKanogaku3")) + NullReplace.NDec(drK.Item("OkinawaKikaishutokuTokiKojoKanogaku4"))
            ' All four numbered Okinawa columns are summed. For example, 100, blank, 50 and 0 give
            ' 150 if NullReplace.NDec reads a blank as zero.
            drK.Item("OkinawaKikaishutokuChokaKoseigakuZenkiKei") =
                NullReplace.NDec(drK.Item("OkinawaKikaishutokuChokaKoseigaku1")) + NullReplace.NDec(drK.Item("OkinawaKikaishutokuChokaKoseigaku2")) +
                NullReplace.NDec(drK.Item("OkinawaKikaishutokuChokaKoseigaku3")) + NullReplace.NDec(drK.Item("OkinawaKikaishutokuChokaKoseigaku4"))

            '②中小企業者等の機械等を取得した場合の特別控除

            '明細記入にて取得済み

            '②（復興）中小企業者等の機械等を取得した場合の特別控除
            '＜記入＞イ～チ及び中小企業者等に該当する旨を記入します。
            '＜計算＞（2）のチの金額×（5 - 3）の金額÷（4）のチの金額
            'copy from HtsB06x06kCalcLogic
            'この期、（2）のイからチ及び中小企業者等に該当する旨の記入がある場合（及び別表十六（七）の記入がある場合）
            '（セルランマイナス制御：ホルダーから頻繁に呼ばれるため）

            '③中小企業者等の法人税額の特別控除
            'copy from HtsB06x11cCalcLogic


            If NullReplace.NBool(drK.Item("ChushoTokuteiKeieiKojoJigyonendoFrom1Kbn")) = False Then
                ' Each M_HtsB06x23 copy runs only while its matching Kbn flag reads False. When
                ' the flag is set, the value already in the row is left as it is.
                drK.Item("ChushoTokuteiKeieiKojoJigyonendoFrom1") = dr23.Item("Yokuki1JigyoNendoFrom")
            End If
            ' The To date has its own flag, so From and To can be overwritten separately.
            If NullReplace.NBool(drK.Item("ChushoTokuteiKeieiKojoJigyonendoTo1Kbn")) = False Then
                drK.Item("ChushoTokuteiKeieiKojoJigyonendoTo1") = dr23.Item("Yokuki1JigyoNendoTo")
            End If
            ' This check must follow the From1 copy above, because it tests the date that copy may
            ' just have written.
            If NullReplace.NBool(drK.Item("ChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn")) = False Then
                ' A null From date forces the amount to zero. For example, if From1Kbn is False
                ' and Yokuki1JigyoNendoFrom is null, From1 becomes null and the amount becomes 0.
                If IsDBNull(drK.Item("ChushoTokuteiKeieiKojoJigyonendoFrom1")) Then
                    drK.Item("ChushoTokuteiKeieiKojoTokiKojoKanogaku1") = CDec(0)
                Else
                    ' When a From date exists, whether copied or kept, the amount is taken from
                    ' M_HtsB06x23.
                    drK.Item("ChushoTokuteiKeieiKojoTokiKojoKanogaku1") = NullReplace.NDec(dr23.Item("Yokuki1TokiKojoKanogaku"))
                End If
            End If
            ' The second period repeats the same flag-gated copying used for period 1.
            If NullReplace.NBool(drK.Item("ChushoTokuteiKeieiKojoJigyonendoFrom2Kbn")) = False Then
                drK.Item("ChushoTokuteiKeieiKojoJigyonendoFrom2") = dr23.Item("Yokuki2JigyoNendoFrom")
            End If
            If NullReplace.NBool(drK.Item("ChushoTokuteiKeieiKojoJigyonendoTo2Kbn")) = False Then
                drK.Item("ChushoTokuteiKeieiKojoJigyonendoTo2") = dr23.Item("Yokuki2JigyoNendoTo")
            End If
            ' As with period 1, this depends on From2 as set just above.
            If NullReplace.NBool(drK.Item("ChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn")) = False Then
                If IsDBNull(drK.Item("ChushoTokuteiKeieiKojoJigyonendoFrom2")) Then
                    drK.Item("ChushoTokuteiKeieiKojoTokiKojoKanogaku2") = CDec(0)
                Else
                    drK.Item("ChushoTokuteiKeieiKojoTokiKojoKanogaku2") = NullReplace.NDec(dr23.Item("Yokuki2TokiKojoKanogaku"))
                End If
            End If

            ' The deductible prior total comes directly from M_HtsB06x23 and is not gated by a Kbn
            ' flag.
            drK.Item("ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei") = NullReplace.NDec(dr23.Item("HojinZenkiTokikurikoshiKojoKanogaku"))
            ' Both excess columns are read from the summary row and are not set here.
            drK.Item("ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei") = NullReplace.NDec(drK.Item("ChushoTokuteiKeieiKojoChokaKoseigaku1")) + NullReplace.NDec(drK.Item("ChushoTokuteiKeieiKojoTokiChokaKoseigaku2"))

            '④国内雇用者に対する給与等の増加額の特別控除
            'この期、（A）欄の「4 適用額明細書」の 24　ロ）③に記入がある場合
            '明細で記入されている
            '  上記内での特別控除金額計算は、VBの明細がない時に処理を行う


            Dim i As Integer
                '24　ロ）①（イに記入がない場合における繰越控除額の明細書）【適用額明細書】
                For i = 0 To ds.Tables("M_HtsB06x24f1Meisai").Rows.Count - 1 Step 1
                    ' Row i of the detail table fills the columns with suffix i+1. The summary row
                    ' must therefore have KyuyoUpKojo columns for every detail row, or the column
                    ' lookup fails. With zero detail rows the loop does not run, and the earlier
                    ' values stay.
                    drK.Item("KyuyoUpKojoJigyonendoFrom" & NullReplace.NStr(i + 1)) = ds.Tables("M_HtsB06x24f1Meisai").Rows(i).Item("JigyoNendoFrom")
                    drK.Item("KyuyoUpKojoJigyonendoTo" & NullReplace.NStr(i + 1)) = ds.Tables("M_HtsB06x24f1Meisai").Rows(i).Item("JigyoNendoTo")
                    ' The null test reads back the date just copied, so a detail row with no From
                    ' date gives an amount of zero.
                    If IsDBNull(drK.Item("KyuyoUpKojoJigyonendoFrom" & NullReplace.NStr(i + 1))) Then
                        drK.Item("KyuyoUpKojoKanogaku" & NullReplace.NStr(i + 1)) = CDec(0)
                    Else
                        ' Otherwise the amount comes from that detail row's KojoKanoGaku.
                        drK.Item("KyuyoUpKojoKanogaku" & NullReplace.NStr(i + 1)) = NullReplace.NDec(ds.Tables("M_HtsB06x24f1Meisai").Rows(i).Item("KojoKanoGaku"))
                    End If
                Next

            '24　ロ）②（別表十六（二）の記入がある場合）　　　今のところ使用なし
            drK.Item("KyuyoUpKojoKanogakuZenkiKei") = NullReplace.NDec(dr24.Item("ZenkiKurikoshiZeigakukojoKanoGaku"))
            ' These excess columns are not written in this method, so the total reflects whatever
            ' values the row already holds.
            drK.Item("KyuyoChokaKoseigakuZenkiKei") = NullReplace.NDec(drK.Item("KyuyoUpKojoChokaKoseigaku2")) + NullReplace.NDec(drK.Item("KyuyoUpKojoChokaKoseigaku3")) + NullReplace.NDec(drK.Item("KyuyoUpKojoChokaKoseigaku4")) + NullReplace.NDec(drK.Item("KyuyoUpKojoChokaKoseigaku5")) + NullReplace.NDec(drK.Item("KyuyoUpKojoChokaKoseigaku6")) + NullReplace.NDec(drK.Item("KyuyoUpKojoChokaKoseigaku7")) + NullReplace.NDec(drK.Item("KyuyoUpKojoChokaKoseigaku8")) + NullReplace.NDec(drK.Item("KyuyoUpKojoChokaKoseigaku9")) + NullReplace.NDec(drK.Item("KyuyoUpKojoChokaKoseigaku10"))

            '⑧産業競争力基盤強化商品生産設備を取得した場合等の特別控除
            'この期、（A）欄の「4 適用額明細書」の「25の2」に記入がある場合

            drK.Item("SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei") = NullReplace.NDec(drK.Item("SangyoKyosoryokuHandotaiKojoKanogaku1")) + NullReplace.NDec(drK.Item("SangyoKyosoryokuHandotaiKojoKanogaku2")) + NullReplace.NDec(drK.Item("SangyoKyosoryokuHandotaiKojoKanogaku3"))
            ' Like the Handotai deductible total above, this sums three numbered columns already
            ' on the row.
            drK.Item("SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei") = NullReplace.NDec(drK.Item("SangyoKyosoryokuHandotaiChokaKoseigaku1")) + NullReplace.NDec(drK.Item("SangyoKyosoryokuHandotaiChokaKoseigaku2")) + NullReplace.NDec(drK.Item("SangyoKyosoryokuHandotaiChokaKoseigaku3"))
            ' The Tokutei group has four numbered columns in each sum, not three.
            drK.Item("SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei") = NullReplace.NDec(drK.Item("SangyoKyosoryokuTokuteiKojoKanogaku1")) + NullReplace.NDec(drK.Item("SangyoKyosoryokuTokuteiKojoKanogaku2")) + NullReplace.NDec(drK.Item("SangyoKyosoryokuTokuteiKojoKanogaku3")) + NullReplace.NDec(drK.Item("SangyoKyosoryokuTokuteiKojoKanogaku4"))
            drK.Item("SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei") = NullReplace.NDec(drK.Item("SangyoKyosoryokuTokuteiChokaKoseigaku1")) + NullReplace.NDec(drK.Item("SangyoKyosoryokuTokuteiChokaKoseigaku2")) + NullReplace.NDec(drK.Item("SangyoKyosoryokuTokuteiChokaKoseigaku3")) + NullReplace.NDec(drK.Item("SangyoKyosoryokuTokuteiChokaKoseigaku4"))


            ' The reconstruction totals, like the other groups, are built only from values already
            ' in the row.
            drK.Item("FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei") = NullReplace.NDec(drK.Item("FukkoSangyoKikaiShutokuTokiKojoKanogaku1")) + NullReplace.NDec(drK.Item("FukkoSangyoKikaiShutokuTokiKojoKanogaku2")) + NullReplace.NDec(drK.Item("FukkoSangyoKikaiShutokuTokiKojoKanogaku3")) + NullReplace.NDec(drK.Item("FukkoSangyoKikaiShutokuTokiKojoKanogaku4"))
            drK.Item("FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei") = NullReplace.NDec(drK.Item("FukkoSangyoKikaiShutokuChokaKoseigaku1")) + NullReplace.NDec(drK.Item("FukkoSangyoKikaiShutokuChokaKoseigaku2")) + NullReplace.NDec(drK.Item("FukkoSangyoKikaiShutokuChokaKoseigaku3")) + NullReplace.NDec(drK.Item("FukkoSangyoKikaiShutokuChokaKoseigaku4"))


            ' The caller gets back the same dataset object, now changed in place.
            Return ds

        End Function

    End Class

End Namespace
