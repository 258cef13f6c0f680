' Copies figures from the form's Gsk16x6x19Data and Gsk16x1x19Data source tables into the B05x01
' and B16x01 tables held by ShinkokushoInputData. GskData_B5xMeisaiInyo totals two amounts over
' the source rows of type "1". It then writes each total into the B05x01 detail row whose KbnName
' matches the name in entry 5 or 6 of M_HtsBeppyoAutoTenki, adding such a row when none matches.
' GskData_B16x1Inyo rebuilds the B16x01 detail table, turning each type "0" source row into one
' detail row, and makes sure a single header row exists once a type "1" row is seen. Both take
' their key columns from UserContext; with an empty source the first changes nothing and the
' second only empties the B16x01 detail table.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Data.Common
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Common.UI2025

Partial Public Class frmHtsGskInyo
    Inherits Framework.UI.FormBase

#Region " フィールド (全般) "

    '申告書インプットデータ

    'Wit-GSK16x1x19情報データ
    'Wit-GSK16x6x19情報データ

#End Region

#Region "１．データを操作する処理群"

#Region "  B_05x_01_MeisaiフォームとのGsk連携"

    'Gskデータの引用（決算書∨B_05x_01_Meisaiテーブル・準備金・引当金）
    Private Sub GskData_B5xMeisaiInyo()
        '取得するデータが無ければ何もしない
        If Gsk16x6x19Data.C_Gsk16x6x19.Count = 0 Then Exit Sub

        ' Works in two passes: it first totals the source rows, then posts the totals into
        ' matching rows. Each posted value replaces whatever the matched row held in that column
        ' rather than adding to it, so calling the method twice gives the same result as calling
        ' it once.
        Dim Kakko As Integer
        Dim Kakutoku As Decimal
        Dim Antei As Decimal
        ' Both totals start at 0. A null amount adds nothing, and if no source row has type "1"
        ' both totals stay 0. They are still posted below whenever the matching TenkiKbn is set,
        ' which overwrites existing values with 0.
        Kakutoku = 0
        Antei = 0

        Dim NewRow As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow
        Dim i As Integer
        Dim j As Integer

        Dim GskKbnName As String
        Dim KbnFlg As Boolean

        ' Example: two type "1" rows with SaShihikiShokyakuChokaGaku 100 and 250 and
        ' ToukiSonkinNinyouGaku null and 40 give Kakutoku 350 and Antei 40. Rows whose
        ' ZeihoMeisaiTypeKbn is null or any other value are ignored.
        For i = 0 To Gsk16x6x19Data.C_Gsk16x6x19.Count - 1
            If Not Gsk16x6x19Data.C_Gsk16x6x19(i).IsZeihoMeisaiTypeKbnNull Then
                If Gsk16x6x19Data.C_Gsk16x6x19(i).ZeihoMeisaiTypeKbn.Equals("1") Then
                    If Not Gsk16x6x19Data.C_Gsk16x6x19(i).IsSaShihikiShokyakuChokaGakuNull Then
                        Kakutoku = Kakutoku + Gsk16x6x19Data.C_Gsk16x6x19(i).SaShihikiShokyakuChokaGaku
                    End If

                    If Not Gsk16x6x19Data.C_Gsk16x6x19(i).IsToukiSonkinNinyouGakuNull Then
                        Antei = Antei + Gsk16x6x19Data.C_Gsk16x6x19(i).ToukiSonkinNinyouGaku
                    End If
                End If
            End If
        Next

        '区分重複カウントを初期化
        Kakko = 0
        '別表項目が存在する場合
        If Me.ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(5).TenkiKbn Then
            ' KbnFlg records whether an existing row with the same KbnName was found. It is reset
            ' at the start of each block so that the second search does not inherit the first
            ' block's result.
            KbnFlg = False
            '達成した積立金額を入力する場合
            For i = 0 To Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Count - 1
                ' The search walks the detail rows in table order and stops at the first one whose
                ' KbnName equals RiekiTsumitateName. Later rows carrying the same name are left
                ' untouched.
                GskKbnName = Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai(i).KbnName
                '別表項目と区分名称が一致する場合
                If Me.ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(5).RiekiTsumitateName. _
                    Equals(GskKbnName) Then
                    ' Only KichuZoka is set on the matched row; all its other columns keep their
                    ' current values.
                    Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai(i).KichuZoka = Kakutoku
                    KbnFlg = True
                    Exit For
                End If
            Next
            If Not KbnFlg Then
                ' Reached only when no row carried the name. A fresh row is built with its key
                ' columns from UserContext and the name copied from entry 5, so a later run finds
                ' and updates this row instead of adding another.
                NewRow = Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow
                NewRow.JimushoID = UserContext.JimushoID
                NewRow.NaibuID = UserContext.Komonsaki.NaibuID
                ' MeisaiID takes the row count before the add, so with three rows already present
                ' the new row gets MeisaiID 3.
                NewRow.MeisaiID = Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Count
                NewRow.KbnName = Me.ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(5).RiekiTsumitateName
                NewRow.KichuZoka = Kakutoku
                ' Once added, the row is visible to the second block's search below.
                Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.AddM_HtsB05x01MeisaiRow(NewRow)
            End If
        End If
        '別表項目が存在する場合
        If Me.ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(6).TenkiKbn Then
            ' Mirrors the first block for entry 6, writing Antei into KichuGensho. If entries 5
            ' and 6 share the same RiekiTsumitateName, this search finds the row the first block
            ' matched or added, so one row ends up holding both KichuZoka and KichuGensho.
            KbnFlg = False
            '達成した積立金額を入力する場合
            For j = 0 To Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Count - 1
                GskKbnName = Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai(j).KbnName
                '別表項目と区分名称が一致する場合
                If Me.ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(6).RiekiTsumitateName. _
                    Equals(GskKbnName) Then
                    Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai(j).KichuGensho = Antei
                    KbnFlg = True
                    Exit For
                End If
            Next
            If Not KbnFlg Then
                NewRow = Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow
                NewRow.JimushoID = UserContext.JimushoID
                NewRow.NaibuID = UserContext.Komonsaki.NaibuID
                ' Count here includes any row the first block added. For example, three original
                ' rows plus one added above gives this new row MeisaiID 4.
                NewRow.MeisaiID = Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Count
                NewRow.KbnName = Me.ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(6).RiekiTsumitateName
                NewRow.KichuGensho = Antei
                Me.ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.AddM_HtsB05x01MeisaiRow(NewRow)
            End If
        End If

        ' Clearing the local reference does not remove the row already placed in the table.
        NewRow = Nothing
    End Sub

