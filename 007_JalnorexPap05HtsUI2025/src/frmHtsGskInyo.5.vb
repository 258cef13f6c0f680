' Moves rows from the Gsk16x4x20 and Gsk16x6x19 source tables into the ShinkokushoInputData tables
' for two schedules, and stamps every new row with the office and client IDs from UserContext.
' Each method first clears its target detail tables and returns early when the source is empty.
' Only after that does it clear the header table, so an empty source leaves the header rows as
' they were. Source rows with type code "0" become numbered detail rows, while rows with code "1"
' only make sure one header row exists at index 0. GskData_B16x6Inyo also fills two detail tables
' side by side, pads the shorter one with blank rows so both end at the same count, and writes two
' running totals onto the header row.
Option Strict Off
Imports System.Text
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common.UI

Partial Public Class frmHtsGskInyo
    Inherits FormBase

    '申告書の入力となるデータテーブル

#Region "外部申告システムデータイン"
    ''' <summary>
    ''' 別表十六(四)　リース期間定額法等による償却額の計算に関する明細書
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GskData_B16x4Inyo()

        ' Detail IDs start at 0 and rise by one only when a detail row is built. Source rows of
        ' types 0, 1, 0 therefore give IDs 0 and 1, with no gap for the header-type row.
        Dim MeisaiID As Integer = 0

        ' The detail table is cleared before the empty-source check, so a call with no source rows
        ' still removes earlier detail rows. The header table is cleared only further down, so its
        ' rows survive that case.
        ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Clear()

        If Gsk16x4x20Data.C_Gsk16x4x20.Count = 0 Then
            Return
        End If

        Dim HtsB16x04Record As Jalnorex.Pap05.Hts.Data2025.HtsB16x04Data.M_HtsB16x04Row
        Dim HtsB16x04MeisaiRecord As Jalnorex.Pap05.Hts.Data2025.HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow

        ' Clearing the header table here, after the early return, means the first type "1" row in
        ' the loop below finds it empty and creates a fresh header.
        ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.Clear()

        For i As Integer = 0 To Gsk16x4x20Data.C_Gsk16x4x20.Count - 1

            ' A row with a null type code, or with any code other than "0" or "1", is skipped
            ' entirely and uses up no MeisaiID.
            If Gsk16x4x20Data.C_Gsk16x4x20(i).IsMeisaiTypeKbnNull = False Then
                If Gsk16x4x20Data.C_Gsk16x4x20(i).MeisaiTypeKbn.Equals("0") OrElse Gsk16x4x20Data.C_Gsk16x4x20(i).MeisaiTypeKbn.Equals("1") Then

                    If Gsk16x4x20Data.C_Gsk16x4x20(i).MeisaiTypeKbn.Equals("0") Then

                        '申告書Bの別表十六(四)式へのインポート

                        HtsB16x04MeisaiRecord = Me.ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.NewM_HtsB16x04MeisaiRow()
                        ' The office and client IDs come from the current UserContext, not from
                        ' the source row, so every imported row belongs to the client now open.
                        HtsB16x04MeisaiRecord.JimushoID = UserContext.JimushoID
                        HtsB16x04MeisaiRecord.NaibuID = UserContext.Komonsaki.NaibuID
                        HtsB16x04MeisaiRecord.MeisaiID = MeisaiID
                        ' The counter advances right after it is assigned, so the next detail row
                        ' gets the next number even if a later field copy in this row is skipped
                        ' for null.
                        MeisaiID += 1

                        '●入力方法
                        HtsB16x04MeisaiRecord.InputMethodKbn = CType(Gsk16x4x20Data.C_Gsk16x4x20(i).InputMethodKbn, Boolean)
                        '●リース該当・非該当
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).KeikaLeaseSaiyoKbn = True Then
                            ' KeikaLeaseSaiyoKbn True maps to "1" and False to "2". It is read
                            ' without a null check, unlike the optional fields copied below.
                            HtsB16x04MeisaiRecord.LeaseKbn = "1" ' リース該当
                        Else
                            HtsB16x04MeisaiRecord.LeaseKbn = "2" ' リース非該当
                        End If
                        ' Each optional field from here on is copied only when its source is not
                        ' null. A null source leaves that column as the new row was created.
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsKozoNameNull = False Then
                            '●構造
                            HtsB16x04MeisaiRecord.ShisanKouzou = Gsk16x4x20Data.C_Gsk16x4x20(i).KozoName
                        End If
                        ' The limit is counted in Shift_JIS bytes, not characters. A name of 9
                        ' full-width characters is 18 bytes, so it goes through MidB with start 1
                        ' and length 16. A name of 8 full-width characters is exactly 16 bytes and
                        ' is stored as it is.
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsSaimokuNameNull = False Then
                            '●細目
                            If Encoding.GetEncoding("Shift_JIS").GetByteCount(Gsk16x4x20Data.C_Gsk16x4x20(i).SaimokuName) >= 17 Then
                                HtsB16x04MeisaiRecord.ShisanSaimoku = Jalnorex.Pap05.Framework.Library.Strings.MidB(Gsk16x4x20Data.C_Gsk16x4x20(i).SaimokuName, 1, 16)
                            Else
                                HtsB16x04MeisaiRecord.ShisanSaimoku = Gsk16x4x20Data.C_Gsk16x4x20(i).SaimokuName
                            End If
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsHtsShisanShutokuDateNull = False Then
                            '●資産の取得年月日
                            HtsB16x04MeisaiRecord.KeiyakuDate = Gsk16x4x20Data.C_Gsk16x4x20(i).HtsShisanShutokuDate
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsHtsJigyoKyoyoDateNull = False Then
                            '●事業の用に供した年月日
                            HtsB16x04MeisaiRecord.TaishakuJyogyoDate = Gsk16x4x20Data.C_Gsk16x4x20(i).HtsJigyoKyoyoDate
                        End If

                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsZankaHoshoGakuNull = False Then
                            '●リース期間に係る残価保証額
                            HtsB16x04MeisaiRecord.LeaseZankaHoshoGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).ZankaHoshoGaku
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsKimatsuuBokaGakuNull = False Then
                            '●期末帳簿価額
                            HtsB16x04MeisaiRecord.ChoboKimatsuChobo = Gsk16x4x20Data.C_Gsk16x4x20(i).KimatsuuBokaGaku
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsKeikaLeaseMaeAllTsukisuNull = False Then
                            '●リース期間になるまでの全期間の月数
                            HtsB16x04MeisaiRecord.LeasePeriod1 = Gsk16x4x20Data.C_Gsk16x4x20(i).KeikaLeaseMaeAllTsukisu
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsLeaseAllTsukisuNull = False Then
                            '●リース期間の月数
                            HtsB16x04MeisaiRecord.LeasePeriod2 = Gsk16x4x20Data.C_Gsk16x4x20(i).LeaseAllTsukisu
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsLeaseTokiTsukisuNull = False Then
                            '●本事業年度の月数
                            HtsB16x04MeisaiRecord.TokiLeasePeriod = Gsk16x4x20Data.C_Gsk16x4x20(i).LeaseTokiTsukisu
                        End If

                        ' The rounding code is fixed at "0" for every imported detail row,
                        ' whatever the source holds.
                        HtsB16x04MeisaiRecord.SanshutsuGakuRoundKbn = "0"

                        ' Same 16-byte Shift_JIS rule as the detail name above, applied to the
                        ' asset kind name.
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsShisanShuruiNameNull = False Then
                            '●資産の種類
                            If Encoding.GetEncoding("Shift_JIS").GetByteCount(Gsk16x4x20Data.C_Gsk16x4x20(i).ShisanShuruiName) >= 17 Then
                                HtsB16x04MeisaiRecord.ShisanShurui = Jalnorex.Pap05.Framework.Library.Strings.MidB(Gsk16x4x20Data.C_Gsk16x4x20(i).ShisanShuruiName, 1, 16)
                            Else
                                HtsB16x04MeisaiRecord.ShisanShurui = Gsk16x4x20Data.C_Gsk16x4x20(i).ShisanShuruiName
                            End If
                        End If

                        ' The Keika-prefixed source fields from here down fill the Kyu-prefixed
                        ' columns of the row. The fields after them fill the plain Lease and Chobo
                        ' columns.
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsKeikaLeaseJigyoNendoFromNull = False Then
                            '●事業年度（自）
                            HtsB16x04MeisaiRecord.KyuLeaseJigyoNendoFrom = Gsk16x4x20Data.C_Gsk16x4x20(i).KeikaLeaseJigyoNendoFrom
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsKeikaLeaseJigyoNendoToNull = False Then
                            '●事業年度（至）
                            HtsB16x04MeisaiRecord.KyuLeaseJigyoNendoTo = Gsk16x4x20Data.C_Gsk16x4x20(i).KeikaLeaseJigyoNendoTo
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsKeikaLeaseShisanShutokuGakuNull = False Then
                            '●資産の取得価額
                            HtsB16x04MeisaiRecord.KyuLeaseShutokuGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).KeikaLeaseShisanShutokuGaku
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsKeikaLeaseSonkinSannyugakuNull = False Then
                            '●損金算入額
                            HtsB16x04MeisaiRecord.KyuLeaseJigyoNendoSonkinGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).KeikaLeaseSonkinSannyugaku
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsKeikaLeaseSashihikiShutokuGakuNull = False Then
                            '●差引取得価額
                            HtsB16x04MeisaiRecord.KyuLeaseSashihikiShutokuGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).KeikaLeaseSashihikiShutokuGaku
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsKeikaLeaseZankaHoshoGakuNull = False Then
                            '●残価保証額
                            HtsB16x04MeisaiRecord.KyuLeaseZankaHoshoGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).KeikaLeaseZankaHoshoGaku
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsKeikaLeaseKisoNull = False Then
                            '●計上基礎額
                            HtsB16x04MeisaiRecord.KyuLeaseCalcBaseGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).KeikaLeaseKiso
                        End If

                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsShisanShutokuGakuNull = False Then
                            '●取得価額
                            HtsB16x04MeisaiRecord.LeaseShutokuGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).ShisanShutokuGaku
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsKisoNull = False Then
                            '●計上基礎額
                            HtsB16x04MeisaiRecord.LeaseCalcBaseGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).Kiso
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsSashihikiChoboKagakuNull = False Then
                            '●差引帳簿価額
                            HtsB16x04MeisaiRecord.ChoboSashihikiChobo = Gsk16x4x20Data.C_Gsk16x4x20(i).SashihikiChoboKagaku
                        End If

                        ' The normal-limit flag is set to True for every detail row, even when
                        ' TokiFutsuShokyakuGaku is null and the limit amount stays unset.
                        HtsB16x04MeisaiRecord.TokiNormalShokyakuLimitKbn = True
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsTokiFutsuShokyakuGakuNull = False Then
                            '●本事業年度通常の償却限度額
                            HtsB16x04MeisaiRecord.TokiNormalShokyakuLimit = Gsk16x4x20Data.C_Gsk16x4x20(i).TokiFutsuShokyakuGaku
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsTokiShokyakuGakuNull = False Then
                            '●本事業年度償却費として損金経理をした金額
                            HtsB16x04MeisaiRecord.TokiShokyakuGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).TokiShokyakuGaku
                        End If

                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsSaShihikiShokyakuFusokuGakuNull = False Then
                            '●差引償却不足額
                            HtsB16x04MeisaiRecord.SashihikiShokyakuGakuFusoku = Gsk16x4x20Data.C_Gsk16x4x20(i).SaShihikiShokyakuFusokuGaku
                        End If

                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsSaShihikiShokyakuChokaGakuNull = False Then
                            '●差引償却超過額
                            HtsB16x04MeisaiRecord.SashihikiShokyakuGakuChoka = Gsk16x4x20Data.C_Gsk16x4x20(i).SaShihikiShokyakuChokaGaku
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsZenkiKurikosiGakuNull = False Then
                            '●前期繰越額
                            HtsB16x04MeisaiRecord.ChokaZenkiKurikoshiGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).ZenkiKurikosiGaku
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsShokyakuFusokuNull = False Then
                            '●本事業年度認容額
                            HtsB16x04MeisaiRecord.ChokaTokiNinyoFusokuGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).ShokyakuFusoku
                        End If
                        If Gsk16x4x20Data.C_Gsk16x4x20(i).IsSashihikiTotalYokukiNull = False Then
                            '●翌期繰越額
                            HtsB16x04MeisaiRecord.ChokaYokukiKurikoshiGaku = Gsk16x4x20Data.C_Gsk16x4x20(i).SashihikiTotalYokuki
                        End If

                        ' The row joins the table only after all its columns are set, so the table
                        ' never holds a partly filled detail row from this loop.
                        ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.AddM_HtsB16x04MeisaiRow(HtsB16x04MeisaiRecord)

                        '単票得点
                    ElseIf Gsk16x4x20Data.C_Gsk16x4x20(i).MeisaiTypeKbn.Equals("1") Then
                        '申告書Bの別表十六(四)への転記
                        If ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.Count = 0 Then
                            ' Only the first type "1" row creates and adds the header. Any later
                            ' type "1" row finds Count above zero and reuses index 0, so the
                            ' header table ends with at most one row. No field of the source row
                            ' is copied onto it.
                            HtsB16x04Record = ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.NewM_HtsB16x04Row()
                            HtsB16x04Record.JimushoID = UserContext.JimushoID
                            HtsB16x04Record.NaibuID = UserContext.Komonsaki.NaibuID
                        Else
                            HtsB16x04Record = ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04(0)
                        End If

                        '別表十六(四)　開始 -------------------------------------------------------------------------------

                        '別表十六(四)個別明細書
                        If ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.Count = 0 Then
                            '別表十六(四)ヘッダーレコードの追加
                            ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.AddM_HtsB16x04Row(HtsB16x04Record)
                        End If

                    End If

                End If
            End If

        Next

        ' Only the local references are released; the rows stay in their tables.
        HtsB16x04Record = Nothing
        HtsB16x04MeisaiRecord = Nothing

    End Sub
    ''' <summary>
    ''' 一時差異等調整計算書
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GskData_B16x6Inyo()

        '一時差異等調整計算書

        Dim KintoMeisaiID As Integer
        ' Kinto and Ichiji detail IDs run on separate counters. Each starts at 0 and rises only
        ' when a row is added to its own table.
        KintoMeisaiID = 0

        Dim IchijiMeisaiID As Integer
        IchijiMeisaiID = 0

        Dim KintoServiceRecord As Jalnorex.Pap05.Hts.Data2025.HtsB16x06Data.M_HtsB16x06Row
        Dim KintoMeisaiRecord As Jalnorex.Pap05.Hts.Data2025.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow
        Dim IchijiMeisaiRecord As Jalnorex.Pap05.Hts.Data2025.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow
        Dim HtsB16x06IchijiMeisaiTable As Jalnorex.Pap05.Hts.Data2025.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiDataTable
        Dim HtsB16x06KintoMeisaiTable As Jalnorex.Pap05.Hts.Data2025.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiDataTable

        '個別明細　本事業年度の課税標準額算出　差引償却超過額の合計
        Dim KintoMeisaiShokyakuChokaTotal As Decimal
        '個別明細　本事業年度の課税標準額算出　本事業年度認容額の合計
        Dim KintoMeisaiTotal As Decimal
        ' Both totals start at zero and stay zero when no Zeiho type "0" row carries the matching
        ' amount. Zero is then what lands on the header.
        KintoMeisaiShokyakuChokaTotal = 0
        KintoMeisaiTotal = 0

        ' Both detail tables are emptied before the empty-source check, so an empty source clears
        ' all earlier detail rows. The header table is left alone in that case.
        ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Clear()
        ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Clear()

        If Gsk16x6x19Data.C_Gsk16x6x19.Count = 0 Then
            Return
        End If

        ' The header is cleared only once there is source data, so the header row built below
        ' starts from a fresh row.
        ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Clear()

        For i As Integer = 0 To Gsk16x6x19Data.C_Gsk16x6x19.Count - 1

            ' Each source row is read twice: once through ZeihoMeisaiTypeKbn for the Kinto table,
            ' and once through ShohoMeisaiTypeKbn for the Ichiji table. One row can add to both
            ' tables, to one, or to neither, which is why the two tables can end with different
            ' counts.
            If Gsk16x6x19Data.C_Gsk16x6x19(i).IsZeihoMeisaiTypeKbnNull = False Then
                Select Case Gsk16x6x19Data.C_Gsk16x6x19(i).ZeihoMeisaiTypeKbn
                    Case "0"   '個別明細
                        '一時差異等　金銭債権
                        KintoMeisaiRecord = Me.ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow()
                        KintoMeisaiRecord.JimushoID = UserContext.JimushoID
                        KintoMeisaiRecord.NaibuID = UserContext.Komonsaki.NaibuID

                        ' The ID is taken before the counter rises further down, so Kinto rows are
                        ' numbered 0, 1, 2 in the order they are added.
                        KintoMeisaiRecord.MeisaiID = KintoMeisaiID
                        KintoMeisaiRecord.InputMethodKbn = CType(Gsk16x6x19Data.C_Gsk16x6x19(i).InputMethodKbn, Boolean)

                        ' The rounding code and the two flags set further down are fixed values
                        ' for every imported Kinto row, whatever the source holds.
                        KintoMeisaiRecord.RoundKbn = "0"    '計算時端数処理区分

                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsKurinobeShisanNameNull = False Then
                            ' The limit here is 14 bytes, not 16. A name of 8 full-width
                            ' characters is 16 Shift_JIS bytes, so it is cut through MidB(…, 1,
                            ' 14). A name of 7 full-width characters is 14 bytes and is kept
                            ' whole.
                            If Encoding.GetEncoding("Shift_JIS").GetByteCount(Gsk16x6x19Data.C_Gsk16x6x19(i).KurinobeShisanName) >= 15 Then
                                KintoMeisaiRecord.ShisanShurui = Jalnorex.Pap05.Framework.Library.Strings.MidB(Gsk16x6x19Data.C_Gsk16x6x19(i).KurinobeShisanName, 1, 14)
                            Else
                                KintoMeisaiRecord.ShisanShurui = Gsk16x6x19Data.C_Gsk16x6x19(i).KurinobeShisanName
                            End If
                        End If
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsShishutsuDateNull = False Then
                            KintoMeisaiRecord.ShishutsuGengo = Gsk16x6x19Data.C_Gsk16x6x19(i).ShishutsuDate
                        End If
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsKintoShishutsuKingakuNull = False Then
                            KintoMeisaiRecord.ShishutsuGaku = Gsk16x6x19Data.C_Gsk16x6x19(i).KintoShishutsuKingaku
                        End If
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsShokyakuTsukisuNull = False Then
                            KintoMeisaiRecord.ShokyakuTsuki = Convert.ToInt32(Gsk16x6x19Data.C_Gsk16x6x19(i).ShokyakuTsukisu)
                        End If
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsToukiShokyakuTsukisuNull = False Then
                            KintoMeisaiRecord.TokiTsuki = Convert.ToInt32(Gsk16x6x19Data.C_Gsk16x6x19(i).ToukiShokyakuTsukisu)
                        End If

                        KintoMeisaiRecord.TokiShokyakuLimitKbn = True

                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsKintoToukiShokyakuLimitGakuNull = False Then
                            KintoMeisaiRecord.TokiShokyakuLimit = Gsk16x6x19Data.C_Gsk16x6x19(i).KintoToukiShokyakuLimitGaku
                        End If

                        KintoMeisaiRecord.TokiShokyakuGakuKbn = True

                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsKintoToukiShokyakuGakuNull = False Then
                            KintoMeisaiRecord.TokiShokyakuGaku = Gsk16x6x19Data.C_Gsk16x6x19(i).KintoToukiShokyakuGaku
                        End If

                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsSaShihikiShokyakuFusokuGakuNull = False Then
                            KintoMeisaiRecord.ShokyakuFusokuGaku = Gsk16x6x19Data.C_Gsk16x6x19(i).SaShihikiShokyakuFusokuGaku
                        End If
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsSaShihikiShokyakuChokaGakuNull = False Then
                            ' The total adds the value just stored on the row, and only for
                            ' non-null sources. Amounts of 1000, null and 2500 give a total of
                            ' 3500.
                            KintoMeisaiRecord.ShokyakuChokaGaku = Gsk16x6x19Data.C_Gsk16x6x19(i).SaShihikiShokyakuChokaGaku
                            '本事業年度の課税標準額算出の金額計算
                            KintoMeisaiShokyakuChokaTotal = KintoMeisaiShokyakuChokaTotal + KintoMeisaiRecord.ShokyakuChokaGaku
                        End If
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsZenkiKurikosiGakuNull = False Then
                            KintoMeisaiRecord.ZenkiKurikoshiGaku = Gsk16x6x19Data.C_Gsk16x6x19(i).ZenkiKurikosiGaku
                        End If
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsZenkiKurikosiGakuSotoNull = False Then
                            KintoMeisaiRecord.ZenkiKurikoshiGakuSoto = Gsk16x6x19Data.C_Gsk16x6x19(i).ZenkiKurikosiGakuSoto
                        End If
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsToukiSonkinNinyouGakuNull = False Then
                            ' The source field ToukiSonkinNinyouGaku fills the TokiKurikoshiGaku
                            ' column. Its non-null values are summed the same way for the header.
                            KintoMeisaiRecord.TokiKurikoshiGaku = Gsk16x6x19Data.C_Gsk16x6x19(i).ToukiSonkinNinyouGaku
                            KintoMeisaiTotal = KintoMeisaiTotal + KintoMeisaiRecord.TokiKurikoshiGaku
                        End If
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsYokukiKurikoshiGakuNull = False Then
                            KintoMeisaiRecord.YokukiKurikoshiGaku = Gsk16x6x19Data.C_Gsk16x6x19(i).YokukiKurikoshiGaku
                        End If
                        Me.ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.AddM_HtsB16x06KintoMeisaiRow(KintoMeisaiRecord)

                        ' The counter rises only after the row is added, which keeps IDs equal to
                        ' their position in the table.
                        KintoMeisaiID += 1

                    Case "1"  '単票得点
                        '一時差異等　金銭債権
                        If ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count = 0 Then
                            ' This header logic is the same as in the Shoho branch below, and both
                            ' reuse row 0. Type "1" codes in either column, across any number of
                            ' source rows, leave a single header row.
                            KintoServiceRecord = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.NewM_HtsB16x06Row()
                            KintoServiceRecord.JimushoID = UserContext.JimushoID
                            KintoServiceRecord.NaibuID = UserContext.Komonsaki.NaibuID
                        Else
                            KintoServiceRecord = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06(0)
                        End If
                        If ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count = 0 Then
                            ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.AddM_HtsB16x06Row(KintoServiceRecord)
                        End If
                End Select

            End If

            If Gsk16x6x19Data.C_Gsk16x6x19(i).IsShohoMeisaiTypeKbnNull = False Then

                Select Case Gsk16x6x19Data.C_Gsk16x6x19(i).ShohoMeisaiTypeKbn
                    Case "0"  '個別明細
                        '一時差異等　繰延資産
                        IchijiMeisaiRecord = Me.ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow()
                        IchijiMeisaiRecord.JimushoID = UserContext.JimushoID
                        IchijiMeisaiRecord.NaibuID = UserContext.Komonsaki.NaibuID

                        ' The Ichiji ID comes from its own counter, so it can differ from the
                        ' Kinto ID made from the same source row.
                        IchijiMeisaiRecord.MeisaiID = IchijiMeisaiID

                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsIchijiShisanNameNull = False Then
                            ' Same 14-byte Shift_JIS rule as the Kinto name, applied to the Ichiji
                            ' asset name.
                            If Encoding.GetEncoding("Shift_JIS").GetByteCount(Gsk16x6x19Data.C_Gsk16x6x19(i).IchijiShisanName) >= 15 Then
                                IchijiMeisaiRecord.ShisanShurui = Jalnorex.Pap05.Framework.Library.Strings.MidB(Gsk16x6x19Data.C_Gsk16x6x19(i).IchijiShisanName, 1, 14)
                            Else
                                IchijiMeisaiRecord.ShisanShurui = Gsk16x6x19Data.C_Gsk16x6x19(i).IchijiShisanName
                            End If
                        End If
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsIchijiShishutsuKingakuNull = False Then
                            IchijiMeisaiRecord.ShishutsuGaku = Gsk16x6x19Data.C_Gsk16x6x19(i).IchijiShishutsuKingaku
                        End If
                        '前期までの償却額（外書）
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsZenkiShokyakuGakuSotoNull = False Then
                            IchijiMeisaiRecord.ZenkiShokyakuGakuSoto = Gsk16x6x19Data.C_Gsk16x6x19(i).ZenkiShokyakuGakuSoto
                        End If
                        '前期までの償却額
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsZenkiShokyakuGakuNull = False Then
                            IchijiMeisaiRecord.ZenkiShokyakuGaku = Gsk16x6x19Data.C_Gsk16x6x19(i).ZenkiShokyakuGaku
                        End If

                        ' The flag is set to True for every imported Ichiji row, even when
                        ' IchijiToukiShokyakuGaku is null.
                        IchijiMeisaiRecord.TokiShokyakuGakuKbn = True

                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsIchijiToukiShokyakuGakuNull = False Then
                            IchijiMeisaiRecord.TokiShokyakuGaku = Gsk16x6x19Data.C_Gsk16x6x19(i).IchijiToukiShokyakuGaku
                        End If
                        If Gsk16x6x19Data.C_Gsk16x6x19(i).IsKimatsuChoboKagakuNull = False Then
                            IchijiMeisaiRecord.KimatsuChoboGaku = Gsk16x6x19Data.C_Gsk16x6x19(i).KimatsuChoboKagaku
                        End If

                        Me.ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.AddM_HtsB16x06IchijiMeisaiRow(IchijiMeisaiRecord)
                        IchijiMeisaiID += 1

                    Case "1" '単票得点
                        If ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count = 0 Then
                            ' The Shoho header case shares one row with the Zeiho case, so no
                            ' second header is ever added.
                            KintoServiceRecord = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.NewM_HtsB16x06Row()
                            KintoServiceRecord.JimushoID = UserContext.JimushoID
                            KintoServiceRecord.NaibuID = UserContext.Komonsaki.NaibuID
                        Else
                            KintoServiceRecord = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06(0)
                        End If
                        If ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count = 0 Then
                            ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.AddM_HtsB16x06Row(KintoServiceRecord)
                        End If
                End Select

            End If

        Next

        'アンマッチがある場合は、曖昧な作りになっているが、
        'マッチ分の行を最大レコードのデータテーブルの件数にあわせてブランクの行をマッチングする
        HtsB16x06KintoMeisaiTable = ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai
        HtsB16x06IchijiMeisaiTable = ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai

        Dim HtsB16x06KintoMeisaiRecordIDMax As Integer
        Dim HtsB16x06IchijiMeisaiRecordIDMax As Integer

        ' The shorter detail table is padded with rows that carry only the office ID, client ID
        ' and MeisaiID, until both counts match. With 3 Kinto rows (IDs 0 to 2) and 1 Ichiji row
        ' (ID 0), Ichiji rows with IDs 1 and 2 are added. When the counts are already equal,
        ' neither loop runs.
        If HtsB16x06KintoMeisaiTable.Count < HtsB16x06IchijiMeisaiTable.Count Then
            ' Numbering starts at the current Count. Because the earlier IDs are 0 to Count-1, the
            ' padding rows continue that sequence without a clash.
            HtsB16x06KintoMeisaiRecordIDMax = HtsB16x06KintoMeisaiTable.Count
            Do While HtsB16x06KintoMeisaiTable.Count < HtsB16x06IchijiMeisaiTable.Count
                KintoMeisaiRecord = HtsB16x06KintoMeisaiTable.NewM_HtsB16x06KintoMeisaiRow()
                KintoMeisaiRecord.JimushoID = UserContext.JimushoID
                KintoMeisaiRecord.NaibuID = UserContext.Komonsaki.NaibuID

                KintoMeisaiRecord.MeisaiID = HtsB16x06KintoMeisaiRecordIDMax
                HtsB16x06KintoMeisaiTable.AddM_HtsB16x06KintoMeisaiRow(KintoMeisaiRecord)

                HtsB16x06KintoMeisaiRecordIDMax = HtsB16x06KintoMeisaiRecordIDMax + 1
            Loop
        ElseIf HtsB16x06IchijiMeisaiTable.Count < HtsB16x06KintoMeisaiTable.Count Then
            ' Mirror case of the loop above, padding the Ichiji table to the Kinto count in the
            ' same way.
            HtsB16x06IchijiMeisaiRecordIDMax = HtsB16x06IchijiMeisaiTable.Count
            Do While HtsB16x06IchijiMeisaiTable.Count < HtsB16x06KintoMeisaiTable.Count
                IchijiMeisaiRecord = HtsB16x06IchijiMeisaiTable.NewM_HtsB16x06IchijiMeisaiRow()
                IchijiMeisaiRecord.JimushoID = UserContext.JimushoID
                IchijiMeisaiRecord.NaibuID = UserContext.Komonsaki.NaibuID

                IchijiMeisaiRecord.MeisaiID = HtsB16x06IchijiMeisaiRecordIDMax
                HtsB16x06IchijiMeisaiTable.AddM_HtsB16x06IchijiMeisaiRow(IchijiMeisaiRecord)

                HtsB16x06IchijiMeisaiRecordIDMax = HtsB16x06IchijiMeisaiRecordIDMax + 1
            Loop
        End If

        ' Header row 0 is created here when no source row had "1" in ZeihoMeisaiTypeKbn or
        ' ShohoMeisaiTypeKbn, so the two totals always have a row to land on. They overwrite
        ' whatever the header held before.
        Dim Record As Jalnorex.Pap05.Hts.Data2025.HtsB16x06Data.M_HtsB16x06Row

        '全表で共通
        If ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count = 0 Then
            Record = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.NewM_HtsB16x06Row()
            Record.JimushoID = UserContext.JimushoID
            Record.NaibuID = UserContext.Komonsaki.NaibuID
            ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.AddM_HtsB16x06Row(Record)
        End If
        ' Record refers to row 0 whether that row was just added or already existed. The totals it
        ' receives come only from Kinto detail rows; Ichiji amounts are not summed.
        Record = ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06(0)

        '一時差異等　金銭債権　本事業年度の課税標準額算出　差引償却超過額の合計
        Record.KintoShokyakuChokaTotal = KintoMeisaiShokyakuChokaTotal
        '一時差異等　金銭債権　本事業年度の課税標準額算出　本事業年度認容額
        Record.KintoTokiKurikoshiTotal = KintoMeisaiTotal

        ' Only the local references are released; the header and detail rows stay in
        ' ShinkokushoInputData.
        Record = Nothing

        KintoMeisaiRecord = Nothing
        IchijiMeisaiRecord = Nothing

    End Sub

#End Region

End Class
