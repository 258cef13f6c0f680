' Rewrites a tax-return DataSet in place into interim-filing form, then reruns the full
' calculation on it. The one method first sets the filing kind codes on the basic-info row and
' derives two month counts from the client's fiscal year in UserContext. It then takes one of two
' paths on its Boolean flag. When the flag is True, each table's own payable amounts are copied
' into its interim columns on the same rows, and the disaster-loss fields are adjusted. When it is
' False, the C06x04x03 office data is copied from M_HtsY06x04x03, and per-prefecture and
' per-municipality interim amounts are matched by code from M_HtsYoteiDofuken,
' M_HtsYoteiDofukenSono2 and M_HtsC20x03, with rows appended to C06 and C20Meisai where no match
' exists. Both paths end by writing the shared month counts into the office and detail rows,
' clearing two flags on M_HtsB010Common, and handing the DataSet to HtsAllCalcLogic.CalcControl,
' whose result is returned.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 中間確定機構から中間申告化データに変更
    ''' </summary>
    <ClassVersionAttribute("10.1.0")>
    Public Class HtsTyukankakuteiikoTenkiBusinessLogic
        Inherits Framework.BusinessLogic.BusinessLogicBase

        ''' <summary>
        ''' 中間申告用データへの転記
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキストインスタンス</param>
        ''' <param name="ds">データセット</param>
        ''' <param name="Tyukankakuteiiko">中間確定で転記する場合True</param>
        Public Function TyukankakuteiikoTenki(ByVal UserContext As UserContextData, ByVal ds As DataSet, ByVal Tyukankakuteiiko As Boolean) As DataSet
            ' inDodo is the month count written into the month fields of C06x04x03, C06, C20Meisai
            ' and C20JigyoshoMeisai, so those tables all carry the same value for this client and
            ' period.
            Dim inDodo As Integer = 0 '月数投入用
            ' KazeiDodoKaishiTsuki is used only near the end, where it becomes Tsukisu on every
            ' M_HtsJigyoshoInfo row and Jigyoshosu on rows that qualify.
            Dim KazeiDodoKaishiTsuki As Integer = 0 '課税動労開始月 
            ' Accumulator for the disaster carryback total; it is filled only in the interim
            ' branch and only when both the claim table and M_HtsB07x01 have rows.
            Dim ChukanSaigaiSonshitsuKurimodoshiTotal As Decimal = 0
            ' Per M_HtsC20x03 row in the non-interim branch, records whether a C20Meisai row with
            ' the same ShikuchosonCode was updated; if it stays False, a new row is appended.
            Dim boolJugyoshaInput As Boolean
            Dim boolTy6x2gx3Input As Boolean

            '申告種類区分 中間申告・修正申告(0:中間申告,1:修正申告)
            ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn") = "0"

            '延滞金計算用 申告内訳区分（中間申告=2）
            ds.Tables("M_HtsBasicInfo").Rows(0)("NofuShinkokuKbn") = "2"

            ' M_HtsBasicInfo row 0 is accessed without a row-count check here and in the lines
            ' above, so the table must already hold a row. The filing-kind codes above are set the
            ' same way whichever branch runs.
            ds.Tables("M_HtsBasicInfo").Rows(0)("LastUpdateUserID") = UserContext.User.UserID
            ds.Tables("M_HtsBasicInfo").Rows(0)("LastUpdateTime") = Now

            '課税期間の月数を求めておく
            inDodo = NullReplace.NInt(TsukisuUtil.TsukisuCalcDown(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo))
            ' Both month counts come from the same fiscal-year start and end in
            ' UserContext.Komonsaki: inDodo from TsukisuCalcDown, and this one from TsukisuCalcUp.
            ' Each passes through NullReplace.NInt.
            KazeiDodoKaishiTsuki = NullReplace.NInt(TsukisuUtil.TsukisuCalcUp(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo))

            '' 【M_HtsB05x02(0)】
            If ds.Tables("M_HtsB05x02").Rows.Count = 0 Then
                ' Row 0 of M_HtsB05x02 is later used without a check: in the interim branch when
                ' B01 has data, and always in the other branch. An empty table therefore gets one
                ' row, seeded with the office ID, internal ID and audit fields, before either
                ' branch runs.
                Dim dr As DataRow = ds.Tables("M_HtsB05x02").NewRow()
                dr("JimushoID") = UserContext.JimushoID
                dr("NaibuID") = UserContext.Komonsaki.NaibuID
                dr("LastUpdateUserID") = UserContext.User.UserID
                dr("LastUpdateTime") = Now
                ds.Tables("M_HtsB05x02").Rows.Add(dr)
            End If

            '--------------------------------------------------------
            ' 【回答時】  ③ 中間確定でセット → ④ 連動項目セット　・・・を繰り返します。
            ' 詳細画面で入力された各項目を①申告書データに戻し中間申告時のデータを作成する
            '--------------------------------------------------------
            If (Tyukankakuteiiko = True) Then
                ' ③ 中間確定でセット
                ' 【M_HtsB05x02(0)】
                If ds.Tables("M_HtsB01").Rows.Count > 0 Then
                    ' Interim branch. Only when a B01 row exists are KakuteiHojinZei and
                    ' ChihoKakuteiHojinZei carried into B05x02 row 0, and KampuSeikyuZei on B01
                    ' overwritten with KampuSeikyuZeiSoto. With an empty B01, none of these three
                    ' fields change.
                    ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanToukiHasseiZeiHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei"))
                    ' 資本金相当額を一旦削除
                    ' 更正の中間納付額の控除不足還付金（法人）
                    ' 控除不足額による地方法人税額からの控除不足還付金（地方法人）
                    ' 資本金等の額
                    ' 均等割額（法人）
                    ds.Tables("M_HtsB01").Rows(0)("KampuSeikyuZei") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("KampuSeikyuZeiSoto"))
                    ' 資本金連動項目
                    ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanToukiHasseiZeiChihoHojin") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("ChihoKakuteiHojinZei"))

                    ds.Tables("M_HtsB05x02").Rows(0)("LastUpdateUserID") = UserContext.User.UserID
                    ds.Tables("M_HtsB05x02").Rows(0)("LastUpdateTime") = Now
                End If

                '【M_HtsC06】 中間確定でセット
                For i As Integer = 0 To ds.Tables("M_HtsC06").Rows.Count - 1
                    ' 控除税額の算定の計算控除税額計算
                    ' 課税標準となる所得金額又は退職所得金額申告書Gの②欄の合計
                    ' 課税標準となる所得金額又は退職所得金額申告書Hの合計
                    ds.Tables("M_HtsC06").Rows(i)("KakuteiToukiHojinZeiwariChukanGaku") = NullReplace.NDec(ds.Tables("M_HtsC06").Rows(i)("NofuHojinZeiwariGaku"))
                    ' 計算は繰越控除分を一旦無視
                    ' ｂ・ｅ計の方法
                    ds.Tables("M_HtsC06").Rows(i)("KintowariKakuteiKintowariChukanGaku") = NullReplace.NDec(ds.Tables("M_HtsC06").Rows(i)("KintowariNofuKintowariGaku"))
                    ' 課税標準となる所得金額又は退職所得金額申告書Gの②欄の合計
                    ' 課税標準となる所得金額又は退職所得金額申告書Hの合計
                    ds.Tables("M_HtsC06").Rows(i)("KakuteiToukiJigyoZeiChukanGaku") = NullReplace.NDec(ds.Tables("M_HtsC06").Rows(i)("NofuJigyoZeiGaku"))

                    '中間申告では月割額の事業税額は手入力のサービス
                    ds.Tables("M_HtsC06").Rows(i)("KakuteiToukiJigyoZeiGakuKbn") = 1
                    ' 計算は繰越控除分を一旦無視
                    ' 所得税額の控除額の計算控除額の計算
                    ' 控除される所得税額
                    ' 課税標準となる所得金額又は退職所得金額申告書Gの②欄の合計
                    ds.Tables("M_HtsC06").Rows(i)("ChukanShotokuwariGaku") = NullReplace.NDec(ds.Tables("M_HtsC06").Rows(i)("ShotokuwariZeiTotal")) + NullReplace.NDec(ds.Tables("M_HtsC06").Rows(i)("ShotokuwariKeigenZeiGaku"))
                    ' 更正の中間納付額連動項目
                    ds.Tables("M_HtsC06").Rows(i)("ChukanFukakachiGaku") = NullReplace.NDec(ds.Tables("M_HtsC06").Rows(i)("FukakachiZeiGaku"))
                    ' 更正の中間納付額連動項目
                    ds.Tables("M_HtsC06").Rows(i)("ChukanShihonGaku") = NullReplace.NDec(ds.Tables("M_HtsC06").Rows(i)("ShihonZeiGaku"))
                    ' 更正の中間納付額連動項目
                    ds.Tables("M_HtsC06").Rows(i)("ChukanShunyuGaku") = NullReplace.NDec(ds.Tables("M_HtsC06").Rows(i)("ShunyuZeiGaku"))
                    ' 課税標準となる所得金額又は退職所得金額申告書Hの合計
                    ds.Tables("M_HtsC06").Rows(i)("TokiChihohojinUp") = NullReplace.NDec(ds.Tables("M_HtsC06").Rows(i)("NofusubekiTokubetsuzeigaku"))

                    ' The statements above move each C06 row's payable amounts into that row's
                    ' interim columns and set KakuteiToukiJigyoZeiGakuKbn to 1.
                    ' ChukanShotokuwariGaku becomes ShotokuwariZeiTotal plus
                    ' ShotokuwariKeigenZeiGaku, so 80,000 and 5,000 give 85,000. The audit stamp
                    ' is applied to row 0 on each pass.
                    ds.Tables("M_HtsC06").Rows(0)("LastUpdateUserID") = UserContext.User.UserID
                    ds.Tables("M_HtsC06").Rows(0)("LastUpdateTime") = Now
                Next

                '----------------------------------------------------------------------
                ' 【M_HtsC06Sono2】
                '----------------------------------------------------------------------
                For i As Integer = 0 To ds.Tables("M_HtsC06Sono2").Rows.Count - 1
                    ' 控除税額の算定の計算控除税額計算
                    ' 課税標準となる所得金額又は退職所得金額申告書Gの②欄の合計
                    ' 課税標準となる所得金額又は退職所得金額申告書Hの合計
                    ds.Tables("M_HtsC06Sono2").Rows(i)("KakuteiToukiHojinZeiwariChukanGaku") = ds.Tables("M_HtsC06Sono2").Rows(i)("NofuHojinZeiwariGaku")
                    ' 計算は繰越控除分を一旦無視
                    ' ｂ・ｅ計の方法
                    ds.Tables("M_HtsC06Sono2").Rows(i)("KintowariKakuteiKintowariChukanGaku") = ds.Tables("M_HtsC06Sono2").Rows(i)("KintowariNofuKintowariGaku")
                    ' 課税標準となる所得金額又は退職所得金額申告書Gの②欄の合計
                    ' 課税標準となる所得金額又は退職所得金額申告書Hの合計
                    ds.Tables("M_HtsC06Sono2").Rows(i)("KakuteiToukiJigyoZeiChukanGaku") = ds.Tables("M_HtsC06Sono2").Rows(i)("NofuJigyoZeiGaku")
                    '中間申告では月割額の事業税額は手入力のサービス
                    ds.Tables("M_HtsC06Sono2").Rows(i)("KakuteiToukiJigyoZeiGakuKbn") = True
                    ' 地方法人税又は特別法人事業税の額
                    ' 課税標準となる所得金額又は退職所得金額申告書Hの合計
                    ds.Tables("M_HtsC06Sono2").Rows(i)("TokiChihohojinUp") = ds.Tables("M_HtsC06Sono2").Rows(i)("NofusubekiTokubetsuzeigaku")
                    ' 計算は繰越控除分を一旦無視
                    ' 所得税額の控除額の計算控除額の計算
                    ' 控除される所得税額
                    ' 課税標準となる所得金額又は退職所得金額申告書Gの②欄の合計
                    ds.Tables("M_HtsC06Sono2").Rows(i)("D1ChukanShotokuwariGaku") = NullReplace.NDec(ds.Tables("M_HtsC06Sono2").Rows(i)("D1ShotokuwariZeiTotal")) + NullReplace.NDec(ds.Tables("M_HtsC06Sono2").Rows(i)("D1ShotokuwariKeigenZeiGaku"))
                    ' 更正の中間納付額連動項目
                    ds.Tables("M_HtsC06Sono2").Rows(i)("D1ChukanFukakachiGaku") = ds.Tables("M_HtsC06Sono2").Rows(i)("D1FukakachiZeiGaku")
                    ' 更正の中間納付額連動項目
                    ds.Tables("M_HtsC06Sono2").Rows(i)("D1ChukanShihonGaku") = ds.Tables("M_HtsC06Sono2").Rows(i)("D1ShihonZeiGaku")
                    ' 更正の中間納付額連動項目
                    ds.Tables("M_HtsC06Sono2").Rows(i)("D3ChukanShotokuwariGaku") = ds.Tables("M_HtsC06Sono2").Rows(i)("D3ShotokuwariZeiGaku")
                    ' 更正の中間納付額連動項目
                    ds.Tables("M_HtsC06Sono2").Rows(i)("D3ChukanFukakachiGaku") = ds.Tables("M_HtsC06Sono2").Rows(i)("D3FukakachiZeiGaku")
                    ' 更正の中間納付額連動項目
                    ds.Tables("M_HtsC06Sono2").Rows(i)("D3ChukanShihonGaku") = ds.Tables("M_HtsC06Sono2").Rows(i)("D3ShihonZeiGaku")
                    ' 更正の中間納付額連動項目
                    ds.Tables("M_HtsC06Sono2").Rows(i)("D3ChukanShunyuGaku") = ds.Tables("M_HtsC06Sono2").Rows(i)("D3ShunyuZeiGaku")
                Next



                '----------------------------------------------------------------------
                ' 【M_HtsC20Meisai】
                '----------------------------------------------------------------------
                For i As Integer = 0 To ds.Tables("M_HtsC20Meisai").Rows.Count - 1
                    ' Unlike the M_HtsC06Sono2 loop just before, which assigns most values as
                    ' stored so that a DBNull source stays DBNull, these two copies pass through
                    ' NullReplace.NDec. Each C20Meisai row receives its own NofuHojinZeiwariGaku
                    ' and KintoNofuHojinZeiwariGaku.
                    ds.Tables("M_HtsC20Meisai").Rows(i)("KakuteiToukiHojinZeiwariGakuUchi") = NullReplace.NDec(ds.Tables("M_HtsC20Meisai").Rows(i)("NofuHojinZeiwariGaku"))
                    ds.Tables("M_HtsC20Meisai").Rows(i)("KintoKakuteiToukiHojinZeiwariGakuUchi") = NullReplace.NDec(ds.Tables("M_HtsC20Meisai").Rows(i)("KintoNofuHojinZeiwariGaku"))

                    ds.Tables("M_HtsC20Meisai").Rows(0)("LastUpdateUserID") = UserContext.User.UserID
                    ds.Tables("M_HtsC20Meisai").Rows(0)("LastUpdateTime") = Now
                Next

                ' Only the first C06x04x03 row is handled. Each month field holding a positive
                ' count is overwritten with inDodo, while fields at zero or below are left alone,
                ' so an empty period is never filled in. For example, with inDodo at 6, ShuTsuki
                ' 12 becomes 6 and ShuTsuki 0 stays 0.
                If ds.Tables("M_HtsC06x04x03").Rows.Count > 0 Then
                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("ShuTsuki")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("ShuTsuki") = inDodo

                    'なお、所在事務所ごとの個数及び営業所、寮、宿泊所等のうち特別な事情により分割して主たる事務所・事業所から通信連絡を行う事業所等への均等割額の納付義務が生じている場合は、その至った日の属する月分から 所在月数の合計数に2を乗じて得た数で月割額の機能を調整した所在月数をもって計算します。
                    '所在月数は、その月中の所在日数が15日以上となる月は 1 月とし、15日未満の日数となる月は 0.5 月としますので、次のように表記 
                    For i As Integer = 1 To 23
                        ' Tsuki1 to Tsuki23 follow the same positive-only rule. The column names
                        ' are built from the loop index, so all 23 columns must exist in the
                        ' table.
                        If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("Tsuki" & i.ToString)) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("Tsuki" & i.ToString) = inDodo
                    Next

                    ' The Special* month fields, split by Shu/Ju, Over/Under and Up/Down, each
                    ' apply the positive-only rule on their own. Their Ku partner fields are not
                    ' touched in this branch.
                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuOverTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuOverTsukiUp") = inDodo

                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuOverTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuOverTsukiDown") = inDodo

                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuUnderTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuUnderTsukiUp") = inDodo

                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuUnderTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuUnderTsukiDown") = inDodo

                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuOverTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuOverTsukiUp") = inDodo

                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuOverTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuOverTsukiDown") = inDodo

                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuUnderTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuUnderTsukiUp") = inDodo

                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuUnderTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuUnderTsukiDown") = inDodo

                    ' The Other* month fields below use the same rule; no field in this block is
                    ' copied from another table.
                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("OtherDofukenTsuki")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("OtherDofukenTsuki") = inDodo

                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialOverTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialOverTsukiUp") = inDodo

                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialOverTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialOverTsukiDown") = inDodo

                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialUnderTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialUnderTsukiUp") = inDodo

                    If NullReplace.NInt(ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialUnderTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialUnderTsukiDown") = inDodo
                End If

                '詳細画面の表職員入力欄
                '1.災害等による損失金額につき税額控除を受ける場合（税額控除し
                '  きれない額の還付）の控除損失合計額
                If ds.Tables("M_HtsSaigaiKampuSeikyu").Rows.Count > 0 AndAlso ds.Tables("M_HtsB07x01").Rows.Count > 0 Then
                    ' Sums KurimodoshiSaigaiKessonKingaku over every claim row after
                    ' NullReplace.NDec, then writes the total to B07x01 row 0. For example, rows
                    ' of 100,000 and 250,000 give 350,000. If either table is empty, the B07x01
                    ' total is left unchanged.
                    For iCnt As Integer = 0 To ds.Tables("M_HtsSaigaiKampuSeikyu").Rows.Count - 1
                        ChukanSaigaiSonshitsuKurimodoshiTotal += NullReplace.NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(iCnt)("KurimodoshiSaigaiKessonKingaku"))
                    Next
                    ds.Tables("M_HtsB07x01").Rows(0)("ChukanSaigaiSonshitsuKurimodoshiTotal") = ChukanSaigaiSonshitsuKurimodoshiTotal
                End If

                '繰戻し欠損金額をクリア
                If ds.Tables("M_HtsSaigaiKesson").Rows.Count > 0 Then
                    ' Both carryback loss amounts on the first M_HtsSaigaiKesson row are set to
                    ' zero whatever they held before; any other rows are left as they are.
                    ds.Tables("M_HtsSaigaiKesson").Rows(0)("KurimodoshiKessonKingaku1") = 0D
                    ds.Tables("M_HtsSaigaiKesson").Rows(0)("KurimodoshiKessonKingaku2") = 0D
                End If

                If ds.Tables("M_HtsSaigaiSonshitsu").Rows.Count > 0 Then
                    ' Jodan on row 0 is the negated Gedan value: a Gedan of 40,000 gives a Jodan
                    ' of -40,000, and a negative Gedan gives a positive Jodan.
                    ds.Tables("M_HtsSaigaiSonshitsu").Rows(0)("HigaiKaifukuGakuTokubetsuKanjoJodan") = NullReplace.NDec(ds.Tables("M_HtsSaigaiSonshitsu").Rows(0)("HigaiKaifukuGakuTokubetsuKanjoGedan")) * (-1)
                End If

            Else
                '--------------------------------------------------------
                ' 【回答時】解説書の添付状況チェックデータ登録新規要・修正要
                '   確定の時は　通常コピー処理を行い　通常の流れで行う
                '--------------------------------------------------------
                '【HtsC06x04x03】

                If ds.Tables("M_HtsY06x04x03").Rows.Count > 0 AndAlso ds.Tables("M_HtsC06x04x03").Rows.Count > 0 Then

                    ' Non-interim branch. Row 0 of M_HtsY06x04x03 is copied field by field onto
                    ' row 0 of M_HtsC06x04x03, and only when both tables have rows; otherwise
                    ' C06x04x03 keeps its content. Name, code and address fields are assigned as
                    ' stored, so a DBNull source overwrites the target with DBNull.
                    ds.Tables("M_HtsC06x04x03").Rows(0)("ShuKbn") = ds.Tables("M_HtsY06x04x03").Rows(0)("ShuKbn")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("ShuName") = ds.Tables("M_HtsY06x04x03").Rows(0)("ShuName")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("ShuAddress") = ds.Tables("M_HtsY06x04x03").Rows(0)("ShuAddress")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("ShuAddressChome") = ds.Tables("M_HtsY06x04x03").Rows(0)("ShuAddressChome")

                    ds.Tables("M_HtsC06x04x03").Rows(0)("ShuAddressBan") = ds.Tables("M_HtsY06x04x03").Rows(0)("ShuAddressBan")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("ShuAddressGo") = ds.Tables("M_HtsY06x04x03").Rows(0)("ShuAddressGo")

                    ' Month fields are not copied. The target gets inDodo only when the source
                    ' month is positive; when the source is zero, the target keeps whatever it
                    ' held before. For example, source ShuTsuki 12 with inDodo 6 writes 6, while
                    ' source 0 leaves the target's old value in place.
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("ShuTsuki")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("ShuTsuki") = inDodo

                    ' Employee totals pass through NullReplace.NDec instead of being assigned as
                    ' stored, in this line and for each numbered slot below.
                    ds.Tables("M_HtsC06x04x03").Rows(0)("ShuJugyoshaTotal") = NullReplace.NDec(ds.Tables("M_HtsY06x04x03").Rows(0)("ShuJugyoshaTotal"))

                    ' Each of the 23 numbered slots copies its JimushoName, JimushoKasho and
                    ' JugyoshaTotal, and applies the positive-only month rule to its Tsuki. All
                    ' four column sets, numbered 1 to 23, must exist in both tables.
                    For i As Integer = 1 To 23
                        ds.Tables("M_HtsC06x04x03").Rows(0)("JimushoName" & i.ToString) = ds.Tables("M_HtsY06x04x03").Rows(0)("JimushoName" & i.ToString)
                        ds.Tables("M_HtsC06x04x03").Rows(0)("JimushoKasho" & i.ToString) = ds.Tables("M_HtsY06x04x03").Rows(0)("JimushoKasho" & i.ToString)
                        If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("Tsuki" & i.ToString)) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("Tsuki" & i.ToString) = inDodo
                        ds.Tables("M_HtsC06x04x03").Rows(0)("JugyoshaTotal" & i.ToString) = NullReplace.NDec(ds.Tables("M_HtsY06x04x03").Rows(0)("JugyoshaTotal" & i.ToString))
                    Next

                    ' JugyoshaSumTotal is taken as stored from the source, not recomputed here
                    ' from the 23 slot totals.
                    ds.Tables("M_HtsC06x04x03").Rows(0)("JugyoshaSumTotal") = ds.Tables("M_HtsY06x04x03").Rows(0)("JugyoshaSumTotal")

                    ' The Ju* name, count, code and address fields are copied as stored, with no
                    ' conversion.
                    ds.Tables("M_HtsC06x04x03").Rows(0)("JuName") = ds.Tables("M_HtsY06x04x03").Rows(0)("JuName")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("JuJimushoKasho") = ds.Tables("M_HtsY06x04x03").Rows(0)("JuJimushoKasho")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("JuKbn") = ds.Tables("M_HtsY06x04x03").Rows(0)("JuKbn")

                    ds.Tables("M_HtsC06x04x03").Rows(0)("JuAddress") = ds.Tables("M_HtsY06x04x03").Rows(0)("JuAddress")

                    ds.Tables("M_HtsC06x04x03").Rows(0)("JuAddressSub") = ds.Tables("M_HtsY06x04x03").Rows(0)("JuAddressSub")
                    ' The Secchi*, Haishi* and Old* fields are copied as stored. OldTsuki is among
                    ' them, so unlike the other month fields it is not replaced by inDodo.
                    ds.Tables("M_HtsC06x04x03").Rows(0)("SecchiDate") = ds.Tables("M_HtsY06x04x03").Rows(0)("SecchiDate")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("SecchiName") = ds.Tables("M_HtsY06x04x03").Rows(0)("SecchiName")

                    ds.Tables("M_HtsC06x04x03").Rows(0)("SecchiAddress") = ds.Tables("M_HtsY06x04x03").Rows(0)("SecchiAddress")

                    ds.Tables("M_HtsC06x04x03").Rows(0)("HaishiDate") = ds.Tables("M_HtsY06x04x03").Rows(0)("HaishiDate")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("HaishiName") = ds.Tables("M_HtsY06x04x03").Rows(0)("HaishiName")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("HaishiAddress") = ds.Tables("M_HtsY06x04x03").Rows(0)("HaishiAddress")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("OldDate") = ds.Tables("M_HtsY06x04x03").Rows(0)("OldDate")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("OldTsuki") = ds.Tables("M_HtsY06x04x03").Rows(0)("OldTsuki")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("OldName") = ds.Tables("M_HtsY06x04x03").Rows(0)("OldName")
                    ds.Tables("M_HtsC06x04x03").Rows(0)("OldAddress") = ds.Tables("M_HtsY06x04x03").Rows(0)("OldAddress")

                    '3号特例の内容
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialShuOverTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuOverTsukiUp") = inDodo
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialShuOverTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuOverTsukiDown") = inDodo
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialShuUnderTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuUnderTsukiUp") = inDodo
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialShuUnderTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialShuUnderTsukiDown") = inDodo
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialJuOverTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuOverTsukiUp") = inDodo
                    ' Each Ku field beside a Special* month is copied as stored, while its month
                    ' partner follows the positive-only rule against the source value.
                    ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuOverKuUp") = ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialJuOverKuUp")
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialJuOverTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuOverTsukiDown") = inDodo
                    ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuOverKuDown") = ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialJuOverKuDown")
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialJuUnderTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuUnderTsukiUp") = inDodo
                    ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuUnderKuUp") = ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialJuUnderKuUp")
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialJuUnderTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuUnderTsukiDown") = inDodo
                    ds.Tables("M_HtsC06x04x03").Rows(0)("SpecialJuUnderKuDown") = ds.Tables("M_HtsY06x04x03").Rows(0)("SpecialJuUnderKuDown")

                    ' 前期に係る申告時に三号該当したもの以外のもの
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("OtherDofukenTsuki")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("OtherDofukenTsuki") = inDodo
                    ' The Other* pairs repeat the pattern: months are set to inDodo when the
                    ' source is positive, and Ku fields are copied as stored.
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("OtherSpecialOverTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialOverTsukiUp") = inDodo
                    ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialOverKuUp") = ds.Tables("M_HtsY06x04x03").Rows(0)("OtherSpecialOverKuUp")
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("OtherSpecialOverTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialOverTsukiDown") = inDodo
                    ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialOverKuDown") = ds.Tables("M_HtsY06x04x03").Rows(0)("OtherSpecialOverKuDown")
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("OtherSpecialUnderTsukiUp")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialUnderTsukiUp") = inDodo
                    ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialUnderKuUp") = ds.Tables("M_HtsY06x04x03").Rows(0)("OtherSpecialUnderKuUp")
                    If NullReplace.NInt(ds.Tables("M_HtsY06x04x03").Rows(0)("OtherSpecialUnderTsukiDown")) > 0 Then ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialUnderTsukiDown") = inDodo
                    ds.Tables("M_HtsC06x04x03").Rows(0)("OtherSpecialUnderKuDown") = ds.Tables("M_HtsY06x04x03").Rows(0)("OtherSpecialUnderKuDown")

                    '備考
                    ds.Tables("M_HtsC06x04x03").Rows(0)("Biko") = ds.Tables("M_HtsY06x04x03").Rows(0)("Biko")

                    ' This audit stamp runs only when the copy block ran, so an unmatched pair of
                    ' tables leaves the C06x04x03 audit fields unchanged.
                    ds.Tables("M_HtsC06x04x03").Rows(0)("LastUpdateUserID") = UserContext.User.UserID
                    ds.Tables("M_HtsC06x04x03").Rows(0)("LastUpdateTime") = Now
                End If

                '---------------------------------------------------
                'B-5様式2-2⑧欄
                '項目値を初期化する
                ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanToukiHasseiZei") = 0D

                '【M_HtsC06】
                For i As Integer = 0 To ds.Tables("M_HtsYoteiDofuken").Rows.Count - 1
                    boolTy6x2gx3Input = False
                    For j As Integer = 0 To ds.Tables("M_HtsC06").Rows.Count - 1
                        ' Codes are compared as strings after NullReplace.NStr, and Exit For means
                        ' only the first C06 row with a given code is updated. The inner bound is
                        ' re-read on each outer pass, so a row appended for an unmatched code is
                        ' found, and fully updated, by a later YoteiDofuken row carrying the same
                        ' code.
                        If NullReplace.NStr(ds.Tables("M_HtsC06").Rows(j)("TodofukenCode")) = NullReplace.NStr(ds.Tables("M_HtsYoteiDofuken").Rows(i)("TodofukenCode")) Then

                            ds.Tables("M_HtsC06").Rows(j)("KakuteiToukiHojinZeiwariChukanGaku") = NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("TominzeiNoufuHojinzei"))
                            ds.Tables("M_HtsC06").Rows(j)("KintowariKakuteiKintowariChukanGaku") = NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("TominzeiKintowariKingaku"))
                            ' The interim amount is the sum of the four Warigaku parts: 60,000 +
                            ' 10,000 + 25,000 + 5,000 gives 100,000. The same four parts are also
                            ' stored separately a few lines below.
                            ds.Tables("M_HtsC06").Rows(j)("KakuteiToukiJigyoZeiChukanGaku") = NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("ShotokuWarigaku")) +
                                                                                            NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("FukakachiWarigaku")) +
                                                                                            NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("ShihonWarigaku")) +
                                                                                            NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("ShunyuWarigaku"))


                            ' The Kbn value 1 matches what the interim branch writes for C06.
                            ds.Tables("M_HtsC06").Rows(j)("KakuteiToukiJigyoZeiGakuKbn") = 1
                            ds.Tables("M_HtsC06").Rows(j)("ChukanShotokuwariGaku") = NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("ShotokuWarigaku"))
                            ds.Tables("M_HtsC06").Rows(j)("ChukanFukakachiGaku") = NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("FukakachiWarigaku"))
                            ds.Tables("M_HtsC06").Rows(j)("ChukanShihonGaku") = NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("ShihonWarigaku"))
                            ds.Tables("M_HtsC06").Rows(j)("ChukanShunyuGaku") = NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("ShunyuWarigaku"))

                            ds.Tables("M_HtsC06").Rows(j)("TokiChihohojinUp") = NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("ChihoHojinzeiTokubetsuzeigaku"))

                            ' The audit stamp goes to row 0 of C06 whichever row j was matched.
                            ds.Tables("M_HtsC06").Rows(0)("LastUpdateUserID") = UserContext.User.UserID
                            ds.Tables("M_HtsC06").Rows(0)("LastUpdateTime") = Now
                            boolTy6x2gx3Input = True
                            Exit For
                        End If
                    Next


                    If boolTy6x2gx3Input = False Then
                        ' No C06 row has this code, so a new row is added with the code, the two
                        ' tax amounts and the four-part sum. The separate Chukan* parts,
                        ' KakuteiToukiJigyoZeiGakuKbn and TokiChihohojinUp are not set on this
                        ' row.
                        Dim dr As DataRow = ds.Tables("M_HtsC06").NewRow
                        dr("JimushoID") = UserContext.JimushoID
                        dr("NaibuID") = UserContext.Komonsaki.NaibuID
                        dr("TodofukenCode") = ds.Tables("M_HtsYoteiDofuken").Rows(i)("TodofukenCode")
                        dr("KakuteiToukiHojinZeiwariChukanGaku") = NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("TominzeiNoufuHojinzei"))
                        dr("KintowariKakuteiKintowariChukanGaku") = NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("TominzeiKintowariKingaku"))
                        dr("KakuteiToukiJigyoZeiChukanGaku") = NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("ShotokuWarigaku")) +
                                                               NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("FukakachiWarigaku")) +
                                                               NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("ShihonWarigaku")) +
                                                               NullReplace.NDec(ds.Tables("M_HtsYoteiDofuken").Rows(i)("ShunyuWarigaku"))

                        dr("LastUpdateUserID") = UserContext.User.UserID
                        dr("LastUpdateTime") = Now
                        ds.Tables("M_HtsC06").Rows.Add(dr)
                    End If
                Next

                'M_HtsC06Sono2
                For i As Integer = 0 To ds.Tables("M_HtsYoteiDofukenSono2").Rows.Count - 1
                    ' M_HtsC06Sono2 is updated only for codes it already contains. A
                    ' YoteiDofukenSono2 code with no match is skipped and no row is added. Values
                    ' are assigned as stored, so a DBNull source stays DBNull, and only the first
                    ' matching row is changed.
                    For j As Integer = 0 To ds.Tables("M_HtsC06Sono2").Rows.Count - 1
                        If NullReplace.NStr(ds.Tables("M_HtsC06Sono2").Rows(j)("TodofukenCode")) = NullReplace.NStr(ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)("TodofukenCode")) Then

                            ds.Tables("M_HtsC06Sono2").Rows(j)("KakuteiToukiHojinZeiwariChukanGaku") = ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)("TominzeiNoufuHojinzei")
                            ds.Tables("M_HtsC06Sono2").Rows(j)("KintowariKakuteiKintowariChukanGaku") = ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)("TominzeiKintowariKingaku")

                            ds.Tables("M_HtsC06Sono2").Rows(j)("D1ChukanShotokuwariGaku") = ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)("D1ShotokuWarigaku")
                            ds.Tables("M_HtsC06Sono2").Rows(j)("D1ChukanFukakachiGaku") = ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)("D1FukakachiWarigaku")
                            ds.Tables("M_HtsC06Sono2").Rows(j)("D1ChukanShihonGaku") = ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)("D1ShihonWarigaku")
                            ds.Tables("M_HtsC06Sono2").Rows(j)("D3ChukanShotokuwariGaku") = ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)("D3ShotokuWarigaku")
                            ds.Tables("M_HtsC06Sono2").Rows(j)("D3ChukanFukakachiGaku") = ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)("D3FukakachiWarigaku")
                            ds.Tables("M_HtsC06Sono2").Rows(j)("D3ChukanShihonGaku") = ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)("D3ShihonWarigaku")
                            ds.Tables("M_HtsC06Sono2").Rows(j)("D3ChukanShunyuGaku") = ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)("D3ShunyuWarigaku")

                            ds.Tables("M_HtsC06Sono2").Rows(j)("TokiChihohojinUp") = ds.Tables("M_HtsYoteiDofukenSono2").Rows(i)("Tokubetsuzeigaku")

                            Exit For
                        End If

                    Next
                Next


                '' 【M_HtsC20Meisai】
                For i As Integer = 0 To ds.Tables("M_HtsC20x03").Rows.Count - 1
                    ' Uses the same match-or-append pattern as C06, keyed by ShikuchosonCode, and
                    ' moves HojinzeiGaku and KintoWarigakuKingakuTekiyou from C20x03 into the Uchi
                    ' columns of C20Meisai.
                    boolJugyoshaInput = False
                    For j As Integer = 0 To ds.Tables("M_HtsC20Meisai").Rows.Count - 1
                        If NullReplace.NStr(ds.Tables("M_HtsC20Meisai").Rows(j)("ShikuchosonCode")) = NullReplace.NStr(ds.Tables("M_HtsC20x03").Rows(i)("ShikuchosonCode")) Then

                            ds.Tables("M_HtsC20Meisai").Rows(j)("KakuteiToukiHojinZeiwariGakuUchi") = NullReplace.NDec(ds.Tables("M_HtsC20x03").Rows(i)("HojinzeiGaku"))
                            ds.Tables("M_HtsC20Meisai").Rows(j)("KintoKakuteiToukiHojinZeiwariGakuUchi") = NullReplace.NDec(ds.Tables("M_HtsC20x03").Rows(i)("KintoWarigakuKingakuTekiyou"))
                            ' On a match, the audit stamp is written to row 0 rather than to the
                            ' matched row j.
                            ds.Tables("M_HtsC20Meisai").Rows(0)("LastUpdateUserID") = UserContext.User.UserID
                            ds.Tables("M_HtsC20Meisai").Rows(0)("LastUpdateTime") = Now
                            boolJugyoshaInput = True
                            Exit For

                        End If
                    Next
                    '市区町村が登録されていなかった場合
                    If boolJugyoshaInput = False Then
                        ' For an unmatched municipality, a new C20Meisai row carries the office
                        ' ID, internal ID, code and both amounts. Later C20x03 rows search the
                        ' grown table, so a repeated code updates this appended row.
                        Dim drchuu As DataRow = ds.Tables("M_HtsC20Meisai").NewRow
                        drchuu("JimushoID") = UserContext.JimushoID
                        drchuu("NaibuID") = UserContext.Komonsaki.NaibuID
                        drchuu("ShikuchosonCode") = ds.Tables("M_HtsC20x03").Rows(i)("ShikuchosonCode")

                        drchuu("KakuteiToukiHojinZeiwariGakuUchi") = NullReplace.NDec(ds.Tables("M_HtsC20x03").Rows(i)("HojinzeiGaku"))
                        drchuu("KintoKakuteiToukiHojinZeiwariGakuUchi") = NullReplace.NDec(ds.Tables("M_HtsC20x03").Rows(i)("KintoWarigakuKingakuTekiyou"))

                        drchuu("LastUpdateUserID") = UserContext.User.UserID
                        drchuu("LastUpdateTime") = Now
                        ds.Tables("M_HtsC20Meisai").Rows.Add(drchuu)
                    End If
                Next

            End If
            '-----------------------------------------------------------------------------------
            ' 【前期分】「同時適用年度を含めて使用する月数」
            ' 同時適用事業年度に入ります。
            '-----------------------------------------------------------------------------------
            For i As Integer = 0 To ds.Tables("M_HtsC06").Rows.Count - 1
                '関連データは戻しておく申告4-3
                ds.Tables("M_HtsC06").Rows(i)("KintowariJimushoTsuki") = inDodo
            Next
            ' After either branch, every C20Meisai row, including any appended above, gets
            ' KintoJimushoShoyuTsuki set to inDodo unconditionally, not by the positive-only rule.
            ' The loop just before does the same for KintowariJimushoTsuki on every C06 row.
            For i As Integer = 0 To ds.Tables("M_HtsC20Meisai").Rows.Count - 1
                '関連データは戻しておく申告2-5
                ds.Tables("M_HtsC20Meisai").Rows(i)("KintoJimushoShoyuTsuki") = inDodo
            Next

            ' 事業所で前期の積月入っていれば置き換える
            For cnt As Integer = 0 To ds.Tables("M_HtsC20JigyoshoMeisai").Rows.Count - 1
                ' Only detail rows with a non-blank trimmed KuName and a positive Tsuki get
                ' inDodo; rows with a blank name or no month keep their value.
                If NullReplace.NStr(ds.Tables("M_HtsC20JigyoshoMeisai").Rows(cnt)("KuName")).Trim <> "" Then
                    If NullReplace.NInt(ds.Tables("M_HtsC20JigyoshoMeisai").Rows(cnt)("Tsuki")) > 0 Then ds.Tables("M_HtsC20JigyoshoMeisai").Rows(cnt)("Tsuki") = inDodo
                End If
            Next

            ' Every M_HtsJigyoshoInfo row gets Tsukisu set to KazeiDodoKaishiTsuki. Jigyoshosu is
            ' overwritten with the same value unless Shurui is "3" or JigyoshosuKbn is true. For
            ' example, Shurui "1" with JigyoshosuKbn False is overwritten, while Shurui "3" keeps
            ' its own count.
            For cnt As Integer = 0 To ds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
                ds.Tables("M_HtsJigyoshoInfo").Rows(cnt)("Tsukisu") = KazeiDodoKaishiTsuki
                If NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(cnt)("Shurui")) <> "3" Then
                    If Not NullReplace.NBool(ds.Tables("M_HtsJigyoshoInfo").Rows(cnt)("JigyoshosuKbn")) Then
                        ds.Tables("M_HtsJigyoshoInfo").Rows(cnt)("Jigyoshosu") = KazeiDodoKaishiTsuki
                    End If
                End If
            Next


            ' 【M_HtsB010Common】共通項目の申告書区分をオフにする
            ds.Tables("M_HtsB010Common").Rows(0)("HojinzeiShinkokushoKbn") = False
            ' Both filing flags are cleared on row 0 of M_HtsB010Common, which must exist because
            ' it is accessed without a row-count check.
            ds.Tables("M_HtsB010Common").Rows(0)("ChihoHojinzeiShinkokushoKbn") = False

            ' 総額計算
            Dim HacAllCalcLogic As New HtsAllCalcLogic()
            ' The whole-return calculation runs last, after every transfer above, so it works from
            ' the interim values just written. Its return value replaces ds.
            ds = HacAllCalcLogic.CalcControl(UserContext, ds)

            ' The caller receives whatever DataSet CalcControl returned, not necessarily the
            ' instance that was passed in.
            Return ds
        End Function

    End Class
End Namespace