#End Region

#Region "  B_16x_01_Meisaiフォームとのgsk連携"

    'Gskデータの引用（決算書∨B_16x_01_Meisaiテーブル）
    Private Sub GskData_B16x1Inyo()
        ' Rebuilds the B16x01 detail table from Gsk16x1x19Data. Each source row with MeisaiTypeKbn
        ' "0" becomes one detail row, a "1" row only ensures that a header row exists, and rows
        ' with a null or any other type are skipped. criterion numbers the new detail rows 0, 1, 2
        ' and so on in source order; only type "0" rows consume a number.
        Dim criterion As Integer

        ' The detail table is emptied before the early exit, so an empty source still leaves it
        ' empty. The header table, by contrast, is cleared only when there is source data.
        criterion = 0   '基準の初期化
        '明細データテーブルをクリア
        Me.ShinkokushoInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Clear()
        '取得するデータが無ければ何もしない
        If Me.Gsk16x1x19Data.C_Gsk16x1x19.Count = 0 Then Exit Sub

        'テーブルをクリア
        Me.ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01.Clear()

        Dim NewHeadRow As HtsB16x01Data.M_HtsB16x01Row
        Dim NewMeisaiRow As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow 'New明細行

        Dim i As Integer

        For i = 0 To Gsk16x1x19Data.C_Gsk16x1x19.Count - 1
            If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsMeisaiTypeKbnNull Then
                If (Gsk16x1x19Data.C_Gsk16x1x19(i).MeisaiTypeKbn.Equals("0") _
                    OrElse Gsk16x1x19Data.C_Gsk16x1x19(i).MeisaiTypeKbn.Equals("1")) Then

                    ' Example: source types "0", "1", "0", "2" give detail rows with MeisaiID 0
                    ' and 1 and one header row, and the "2" row is ignored.
                    If Gsk16x1x19Data.C_Gsk16x1x19(i).MeisaiTypeKbn.Equals("0") Then
                        NewMeisaiRow = Me.ShinkokushoInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.NewM_HtsB16x01MeisaiRow
                        '新規明細行の主キーをセット
                        NewMeisaiRow.JimushoID = UserContext.JimushoID
                        NewMeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                        ' Because the table was cleared above, IDs start at 0 and are unique
                        ' within this rebuild.
                        NewMeisaiRow.MeisaiID = criterion
                        criterion = criterion + 1 '基準に＋１する
                        NewMeisaiRow.InputMethodKbn = Gsk16x1x19Data.C_Gsk16x1x19(i).InputMethodKbn
                        ' From here on, each optional source column is copied only when it is not
                        ' null. A null leaves the new row's column at its default, and since every
                        ' detail row is freshly created, no value carries over from an earlier
                        ' source row.
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsShisanShubetsuNull Then
                            NewMeisaiRow.ShisanShubetsu = Gsk16x1x19Data.C_Gsk16x1x19(i).ShisanShubetsu
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKozoNameNull Then
                            NewMeisaiRow.ShisanKouzou = Gsk16x1x19Data.C_Gsk16x1x19(i).KozoName
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSaimokuNameNull Then
                            ' Names longer than 16 Shift_JIS bytes are cut with MidB starting at
                            ' byte 1 for 16 bytes. Full-width characters take 2 bytes each, so 8
                            ' of them (16 bytes) pass unchanged while 10 of them (20 bytes) are
                            ' shortened.
                            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Gsk16x1x19Data.C_Gsk16x1x19(i).SaimokuName) >= 17 Then
                                NewMeisaiRow.ShisanSaimoku = Framework.Library.Strings.MidB(Gsk16x1x19Data.C_Gsk16x1x19(i).SaimokuName, 1, 16)
                            Else
                                NewMeisaiRow.ShisanSaimoku = Gsk16x1x19Data.C_Gsk16x1x19(i).SaimokuName
                            End If
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsHtsShisanShutokuDateNull Then
                            NewMeisaiRow.ShutokuDate = Gsk16x1x19Data.C_Gsk16x1x19(i).HtsShisanShutokuDate
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsHtsJigyoKyoyoDateNull Then
                            NewMeisaiRow.JyogyoDate = Gsk16x1x19Data.C_Gsk16x1x19(i).HtsJigyoKyoyoDate
                        End If
                        ' Flag columns such as TokiShokyakuTsukiKbn are set to True for every
                        ' imported row, whether or not the paired value below is null.
                        NewMeisaiRow.TokiShokyakuTsukiKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsTokiShokyakuTsukisuCalcNull Then
                            NewMeisaiRow.TokiShokyakuTsuki = Gsk16x1x19Data.C_Gsk16x1x19(i).TokiShokyakuTsukisuCalc
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsTaiyoNensuNull Then
                            NewMeisaiRow.TaiyoNensu = Gsk16x1x19Data.C_Gsk16x1x19(i).TaiyoNensu
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKishuBokaGakuNull Then
                            NewMeisaiRow.ChoboKimatsuChobo = Gsk16x1x19Data.C_Gsk16x1x19(i).KishuBokaGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKimatsuChoboKagakuTsumitateNull Then
                            NewMeisaiRow.ChoboKimatsuTsumitate = Gsk16x1x19Data.C_Gsk16x1x19(i).KimatsuChoboKagakuTsumitate
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsAsshukuTsumitateTorikuzushiGakuNull Then
                            NewMeisaiRow.ChoboTsumitateTorikuzushi = Gsk16x1x19Data.C_Gsk16x1x19(i).AsshukuTsumitateTorikuzushiGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKurikoshiChokaGakuNull Then
                            NewMeisaiRow.ChoboZenkiKurikoshi = Gsk16x1x19Data.C_Gsk16x1x19(i).KurikoshiChokaGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsZanzonGakuNull Then
                            NewMeisaiRow.ZanzonGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).ZanzonGaku
                        End If
                        NewMeisaiRow.KyuSashihikiShutokuKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSashihikiShutokuGakuNull Then
                            NewMeisaiRow.KyuSashihikiShutoku = Gsk16x1x19Data.C_Gsk16x1x19(i).SashihikiShutokuGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKyuShokyakuRateNull Then
                            NewMeisaiRow.KyuShokyakuRitsu = Gsk16x1x19Data.C_Gsk16x1x19(i).KyuShokyakuRate
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKyuFutsuShokyakuZokaRateNull Then
                            NewMeisaiRow.KyuZokaRitsu = Convert.ToInt32(Gsk16x1x19Data.C_Gsk16x1x19(i).KyuFutsuShokyakuZokaRate)
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsShokyakuRateUchiNull Then
                            NewMeisaiRow.ShokyakuRitsuKakko = Gsk16x1x19Data.C_Gsk16x1x19(i).ShokyakuRateUchi
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsShokyakuRateNull Then
                            NewMeisaiRow.ShokyakuRitsu = Gsk16x1x19Data.C_Gsk16x1x19(i).ShokyakuRate
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsFutsuShokyakuZokaRateNull Then
                            NewMeisaiRow.ZokaRitsu = Convert.ToInt32(Gsk16x1x19Data.C_Gsk16x1x19(i).FutsuShokyakuZokaRate)
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSpecialWarimashiShokyakuritsuBunshiNull Then
                            ' The Bumbo check avoids a division by zero; a zero denominator leaves
                            ' TekiyoJoKoShokyakuRitsu unset. Example: Bunshi 1 and Bumbo 4 give 1
                            ' / 4 * 100 = 25.
                            If Not Gsk16x1x19Data.C_Gsk16x1x19(i).SpecialWarimashiShokyakuritsuBumbo = 0 Then
                                NewMeisaiRow.TekiyoJoKoShokyakuRitsu = CInt(Framework.Library.Math.RoundDown(Gsk16x1x19Data.C_Gsk16x1x19(i).SpecialWarimashiShokyakuritsuBunshi _
                                                                                      / Gsk16x1x19Data.C_Gsk16x1x19(i).SpecialWarimashiShokyakuritsuBumbo * 100, 0))
                            End If
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsYokukiKurikoshiDateNull Then
                            NewMeisaiRow.FusokuYokukiKurikoshiZenkiGaku = CDec(Gsk16x1x19Data.C_Gsk16x1x19(i).YokukiKurikoshiDate)
                        End If
                        NewMeisaiRow.FusokuYokukiKurikoshiTokiGakuKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsYokukiKurikoshiTokiFusokuNull Then
                            NewMeisaiRow.FusokuYokukiKurikoshiTokiGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).YokukiKurikoshiTokiFusoku
                        End If
                        ' The rounding flag is fixed at "0" for every imported row, independent of
                        ' the source.
                        NewMeisaiRow.TokiSanshutsuGakuRoundKbn = "0"
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsShisanShuruiNameNull Then
                            ' Applies the same 16-byte Shift_JIS limit as SaimokuName above.
                            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Gsk16x1x19Data.C_Gsk16x1x19(i).ShisanShuruiName) >= 17 Then
                                NewMeisaiRow.ShisanShurui = Framework.Library.Strings.MidB(Gsk16x1x19Data.C_Gsk16x1x19(i).ShisanShuruiName, 1, 16)
                            Else
                                NewMeisaiRow.ShisanShurui = Gsk16x1x19Data.C_Gsk16x1x19(i).ShisanShuruiName
                            End If
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsShisanShutokuGakuNull Then
                            NewMeisaiRow.ShutokuGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).ShisanShutokuGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsAsshukuKishuTsumitateGakuNull Then
                            NewMeisaiRow.AsshukuTsumitateGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).AsshukuKishuTsumitateGaku
                        End If
                        NewMeisaiRow.SashihikiShutokuGakuKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsAsshukuKaiteiShutokuGakuNull Then
                            NewMeisaiRow.SashihikiShutokuGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).AsshukuKaiteiShutokuGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsShoninRuikeiShokyakugakuNull Then
                            NewMeisaiRow.SashihikiShutokuGakuUchi = Gsk16x1x19Data.C_Gsk16x1x19(i).ShoninRuikeiShokyakugaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSashihikiChoboKagakuNull Then
                            NewMeisaiRow.ChoboSashihikiChobo = Gsk16x1x19Data.C_Gsk16x1x19(i).SashihikiChoboKagaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsTokiSonkinSannyuGakuNull Then
                            NewMeisaiRow.ChoboSonkinKeijo = Gsk16x1x19Data.C_Gsk16x1x19(i).TokiSonkinSannyuGaku
                        End If
                        NewMeisaiRow.ChoboTotalKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsChobokagakuTotalNull Then
                            NewMeisaiRow.ChoboTotal = Gsk16x1x19Data.C_Gsk16x1x19(i).ChobokagakuTotal
                        End If
                        NewMeisaiRow.KyuShokyakukisogakuKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKyuTeigakuhoKisoNull Then
                            NewMeisaiRow.KyuShokyakukisogaku = Gsk16x1x19Data.C_Gsk16x1x19(i).KyuTeigakuhoKiso
                        End If
                        NewMeisaiRow.KyuSanshutsuGaku1Kbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKyuFutsuShokyakuSanshutsuGakuNull Then
                            NewMeisaiRow.KyuSanshutsuGaku1 = Gsk16x1x19Data.C_Gsk16x1x19(i).KyuFutsuShokyakuSanshutsuGaku
                        End If
                        NewMeisaiRow.KyuZokaGakuKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKyuFutsuShokyakuZokaGakuNull Then
                            NewMeisaiRow.KyuZokaGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).KyuFutsuShokyakuZokaGaku
                        End If
                        NewMeisaiRow.KyuNormalShokyakuLimitKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKyuFutsuShokyakuGakuNull Then
                            NewMeisaiRow.KyuNormalShokyakuLimit = Gsk16x1x19Data.C_Gsk16x1x19(i).KyuFutsuShokyakuGaku
                        End If
                        NewMeisaiRow.KyuSanshutsuGaku2Kbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKyuFutsuShokyakuGakuKintoNull Then
                            NewMeisaiRow.KyuSanshutsuGaku2 = Gsk16x1x19Data.C_Gsk16x1x19(i).KyuFutsuShokyakuGakuKinto
                        End If
                        NewMeisaiRow.ShokyakukisogakuKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsTeigakuhoKisoNull Then
                            NewMeisaiRow.Shokyakukisogaku = Gsk16x1x19Data.C_Gsk16x1x19(i).TeigakuhoKiso
                        End If
                        NewMeisaiRow.SanshutsuGakuKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsFutsuShokyakuSanshutsuGakuNull Then
                            NewMeisaiRow.SanshutsuGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).FutsuShokyakuSanshutsuGaku
                        End If
                        NewMeisaiRow.ZokaGakuKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsFutsuShokyakuZokaGakuNull Then
                            NewMeisaiRow.ZokaGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).FutsuShokyakuZokaGaku
                        End If
                        NewMeisaiRow.NormalShokyakuLimitKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsFutsuShokyakuGakuNull Then
                            NewMeisaiRow.NormalShokyakuLimit = Gsk16x1x19Data.C_Gsk16x1x19(i).FutsuShokyakuGaku
                        End If
                        NewMeisaiRow.TokiNormalShokyakuLimitKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsTokiFutsuShokyakuGakuNull Then
                            NewMeisaiRow.TokiNormalShokyakuLimit = Gsk16x1x19Data.C_Gsk16x1x19(i).TokiFutsuShokyakuGaku
                        End If

                        '図面区分番号取込がTrue時
                        If Me.KubunNumberInyo Then
                            ' KubunNumberInyo is a form-level switch. When it is False,
                            ' KubunNumber and KubunNumberSub stay at their defaults even if the
                            ' source row has them.
                            If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKubunNumberNull Then
                                NewMeisaiRow.KubunNumber = Gsk16x1x19Data.C_Gsk16x1x19(i).KubunNumber
                            End If
                            If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsKubunNumberSubNull Then
                                NewMeisaiRow.KubunNumberSub = Gsk16x1x19Data.C_Gsk16x1x19(i).KubunNumberSub
                            End If
                        End If

                        '2012-01-06 特別割増償却項目の追加
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSpecialWarimashiShokyakuJoNull Then
                            ' TekiyoJo, TekiyoJo2 and TekiyoKo are copied independently, so a row
                            ' may carry any mix of them.
                            NewMeisaiRow.TekiyoJo = Gsk16x1x19Data.C_Gsk16x1x19(i).SpecialWarimashiShokyakuJo
                        End If
                        '2012-10-23 TekiyoJo2の追加
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSpecialWarimashiShokyakuJo2Null Then
                            NewMeisaiRow.TekiyoJo2 = Gsk16x1x19Data.C_Gsk16x1x19(i).SpecialWarimashiShokyakuJo2
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSpecialWarimashiShokyakuKoNull Then
                            NewMeisaiRow.TekiyoKo = Gsk16x1x19Data.C_Gsk16x1x19(i).SpecialWarimashiShokyakuKo
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSpecialShokyakuGendoGakuTotalSotoNull Then
                            NewMeisaiRow.SpecialShokyakuLimitSoto = Gsk16x1x19Data.C_Gsk16x1x19(i).SpecialShokyakuGendoGakuTotalSoto
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSpecialShokyakuGendoGakuTotalNull Then
                            NewMeisaiRow.SpecialShokyakuLimit = Gsk16x1x19Data.C_Gsk16x1x19(i).SpecialShokyakuGendoGakuTotal
                        End If

                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsZenkiShokyakuFusokuGakuUchiNull Then
                            NewMeisaiRow.ZenkiFusokuGakuUchi = Gsk16x1x19Data.C_Gsk16x1x19(i).ZenkiShokyakuFusokuGakuUchi
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsZenkiShokyakuFusokuGakuNull Then
                            NewMeisaiRow.ZenkiFusokuGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).ZenkiShokyakuFusokuGaku
                        End If
                        ' As with the other Kbn flags, this is set to True before the value is
                        ' checked, so a null Total still leaves the flag on.
                        NewMeisaiRow.TokiAllShokyakuLimitTotalKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsTotalNull Then
                            NewMeisaiRow.TokiAllShokyakuLimitTotal = Gsk16x1x19Data.C_Gsk16x1x19(i).Total
                        End If

                        NewMeisaiRow.TokiShokyakuGakuKbn = True
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsTokiShokyakuGakuNull Then
                            NewMeisaiRow.TokiShokyakuGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).TokiShokyakuGaku
                        End If

                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSaShihikiShokyakuFusokuGakuNull Then
                            NewMeisaiRow.SashihikiShokyakuGakuFusoku = Gsk16x1x19Data.C_Gsk16x1x19(i).SaShihikiShokyakuFusokuGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSaShihikiShokyakuChokaGakuNull Then
                            NewMeisaiRow.SashihikiShokyakuGakuChoka = Gsk16x1x19Data.C_Gsk16x1x19(i).SaShihikiShokyakuChokaGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsZenkiKurikosiGakuSotoNull Then
                            NewMeisaiRow.ChokaZenkiKurikoshiGakuSoto = Gsk16x1x19Data.C_Gsk16x1x19(i).ZenkiKurikosiGakuSoto
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsZenkiKurikosiGakuNull Then
                            NewMeisaiRow.ChokaZenkiKurikoshiGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).ZenkiKurikosiGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsShokyakuFusokuNull Then
                            NewMeisaiRow.ChokaTokiNinyoFusokuGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).ShokyakuFusoku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsTsumitateTorikuzushiNull Then
                            NewMeisaiRow.ChokaTokiNinyoTsumitateGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).TsumitateTorikuzushi
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSashihikiTotalYokukiNull Then
                            NewMeisaiRow.ChokaYokukiKurikoshiGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).SashihikiTotalYokuki
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsYokukiKafusokuGakuNull Then
                            NewMeisaiRow.FusokuYokukiKurikoshiFusokuGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).YokukiKafusokuGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsTokiKirisuteShokyakuFusokuGakuNull Then
                            NewMeisaiRow.FusokuTokiRoundGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).TokiKirisuteShokyakuFusokuGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSashihikiYokukiKurikoshiGakuNull Then
                            NewMeisaiRow.FusokuYokukiKurikoshiGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).SashihikiYokukiKurikoshiGaku
                        End If
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsGappeiSpecialShokyakuFusokuNull Then
                            NewMeisaiRow.MergerSpecialShokyakuFusokuGaku = Gsk16x1x19Data.C_Gsk16x1x19(i).GappeiSpecialShokyakuFusoku
                        End If

                        ' NTekiyo takes the source's Beppyo16x1BikoMeisai text as is, with no
                        ' byte-length limit, unlike SaimokuName and ShisanShuruiName.
                        If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsBeppyo16x1BikoMeisaiNull Then
                            NewMeisaiRow.NTekiyo = Gsk16x1x19Data.C_Gsk16x1x19(i).Beppyo16x1BikoMeisai
                        End If

                        ' The row is added only after all its columns are set. Because this
                        ' happens inside the loop, the table order follows the source order of the
                        ' type "0" rows.
                        Me.ShinkokushoInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.AddM_HtsB16x01MeisaiRow(NewMeisaiRow)

                    ElseIf Gsk16x1x19Data.C_Gsk16x1x19(i).MeisaiTypeKbn.Equals("1") Then

                        Dim NewHData As HtsB16x01Data.M_HtsB16x01Row

                        ' The first type "1" row builds a header row holding only its key columns.
                        ' Later type "1" rows pick up row 0 and change nothing in it, and no
                        ' source column is copied into the header, so the header table holds
                        ' exactly one key-only row after any type "1" row.
                        If Me.ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01.Count = 0 Then
                            NewHData = Me.ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01.NewM_HtsB16x01Row
                            '新規ヘッダー行の主キーをセット
                            NewHData.JimushoID = UserContext.JimushoID
                            NewHData.NaibuID = UserContext.Komonsaki.NaibuID
                        Else
                            NewHData = Me.ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01(0)
                        End If
                        ' Count is still 0 only when a new row was built just above, so the add
                        ' happens once and an existing header is never added twice.
                        If Me.ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01.Count = 0 Then
                            Me.ShinkokushoInputData.HtsB16x01Data.M_HtsB16x01.AddM_HtsB16x01Row(NewHData)
                        End If
                    End If
                End If
            End If
        Next

        ' Releasing the locals leaves the rows already added in their tables.
        NewHeadRow = Nothing
        NewMeisaiRow = Nothing


    End Sub

#End Region

#End Region

End Class
