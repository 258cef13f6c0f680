' Fills the printed carryback-loss and disaster-loss report from several data tables held in the
' output info. OutputEdit reads the basic info to choose a row number (gyouBan) and decides
' whether to run one pass or two. For each pass it opens a form, chooses layers, applies position
' offsets, calls EditDataSet, and closes the form. EditDataSet loads six typed datasets, adds
' placeholder rows to any that are empty, and then calls four editors in a fixed order: C06x09
' detail rows, the C06x09 main row, B07x01 detail rows, and the B07x01 main row. The row number
' decides which C06x09 row and which of its detail rows are printed, and which heading is shown.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
  ''' <summary>
  '''    繰戻損失・災害損失に関する帳票の編集クラス
  ''' </summary>
  <ClassVersionAttribute("11.4.2")>
  Public Class HtsC06x09Edit
    Inherits EditBase


#Region "定数"
    Private Const ClassName As String = "HtsC06x09Edit"
#End Region

    ''' <summary>
    '''   申告データの編集をおこないます。
    ''' </summary>
    ''' <param name="report">帳票エンジン</param>
    ''' <param name="info">出力に使うデータセットなどの情報</param>
    ''' <param name="gyouBan">行番号</param>
    Public Sub EditDataSet(ByVal report As EngineBase, _
                           ByVal info As OutputInfoItem, _
                           ByVal gyouBan As Integer)

      ' Each dataset starts empty and is filled only by the Merge calls below, which take the
      ' same-named table from info.Data.
      Dim common As New CmmKomonsakiInfoData()                             '顧問先情報マスタ
      Dim htsBasicInfo As New HtsBasicInfoData                             '基本情報マスタ
      Dim c06x09 As New HtsC06x09Data()                                'ＨＴＳC06x09情報
      Dim c06x09meisai As New HtsC06x09MeisaiData                     'ＨＴＳC06x09Meisai情報
      Dim b07x01 As New HtsB07x01Data()                                'ＨＴＳB07x01情報
      Dim b07x01meisai As New HtsB07x01MeisaiData                     'ＨＴＳB07x01Meisai情報

      'データの読込み
      common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))           '顧問先情報マスタ読込み
      htsBasicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))     '基本情報マスタ読込み
      c06x09.Merge(info.Data.Tables("M_HtsC06x09"))                  'ＨＴＳC06x09情報
      c06x09meisai.Merge(info.Data.Tables("M_HtsC06x09Meisai"))       '繰戻所得計算書Meisai読込み
      b07x01.Merge(info.Data.Tables("M_HtsB07x01"))                  'ＨＴＳB07x01情報
      b07x01meisai.Merge(info.Data.Tables("M_HtsB07x01Meisai"))       '損失申告書Meisai読込み

      ' Each empty table gets a row keyed to the current office and client (the C06x09 table one
      ' per row number up to gyouBan). Later steps index
      ' row 0 (and gyouBan) without checking Count, so this keeps those reads from failing on a
      ' client with no saved data.
      If common.M_CmmKomonsakiInfo.Count = 0 Then '顧問先情報マスタ
        Dim common_row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        common_row = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
        common_row.JimushoID = UserContext.JimushoID
        common_row.NaibuID = UserContext.Komonsaki.NaibuID
        common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(common_row)
      End If

      If htsBasicInfo.M_HtsBasicInfo.Count = 0 Then '基本情報マスタ
        Dim htsBasicInfo_row As HtsBasicInfoData.M_HtsBasicInfoRow
        htsBasicInfo_row = htsBasicInfo.M_HtsBasicInfo.NewM_HtsBasicInfoRow
        htsBasicInfo_row.JimushoID = UserContext.JimushoID
        htsBasicInfo_row.NaibuID = UserContext.Komonsaki.NaibuID
        htsBasicInfo.M_HtsBasicInfo.AddM_HtsBasicInfoRow(htsBasicInfo_row)
      End If

      ' Rows are added until index gyouBan exists. Each new row's JigyoYoshikiKbn is the row count
      ' before the add. For example, an empty table with gyouBan 1 gets rows with "0" and then
      ' "1". A table that already has one row and gets gyouBan 1 gains a single row, with "1".
      Do While c06x09.M_HtsC06x09.Count <= gyouBan                'ＨＴＳC06x09情報マスタ
        Dim c06x09_row As HtsC06x09Data.M_HtsC06x09Row
        c06x09_row = c06x09.M_HtsC06x09.NewM_HtsC06x09Row
        c06x09_row.JimushoID = UserContext.JimushoID
        c06x09_row.NaibuID = UserContext.Komonsaki.NaibuID
        c06x09_row.JigyoYoshikiKbn = c06x09.M_HtsC06x09.Count.ToString()
        c06x09.M_HtsC06x09.AddM_HtsC06x09Row(c06x09_row)
      Loop

      If c06x09meisai.M_HtsC06x09Meisai.Count = 0 Then            '繰戻所得計算書Meisaiマスタ
        Dim c06x09meisai_row As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow
        c06x09meisai_row = c06x09meisai.M_HtsC06x09Meisai.NewM_HtsC06x09MeisaiRow
        c06x09meisai_row.JimushoID = UserContext.JimushoID
        c06x09meisai_row.NaibuID = UserContext.Komonsaki.NaibuID
        ' Only the key columns and MeisaiID 0 are set. JigyoYoshikiKbn is left unset, so this row
        ' is picked up by the gyouBan filter in EditDataSetC06x09Meisai only if that column's
        ' default happens to match.
        c06x09meisai_row.MeisaiID = 0
        c06x09meisai.M_HtsC06x09Meisai.AddM_HtsC06x09MeisaiRow(c06x09meisai_row)
      End If

      If b07x01.M_HtsB07x01.Count = 0 Then                                      'ＨＴＳB07x01情報マスタ
        Dim b07x01_row As HtsB07x01Data.M_HtsB07x01Row
        b07x01_row = b07x01.M_HtsB07x01.NewM_HtsB07x01Row
        b07x01_row.JimushoID = UserContext.JimushoID
        b07x01_row.NaibuID = UserContext.Komonsaki.NaibuID
        b07x01.M_HtsB07x01.AddM_HtsB07x01Row(b07x01_row)
      End If

      If b07x01meisai.M_HtsB07x01Meisai.Count = 0 Then                '損失申告書Meisaiマスタ
        Dim b07x01meisai_row As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow
        b07x01meisai_row = b07x01meisai.M_HtsB07x01Meisai.NewM_HtsB07x01MeisaiRow
        b07x01meisai_row.JimushoID = UserContext.JimushoID
        b07x01meisai_row.NaibuID = UserContext.Komonsaki.NaibuID
        b07x01meisai_row.MeisaiID = 0
        b07x01meisai.M_HtsB07x01Meisai.AddM_HtsB07x01MeisaiRow(b07x01meisai_row)
      End If

      '繰戻所得計算書Meisaiの編集
      EditDataSetC06x09Meisai(report, c06x09meisai, gyouBan)

      '繰戻所得計算書の編集
      EditDataSetC06x09(report, common, c06x09, htsBasicInfo, info, gyouBan)

      '損失申告書Meisaiの編集
      EditDataSetB07x01Meisai(report, b07x01meisai)

      '損失申告書の編集
      EditDataSetB07x01(report, b07x01)

      ' The datasets are disposed only after all four editors have finished reading them.
      common.Dispose()                            '顧問先情報マスタ
      htsBasicInfo.Dispose()                      '基本情報マスタ
      c06x09.Dispose()                            'c06x09
      c06x09meisai.Dispose()                      'c06x09Meisai
      b07x01.Dispose()                            'b07x01
      b07x01meisai.Dispose()                      'b07x01Meisai

    End Sub

    ''' <summary>
    ''' 繰戻所得計算書Meisaiの編集を行います。
    ''' </summary>
    ''' <param name="report">帳票エンジン</param>
    ''' <param name="c06x09Meisai">繰戻所得計算書Meisaiデータ</param>
    ''' <param name="gyouBan">行番号</param>
    Private Sub EditDataSetC06x09Meisai(ByVal report As EngineBase, _
                                        ByVal c06x09meisai As HtsC06x09MeisaiData, _
                                        ByVal gyouBan As Integer)

      ' j is the 1-based slot number of the form's detail lines. The format "0#" gives "01" for 1
      ' and "12" for 12. Only detail rows whose JigyoYoshikiKbn equals gyouBan are taken, in
      ' MeisaiID order, so slots follow MeisaiID order within the chosen row number.
      Dim j As Integer = 1
      '翌期以降に繰り越された被害(不能)差引不足額の計算書Meisai記入欄[2]〜[5]'0#で書き込み(1スタート)
      For Each MisaiRow As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow In CType(c06x09meisai.M_HtsC06x09Meisai.Select("JigyoYoshikiKbn = '" + gyouBan.ToString() + "'", "MeisaiID"), HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow())
        '青色事業専従者給与額等の非課税所得（年末調整、確定申告において所得から控除されたもの）を除外した金額のチェック
        If MisaiRow.KessonKingakuTou = False Then
          ' Each checkmark is shown or hidden per slot, so a slot's marks always match its row's
          ' flags whether or not the form defaults them to visible.
          report.Visible(String.Format("AoiroSaigaiKessonAoiro({0})", j.ToString("0#")), False)
        Else
          report.Visible(String.Format("AoiroSaigaiKessonAoiro({0})", j.ToString("0#")), True)
        End If
        '喪失または減少した住居または生活の基盤となる建物、事業用資産等の災害のための損失額のチェック
        If MisaiRow.SaigaiSonshitsuKin = False Then
          report.Visible(String.Format("AoiroSaigaiKessonSaigai({0})", j.ToString("0#")), False)
        Else
          report.Visible(String.Format("AoiroSaigaiKessonSaigai({0})", j.ToString("0#")), True)
        End If
        '被害(不能)差引不足額の計算書記入欄の[Ｂ]列
        Const defaultFormat As String = "#,###,###,###,###"
        ' The fourth argument of NRSetFormat is False only for slot 01 and True for every later
        ' slot. The loss amount in the first line is therefore formatted differently from the
        ' others.
        Dim isReset2 As Boolean = True
        If j = 1 Then
          isReset2 = False
        End If

        '損失額の金額を帳票にセットする
        report.Text("WA-C060-090-MISAI(" + j.ToString("0#") + ")", HtsReportCommon.NRSetFormat(MisaiRow.KojoMisaiKessonGaku, defaultFormat, 19, isReset2))

        'データがプラスかどうかで帳票書式を変更する
        Dim defaultFormat10 As String = "#,###,###,###,###"
        ' The zero-printing pattern (ending "##0") is used only when this row's loss amount is
        ' above zero. For example, a loss of 300000 with nothing deducted prints 0 in the
        ' deduction column; a loss of 0 leaves both following columns blank.
        If Decimal.Zero < MisaiRow.KojoMisaiKessonGaku Then
          defaultFormat10 = "#,###,###,###,##0"
        End If
        '当期分所得から控除しきれなかった被害(不能)差引不足額
        report.Text("WA-C060-090-KOZYO(" + j.ToString("0#") + ")", HtsReportCommon.NRSetFormat(MisaiRow.ToukiKojoGaku, defaultFormat10, 19, True))
        '翌期へ繰り越す被害(不能)差引不足額
        If j <> 1 Then
          ' Slot 01 never receives a carry-forward amount. Only slots 02 and later print
          ' YokukiKurikoshiGaku.
          report.Text("WA-C060-090-YOKKI(" + j.ToString("0#") + ")", HtsReportCommon.NRSetFormat(MisaiRow.YokukiKurikoshiGaku, defaultFormat10, 19, True))
        End If

        ' Advancing j once per selected row keeps field numbers contiguous even when MeisaiID
        ' values have gaps.
        j += 1

      Next

    End Sub

    ''' <summary>
    ''' 繰戻所得計算書の編集を行います。
    ''' </summary>
    ''' <param name="report">帳票エンジン</param>
    ''' <param name="common">顧問先情報データ</param>
    ''' <param name="c06x09">c06x09データ</param>
    ''' <param name="htsBasic">基本情報データ</param>
    ''' <param name="info">TOP帳票判定用</param>
    ''' <param name="gyouBan">行番号</param>
    Private Sub EditDataSetC06x09(ByVal report As EngineBase, _
                                  ByVal common As CmmKomonsakiInfoData, _
                                  ByVal c06x09 As HtsC06x09Data, _
                                  ByVal htsBasic As HtsBasicInfoData, _
                                  ByVal info As OutputInfoItem, _
                                  ByVal gyouBan As Integer)
      '------------------------------------------------------------
      '顧問先情報
      '------------------------------------------------------------

      '氏名又は名称(納税者)
      report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
      '事業・所得に関する事項
      report.Visible("JigyoYoshiki-1go", gyouBan = 0)
      ' Row number 0 shows the 1go heading and row number 1 shows the 3go heading. Any other
      ' value, such as 2, hides both.
      report.Visible("JigyoYoshiki-3go", gyouBan = 1)

      '課税期間（自）
      report.Text("WR-B000-000-ZGYO-ZGY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
      ' Each period date is printed as three separate fields: era year ("ggy"), month ("m") and
      ' day ("d"). The same split is used for the end date below.
      report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
      report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
      '課税期間（至）
      report.Text("WR-B000-000-ZGYO-IGY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
      report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
      report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

      ' The purpose label is written only for these four report kinds. Any other kind leaves
      ' WR-YOUTO as the form supplies it.
      Select Case info.ReportSyurui
        Case ReportSyurui.HikaeFrame
          '控用 
          report.Text("WR-YOUTO", "控用")
        Case ReportSyurui.JimushoHikaeFrame
          '事務所控
          report.Text("WR-YOUTO", "事務所控用")
        Case ReportSyurui.TeisyEhon
          '提出用写
          report.Text("WR-YOUTO", "提出用写")
        Case ReportSyurui.Syugo
          '提出用
          report.Text("WR-YOUTO", "提出用")
      End Select

      '------------------------------------------------------------
      'C06x09データ
      '------------------------------------------------------------
      '所得金額
      '小数点⇔整数の場合
      If c06x09.M_HtsC06x09(gyouBan).KojoMaeShotokuKingakuKbn = False Then
        ' When KojoMaeShotokuKingakuKbn is False the pattern ends in "##0", so zero prints as 0.
        ' When it is True, zero is left blank.
        report.Text("KojoMaeShotokuKingaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).KojoMaeShotokuKingaku, "#,###,###,###,##0", 19, True))
      Else
        report.Text("KojoMaeShotokuKingaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).KojoMaeShotokuKingaku, "#,###,###,###,###", 19, True))
      End If
      '所得控除限度額
      report.Text("ShotokuKojoGendoGaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).ShotokuKojoGendoGaku, "#,###,###,###,##0", 19, True))
      '青色事業専従者給与額等の非課税所得（年末調整、確定申告において所得から控除されたもので所得から控除しない金額のチェック
      If "1".Equals(c06x09.M_HtsC06x09(gyouBan).TokiKbn) = True Then
        ' TokiKbn "1" and "2" select one of the two mutually exclusive checkmarks. Any other
        ' value, including an unset one, hides both, because "1".Equals returns False for anything
        ' but "1".
        report.Visible("AoiroSaigaiKessonAoiro-Toki", True)
      Else
        report.Visible("AoiroSaigaiKessonAoiro-Toki", False)
      End If

      '喪失または減少した住居または生活の基盤となる建物、事業用資産等の災害のための損失額のチェック
      If "2".Equals(c06x09.M_HtsC06x09(gyouBan).TokiKbn) = True Then
        report.Visible("AoiroSaigaiKessonSaigai-Toki", True)
      Else
        report.Visible("AoiroSaigaiKessonSaigai-Toki", False)
      End If

      '差引不足額　計
      '当期分（翌期に繰り越される被害(不能)差引不足額の合計金額）
      report.Text("ToukibunKojoMisaiKessonGaku-Toki", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).ToukibunKojoMisaiKessonGaku, "#,###,###,###,###", 19, True))
      '差引不足額　計：繰戻損失額　　計+当期分(当期分所得から控除する被害(不能)差引き不足額の計算書の[Ｂ]列 合計金額+翌期に繰り越される被害(不能)差引不足額の[2]列(見出しは除く)からの合計金額)
      report.Text("ToukibunSaigaiKojoMisaiKessonGaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).NToukibunSaigaiKojoMisaiKessonGaku, "#,###,###,###,###", 19, True))
      '以下 その金額から順次控除し、 斜線より下へ記入
      '前期までに控除された繰戻損失額の残額
      report.Text("ToukibunSaigaiYokukiKurikoshiGaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).NToukibunSaigaiYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))
      '当期分所得から控除する被害(不能)差引不足額
      report.Text("ToukibunAoiroKojoMisaiKessonGaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).NToukibunAoiroKojoMisaiKessonGaku, "#,###,###,###,###", 19, True))
      '翌期に繰り越される被害(不能)差引不足額
      report.Text("ToukibunYokukiKurikoshiGaku-Toki", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).ToukibunYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))

      '翌期に繰り越される被害(不能)差引不足額の[2]列(見出しは除く)からの合計金額
      report.Text("YokukiKurikoshiSoTotal", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).NYokukiKurikoshiSoTotal, "#,###,###,###,###", 19, True))

      '当期分所得から控除する被害(不能)差引き不足額の計算書の[Ｂ]列 合計金額
      report.Text("WA-C060-090-MISAI-KEI", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).ToukibunKojoMisaiKessonTotal, "#,###,###,###,###", 19, True))

      '[Ｂ]列 合計金額が正の場合、0も印字する書式で帳票項目にセット
      If Decimal.Zero < c06x09.M_HtsC06x09(gyouBan).ToukibunKojoMisaiKessonTotal Then
        ' The choice of pattern depends on the B column total, not on the amount being printed.
        ' With a B total of 800000 and ToukiKojoTotal 0, the field prints 0; with a B total of 0
        ' it stays blank. This mirrors the per-slot rule in EditDataSetC06x09Meisai.
        report.Text("WA-C060-090-KOZYO-KEI", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).ToukiKojoTotal, "#,###,###,###,##0", 19, True))
      Else
        report.Text("WA-C060-090-KOZYO-KEI", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).ToukiKojoTotal, "#,###,###,###,###", 19, True))
      End If

      '[Ｂ]列 合計金額が正の場合、0も印字する書式で帳票項目にセット
      If Decimal.Zero < c06x09.M_HtsC06x09(gyouBan).ToukibunKojoMisaiKessonTotal Then
        ' The same B column test decides whether a zero carry-forward total prints as 0 or as
        ' blank.
        report.Text("WA-C060-090-YOKKI-KEI", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).YokukiKurikoshiTotal, "#,###,###,###,##0", 19, True))
      Else
        report.Text("WA-C060-090-YOKKI-KEI", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).YokukiKurikoshiTotal, "#,###,###,###,###", 19, True))
      End If

      '災害・盗難・横領　－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
      report.Text("TokiKessonGaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).TokiKessonGaku, "#,###,###,###,###", 19, True))
      ' The loss, insurance and net amounts below are always read from row gyouBan, which
      ' EditDataSet guarantees exists.
      report.Text("SaigaiSonshitsuGaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).SaigaiSonshitsuGaku, "#,###,###,###,###", 19, True))
      report.Text("HokenKingaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).HokenKingaku, "#,###,###,###,###", 19, True))
      '金額0以外 
      If Decimal.Zero <> c06x09.M_HtsC06x09(gyouBan).SaigaiSonshitsuGaku Then
        '項目にセット
        report.Text("SashihikiSaigaiSonshitsuGaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).SashihikiSaigaiSonshitsuGaku, "#,###,###,###,##0", 19, True))
      Else
        ' The net amount prints 0 whenever the disaster loss itself is non-zero. For example,
        ' SaigaiSonshitsuGaku 500000 with SashihikiSaigaiSonshitsuGaku 0 prints 0, while both at 0
        ' leaves the field blank.
        report.Text("SashihikiSaigaiSonshitsuGaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).SashihikiSaigaiSonshitsuGaku, "#,###,###,###,###", 19, True))
      End If
      '金額0以外の場合、0も印字する書式で帳票項目にセット
      If Decimal.Zero <> c06x09.M_HtsC06x09(gyouBan).TokiKessonGaku OrElse Decimal.Zero <> c06x09.M_HtsC06x09(gyouBan).SashihikiSaigaiSonshitsuGaku Then
        ' The carried deduction prints 0 if either the recorded loss or the net disaster loss is
        ' non-zero. It is blank only when both are zero.
        report.Text("KurikoshiKojoSonshitsuGaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).KurikoshiKojoSonshitsuGaku, "#,###,###,###,##0", 19, True))
      Else
        report.Text("KurikoshiKojoSonshitsuGaku", HtsReportCommon.NRSetFormat(c06x09.M_HtsC06x09(gyouBan).KurikoshiKojoSonshitsuGaku, "#,###,###,###,###", 19, True))
      End If

      ' For e-Tax output, each period date is also written as one digit string. The year, month
      ' and day are formatted to 4, 2 and 2 digits and joined in that order into an 8-character
      ' value.
      If ReportCommonInfo.Instance.Etax Then
        '課税期間(自)の西暦年月日
        report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & _
                                         HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & _
                                         HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
        '課税期間(至)の西暦年月日
        report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & _
                                         HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & _
                                         HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
      End If
    End Sub

    ''' <summary>
    ''' 損失申告書Meisaiの編集を行います。
    ''' </summary>
    ''' <param name="report">帳票エンジン</param>
    ''' <param name="b07x01Meisai">b07x01meisaiデータ</param>
    Private Sub EditDataSetB07x01Meisai(ByVal report As EngineBase, _
                                        ByVal b07x01Meisai As HtsB07x01MeisaiData)

      ' Unlike the C06x09 details, every B07x01 detail row is printed regardless of gyouBan. The
      ' slot number comes from the row's position in the table, not from MeisaiID.
      For intLoop As Integer = 0 To b07x01Meisai.M_HtsB07x01Meisai.Count - 1
        Dim j As String

        ' "{0:00}" turns index 0 into "01", so the slot numbering matches the 1-based field names
        ' used by EditDataSetC06x09Meisai.
        j = String.Format("{0:00}", intLoop + 1)
        Dim b07x01meisai_row As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow = b07x01Meisai.M_HtsB07x01Meisai(intLoop)

        '課税期間（自）
        report.Text(String.Format("WR-C060-090-ZGY({0})", j), HtsReportCommon.CreateDateStringYmd(b07x01meisai_row.NJigyoNendoDateFrom, "ggy"))
        report.Text(String.Format("WA-C060-090-ZMM({0})", j), HtsReportCommon.CreateDateStringYmd(b07x01meisai_row.NJigyoNendoDateFrom, "m"))
        report.Text(String.Format("WA-C060-090-ZDD({0})", j), HtsReportCommon.CreateDateStringYmd(b07x01meisai_row.NJigyoNendoDateFrom, "d"))

        '課税期間（至）
        report.Text(String.Format("WR-C060-090-IGY({0})", j), HtsReportCommon.CreateDateStringYmd(b07x01meisai_row.NJigyoNendoDateTo, "ggy"))
        report.Text(String.Format("WA-C060-090-IMM({0})", j), HtsReportCommon.CreateDateStringYmd(b07x01meisai_row.NJigyoNendoDateTo, "m"))
        report.Text(String.Format("WA-C060-090-IDD({0})", j), HtsReportCommon.CreateDateStringYmd(b07x01meisai_row.NJigyoNendoDateTo, "d"))

        ' Clearing the variable only drops this local reference. The row stays in the dataset
        ' until EditDataSet disposes it.
        b07x01meisai_row = Nothing
      Next

    End Sub

    ''' <summary>
    ''' 損失申告書の編集を行います。
    ''' </summary>
    ''' <param name="report">帳票エンジン</param>
    ''' <param name="b07x01">b07x01メインデータ</param>
    Private Sub EditDataSetB07x01(ByVal report As EngineBase, _
                                  ByVal b07x01 As HtsB07x01Data)

      ' Only the first row is read. EditDataSet adds a placeholder row when the table is empty, so
      ' index 0 exists.
      Dim b07x01_row As HtsB07x01Data.M_HtsB07x01Row = b07x01.M_HtsB07x01(0)

      Dim shotokuKojoGendoWariaiDelLine100 As Boolean = False
      Dim shotokuKojoGendoWariaiDelLine50 As Boolean = False
      '所得控除限度割合
      Select Case b07x01_row.ShotokuKojoGendoWariaiKbn
        Case "0"
          shotokuKojoGendoWariaiDelLine100 = True
        Case "4"
          shotokuKojoGendoWariaiDelLine50 = True
      End Select

      report.Visible("ShotokuKojoGendoWariaiDelLine100-O", shotokuKojoGendoWariaiDelLine100)
      report.Visible("ShotokuKojoGendoWariaiDelLine100-U", shotokuKojoGendoWariaiDelLine100)
      report.Visible("ShotokuKojoGendoWariaiDelLine50-O", shotokuKojoGendoWariaiDelLine50)
      report.Visible("ShotokuKojoGendoWariaiDelLine50-U", shotokuKojoGendoWariaiDelLine50)

      '災害種類
      report.Text("SaigaiShuruiName", b07x01_row.SaigaiShuruiName)
      '災害止み年月日
      report.Text("SaigaiStopDate-Year", HtsReportCommon.CreateDateStringYmd(b07x01_row.NSaigaiStopDate, "ggy"))
      ' The disaster end date uses the same era-year, month and day split as the period dates.
      report.Text("SaigaiStopDate-Month", HtsReportCommon.CreateDateStringYmd(b07x01_row.NSaigaiStopDate, "m"))
      report.Text("SaigaiStopDate-Day", HtsReportCommon.CreateDateStringYmd(b07x01_row.NSaigaiStopDate, "d"))

      b07x01_row = Nothing

    End Sub

    ''' <summary>
    '''   出力帳票のフォームおよびレイヤーの選択と、編集処理を呼び出します。
    ''' </summary>
    ''' <param name="report">帳票エンジン</param>
    ''' <param name="info">出力に使うデータセットなどの情報</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, _
                                    ByVal info As OutputInfoItem)

      ' Only the basic info is read here, to choose the row number. It needs at least one row,
      ' because unlike EditDataSet nothing adds a placeholder to it here.
      Dim htsBasic As New HtsBasicInfoData                             '基本情報マスタ  事業所得の頁数を取得するため
      Dim gyouBan As Integer
      ' The loop runs from 0 to pageCount, so there are at most two passes, with i equal to 0 and
      ' then 1.
      Dim pageCount As Integer = 1

      '・頁数　事業所得の
      htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))     '基本情報マスタ読込み

      '処理を一度や2度じゃないからループ
      For i As Integer = 0 To pageCount

        '処理ごとに必ず閉じる
        Try
          '行番号変数の設定
          If htsBasic.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then

            '事業情報１記載分
            gyouBan = 0
            ' Bumping i inside the loop ends it after one pass. On the first pass i becomes 1, the
            ' Next step makes it 2, and 2 exceeds pageCount, so only the row 0 form is produced.
            i = i + 1
          ElseIf htsBasic.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then

            '電気供給業の方
            gyouBan = 1
            ' The electricity-supplier case also stops after one pass, but prints row number 1.
            i = i + 1
          Else

            '旧事情記載分
            gyouBan = i
          End If

          '印刷種類が「差出用」の場合、
          '有効な様式名の変更と、レイヤーの指定していく
          If ReportCommonInfo.Instance.Etax Then

            ' For e-Tax, row number 0 opens the Dai1Go form and any other row number opens the
            ' Dai3Go form. All three layers A, B and C are then enabled.
            If gyouBan = 0 Then                               '第一表
              report.FormOpen("HTC69000_2_Dai1Go", False)
            Else                                              '第三表
              report.FormOpen("HTC69000_2_Dai3Go", False)
            End If
            report.LayerSet("A,B,C")
          Else
            ' Non-e-Tax output always uses one form. Layers A, B and C are set only for
            ' PrintSyurui.Syugo; the Sashidashi case, and any other kind, set no layer.
            report.FormOpen("HTC69000_2", False)
            Select Case ReportCommonInfo.Instance.PrintSyurui
              Case PrintSyurui.Sashidashi
              Case PrintSyurui.Syugo
                report.LayerSet("A,B,C")
            End Select
          End If

          '調整用オフセット値により(印字)位置を調整
          PositionSetting(report, info)

          ' EditDataSet runs after the form is open and positioned, because it writes into that
          ' form. FormClose in the Finally block closes each opened form even when editing throws,
          ' so a failed pass does not leave it open.
          EditDataSet(report, info, gyouBan)
        Finally
          '終わりは必ず閉じる
          report.FormClose()
        End Try

      Next

    End Sub
  End Class
End Namespace
