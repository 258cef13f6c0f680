' Rebuilds the rows of M_HtsTekiyogakuMeisaiMeisai inside the passed DataSet from the guide rows
' in M_CmmTekiyogakuJokoGuide, and returns the same DataSet object with that table replaced and
' TekiyogakuTeishutsuKbn updated. CalcControl and CalcBeppyo are thin entry points that both hand
' the DataSet to Calc. Calc works as a mark-and-sweep: rows carried over with TenkiKbn True are
' unmarked, each guide or source row that yields a non-zero amount re-marks or adds a detail row,
' and rows left unmarked are deleted. Guides of calc kind 2 are first collected into a working
' table and then expanded once per non-zero row of their source table, which links source rows and
' detail rows through TekiyoMeisaiID. At the end that link ID is renumbered from 1 on both sides,
' and the surviving rows are copied into a staging clone with fresh MeisaiIDs and merged back into
' the cleared table.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 適用額明細計算クラス
    ''' </summary>
    <Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.1")> _
    Public Class HtsTekiyogakumeisaiCalcLogic
        Inherits BusinessLogicBase

#Region "Publicメソッド"

        ''' <summary>
        ''' 適用額明細を計算するメソッド
        ''' </summary>
        ''' <param name="UserContext">操作情報</param>
        ''' <param name="ds">計算対象のHtsJyotaiData</param>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

            ' Delegates to Calc unchanged; Calc edits the tables of this DataSet in place and
            ' returns the same object, so callers can use either the argument or the return value.
            ds = Calc(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 適用額明細を計算するメソッド
        ''' </summary>
        ''' <param name="UserContext">操作情報</param>
        ''' <param name="ds">計算対象のHtsJyotaiData</param>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

            ' Same delegation as CalcControl, so both entry points run the identical calculation.
            ds = Calc(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' Needs M_HtsKomokuGuide, M_HtsTekiyogakuMeisaiMeisai, M_CmmTekiyogakuJokoGuide, and at
        ''' least one row in M_HtsBasicInfo and M_HtsB010Common, plus every table named by a guide's
        ''' BeppyoNumberButsuri; a missing table or row fails with an exception from the DataTable
        ''' access.
        ''' </summary>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

            ' Filter for the guides of the current version that have a calc kind other than null
            ' or '0'; with SubSystemVersion 3 it reads "GuideVersion = 3 AND NOT
            ' ISNULL(InyoCalcKbn,'0') = '0'".
            Dim strGuideVersion As String = "GuideVersion = {0} AND NOT ISNULL(InyoCalcKbn,'0') = '0'"      '適用額明細算出ガイダンス絞込用SQL
            ' Finds an existing detail row for a guide by internal kubun number, sub number (null
            ' read as 0), beppyo number and koban. Only rows whose TenkiKbn is null (unmarked by
            ' the reset below) or True can match, so rows with TenkiKbn False are never
            ' overwritten by the guide loop.
            Dim strFilter As String = "(TenkiKbn IS NULL OR TenkiKbn = True) AND NaibuKubunNumber = '{0}' AND ISNULL(KubunNumberSub,0) = {1} AND BeppyoNumber = '{2}' AND KobanName = '{3}'"      '汎用検索条件
            ' Formatted with a column name to pick the source-table rows whose value in that
            ' column is neither null nor zero.
            Dim strTekiyogakumeisai As String = "(NOT ISNULL({0},0) = 0)"                                   '引用列の絞込用SQL
            Dim i As Integer                                                                                '添字
            Dim strWhere As String = ""
            Dim drs As System.Data.DataRow()
            Dim dr As System.Data.DataRow                                                                   '汎用DataRow
            Dim strColName As String = ""                                                                   '汎用列名
            ' Finds a calc-kind-2 guide by kubun number, sub number and beppyo number within the
            ' current version; the expansion phase uses it to get the label fields for a source
            ' row.
            Dim strGuideFilter As String = "GuideVersion = {0} AND ISNULL(InyoCalcKbn,'0') = '2' AND KubunNumber = '{1}' AND ISNULL(KubunNumberSub,0) = {2} AND BeppyoNumber = '{3}'"        '適用額明細算出ガイダンス絞込用
            Dim strjishiNen As System.DateTime

            Dim guideDataTable As System.Data.DataTable
            Dim strSelect As String
            Dim sochihoName As String = ""
            Dim beppyoNumber As String = ""
            Dim kobanName As String = ""
            '対象の内部区分
            Dim str01kubunNumber As String() = {"00603", "00720", "00721", "00722", "00723"}

            ' Finds the detail row linked to a source row by its TekiyoMeisaiID together with
            ' beppyo number and koban name. One link ID can therefore carry several detail rows
            ' that differ only by koban.
            Dim strFixFilter As String = "TekiyoMeisaiID = {0} AND BeppyoNumber = '{1}' AND KobanName = '{2}'"

            '適用額明細Columns設定
            Dim dtBeppyoInyo As System.Data.DataTable = New System.Data.DataTable
            ' Working table with one row per distinct InyoTableName/InyoColName pair from
            ' calc-kind-2 guides. The guide loop fills it, and both the unlink phase and the
            ' expansion phase read it.
            dtBeppyoInyo.Columns.Add("BeppyoName", GetType(String))
            dtBeppyoInyo.Columns.Add("BeppyoNumber", GetType(String))
            dtBeppyoInyo.Columns.Add("Koban", GetType(String))
            dtBeppyoInyo.Columns.Add("InyoTableName", GetType(String))
            dtBeppyoInyo.Columns.Add("InyoColName", GetType(String))
            dtBeppyoInyo.Columns.Add("FixKubunNumber", GetType(String))

            '補助金一覧表の反映Columns設定
            Dim dtHojokin As System.Data.DataTable = New System.Data.DataTable
            ' Maps each source row, keyed by table name and its MeisaiID, to the TekiyoMeisaiID it
            ' is linked to. It lets a source row that feeds several columns reuse one link ID, and
            ' it drives the final renumbering.
            dtHojokin.Columns.Add("TableName", GetType(String))
            dtHojokin.Columns.Add("MeisaiID", GetType(Integer))
            dtHojokin.Columns.Add("TekiyoMeisaiID", GetType(Integer))

            ' Duplicate check for dtBeppyoInyo, so a table/column pair is registered once even
            ' when several guides point at it.
            Dim strFixFilter2 As String = "InyoTableName = '{0}' AND InyoColName = '{1}'"

            ' Lookup key into dtHojokin: one entry per source table and source MeisaiID.
            Dim strTekiyomeisaiTableFilter As String = "TableName = '{0}' AND MeisaiID = {1}"

            Dim tekiyogakumeisai As System.Data.DataTable
            Dim dr_Mst As DataRow
            Dim calcTekiyogaku As Decimal = 0                                                               '計算結果

            Dim TekiyoMeisaiID As Integer = 0                                                               '適用額明細の明細ID

            Dim drf As DataRow()
            Dim drsf As DataRow()
            Dim dr2 As DataRow
            Dim drHojokin As DataRow

            Dim j As Integer
            Dim drsGuide As DataRow
            Dim drGuide As DataRow
            Dim chk As Boolean              '汎用チェック
            Dim dtJimushoName As String = ""     '汎用テーブル名

            ' Temporary link IDs for newly linked source rows count up from this value; the
            ' renumbering pass near the end replaces them with consecutive numbers from 1.
            Dim intNum As Integer = 9000
            ' Next link ID handed out in the renumbering pass.
            Dim intCnt As Integer = 1
            ' Next MeisaiID for rows copied into ds1. Rows are numbered 1, 2, 3… across all three
            ' copy groups.
            Dim intMeisaiID As Integer = 1

            ' Staging DataSet that receives the rebuilt rows before they are merged back into ds.
            Dim ds1 As New System.Data.DataSet

            guideDataTable = ds.Tables("M_HtsKomokuGuide")
            strSelect = "KomokuGuideNumber = 2 and GuideNumber = 1"
            drs = guideDataTable.Select(strSelect)
            ' Reads the GuideItem of the row with KomokuGuideNumber 2 and GuideNumber 1 as a date;
            ' when that row is missing or its value is empty, DateTime.MaxValue is used.
            If drs.Length = 0 OrElse NStr(drs(0)("GuideItem")) = String.Empty Then
                'DBより値が取得できなかった場合
                strjishiNen = DateTime.MaxValue
            Else
                strjishiNen = CType(drs(0)("GuideItem"), DateTime)
            End If

            tekiyogakumeisai = ds.Tables("M_HtsTekiyogakuMeisaiMeisai")
            ' Clone copies only the schema. ds1 therefore holds an empty table with the same name
            ' and columns, and the final Merge lands in the matching table of ds.
            ds1.Tables.Add(tekiyogakumeisai.Clone)

            If tekiyogakumeisai.Rows.Count > 0 Then
                ' Seeds the MeisaiID counter with the highest existing MeisaiID, taken as the
                ' first row of a descending sort. With no rows it stays 0, so the first added row
                ' gets 1; existing IDs 1, 2 and 7 give new rows 8, 9 and so on.
                TekiyoMeisaiID = NInt(tekiyogakumeisai.Select(String.Empty, "MeisaiID DESC")(0)("MeisaiID"))
            End If

            '転記済みの行の転記区分をNothingにする
            For Each dr_Mst In tekiyogakumeisai.Select("TenkiKbn = 'True'")
                ' Unmarks the rows written by the previous run. Any of them not re-marked True
                ' later is deleted before the copy. Rows with TenkiKbn False are not selected here
                ' and survive.
                dr_Mst("TenkiKbn") = DBNull.Value
            Next

            ' Guides are processed in MeisaiID order, which decides the order in which they add
            ' detail rows and so the MeisaiIDs those rows get before the final renumbering.
            For Each drGuide In ds.Tables("M_CmmTekiyogakuJokoGuide").Select(String.Format(strGuideVersion, UserContext.SubSystemVersion), "MeisaiID ASC")

                ' BeppyoNumberButsuri and KobanButsuri name the physical source table and the
                ' column that the amount is read from.
                dtJimushoName = NStr(drGuide("BeppyoNumberButsuri"))
                strColName = NStr(drGuide("KobanButsuri"))
                ' Reset per guide so that no amount carries over from the previous guide.
                calcTekiyogaku = 0

                Select Case NStr(drGuide("InyoCalcKbn"))

                    ' Kind 1 copies the column value from the first row of the source table.
                    Case "1"        '項目

                        '値取得
                        calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))

                    ' Kind 2 only registers the table/column pair here. Its amount stays 0, so the
                    ' guide is skipped below and handled in the expansion phase, row by row.
                    Case "2"        '補助金一覧表

                        If dtBeppyoInyo.Select(String.Format(strFixFilter2, dtJimushoName, strColName)).Length = 0 Then

                            dr = dtBeppyoInyo.NewRow

                            dr("BeppyoName") = NStr(drGuide("BeppyoName"))
                            dr("BeppyoNumber") = NStr(drGuide("BeppyoNumber"))
                            dr("Koban") = NStr(drGuide("Koban"))
                            dr("InyoTableName") = dtJimushoName
                            dr("InyoColName") = strColName

                            ' Only kubun 00187 is pinned. Its source rows are later all mapped to
                            ' the 00187 guide instead of the kubun stored on each source row.
                            Select Case NStr(drGuide("KubunNumber"))
                                Case "00187"
                                    dr("FixKubunNumber") = "00187"
                                Case Else
                                    dr("FixKubunNumber") = ""
                            End Select

                            dtBeppyoInyo.Rows.Add(dr)

                        End If

                    ' Kind 3 applies a condition specific to the kubun number. A kubun number that
                    ' is not listed leaves the amount at 0, so the guide is skipped.
                    Case "3"        'カスタム集計処理
                        Select Case NStr(drGuide("KubunNumber"))
                            Case "00278"
                                ' Sums the column over rows whose counterpart at the same index in
                                ' M_HtsB08x01HishihaiMeisai has an address containing the fixed
                                ' text once spaces are removed. Rows are paired only by position,
                                ' so the source table needs at least as many rows as that table.
                                For i = 0 To ds.Tables("M_HtsB08x01HishihaiMeisai").Rows.Count - 1
                                    If RemoveSpace(NStr(ds.Tables("M_HtsB08x01HishihaiMeisai").Rows(i)("HishihaiAddress"))).IndexOf("特定株式投信") > -1 Then
                                        '値取得
                                        calcTekiyogaku += NDec(ds.Tables(dtJimushoName).Rows(i)(strColName))
                                    End If
                                Next
                            Case "00374"
                                ' Same pairing by index, here with M_HtsB10x08Meisai rows whose
                                ' TokuteiKikinSonkinGaku is positive.
                                For i = 0 To ds.Tables("M_HtsB10x08Meisai").Rows.Count - 1
                                    If 0 < NDec(ds.Tables("M_HtsB10x08Meisai").Rows(i)("TokuteiKikinSonkinGaku")) Then
                                        '値取得
                                        calcTekiyogaku += NDec(ds.Tables(dtJimushoName).Rows(i)(strColName))
                                    End If
                                Next
                            Case "00380"
                                '値取得
                                'カスタム集計ロジックを使用しない
                                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then
                                    ' Taken only when HojinKbn is "0" or "4". Otherwise the amount
                                    ' stays 0, and a row this guide produced earlier is dropped by
                                    ' the sweep.
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00381"
                                '値取得
                                'カスタム集計ロジックを使用しない
                                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "1" AndAlso (NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) OrElse NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn"))) Then
                                    ' Taken for HojinKbn "1" when at least one of the two Koeki
                                    ' flags is set.
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00382"
                                '値取得
                                'カスタム集計ロジックを使用しない
                                If (NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "1" AndAlso Not NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) AndAlso Not NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn"))) _
                                    OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "2" Then
                                    ' The counterpart of 00381: HojinKbn "1" with neither Koeki
                                    ' flag set, or HojinKbn "2".
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00384"
                                '値取得
                                'カスタム集計ロジックを使用しない
                                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "3" Then
                                    ' Taken only for HojinKbn "3".
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00393"
                                '値取得
                                'カスタム集計ロジックを使用しない
                                If NBool(ds.Tables("M_HtsB14x02").Rows(0)("KoekiNinteiTokuteiKbn")) Then
                                    ' Taken only when KoekiNinteiTokuteiKbn on the first row of
                                    ' M_HtsB14x02 is set.
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00394"
                                '値取得
                                For i = 0 To ds.Tables("M_HtsB14x02Meisai").Rows.Count - 1
                                    ' Pairs rows by index with M_HtsB14x02Meisai and adds only the
                                    ' rows whose SohoGaitoKbn is true.
                                    If NBool(ds.Tables("M_HtsB14x02Meisai").Rows(i)("SohoGaitoKbn")) Then
                                        calcTekiyogaku += NDec(ds.Tables(dtJimushoName).Rows(i)(strColName))
                                    End If
                                Next
                            Case "00582"
                                '値取得
                                For i = 0 To ds.Tables("M_HtsB14x06Meisai").Rows.Count - 1
                                    ' Spaces are removed before the substring test, so spacing
                                    ' inside TokiChoseiJiyu does not affect the match; rows are
                                    ' again paired by index with M_HtsB14x06Meisai.
                                    Dim yotoStr As String = RemoveSpace(NStr(ds.Tables("M_HtsB14x06Meisai").Rows(i)("TokiChoseiJiyu")))
                                    If yotoStr.IndexOf("換地処分等") > -1 Then
                                        calcTekiyogaku += NDec(ds.Tables(dtJimushoName).Rows(i)(strColName))
                                    End If
                                Next
                            Case "00603"
                                'ガイダンスの2との関連付けがされている場合のみコピー
                                If NBool(ds.Tables("M_HtsB06x23").Rows(0)("TeikyoGaku00603Kbn")) Then
                                    ' Taken only when TeikyoGaku00603Kbn is set.
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00688" '試験研究費の税額控除制度の見直し
                                ' Both 00688 and 00689 require a FromJigyoNendo on or after the
                                ' cutoff in the code. ShikenKenkyuhiChohyoKbn "1" selects 00688
                                ' and "2" selects 00689, so at most one of the two gets an amount.
                                If DateValue("2023/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShikenKenkyuhiChohyoKbn")) = "1" Then
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00689" '試験研究費の税額控除制度の見直し
                                If DateValue("2023/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShikenKenkyuhiChohyoKbn")) = "2" Then
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00699" '住民税に係る寄附金税額控除に関する明細書の追加
                                If DateValue("2024/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso NStr(ds.Tables("M_HtsB06x24").Rows(0)("TekiyoKbn2")) = "0" Then
                                    ' 00699 to 00701 share a later cutoff and are chosen by
                                    ' TekiyoKbn2 "0", "1" and "2"; 00702 needs only the cutoff.
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00700" '住民税に係る寄附金税額控除に関する明細書の追加
                                If DateValue("2024/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso NStr(ds.Tables("M_HtsB06x24").Rows(0)("TekiyoKbn2")) = "1" Then
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00701" '住民税に係る寄附金税額控除に関する明細書の追加
                                If DateValue("2024/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso NStr(ds.Tables("M_HtsB06x24").Rows(0)("TekiyoKbn2")) = "2" Then
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00702" '住民税に係る寄附金税額控除に関する明細書の追加
                                If DateValue("2024/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00720"  '令和5年・6年改正　軽減税率
                                '値取得
                                'ガイダンスの2との関連付けがされている場合のみコピー
                                If NBool(ds.Tables("M_HtsB06x23").Rows(0)("TeikyoGaku00720Kbn")) Then
                                    ' Each of 00720 to 00723 is gated by its own TeikyoGaku flag
                                    ' on the first row of M_HtsB06x23.
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00721"  '令和5年・6年改正　軽減税率
                                '値取得
                                'ガイダンスの2との関連付けがされている場合のみコピー
                                If NBool(ds.Tables("M_HtsB06x23").Rows(0)("TeikyoGaku00721Kbn")) Then
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00722"  '令和5年・6年改正　軽減税率
                                '値取得
                                'ガイダンスの2との関連付けがされている場合のみコピー
                                If NBool(ds.Tables("M_HtsB06x23").Rows(0)("TeikyoGaku00722Kbn")) Then
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                            Case "00723"  '令和5年・6年改正　軽減税率
                                '値取得
                                'ガイダンスの2との関連付けがされている場合のみコピー
                                If NBool(ds.Tables("M_HtsB06x23").Rows(0)("TeikyoGaku00723Kbn")) Then
                                    calcTekiyogaku = NDec(ds.Tables(dtJimushoName).Rows(0)(strColName))
                                End If
                        End Select

                End Select

                ' A zero amount skips the guide entirely: no row is added, and a matching row
                ' unmarked above stays null and is deleted later. Kind 2 guides reach this line
                ' with 0 every time.
                If calcTekiyogaku = 0 Then Continue For

                '該当する内部区分に一致するか検索
                drsf = tekiyogakumeisai.Select(String.Format(strFilter, NStr(drGuide("KubunNumber")), NInt(drGuide("KubunNumberSub")), NStr(drGuide("BeppyoNumber")), NStr(drGuide("Koban"))))

                ' Only the first match is updated. KubunNumberSub passes through NInt, so null
                ' becomes 0, which matches the ISNULL in the filter.
                If drsf.Length > 0 Then
                    ' When KubunNumberKbn is True, the row's kubun and label fields are protected
                    ' from being replaced by guide values.
                    If Not NBool(drsf(0)("KubunNumberKbn")) Then
                        '内部区分上書き禁止区分がNothingの場合に内部区分等の表示名称を更新する。

                        drsf(0)("KubunNumber") = NStr(drGuide("KubunNumber"))
                        drsf(0)("SochihoName") = NStr(drGuide("SochihoName"))
                        drsf(0)("TekiyojokoJoMae") = NStr(drGuide("TekiyojokoJoMae"))
                        drsf(0)("TekiyojokoJo") = NStr(drGuide("TekiyojokoJo"))
                        drsf(0)("TekiyojokoJoKo") = NStr(drGuide("TekiyojokoJoKo"))
                        drsf(0)("TekiyoJokoKo") = NStr(drGuide("TekiyoJokoKo"))
                        drsf(0)("TekiyoJokoKoGo") = NStr(drGuide("TekiyoJokoKoGo"))
                        drsf(0)("TekiyojokoGo") = NStr(drGuide("TekiyojokoGo"))
                        drsf(0)("TekiyojokoGoIko") = NStr(drGuide("TekiyojokoGoIko"))

                    End If

                    ' When TekiyogakuKbn is True, the amount is protected, but the row is still
                    ' re-marked below so it survives the sweep.
                    If Not NBool(drsf(0)("TekiyogakuKbn")) Then
                        '適用額区分がFalseの場合に上書きする

                        '令和5年・6年改正　軽減税率
                        If str01kubunNumber.Contains(NStr(drGuide("KubunNumber"))) AndAlso NBool(ds.Tables("M_HtsB06x23").Rows(0)("TeikyoGakuKonzaiKbn")) Then
                            ' For the listed kubun numbers with TeikyoGakuKonzaiKbn set, an
                            ' existing row's amount is zeroed while its TekiyogakuKbn is left as
                            ' it is.
                            drsf(0)("Tekiyogaku") = 0
                        Else
                            drsf(0)("Tekiyogaku") = calcTekiyogaku
                        End If
                    End If

                    ' Re-marking keeps the row through the sweep.
                    drsf(0)("TenkiKbn") = True

                Else
                    '該当する適用額明細が存在しない場合，行追加
                    dr = tekiyogakumeisai.NewRow
                    ' A new row takes the next MeisaiID after the current maximum, and the
                    ' increment that follows keeps later additions unique.
                    dr("JimushoID") = UserContext.JimushoID
                    dr("NaibuID") = UserContext.Komonsaki.NaibuID
                    dr("MeisaiID") = TekiyoMeisaiID + 1
                    TekiyoMeisaiID += 1
                    dr("SochihoName") = NStr(drGuide("SochihoName"))
                    dr("TekiyojokoJoMae") = NStr(drGuide("TekiyojokoJoMae"))
                    dr("TekiyojokoJo") = NStr(drGuide("TekiyojokoJo"))
                    dr("TekiyojokoJoKo") = NStr(drGuide("TekiyojokoJoKo"))
                    dr("TekiyoJokoKo") = NStr(drGuide("TekiyoJokoKo"))
                    dr("TekiyoJokoKoGo") = NStr(drGuide("TekiyoJokoKoGo"))
                    dr("TekiyojokoGo") = NStr(drGuide("TekiyojokoGo"))
                    dr("TekiyojokoGoIko") = NStr(drGuide("TekiyojokoGoIko"))

                    dr("BeppyoName") = NStr(drGuide("BeppyoName"))
                    dr("BeppyoNumber") = NStr(drGuide("BeppyoNumber"))
                    dr("KobanName") = NStr(drGuide("Koban"))
                    dr("KubunNumber") = NStr(drGuide("KubunNumber"))
                    dr("KubunNumberKbn") = False

                    '令和5年・6年改正　軽減税率
                    If str01kubunNumber.Contains(NStr(drGuide("KubunNumber"))) _
                        AndAlso NBool(ds.Tables("M_HtsB06x23").Rows(0)("TeikyoGakuKonzaiKbn")) Then
                        ' For the listed kubun numbers with the mixed flag, the zero amount is
                        ' locked with TekiyogakuKbn True so that later runs do not overwrite it.
                        dr("Tekiyogaku") = 0
                        dr("TekiyogakuKbn") = True
                    Else
                        dr("Tekiyogaku") = calcTekiyogaku
                        dr("TekiyogakuKbn") = False
                    End If

                    dr("TenkiKbn") = True
                    ' TekiyoMeisaiID 0 means the row is linked to no source-table row. The
                    ' renumbering pass changes only rows that carry a source row's non-zero ID, so
                    ' this row is left alone.
                    dr("TekiyoMeisaiID") = 0

                    ' NaibuKubunNumber and KubunNumberSub are the keys that strFilter matches on,
                    ' which lets the next run find this row again even when KubunNumber is locked
                    ' or edited.
                    dr("NaibuKubunNumber") = NStr(drGuide("KubunNumber"))
                    dr("KubunNumberSub") = NInt(drGuide("KubunNumberSub"))
                    tekiyogakumeisai.Rows.Add(dr)
                End If

            Next

            ' Cleared so that the first registered table counts as a change in the grouping loop
            ' below.
            dtJimushoName = String.Empty

            '引用テーブルごとに、引用列がすべて0の行の適用額明細IDをクリアする
            drsf = dtBeppyoInyo.Select("", "InyoTableName ASC")

            ' Rows are read sorted by table name, and the loop acts only when the name differs
            ' from the previous row, so each table's filter is built once.
            For Each drsGuide In drsf

                If dtJimushoName <> NStr(drsGuide("InyoTableName")) Then

                    dtJimushoName = NStr(drsGuide("InyoTableName"))

                    strWhere = "NOT ISNULL(TekiyoMeisaiID,0) = 0"

                    For Each drsGuide2 As DataRow In dtBeppyoInyo.Select("InyoTableName = '" & dtJimushoName & "'", "InyoColName ASC")

                        ' For example, table T with registered columns A and B yields "NOT
                        ' ISNULL(TekiyoMeisaiID,0) = 0 AND ISNULL(A,0) = 0 AND ISNULL(B,0) = 0".
                        strWhere &= " AND ISNULL(" & NStr(drsGuide2("InyoColName")) & ",0) = 0"

                    Next

                    drs = ds.Tables(dtJimushoName).Select(strWhere)

                    For Each dr In drs

                        ' Unlinks source rows that are still linked but now have nothing in any
                        ' registered column. No detail row is created for them, and their old
                        ' detail rows, left unmarked, are swept.
                        dr("TekiyoMeisaiID") = 0

                    Next

                End If

            Next

            '補助金一覧表の各行を適用額明細に反映する
            For Each drGuide In dtBeppyoInyo.Rows

                ' The BeppyoName stored in dtBeppyoInyo travels as sochihoName and becomes the
                ' BeppyoName of new detail rows.
                sochihoName = NStr(drGuide("BeppyoName"))
                beppyoNumber = NStr(drGuide("BeppyoNumber"))
                kobanName = NStr(drGuide("Koban"))

                dtJimushoName = NStr(drGuide("InyoTableName"))
                strColName = NStr(drGuide("InyoColName"))
                ' For column A the filter reads "(NOT ISNULL(A,0) = 0)", so only source rows with
                ' a non-zero value produce or refresh a detail row.
                drs = ds.Tables(dtJimushoName).Select(String.Format(strTekiyogakumeisai, strColName))

                If drs.Length > 0 Then

                    For i = 0 To drs.Length - 1

                        ' Reset for each row. dr ends up as the guide row, or a detached
                        ' placeholder, whose label fields are copied.
                        dr = Nothing

                        If NStr(drGuide("FixKubunNumber")) <> "" Then

                            ' A pinned kubun takes the first matching kind-2 guide with sub number
                            ' 0 for the same version and beppyo number, whatever kubun the source
                            ' row holds.
                            dr = ds.Tables("M_CmmTekiyogakuJokoGuide").Select(String.Format(strGuideFilter, UserContext.SubSystemVersion, NStr(drGuide("FixKubunNumber")), 0, beppyoNumber), "MeisaiID ASC")(0)

                        ElseIf NStr(drs(i)("KubunNumber")).Trim = "" Then

                            ' For a source row without a kubun, a detached guide row that is never
                            ' added to the table serves as a placeholder with kubun "00000" and
                            ' empty labels. Its rows later land in the copy group without an
                            ' internal kubun.
                            dr = ds.Tables("M_CmmTekiyogakuJokoGuide").NewRow

                            dr("JimushoID") = UserContext.JimushoID
                            dr("MeisaiID") = 99999
                            dr("GuideVersion") = UserContext.SubSystemVersion
                            dr("KubunNumber") = "00000"
                            dr("KubunNumberSub") = 0
                            dr("BeppyoNumber") = beppyoNumber
                            dr("BeppyoNumberButsuri") = dtJimushoName
                            dr("Koban") = kobanName
                            dr("KobanButsuri") = strColName
                            dr("BeppyoName") = sochihoName
                            dr("SochihoName") = ""
                            dr("TekiyojokoJoMae") = ""
                            dr("TekiyojokoJo") = ""
                            dr("TekiyojokoJoKo") = ""
                            dr("TekiyoJokoKo") = ""
                            dr("TekiyoJokoKoGo") = ""
                            dr("TekiyojokoGo") = ""
                            dr("TekiyojokoGoIko") = ""
                            dr("ShiyoKaisu") = 0
                            dr("InyoCalcKbn") = "2"

                        Else

                            ' Otherwise the source row's own kubun and sub number select the
                            ' guide, and the first one by MeisaiID wins.
                            drf = ds.Tables("M_CmmTekiyogakuJokoGuide").Select(String.Format(strGuideFilter, UserContext.SubSystemVersion, NStr(drs(i)("KubunNumber")), NInt(drs(i)("KubunNumberSub")), beppyoNumber), "MeisaiID ASC")

                            '該当するガイダンスが存在する場合
                            If drf.Length > 0 Then
                                dr = drf(0)
                            Else
                                '該当するガイダンスが存在しない場合
                                dr = ds.Tables("M_CmmTekiyogakuJokoGuide").NewRow
                                ' Uses the same placeholder as the blank-kubun case when no guide
                                ' matches.
                                dr("JimushoID") = UserContext.JimushoID
                                dr("MeisaiID") = 99999
                                dr("GuideVersion") = UserContext.SubSystemVersion
                                dr("KubunNumber") = "00000"      '内部区分。ガイダンスに該当しない場合の設定値
                                dr("KubunNumberSub") = 0         '内部区分枝番
                                dr("BeppyoNumber") = beppyoNumber              '別表番号
                                dr("BeppyoNumberButsuri") = dtJimushoName
                                dr("Koban") = kobanName
                                dr("KobanButsuri") = strColName
                                dr("BeppyoName") = sochihoName
                                dr("SochihoName") = ""
                                dr("TekiyojokoJoMae") = ""
                                dr("TekiyojokoJo") = ""
                                dr("TekiyojokoJoKo") = ""
                                dr("TekiyoJokoKo") = ""
                                dr("TekiyoJokoKoGo") = ""
                                dr("TekiyojokoGo") = ""
                                dr("TekiyojokoGoIko") = ""
                                dr("ShiyoKaisu") = 0
                                dr("InyoCalcKbn") = "2"
                            End If

                        End If

                        ' chk True means a new detail row must be added for this source row.
                        chk = False

                        ' A non-zero link ID means the source row was linked before. The detail
                        ' row must also match the current beppyo number and koban to count as
                        ' found.
                        If NInt(drs(i)("TekiyoMeisaiID")) <> 0 Then
                            drsf = tekiyogakumeisai.Select(String.Format(strFixFilter, NInt(drs(i)("TekiyoMeisaiID")), beppyoNumber, kobanName))

                            If drsf.Length > 0 Then

                                '該当する適用額明細が存在する場合
                                If Not NBool(drsf(0)("KubunNumberKbn")) Then
                                    '内部区分上書き禁止区分がNothingの場合に内部区分等の表示名称を更新する。
                                    drsf(0)("KubunNumber") = NStr(dr("KubunNumber"))
                                    drsf(0)("SochihoName") = NStr(dr("SochihoName"))
                                    drsf(0)("TekiyojokoJoMae") = NStr(dr("TekiyojokoJoMae"))
                                    drsf(0)("TekiyojokoJo") = NStr(dr("TekiyojokoJo"))
                                    drsf(0)("TekiyojokoJoKo") = NStr(dr("TekiyojokoJoKo"))
                                    drsf(0)("TekiyoJokoKo") = NStr(dr("TekiyoJokoKo"))
                                    drsf(0)("TekiyoJokoKoGo") = NStr(dr("TekiyoJokoKoGo"))
                                    drsf(0)("TekiyojokoGo") = NStr(dr("TekiyojokoGo"))
                                    drsf(0)("TekiyojokoGoIko") = NStr(dr("TekiyojokoGoIko"))
                                End If

                                ' The same amount lock as in the guide loop; the value comes from
                                ' this source row's column.
                                If Not NBool(drsf(0)("TekiyogakuKbn")) Then
                                    '適用額区分がFalseの場合に上書きする
                                    drsf(0)("Tekiyogaku") = NDec(drs(i)(strColName))
                                End If

                                drsf(0)("TenkiKbn") = True
                                ' Rewrites the match keys from dr, so a placeholder guide sets
                                ' "00000" and sub number 0.
                                drsf(0)("NaibuKubunNumber") = NStr(dr("KubunNumber"))
                                drsf(0)("KubunNumberSub") = NInt(dr("KubunNumberSub"))

                                ' Records the link once per source row; a source row visited again
                                ' for another column hits this check.
                                If dtHojokin.Select(String.Format(strTekiyomeisaiTableFilter, dtJimushoName, NStr(drs(i)("MeisaiID")))).Length = 0 Then

                                    drHojokin = dtHojokin.NewRow

                                    drHojokin("TableName") = dtJimushoName
                                    drHojokin("MeisaiID") = NStr(drs(i)("MeisaiID"))
                                    drHojokin("TekiyoMeisaiID") = NInt(drs(i)("TekiyoMeisaiID"))

                                    dtHojokin.Rows.Add(drHojokin)

                                End If

                            Else
                                ' The link ID exists but no detail row matches this beppyo number
                                ' and koban, for example when the same source row feeds a second
                                ' column. A new row is needed, and the mapping recorded here makes
                                ' it reuse the existing link ID.
                                chk = True

                                If dtHojokin.Select(String.Format(strTekiyomeisaiTableFilter, dtJimushoName, NStr(drs(i)("MeisaiID")))).Length = 0 Then

                                    drHojokin = dtHojokin.NewRow

                                    drHojokin("TableName") = dtJimushoName
                                    drHojokin("MeisaiID") = NStr(drs(i)("MeisaiID"))
                                    drHojokin("TekiyoMeisaiID") = NInt(drs(i)("TekiyoMeisaiID"))

                                    dtHojokin.Rows.Add(drHojokin)

                                End If

                            End If

                        Else

                            ' An unlinked source row always needs a new detail row.
                            chk = True

                        End If

                        If chk Then

                            '該当する適用額明細が存在しない場合，行追加
                            dr2 = tekiyogakumeisai.NewRow
                            dr2("JimushoID") = UserContext.JimushoID
                            dr2("NaibuID") = UserContext.Komonsaki.NaibuID
                            ' Same MeisaiID sequence as the guide loop, so rows from both phases
                            ' stay unique.
                            dr2("MeisaiID") = TekiyoMeisaiID + 1
                            TekiyoMeisaiID += 1
                            dr2("SochihoName") = NStr(dr("SochihoName"))
                            dr2("TekiyojokoJoMae") = NStr(dr("TekiyojokoJoMae"))
                            dr2("TekiyojokoJo") = NStr(dr("TekiyojokoJo"))
                            dr2("TekiyojokoJoKo") = NStr(dr("TekiyojokoJoKo"))
                            dr2("TekiyoJokoKo") = NStr(dr("TekiyoJokoKo"))
                            dr2("TekiyoJokoKoGo") = NStr(dr("TekiyoJokoKoGo"))
                            dr2("TekiyojokoGo") = NStr(dr("TekiyojokoGo"))
                            dr2("TekiyojokoGoIko") = NStr(dr("TekiyojokoGoIko"))

                            dr2("BeppyoName") = sochihoName
                            dr2("BeppyoNumber") = beppyoNumber
                            dr2("KobanName") = kobanName

                            dr2("KubunNumber") = NStr(dr("KubunNumber"))
                            dr2("KubunNumberKbn") = False
                            ' The amount is the source row's value in the registered column,
                            ' unlocked, and the row is marked so it survives the sweep.
                            dr2("Tekiyogaku") = NDec(drs(i)(strColName))
                            dr2("TekiyogakuKbn") = False
                            dr2("TenkiKbn") = True

                            ' Reuse path. If a source row is linked to 9000 through column A and
                            ' is then processed for column B, no B row with 9000 exists, so the
                            ' mapping is recorded and the B row gets 9000 as well.
                            If dtHojokin.Select(String.Format(strTekiyomeisaiTableFilter, dtJimushoName, NStr(drs(i)("MeisaiID")))).Length > 0 Then

                                dr2("TekiyoMeisaiID") = NInt(dtHojokin.Select(String.Format(strTekiyomeisaiTableFilter, dtJimushoName, NStr(drs(i)("MeisaiID"))))(0)("TekiyoMeisaiID"))

                            Else

                                ' Otherwise a fresh temporary ID from intNum is written to both
                                ' the new detail row and the source row and recorded, and intNum
                                ' moves on: first 9000, then 9001.
                                dr2("TekiyoMeisaiID") = intNum

                                drs(i)("TekiyoMeisaiID") = intNum

                                drHojokin = dtHojokin.NewRow

                                drHojokin("TableName") = dtJimushoName
                                drHojokin("MeisaiID") = NStr(drs(i)("MeisaiID"))
                                drHojokin("TekiyoMeisaiID") = NStr(intNum)

                                dtHojokin.Rows.Add(drHojokin)

                                intNum += 1

                            End If

                            ' Match keys taken from the chosen guide or placeholder.
                            dr2("NaibuKubunNumber") = NStr(dr("KubunNumber"))
                            dr2("KubunNumberSub") = NInt(dr("KubunNumberSub"))

                            tekiyogakumeisai.Rows.Add(dr2)

                        End If

                    Next

                End If

            Next

            '転記区分がNothingである行を削除する。
            drs = tekiyogakumeisai.Select("TenkiKbn IS NULL")

            ' Sweep: rows still unmarked after both phases are removed. Select returned a separate
            ' array, so removing rows does not disturb the loop.
            For i = drs.Length - 1 To 0 Step -1
                tekiyogakumeisai.Rows.Remove(drs(i))
            Next

            ' Commits the additions, edits and removals so the remaining rows are Unchanged before
            ' their values are copied.
            tekiyogakumeisai.AcceptChanges()

            ' Renumbering: mappings are taken in ascending order of their current link ID and
            ' receive 1, 2, 3…. All detail rows carrying a source row's current ID, and the source
            ' row itself, take the new number; old IDs 4, 9000 and 9001 become 1, 2 and 3.
            For Each dr In dtHojokin.Select("", "TekiyoMeisaiID ASC")

                dtJimushoName = NStr(dr("TableName"))
                drs = ds.Tables(dtJimushoName).Select("MeisaiID = " & NStr(dr("MeisaiID")))
                ' drs(0) requires that the mapped MeisaiID still exists in its source table.
                drsf = tekiyogakumeisai.Select("TekiyoMeisaiID = " & NStr(drs(0)("TekiyoMeisaiID")))

                For j = 0 To drsf.Length - 1
                    drsf(j)("TekiyoMeisaiID") = intCnt
                Next

                drs(0)("TekiyoMeisaiID") = intCnt

                intCnt += 1

            Next

            '最後に明細IDを振り直してコピーする
            '転記区分Trueで内部区分が存在するものをコピー
            For Each drF_Base As DataRow In tekiyogakumeisai.Select("TenkiKbn = 'True' AND NOT ISNULL(NaibuKubunNumber,'00000') = '00000'", "KubunNumber ASC")

                ' First copy group: marked rows with a real internal kubun, ordered by
                ' KubunNumber, come first in the rebuilt table.
                dr_Mst = ds1.Tables("M_HtsTekiyogakuMeisaiMeisai").NewRow

                ' ItemArray copies every column value, and only MeisaiID is replaced afterwards,
                ' so link IDs and lock flags carry over.
                dr_Mst.ItemArray = drF_Base.ItemArray

                'MeisaiID設定
                dr_Mst("MeisaiID") = intMeisaiID

                ds1.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows.Add(dr_Mst)

                intMeisaiID += 1

            Next

            '転記区分Trueで内部区分が存在しないものをコピー
            For Each drF_Base As DataRow In tekiyogakumeisai.Select("TenkiKbn = 'True' AND ISNULL(NaibuKubunNumber,'00000') = '00000'")

                ' Second group: marked rows whose NaibuKubunNumber is null or "00000", in table
                ' order.
                dr_Mst = ds1.Tables("M_HtsTekiyogakuMeisaiMeisai").NewRow

                dr_Mst.ItemArray = drF_Base.ItemArray

                'MeisaiID設定
                dr_Mst("MeisaiID") = intMeisaiID

                ds1.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows.Add(dr_Mst)

                intMeisaiID += 1

            Next

            '転記区分Falseをコピー
            For Each drF_Base As DataRow In tekiyogakumeisai.Select("TenkiKbn = 'False'", "MeisaiID")

                ' Third group: rows with TenkiKbn False, in their old MeisaiID order. Two kubun
                ' rows, one placeholder row and one False row get MeisaiID 1, 2, 3 and 4.
                dr_Mst = ds1.Tables("M_HtsTekiyogakuMeisaiMeisai").NewRow

                dr_Mst.ItemArray = drF_Base.ItemArray

                'MeisaiID設定
                dr_Mst("MeisaiID") = intMeisaiID

                ds1.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows.Add(dr_Mst)

                intMeisaiID += 1

            Next

            ' Marks the staged rows Unchanged before they are merged.
            ds1.AcceptChanges()

            '古いデータが残っていた場合，削除する
            tekiyogakumeisai.Clear()
            ' The table is cleared first, so the Merge fills the same table object, matched by
            ' table name, with only the renumbered rows from ds1.
            Call ds.Merge(ds1)

            ' For ShinkokuKbn other than "2", the flag is True when any rebuilt row has a non-zero
            ' amount; for "2" it is False. tekiyogakumeisai still refers to the table in ds, so
            ' the check sees the merged rows.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) <> "2" Then
                If tekiyogakumeisai.Select("NOT ISNULL(Tekiyogaku,0) = 0").Length > 0 Then
                    ds.Tables("M_HtsB010Common").Rows(0)("TekiyogakuTeishutsuKbn") = True
                Else
                    ds.Tables("M_HtsB010Common").Rows(0)("TekiyogakuTeishutsuKbn") = False
                End If
            Else
                ds.Tables("M_HtsB010Common").Rows(0)("TekiyogakuTeishutsuKbn") = False
            End If

            tekiyogakumeisai = Nothing
            ' Releases the two working tables, which are used only inside this call.
            dtHojokin.Dispose()
            dtHojokin = Nothing
            dtBeppyoInyo.Dispose()
            dtBeppyoInyo = Nothing

            Return ds

        End Function

#End Region

    End Class

End Namespace
