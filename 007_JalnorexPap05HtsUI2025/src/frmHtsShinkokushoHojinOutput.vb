Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>
''' Lets the user pick and print a corporate tax return's forms from a list built out of freshly
''' calculated data. Load registers an exclusion lock, runs both calculation passes into reportData,
''' builds the amount-based list, and only then attaches the report-type handlers; Closing releases
''' the lock unless registration failed. SetGroupList and btnZenShinkokuHyoji_Click both read
''' reportData and pass their codes through RefineGroupCodeByReportType to GetReportList, and
''' IsAllReportView decides which of the two a report-type change reruns. F9 turns the era date into
''' holder data for the engine, and Dateflg ties F9's range errors to the date fields' Leave
''' handler.
''' </summary>
<ClassVersionAttribute("11.4.1")>
Public Class frmHtsShinkokushoHojinOutput
    Inherits frmFwkPrintShijiBase

    ''' <summary>
    ''' Compared against ShinkokuKbn, not HojinKbn.
    ''' </summary>
    Private Const ChushoHojin As String = "0"

    ''' <summary>
    ''' Values compared with HojinKbn in both list builders. HojinKbnHutsu alone gates B02 and the
    ''' B03x01 pair, HojinKbnKoeki doubles as the second accepted ShinkokuKbn value, and
    ''' HojinKbnIryo is one of the two HojinKbn values that send the refund form through the capital
    ''' check.
    ''' </summary>
    Private Const HojinKbnHutsu As String = "0"
    Private Const HojinKbnKoeki As String = "1"
    Private Const HojinKbnKyodou As String = "2"
    Private Const HojinKbnTokubetsu As String = "3"
    Private Const HojinKbnIryo As String = "4"

    ''' <summary>
    ''' Values of SeisanHojinKbn tested in the refund-form branch of both list builders: Kaisan or
    ''' Seisan lists the form at once, while Nashi leads on to the HojinKbn and capital checks. Any
    ''' other value, including blank when there is no basic-info row, never lists the refund form.
    ''' </summary>
    Private Const SeisanHojinKbnNashi As String = "0"
    Private Const SeisanHojinKbnKaisan As String = "1"
    Private Const SeisanHojinKbnSeisan As String = "2"

    ''' <summary>
    ''' Shared by the report-type filter and by the group-code-to-class-name mapping. Changing it
    ''' affects both.
    ''' </summary>
    Private Const PrefixWordProcessorReport As String = "HtsW"

    ''' <summary>
    ''' In this class it is set only by the SF12 handler, just before FormController.AllClose. The
    ''' Closing handler reads it only after ExclusionRelease has already run, so the lock is
    ''' released on an all-close as well as on a single close.
    ''' </summary>
    Protected IsAllCloseFlag As Boolean = False
    ''' <summary>
    ''' Set only when F9 rejects an out-of-range month or day, and cleared by the next Leave of a
    ''' date field.
    ''' </summary>
    Dim Dateflg As Boolean = False
    '帳表データ
    Private reportData As New HtsReportResultData

    ''' <summary>
    ''' Becomes True after the full-return button is pressed and decides how report-type changes
    ''' rebuild the list.
    ''' </summary>
    Private Property IsAllReportView As Boolean = False


    '排他処理用
    Private m_exParam As New ExclusionResultData()
    ''' <summary>
    ''' Set only in Load when ExclusionRegist returns False, and never cleared afterwards. It
    ''' therefore stays True for the life of the form, and every later Closing skips
    ''' ExclusionRelease.
    ''' </summary>
    Private IsExclusionError As Boolean = False   '排他処理エラーをチェック


    ''' <summary>
    ''' Steps run in a fixed order because each depends on the one before: the lock is taken first,
    ''' the function keys are set, the data is calculated, the list is built from that data, the
    ''' date defaults are filled, and the handlers are attached last. An exception in any step is
    ''' logged and shown without closing the form, and the steps after it do not run.
    ''' </summary>
    Private Sub frmHtsShinkokushoHojinOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '排他処理用
            If Not HtsCommon.ExclusionRegist(Me.UserContext, Me.m_exParam) Then
                ' The flag stops the Closing handler from releasing a lock that was never
                ' registered.
                IsExclusionError = True
                ' Return right after CloseMe keeps the calculation and list building from running
                ' for a form that holds no lock.
                Me.CloseMe()
                Return
            End If

            'ハイパーリンクにフォーカスが遷移することを防ぐため
            lblOutputHandan.TabStop = False

            '概要： ファンクションキーの表示設定
            Call InitFunctionButton()

            '計算処理
            CalcHtsAllNoLimitCheck()

            '再表示
            SetGroupList()

            '提出年月日
            Dim currentDate As DateTime = DateTime.Now
            ' Assigning today's DateTime sets the era box's era. F9 later reads that era back
            ' through EraNumber for the conversion and Era for the holder data.
            txtTeishutsuGengo.Value = currentDate

            ' The year box holds the year within the era, not the four-digit Gregorian year; the
            ' designer caps it at 99. Month and day start empty.
            txtTeishutsuYear.Value = New DateUtil().ToJapaneseEra(currentDate).Year

            ' Shows only the Etc1 column, captioned as the copy count, and hides the other count
            ' columns of the report list.
            Call SetCaptionBusu()

            '出力帳表ラジオボタン
            AddHandler optReportTypeAll.CheckedChanged, AddressOf optReportType_CheckedChanged
            ' All three options share one handler, which ignores the event from the option being
            ' cleared. Because they are attached at the end of Load, nothing done earlier in Load
            ' can trigger a list rebuild through them.
            AddHandler optReportTypeShinkokushoInput.CheckedChanged, AddressOf optReportType_CheckedChanged
            AddHandler optReportTypeWordProcessorInput.CheckedChanged, AddressOf optReportType_CheckedChanged

        Catch ex As Exception
            ' The log receives the message built from the exception, while the user sees only a
            ' fixed message.
            Logger.Instance.WriteLine(LogLevel.Error, HtsCommon.GetErrorMessage(ex.Message, ex))
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。")
        End Try
    End Sub

    '概要： 終了時の排他解除を行う
    Private Sub frmHtsShinkokushoHojinOutput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Closing is never cancelled on any path here. An exception from ExclusionRelease only
        ' shows a fixed message, without logging, and the form still closes.
        Try

            ' Registration failed in Load, so there is nothing to release.
            If IsExclusionError Then
                Return
            End If


            '排他処理用
            HtsCommon.ExclusionRelease(Me.UserContext, Me.m_exParam.ExclusionParameter)

            '全終了から呼ばれた場合
            If IsAllCloseFlag Then
                Return
            End If

        Catch ex As Exception
            ' Unlike Load, this Catch does not write to the log, so a failed release leaves only
            ' the message on screen.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。")
        End Try

    End Sub

    '概要： 提出年月日の年月日を存在する範囲の値に補正する
    Private Sub txtTeishutsuYear_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTeishutsuYear.Leave, txtTeishutsuMonth.Leave, txtTeishutsuDay.Leave
        ' After F9 has rejected a month or day, the first Leave skips clamping and clears the
        ' flag. The value reported in the error stays in place for the user to correct, and later
        ' Leaves clamp again.
        If Dateflg = False Then
            ' All three date boxes share this handler, so leaving any one of them re-evaluates all
            ' three values together, not just the box that lost focus.
            txtTeishutsuYear.CalculateValue = CInt(IIf(Convert.ToInt32(txtTeishutsuYear.CalculateValue) = 0, Nothing, Convert.ToInt32(txtTeishutsuYear.CalculateValue)))
            ' Clamps only the upper bound: a month of 13 becomes 0, and a day of 32 on the next
            ' line becomes 0. A day of 31 is kept for any month; day-in-month checking happens
            ' only when F9 converts the date.
            txtTeishutsuMonth.CalculateValue = CInt(IIf(Convert.ToInt32(txtTeishutsuMonth.CalculateValue) > 12, 0, Convert.ToInt32(txtTeishutsuMonth.CalculateValue)))
            ' Only values above the limit are replaced. A negative month or day passes through
            ' both clamps unchanged and is left for F9 to check.
            txtTeishutsuDay.CalculateValue = CInt(IIf(Convert.ToInt32(txtTeishutsuDay.CalculateValue) > 31, 0, Convert.ToInt32(txtTeishutsuDay.CalculateValue)))
        Else
            txtTeishutsuYear.CalculateValue = CInt(IIf(Convert.ToInt32(txtTeishutsuYear.CalculateValue) = 0, Nothing, Convert.ToInt32(txtTeishutsuYear.CalculateValue)))
            ' Clearing the flag here means it lasts for exactly one Leave, from whichever of the
            ' three boxes that Leave comes.
            Dateflg = False
        End If
    End Sub
    ''' <summary>
    ''' Builds the full list of forms the company can file. Inclusion depends only on company
    ''' attributes, never on amounts, so forms with all-zero figures still appear. Codes are added
    ''' in the same order as in SetGroupList.
    ''' </summary>
    Private Sub btnZenShinkokuHyoji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZenShinkokuHyoji.Click
        ' Set before the list is built, so from now on a report-type change reruns this method
        ' through the button rather than SetGroupList, even if building this list throws.
        Me.IsAllReportView = True
        ' Several locals mirror those in SetGroupList under other names: myNumberSakuseiSho there
        ' is mynumberSho, and myNumberSakuseiShoAfter there is ippanKaisya. Keep the two methods
        ' in step when changing a condition.
        Dim myNumberSakuseiSho As Boolean
        Dim kazeiSettei As Boolean
        Dim kazeiHojin As Boolean
        Dim koekiIppan As Boolean
        Dim myNumberSakuseiShoAfter As Boolean
        Dim koekiKokeki As Boolean
        Dim hojinKbn As String = ""
        Dim shinkokuKbn As String = ""
        Dim myNumberSakuseiShoShinkokuKbn As String
        ' Of the three shadan flags, ippanShadan is the one read later, in the refund-form check,
        ' where it can list the form even when the capital check returns False.
        Dim ippanShadan As Boolean = False
        Dim koekiKoekiShadan As Boolean = False
        Dim koekiIppanShadan As Boolean = False
        Dim seisanHojinKbn As String = ""
        Dim shikenKenkyuhiChohyoKbn As String = ""
        Dim tokuteiZeigakuKojoKiteiTekiyoKahi As Boolean = False
        Dim kyuyoShikyugakuChohyoKbn As String = String.Empty

        'モデルを設定(メイン)
        If 0 <> Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count Then
            ' When there is no basic-info row, these stay blank or False. No code comparison below
            ' then matches, and only the unconditional forms are listed.
            hojinKbn = Library.NullReplace.NStr(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).HojinKbn)
            shinkokuKbn = Library.NullReplace.NStr(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).ShinkokuKbn)
            koekiKoekiShadan = Library.NullReplace.NBool(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn)
            koekiIppanShadan = Library.NullReplace.NBool(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn)
            ippanShadan = Library.NullReplace.NBool(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn)
            seisanHojinKbn = Library.NullReplace.NStr(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).SeisanHojinKbn)
            shikenKenkyuhiChohyoKbn = Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).ShikenKenkyuhiChohyoKbn
            tokuteiZeigakuKojoKiteiTekiyoKahi = Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).TokuteiZeigakuKojoKiteiTekiyoKahi
            kyuyoShikyugakuChohyoKbn = Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).KyuyoShikyugakuChohyoKbn
        End If

        'モデルを設定(サブ)
        myNumberSakuseiSho = False
        ' Both flags stay False when M_CmmKomonsakiInfo has no row, which drops every form that
        ' depends on myNumberSakuseiSho and also the whole refund-form branch.
        myNumberSakuseiShoAfter = False
        If 0 <> Me.reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo.Count Then
            ' myNumberSakuseiSho holds AoiroShinkokuKbn and myNumberSakuseiShoAfter holds
            ' ChushoKigyoKbn. Most optional forms below depend on the first.
            myNumberSakuseiSho = Library.NullReplace.NBool(Me.reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).AoiroShinkokuKbn)
            myNumberSakuseiShoAfter = Library.NullReplace.NBool(Me.reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).ChushoKigyoKbn)
        End If


        'B02データを取得する
        myNumberSakuseiShoShinkokuKbn = ""
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB02ResultData.M_HtsB02.Count Then
            ' HanteiResult "0" from B02 is what lets B03x01 and its attached table be listed.
            myNumberSakuseiShoShinkokuKbn = Library.NullReplace.NStr(Me.reportData.HtsPrintResultClass.HtsB02ResultData.M_HtsB02(0).HanteiResult)
        End If

        '選択されている申告書リスト
        Dim data As New ArrayList

        'ArrayListに選択されている申告書を設定する
        data.Add("HtsHojinB01") '第一号様式
        ' B01 and B01Jiyo head every list regardless of data. SetGroupList starts its list with
        ' the same two codes, so the two lists always share their first entries.
        data.Add("HtsHojinB01Jiyo") '事業概況書

        ' A blank HojinKbn, as when there is no basic-info row, fails this test, so B02 is left
        ' out of the list.
        If hojinKbn = HojinKbnHutsu Then data.Add("HtsHojinB02") '別表二

        ' Matches ShinkokuKbn "0" or "1". ChushoHojin and HojinKbnKoeki are used here only for
        ' their string values.
        If shinkokuKbn = ChushoHojin OrElse shinkokuKbn = HojinKbnKoeki Then
            ' For example, ShinkokuKbn "1", HanteiResult "0" and HojinKbn "0" list both B03x01
            ' forms. A blank HanteiResult, because M_HtsB02 is empty, lists neither, whatever the
            ' other codes are.
            If myNumberSakuseiShoShinkokuKbn = "0" AndAlso hojinKbn = HojinKbnHutsu Then
                data.Add("HtsHojinB03x01") '別表三（一）
                data.Add("HtsHojinB03x01f") '別表三（一）付表
            End If
        End If

        ' B04 through B05x02 are listed unconditionally here. SetGroupList lists B05x01f only when
        ' its opening or difference total is positive.
        data.Add("HtsHojinB04") '別表四
        data.Add("HtsHojinB05x01") '別表五（一）
        data.Add("HtsHojinB05x01f") '別表五（一）付表
        data.Add("HtsHojinB05x02") '別表五（二）

        ' The B06x01 to B06x04 forms are listed unconditionally in this method. SetGroupList lists
        ' each one only when its own totals are positive.
        data.Add("HtsHojinB06x01")
        data.Add("HtsHojinB06x02")
        data.Add("HtsHojinB06x02x02")
        data.Add("HtsHojinB06x03")
        data.Add("HtsHojinB06x03fx01")
        data.Add("HtsHojinB06x04")
        ' Listed only when the word-processor output info marks "HtsWB06x05x02Edit" with OutputKbn
        ' "1". Both list builders use the same check, so word-processor forms appear or not
        ' regardless of which list is built.
        AddGroupCodeWordProcesserReport(data, "HtsWHojinB06x05x02")


        ' All four flags are reset before being derived, so they depend only on the
        ' CmmKomonsakiInfo and basic-info values read above.
        kazeiSettei = False
        kazeiHojin = False
        koekiIppan = False
        koekiKokeki = False

        If myNumberSakuseiSho = True Then
            If shikenKenkyuhiChohyoKbn.Equals("1") Then
                koekiIppan = True
                kazeiSettei = True
                kazeiHojin = True
            End If
        End If

        ' This block sets kazeiSettei and kazeiHojin whenever myNumberSakuseiSho is true. The
        ' block above therefore adds only koekiIppan, which still requires ShikenKenkyuhiChohyoKbn
        ' "1".
        If myNumberSakuseiSho = True Then
            koekiKokeki = True
            kazeiSettei = True
            kazeiHojin = True
        End If

        ' With myNumberSakuseiSho True and ShikenKenkyuhiChohyoKbn "1", koekiIppan, koekiKokeki,
        ' kazeiSettei and kazeiHojin all end up True. That lists B06x06, B06x06f, B06x09, B06x11
        ' and B06x12, plus B06x07 when ChushoKigyoKbn is False.
        If myNumberSakuseiSho = True Then
            data.Add("HtsHojinB06x06")
            data.Add("HtsHojinB06x06f")
        End If

        ' Also requires ChushoKigyoKbn to be False, so B06x07 is omitted for those companies even
        ' in the full list.
        If kazeiHojin = True AndAlso myNumberSakuseiShoAfter = False Then
            data.Add("HtsHojinB06x07")
        End If
        If koekiIppan = True Then
            data.Add("HtsHojinB06x09")
        End If
        If myNumberSakuseiSho = True Then
            ' ShikenKenkyuhiChohyoKbn "2" gives B06x10, and "1" gives B06x09 above. Any other
            ' value gives neither.
            If shikenKenkyuhiChohyoKbn.Equals("2") Then
                data.Add("HtsHojinB06x10")
                kazeiSettei = True
            End If
        End If
        ' kazeiSettei can only be True when myNumberSakuseiSho is. With myNumberSakuseiSho False,
        ' none of the forms from B06x06 through B06x12 is listed.
        If kazeiSettei = True Then
            data.Add("HtsHojinB06x11")
        End If
        If koekiKokeki = True Then
            data.Add("HtsHojinB06x12")
        End If

        ' B06x15, B06x23 and the B06x24 pair follow myNumberSakuseiSho alone here, without the
        ' amount tests SetGroupList applies to them.
        If myNumberSakuseiSho Then
            data.Add("HtsHojinB06x15")
        End If

        AddGroupCodeWordProcesserReport(data, "HtsWHojinB06x22")

        If myNumberSakuseiSho Then
            data.Add("HtsHojinB06x23")
        End If

        If myNumberSakuseiSho Then
            data.Add("HtsHojinB06x24")
            data.Add("HtsHojinB06x24f1")
        End If

        ' The B07 forms are unconditional here. SetGroupList lists B07x03 only for SelectKbn "0"
        ' or "1" with a positive matching amount.
        data.Add("HtsHojinB07x01")
        data.Add("HtsHojinB07x03")
        data.Add("HtsHojinB07x04")


        data.Add("HtsHojinB08x01") '外国税額の控除に関する明細書
        ' B08x02, B10x06 and B12x13 are checked by literal report class name rather than through
        ' AddGroupCodeWordProcesserReport. Both ways produce the same lookup, and the code added
        ' is the matching "HtsWHojin" group code.
        If CheckWordProcesserOutput("HtsWB08x02Edit") Then
            data.Add("HtsWHojinB08x02")
        End If

        ' Each group code is tested on its own, so either, both or neither of the two may be
        ' listed.
        For Each groupCode As String In New String() {"HtsWHojinB09x01", _
                                                      "HtsWHojinB09x02"}
            AddGroupCodeWordProcesserReport(data, groupCode)
        Next

        If CheckWordProcesserOutput("HtsWB10x06Edit") Then
            data.Add("HtsWHojinB10x06")
        End If

        data.Add("HtsHojinB10x08")
        data.Add("HtsHojinB11x01")
        data.Add("HtsHojinB11x01x02")
        data.Add("HtsHojinB11x02")

        If CheckWordProcesserOutput("HtsWB12x13Edit") Then
            data.Add("HtsWHojinB12x13")
        End If

        For Each groupCode As String In New String() {"HtsWHojinB13x01", "HtsWHojinB13x02", "HtsWHojinB13x03", _
                                                      "HtsWHojinB13x04", "HtsWHojinB13x05"}
            AddGroupCodeWordProcesserReport(data, groupCode)
        Next

        ' The B14, B15 and B16 forms are unconditional in this method, apart from the
        ' word-processor B16x09, which still needs its output flag.
        data.Add("HtsHojinB14x02")
        data.Add("HtsHojinB14x06")
        data.Add("HtsHojinB14x09")

        data.Add("HtsHojinB15")
        data.Add("HtsHojinB16x01")
        data.Add("HtsHojinB16x02")
        data.Add("HtsHojinB16x04")
        data.Add("HtsHojinB16x06")
        data.Add("HtsHojinB16x07")
        data.Add("HtsHojinB16x08")
        AddGroupCodeWordProcesserReport(data, "HtsWHojinB16x09")
        data.Add("HtsHojinB16x10")

        AddGroupCodeWordProcesserReport(data, "HtsWHojinB17x04")

        ' Unlike SetGroupList, no refund amount is required here. The remaining tests are
        ' myNumberSakuseiSho, ShinkokuKbn and SeisanHojinKbn, then HojinKbn and capital for the
        ' Nashi case.
        If myNumberSakuseiSho Then
            If shinkokuKbn = ChushoHojin OrElse shinkokuKbn = HojinKbnKoeki Then
                ' For example, SeisanHojinKbn "2" lists the form at once. SeisanHojinKbn "0" with
                ' HojinKbn "1" also lists it, through the Else branch below, without the capital
                ' check.
                If seisanHojinKbn.Equals(SeisanHojinKbnKaisan) OrElse seisanHojinKbn.Equals(SeisanHojinKbnSeisan) Then
                    data.Add("HtsKampuSeikyu")
                ElseIf seisanHojinKbn.Equals(SeisanHojinKbnNashi) Then
                    ' SeisanHojinKbnNashi is compared with hojinKbn here only for its value "0".
                    ' This branch therefore covers HojinKbn "0" or "4", and every other HojinKbn
                    ' gets the refund form outright.
                    If SeisanHojinKbnNashi.Equals(hojinKbn) OrElse HojinKbnIryo.Equals(hojinKbn) Then
                        ' 資本金
                        Dim shihonkin = Me.reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).Shihonkin
                        ' Row 0 of both tables is indexed without a Count check. This branch is
                        ' reached only when myNumberSakuseiSho is True, which needs a
                        ' CmmKomonsakiInfo row, and when shinkokuKbn is "0" or "1", which needs a
                        ' basic-info row.
                        Dim hiChushoHojinKbn = Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).HiChushoHojinKbn
                        ' The capital check receives the capital amount, HiChushoHojinKbn and
                        ' Komonsaki.ToJigyoNendo from UserContext. When it returns False, a True
                        ' FutsuHojinIppanShadanKbn still lists the form.
                        If HtsCommon.IsValidShihonkinKurimodoshiSekyusho(shihonkin, _
                                                                         hiChushoHojinKbn, _
                                                                         Me.UserContext.Komonsaki.ToJigyoNendo) OrElse ippanShadan Then
                            data.Add("HtsKampuSeikyu")
                        End If
                    Else
                        data.Add("HtsKampuSeikyu")
                    End If
                End If
            End If
        End If

        ' The five disaster forms are unconditional here. SetGroupList lists each one only for a
        ' non-zero or positive amount.
        data.Add("HtsSaigaiSonshitsu")
        data.Add("HtsSaigaiSonkin") '災害損失金額の計算
        data.Add("HtsSaigaiEkikin")
        data.Add("HtsSaigaiKampuSeikyu") '災害による被害を受けた場合の還付請求書
        data.Add("HtsSaigaiKesson")

        ' Row 0 of M_HtsB010Common is read without a Count check, so this line expects the
        ' calculation to have produced that row. SetGroupList ends with the same read.
        Dim tekiyoFlg As Boolean = Me.reportData.HtsPrintResultClass.HtsB010CommonResultData.M_HtsB010Common(0).TekiyogakuTeishutsuKbn
        If tekiyoFlg Then
            data.Add("HtsTeikiyogakumeisai")
        End If

        ' The report-type filter is applied last, so every condition above is evaluated whichever
        ' option is selected.
        data = RefineGroupCodeByReportType(data)
        ' ToArray with GetType(String) turns the untyped ArrayList into a String array for
        ' GetReportList, keeping the order in which the codes were added.
        GetReportList(CType(data.ToArray(GetType(String)), String()), True)

    End Sub
    ''' <summary>
    ''' Validates the submission date, builds the holder data, runs the edit logic once, and
    ''' collects one entry per report row that has copies. Any validation failure returns before the
    ''' edit logic is called, so nothing is printed.
    ''' </summary>
    Private Sub frmHtsShinkokushoHojinOutput_F9KeyDown() Handles Me.F9KeyDown
        Dim msginfo As New MessageInfoData
        Dim fwkLogic As New FwkMessageInfoLogicGW
        Dim htsRepDatHoldata As HtsReportDataHolderData

        Try
            '帳票を出力
            Dim retDate As New DateUtil

            htsRepDatHoldata = New HtsReportDataHolderData

            ' Error marks from an earlier F9 are cleared first, so only fields that fail this time
            ' end up marked.
            Me.txtTeishutsuGengo.ClearError()
            Me.txtTeishutsuYear.ClearError()
            Me.txtTeishutsuMonth.ClearError()
            Me.txtTeishutsuDay.ClearError()

            Dim eraStart As Integer
            Dim yearStart As Integer
            Dim monthStart As Integer
            Dim dayStart As Integer
            Dim retTime As DateTime
            ' The era conversion runs only when era, year, month and day are all above zero. A
            ' FormatException marks all four fields and aborts output.
            If 0 < Me.txtTeishutsuGengo.EraNumber _
                AndAlso 0 < Me.txtTeishutsuYear.CalculateValue _
                AndAlso 0 < Me.txtTeishutsuMonth.CalculateValue _
                AndAlso 0 < Me.txtTeishutsuDay.CalculateValue Then
                Try
                    eraStart = Me.txtTeishutsuGengo.EraNumber
                    yearStart = Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)
                    monthStart = Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue)
                    dayStart = Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue)
                    ' A FormatException from this conversion is the one exception that stops
                    ' output with the date message. InvalidCastException is caught and ignored,
                    ' and any other exception reaches the outer Catch.
                    retTime = retDate.ToChristianEra(eraStart, yearStart, monthStart, dayStart)
                Catch noEx As InvalidCastException
                Catch ff As FormatException
                    Me.txtTeishutsuGengo.SetError()
                    Me.txtTeishutsuYear.SetError()
                    Me.txtTeishutsuMonth.SetError()
                    Me.txtTeishutsuDay.SetError()
                    msginfo = fwkLogic.GetMessageInfo(Me.UserContext, _
                                                          "ID_ERR_DATE", _
                                                          "", "", "", "", "", "")
                    UIUtil.ShowErrorMessage(msginfo.MessageContents)
                    Me.txtTeishutsuYear.Focus()
                    Return
                End Try
            ElseIf Me.txtTeishutsuMonth.CalculateValue > 12 OrElse 31 < Me.txtTeishutsuDay.CalculateValue Then
                If 12 < Me.txtTeishutsuMonth.CalculateValue Then
                    Me.txtTeishutsuMonth.SetError()
                ElseIf 31 < Me.txtTeishutsuDay.CalculateValue Then
                    Me.txtTeishutsuDay.SetError()
                End If
                ' The same message ID serves both the conversion failure above and this range
                ' failure, so the user sees the same text for either.
                msginfo = fwkLogic.GetMessageInfo(Me.UserContext, _
                                                              "ID_ERR_DATE", _
                                                              "", "", "", "", "", "")
                UIUtil.ShowErrorMessage(msginfo.MessageContents)
                ' Only this path sets Dateflg; the FormatException path above leaves it clear, so
                ' the next Leave clamps as usual after a conversion failure.
                Dateflg = True
                Me.txtTeishutsuYear.Focus()
                Return
            End If

            '連携帳票に渡すデータを作成
            htsRepDatHoldata.TeishutsuEra = Me.txtTeishutsuGengo.Era
            ' Year, month and day are copied from the boxes, not from retTime, so the holder data
            ' keeps the era year rather than the Gregorian one.
            htsRepDatHoldata.TeishutsuYear = Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)
            htsRepDatHoldata.TeishutsuMonth = Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue)
            htsRepDatHoldata.TeishutsuDay = Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue)
            ' PrintKbn is set only for "『F7：項目設定』の印字有無の設定情報に従う". With "全ての項目を印刷" it is left unset
            ' here.
            If Me.optKomokuPrint1.Checked Then
                htsRepDatHoldata.PrintKbn = True
            End If

            '帳票編集データを作成
            Dim HtsShinkokushoHojinOutput As New HtsShinkokushoHojinOutputBusinessLogicGW
            ' EditData is given reportData's HtsPrintResultClass from the last calculation in
            ' Load. Nothing is recalculated when F9 is pressed.
            Dim hojinOutputDate As New HtsReportResultData.HtsPrintResultData
            hojinOutputDate = Me.reportData.HtsPrintResultClass
            ' The edit runs once on the current calculation result. The same edited data set is
            ' passed for every report row that gets printed.
            Dim HtsPrintEditClass As HtsReportResultData = HtsShinkokushoHojinOutput.EditData(Me.UserContext, hojinOutputDate)

            Dim Data As New PrintShijiDataInfo

            Dim i As Integer
            ' Column 0 holds the report name and column 6 the copy count. Rows whose count is zero
            ' or empty are skipped, so only forms with at least one copy reach the engine.
            For i = 0 To Me.ReportListSheet.MaxRows - 1
                ' Rows are visited in sheet order, so reports are added to Data in the order in
                ' which the list shows them.
                Dim reportName As String = CType(Me.ReportListSheet(0, i).Value, String)
                Dim shijiBusu As Int32 = NullReplace.NInt(CType(Me.ReportListSheet(6, i).Value, Int32))
                If 0 < shijiBusu Then
                    Data.Add(reportName, HtsPrintEditClass.HtsPrintEditClass.HtsPrintEditDataSet, htsRepDatHoldata)
                End If
            Next i

            ' Called after the loop, so the engine receives every selected form in one request.
            MyBase.ReportStartCallingAuto(Data)

            ' Only the edit result's HtsPrintResultClass is disposed, and only after the engine
            ' call has received Data.
            HtsPrintEditClass.HtsPrintResultClass.Dispose()

        Catch ex As Exception
            ' This overload is given the exception as well, unlike the fixed-message Catch blocks
            ' in the other key handlers.
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copy counts entered in the list are saved through the base form. A failure shows a fixed
    ''' message without logging.
    ''' </summary>
    Private Sub frmHtsShinkokushoHojinOutput_F10KeyDown() Handles Me.F10KeyDown

        Try
            '部数を保存する
            Me.BusuSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' Closing the form this way goes through the Closing handler, which releases the exclusion
    ''' lock unless registration had failed.
    ''' </summary>
    Private Sub frmHtsShinkokushoHojinOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Call Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。")
        End Try
    End Sub

    Private Sub frmHtsShinkokushoHojinOutput_SF12KeyDown() Handles Me.SF12KeyDown
        ' Set before AllClose so that this form's Closing handler sees it while the close runs.
        Me.IsAllCloseFlag = True
        FormController.Instance.AllClose()
    End Sub


    ''' <summary>
    ''' Opens help for the link label. Any exception is shown with a message built from it rather
    ''' than a fixed text.
    ''' </summary>
    Private Sub lblOutputHandan_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOutputHandan.LinkClicked
        Try
            ' The file name is built from the subsystem version in UserContext, so each version
            ' opens its own help file at the same topic page.
            Dim filePath As String = PathInfo.GetHelpChmPath + String.Format("Hts{0}.chm", Me.UserContext.SubSystemVersion)
            HelpController.Instance.ShowHelp(CType(Me.lblOutputHandan, Control), filePath, "HfrmHtsShinkokushoHandan.htm")
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    Private Sub optReportType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' CheckedChanged fires on both the option being cleared and the one being set.
            ' Returning on the cleared one means the list is rebuilt once per switch, not twice.
            If Not DirectCast(sender, JalnorexRadioButton).Checked Then
                Return
            End If
            ' Once the full-return button has been pressed, every later filter change rebuilds the
            ' full list instead of the amount-based one. Nothing in this class sets
            ' IsAllReportView back to False.
            If IsAllReportView Then
                ' The full list is rebuilt through the button's click rather than by calling the
                ' handler directly, so the new filter applies to the full list.
                btnZenShinkokuHyoji.PerformClick()
            Else
                '選択されている申告書リストを作る
                Call Me.SetGroupList()
            End If

            ' RM #47317 ワープロ形式入力で入力可能な帳表の場合
            ' 項目設定の起動はできない
            If optReportTypeWordProcessorInput.Checked Then

                ' F7キー - 項目設定
                Me.uclFunction.F7KeyText = String.Empty
                ' F7 is disabled, with its caption blanked, whenever only word-processor reports
                ' are listed. Any other option restores the same F7 settings that
                ' InitFunctionButton gives at load.
                Me.uclFunction.F7Enabled = False
            Else
                ' F7キー - 項目設定
                Me.uclFunction.F7KeyText = "項目設定"
                Me.uclFunction.F7Enabled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    ''' <summary>
    ''' Sets the caption and enabled state of F1 to F12 and SF1 to SF12 in one pass. Every key with
    ''' an empty caption is also disabled, and the report-type handler later changes only F7.
    ''' </summary>
    Private Sub InitFunctionButton()

        'Ｆ１：HELP
        uclFunction.F1Enabled = True
        uclFunction.F1KeyText = "ヘルプ"

        'Ｆ２：部数加算
        uclFunction.F2Enabled = True
        uclFunction.F2KeyText = "部数加算"

        'Ｆ３：部数クリア
        uclFunction.F3Enabled = True
        uclFunction.F3KeyText = "部数ｸﾘｱ"

        'Ｆ４：
        uclFunction.F4Enabled = False
        uclFunction.F4KeyText = ""

        'Ｆ５：プリンタ設定
        uclFunction.F5Enabled = True
        uclFunction.F5KeyText = "プリンタ"

        'Ｆ６：
        uclFunction.F6Enabled = False
        uclFunction.F6KeyText = ""

        'Ｆ７：
        uclFunction.F7Enabled = True
        ' F7 starts enabled with its caption, matching the state the report-type handler restores
        ' for the non-word-processor options.
        uclFunction.F7KeyText = "項目設定"

        'Ｆ8：
        uclFunction.F8Enabled = True
        uclFunction.F8KeyText = "位置調整"

        'Ｆ９：
        uclFunction.F9Enabled = True
        uclFunction.F9KeyText = "出力開始"

        'Ｆ10：
        uclFunction.F10Enabled = True
        uclFunction.F10KeyText = "部数保存"

        'Ｆ11：
        uclFunction.F11Enabled = False
        uclFunction.F11KeyText = ""

        'Ｆ12：
        uclFunction.F12Enabled = True
        uclFunction.F12KeyText = "終了"

        'SF1：項目のヘルプ
        uclFunction.SF1Enabled = True
        uclFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"

        'SF2：
        uclFunction.SF2Enabled = False
        uclFunction.SF2KeyText = ""

        'SF3：
        uclFunction.SF3Enabled = False
        uclFunction.SF3KeyText = ""

        'SF4：
        uclFunction.SF4Enabled = False
        uclFunction.SF4KeyText = ""

        'SF5：
        uclFunction.SF5Enabled = False
        uclFunction.SF5KeyText = ""

        'SF6：
        uclFunction.SF6Enabled = False
        uclFunction.SF6KeyText = ""

        'SF7：
        uclFunction.SF7Enabled = False
        uclFunction.SF7KeyText = ""

        'SF8：
        uclFunction.SF8Enabled = False
        uclFunction.SF8KeyText = ""

        'SF9：
        uclFunction.SF9Enabled = False
        uclFunction.SF9KeyText = ""

        'SF10：
        uclFunction.SF10Enabled = False
        uclFunction.SF10KeyText = ""

        'SF11：
        uclFunction.SF11Enabled = False
        uclFunction.SF11KeyText = ""

        'SF12：全終了
        uclFunction.SF12Enabled = True
        uclFunction.SF12KeyText = "全終了"

        ' Single-page and multi-page options are enabled here only when print output is already
        ' checked; this method does not otherwise change them.
        If optPrintOut.Checked Then

            optSinglePage.Enabled = True
            optMultiPage.Enabled = True

        End If

    End Sub


    '概要：データセットする
    Private Sub SetGroupList()

        '前回開いた時の状態に戻す
        Dim treebaseLogic As New FwkTreeBaseLogicGW
        ' Builds the amount-based list. Company codes and flags are read as in the full list, then
        ' each form's key totals are read from reportData, and a form is listed only when its
        ' totals pass a positive or non-zero test. Codes are added in the same order as in the
        ' full list before the report-type filter and GetReportList. First, the check states saved
        ' under "frmHtsShinkokushoInput" are loaded.
        Dim treeData() As TreeBaseData
        treeData = treebaseLogic.GetCheckState(Me.UserContext, "frmHtsShinkokushoInput")

        Dim idxB03x01 As Integer = 0
        ' Both searched indexes default to 0 when the key is not found, which is also the index of
        ' the first node, so 0 does not by itself mean the node was found.
        For i As Integer = 0 To treeData.Length - 1
            If treeData(i).NodeKey = "frmHtsB03x01" Then
                idxB03x01 = i
                Exit For
            End If
        Next
        Dim idxFhyoDozoku As Integer = 0
        For i As Integer = 0 To treeData.Length - 1
            If treeData(i).NodeKey = "frmHtsFuhyoDozoku" Then
                idxFhyoDozoku = i
                Exit For
            End If
        Next

        Dim hojinKbn As String = ""
        Dim shinkokuKbn As String = ""
        Dim seisanHojinKbn As String = ""
        Dim shikenKenkyuhiChohyoKbn As String = ""
        Dim mynumberSho As Boolean
        Dim ippanKaisya As Boolean
        Dim kyuyoShikyugakuChohyoKbn As String = String.Empty
        ' Same defaults as the full list: blank codes when there is no basic-info row.
        If 0 <> Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count Then
            hojinKbn = Library.NullReplace.NStr(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).HojinKbn)
            shinkokuKbn = Library.NullReplace.NStr(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).ShinkokuKbn)
            seisanHojinKbn = Library.NullReplace.NStr(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).SeisanHojinKbn)
            shikenKenkyuhiChohyoKbn = Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).ShikenKenkyuhiChohyoKbn
            kyuyoShikyugakuChohyoKbn = Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).KyuyoShikyugakuChohyoKbn
        End If
        mynumberSho = False
        ippanKaisya = False
        If 0 <> Me.reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo.Count Then
            ' mynumberSho holds AoiroShinkokuKbn and ippanKaisya holds ChushoKigyoKbn, matching
            ' the flags in the full-list method.
            mynumberSho = Library.NullReplace.NBool(Me.reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).AoiroShinkokuKbn)
            ippanKaisya = Library.NullReplace.NBool(Me.reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).ChushoKigyoKbn)
        End If


        'B02データを取得する
        Dim myNumberSakuseiShoShinkokuKbn As String = ""
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB02ResultData.M_HtsB02.Count Then
            myNumberSakuseiShoShinkokuKbn = Library.NullReplace.NStr(Me.reportData.HtsPrintResultClass.HtsB02ResultData.M_HtsB02(0).HanteiResult)
        End If

        'B05x01
        Dim sumB05x01fKishu As Decimal = 0
        Dim sumB05x01fSasihiki_01 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB05x01fResultData.M_HtsB05x01f.Count Then
            sumB05x01fKishu = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB05x01fResultData.M_HtsB05x01f(0).KishuShihonTotal)
            sumB05x01fSasihiki_01 = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB05x01fResultData.M_HtsB05x01f(0).SashihikiShihonTotal)
        End If
        'B06x01
        Dim hsB06x01_03 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB06x01ResultData.M_HtsB06x01.Count Then
            hsB06x01_03 = Me.reportData.HtsPrintResultClass.HtsB06x01ResultData.M_HtsB06x01(0).KojoShotokuTotal1
        End If

        'B06x02
        Dim B06x02_12 As Decimal = 0
        Dim B06x02_28 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB06x02ResultData.M_HtsB06x02.Count Then
            B06x02_12 = Me.reportData.HtsPrintResultClass.HtsB06x02ResultData.M_HtsB06x02(0).TokiKojoKingaku
            B06x02_28 = Me.reportData.HtsPrintResultClass.HtsB06x02ResultData.M_HtsB06x02(0).ChihoForeignZeiKojogaku
        End If

        Dim B06x02x02_1 As Decimal = 0

        Dim B06x02x02_5 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB06x02x02ResultData.M_HtsB06x02x02.Count Then
            B06x02x02_1 = Me.reportData.HtsPrintResultClass.HtsB06x02x02ResultData.M_HtsB06x02x02(0).GengakuForeignHojinZeigakuCalc
            B06x02x02_5 = Me.reportData.HtsPrintResultClass.HtsB06x02x02ResultData.M_HtsB06x02x02(0).TokiKojoForeignHojinZeigakuCalc
        End If

        ' The ten B06x03 totals all feed one flag below; any single positive total among them is
        ' enough.
        Dim sumHtsB06x03_019 As Decimal = 0
        Dim sumHtsB06x03_020 As Decimal = 0
        Dim sumHtsB06x03_021 As Decimal = 0
        Dim sumHtsB06x03_025 As Decimal = 0
        Dim sumHtsB06x03_026 As Decimal = 0
        Dim sumHtsB06x03_027 As Decimal = 0
        Dim sumHtsB06x03_034 As Decimal = 0
        Dim sumHtsB06x03_035 As Decimal = 0
        Dim sumHtsB06x03_061 As Decimal = 0
        Dim sumHtsB06x03_062 As Decimal = 0

        'B06x03
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03.Count Then
            sumHtsB06x03_019 = Me.reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TotalYoyugakuTokiShiyogaku
            sumHtsB06x03_020 = Me.reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TotalYoyugakuTokiShiyogakuSoto
            sumHtsB06x03_021 = Me.reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TotalYoyugakuYokukiKurikoshigaku
            sumHtsB06x03_025 = Me.reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TokiKojoGendogakuOverTokishiyogaku
            sumHtsB06x03_026 = Me.reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TokiKojoGendogakuOverTokishiyogakuSoto
            sumHtsB06x03_027 = Me.reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TokiKojoGendogakuOverYokukiKurikoshigaku
            sumHtsB06x03_034 = Me.reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TotalSubYoyugakuTokiShiyogaku
            sumHtsB06x03_035 = Me.reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TotalSubYoyugakuYokukiKurikoshigaku
            sumHtsB06x03_061 = Me.reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TokiSubYoyugakuTokiShiyogaku
            sumHtsB06x03_062 = Me.reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TokiSubYoyugakuYokukiKurikoshigaku
        End If

        'B06x03fx01
        Dim sumHtsB06x03fx01_014 As Decimal = 0
        Dim sumHtsB06x03fx01_015 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB06x03fx01ResultData.M_HtsB06x03fx01.Count Then
            sumHtsB06x03fx01_014 = Me.reportData.HtsPrintResultClass.HtsB06x03fx01ResultData.M_HtsB06x03fx01(0).TotalDofukenZei
            sumHtsB06x03fx01_015 = Me.reportData.HtsPrintResultClass.HtsB06x03fx01ResultData.M_HtsB06x03fx01(0).TotalShichosonZei
        End If

        Dim sumHtsB06x04_009 As Decimal = 0
        Dim sumHtsB06x04_010 As Decimal = 0
        Dim sumHtsB06x04_011 As Decimal = 0
        Dim sumHtsB06x04_012 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB06x04ResultData.M_HtsB06x04.Count Then
            sumHtsB06x04_009 = Me.reportData.HtsPrintResultClass.HtsB06x04ResultData.M_HtsB06x04(0).NofuKojoForeignHojinZeigaku
            sumHtsB06x04_010 = Me.reportData.HtsPrintResultClass.HtsB06x04ResultData.M_HtsB06x04(0).MinashiKojoForeignHojinZeigaku
            sumHtsB06x04_011 = Me.reportData.HtsPrintResultClass.HtsB06x04ResultData.M_HtsB06x04(0).GengakuNofuKojoForeignHojinZeigaku
            sumHtsB06x04_012 = Me.reportData.HtsPrintResultClass.HtsB06x04ResultData.M_HtsB06x04(0).GengakuMinashiKojoForeignHojinZeigaku
        End If

        ' htsB06x12_016 is the only amount that sets koekiKokeki, and through it lists B06x12 and
        ' B06x11.
        Dim htsB06x12_016 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB06x12ResultData.M_HtsB06x12.Count Then
            htsB06x12_016 = Me.reportData.HtsPrintResultClass.HtsB06x12ResultData.M_HtsB06x12(0).SpecialKenkyuGaku
        End If

        Dim htsB06x15_011 As Decimal = 0
        Dim htsB06x15_012 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB06x15ResultData.M_HtsB06x15.Count Then
            htsB06x15_011 = Me.reportData.HtsPrintResultClass.HtsB06x15ResultData.M_HtsB06x15(0).YokukiChokaSubTotalZenkiKurikoshi
            htsB06x15_012 = Me.reportData.HtsPrintResultClass.HtsB06x15ResultData.M_HtsB06x15(0).YokukiChokaTotalYokukiKurikoshi
        End If

        Dim htsB06x24x1_001 As Decimal = 0
        Dim htsB06x24x1_006 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB06x24f1ResultData.M_HtsB06x24f1.Count Then
            htsB06x24x1_001 = Me.reportData.HtsPrintResultClass.HtsB06x24f1ResultData.M_HtsB06x24f1(0).KoyoshaKokunaiKyuyoShiharaiGaku
            htsB06x24x1_006 = Me.reportData.HtsPrintResultClass.HtsB06x24f1ResultData.M_HtsB06x24f1(0).SubtotalZenkiKurikoshiGaku
        End If

        ' B06x06 is tested on TokiKojoKanogaku from M_HtsTokubetsuKojoMeisai, not on a B06x06
        ' table of its own.
        Dim htsB06x24_001 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsTokubetsuKojoMeisaiResultData.M_HtsTokubetsuKojoMeisai.Count Then
            htsB06x24_001 = Me.reportData.HtsPrintResultClass.HtsTokubetsuKojoMeisaiResultData.M_HtsTokubetsuKojoMeisai(0).TokiKojoKanogaku
        End If

        '別表六の二
        Dim htsB6x2_006 As Decimal = 0
        Dim htsB6x2_016 As Decimal = 0
        Dim htsB6x2_007 As Decimal = 0
        Dim htsB6x2_017 As Decimal = 0
        Dim htsB6x2_008 As Decimal = 0
        Dim htsB6x2_018 As Decimal = 0
        Dim htsB6x2_009 As Decimal = 0
        Dim htsB6x2_019 As Decimal = 0
        Dim htsB6x2_010 As Decimal = 0
        Dim htsB6x2_020 As Decimal = 0
        Dim vgkHojinB06x02_ChushoKojoKanogakuZenki As Decimal = 0
        Dim vgkHojinB06x02_ChushoChokaKoseigakuZenki As Decimal = 0
        Dim vgkHojinB06x02_FukkoKojoKanogakuZenki As Decimal = 0
        Dim vgkHojinB06x02_FukkoChokaKoseigakuZenki As Decimal = 0

        ' With evaluates row 0 once, and all fourteen prior-year totals come from it. They are
        ' tested in pairs further down for B06x06f.
        If 0 <> Me.reportData.HtsPrintResultClass.HtsChokaKoseigakuMeisaiResultData.M_HtsChokaKoseigakuMeisai.Count Then
            With Me.reportData.HtsPrintResultClass.HtsChokaKoseigakuMeisaiResultData.M_HtsChokaKoseigakuMeisai(0)

                htsB6x2_006 = .ChushoKikaiShutokuKojoKanogakuZenkiKei
                htsB6x2_016 = .ChushoKikaiShutokuChokaKoseigakuZenkiKei
                htsB6x2_007 = .OkinawaKikaishutokuKojoKanogakuZenkiKei
                htsB6x2_017 = .OkinawaKikaishutokuChokaKoseigakuZenkiKei
                htsB6x2_008 = .ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei
                htsB6x2_018 = .ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei
                htsB6x2_009 = .KyuyoUpKojoKanogakuZenkiKei
                htsB6x2_019 = .KyuyoChokaKoseigakuZenkiKei
                htsB6x2_010 = .SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei
                htsB6x2_020 = .SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei
                vgkHojinB06x02_ChushoKojoKanogakuZenki = .SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei
                vgkHojinB06x02_ChushoChokaKoseigakuZenki = .SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei
                vgkHojinB06x02_FukkoKojoKanogakuZenki = .FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei
                vgkHojinB06x02_FukkoChokaKoseigakuZenki = .FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei

            End With
        End If

        'B07x01
        Dim sumMisumiKessonGakuTotal As Decimal = 0
        Dim sumTokiKessonGaku As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB07x01ResultData.M_HtsB07x01.Count Then
            sumMisumiKessonGakuTotal = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB07x01ResultData.M_HtsB07x01(0).MisumiKessonGakuTotal)
            sumTokiKessonGaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB07x01ResultData.M_HtsB07x01(0).TokiKessonGaku)
        End If
        'B07x03
        Dim formShubetsuKeisan As String = ""
        ' formShubetsuKeisan stays blank when M_HtsB07x03 is empty, and blank matches neither "0"
        ' nor "1" in the B07x03 test.
        Dim shurui_34 As Decimal = 0
        Dim shurui_35 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB07x03ResultData.M_HtsB07x03.Count Then
            formShubetsuKeisan = Library.NullReplace.NStr(Me.reportData.HtsPrintResultClass.HtsB07x03ResultData.M_HtsB07x03(0).SelectKbn)
            shurui_34 = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB07x03ResultData.M_HtsB07x03(0).KoseiTokiKojoGaku)
            shurui_35 = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB07x03ResultData.M_HtsB07x03(0).SaiseiTokiKojoGaku)
        End If

        Dim htsB07x04_008 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB07x04ResultData.M_HtsB07x04.Count Then
            htsB07x04_008 = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB07x04ResultData.M_HtsB07x04(0).TokiKojoGaku)
        End If
        'B08x01
        Dim htsB08x01_010 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB08x01ResultData.M_HtsB08x01.Count Then
            htsB08x01_010 = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB08x01ResultData.M_HtsB08x01(0).EkikinFusannyuGaku)
        End If

        'B10x08
        Dim sumShahoSonkinGaku As Decimal = 0
        Dim sumNogyoTokuKojoGaku As Decimal = 0
        Dim totalTokuteiKikinSonkinGaku As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB10x08ResultData.M_HtsB10x08.Count Then
            sumShahoSonkinGaku = Me.reportData.HtsPrintResultClass.HtsB10x08ResultData.M_HtsB10x08(0).ShahoSonkinGaku
            sumNogyoTokuKojoGaku = Me.reportData.HtsPrintResultClass.HtsB10x08ResultData.M_HtsB10x08(0).NogyoTokuKojoGaku
        End If
        ' Sums every detail row. A single positive total is enough to list B10x08 even when the
        ' header amounts are zero.
        For Each row As HtsB10x08MeisaiData.M_HtsB10x08MeisaiRow In Me.reportData.HtsPrintResultClass.HtsB10x08MeisaiResultData.M_HtsB10x08Meisai
            totalTokuteiKikinSonkinGaku += row.TokuteiKikinSonkinGaku
        Next

        'B11x01
        Dim sumTokiKuriireTotal As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB11x01ResultData.M_HtsB11x01.Count Then
            sumTokiKuriireTotal = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB11x01ResultData.M_HtsB11x01(0).TokiKuriireTotal)
        End If
        'B11x01x02
        Dim sumToukiKuriireGaku As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB11x01x02ResultData.M_HtsB11x01x02.Count Then
            sumToukiKuriireGaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB11x01x02ResultData.M_HtsB11x01x02(0).ToukiKuriireGaku)
        End If

        Dim sumTokiKuriireGaku As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB11x02ResultData.M_HtsB11x02.Count Then
            sumTokiKuriireGaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB11x02ResultData.M_HtsB11x02(0).TokiKuriireGaku)
        End If

        'B14x02
        Dim otherKifuGakuTotal As Decimal = 0
        Dim koekiKifuGakuTotal As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB14x02ResultData.M_HtsB14x02.Count Then
            otherKifuGakuTotal = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB14x02ResultData.M_HtsB14x02(0).OtherKifuGakuTotal)
            koekiKifuGakuTotal = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB14x02ResultData.M_HtsB14x02(0).KoekiKifuGakuTotal)
        End If
        'B14x06
        Dim TokiSonkinSannyuGaku As Decimal = 0
        Dim tokiEkikinSannyuGaku As Decimal = 0
        Dim riekiChoseiTokiSannyuGaku As Decimal = 0
        Dim sonshitsuChoseiTokiSonkinSannyuGaku As Decimal = 0
        ' This table and B15 are tested with 0 < Count rather than 0 <> Count. For a row count the
        ' two tests give the same result.
        If 0 < Me.reportData.HtsPrintResultClass.HtsB14x06ResultData.M_HtsB14x06.Count Then
            TokiSonkinSannyuGaku = Me.reportData.HtsPrintResultClass.HtsB14x06ResultData.M_HtsB14x06(0).TokiSonkinSannyuGaku
            tokiEkikinSannyuGaku = Me.reportData.HtsPrintResultClass.HtsB14x06ResultData.M_HtsB14x06(0).TokiEkikinSannyuGaku
            riekiChoseiTokiSannyuGaku = Me.reportData.HtsPrintResultClass.HtsB14x06ResultData.M_HtsB14x06(0).RiekiChoseiTokiEkikinSannyuGaku
            sonshitsuChoseiTokiSonkinSannyuGaku = Me.reportData.HtsPrintResultClass.HtsB14x06ResultData.M_HtsB14x06(0).SonshitsuChoseiTokiSonkinSannyuGaku
        End If
        Dim htsB15Total As Decimal = 0
        If 0 < Me.reportData.HtsPrintResultClass.HtsB15ResultData.M_HtsB15.Count Then
            htsB15Total = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB15ResultData.M_HtsB15(0).ShishutsuTotal)
        End If

        'B16x01
        Dim sumShutokuGaku As Decimal = 0
        Dim sumSashihikiShutokuGaku As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB16x01ResultData.M_HtsB16x01.Count Then
            sumShutokuGaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x01ResultData.M_HtsB16x01(0).ShutokuGaku)
            sumSashihikiShutokuGaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x01ResultData.M_HtsB16x01(0).SashihikiShutokuGaku)
        End If

        'B16x02
        Dim htsB16x02Gaku As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB16x02ResultData.M_HtsB16x02.Count Then
            htsB16x02Gaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x02ResultData.M_HtsB16x02(0).ShutokuGaku)
        End If
        'B16x04
        Dim kyuKokugaiLeaseGaku As Decimal = 0
        Dim kyuLeaseGaku As Decimal = 0
        Dim LeaseGaku As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB16x04ResultData.M_HtsB16x04.Count Then
            kyuKokugaiLeaseGaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x04ResultData.M_HtsB16x04(0).KyuKokugaiLeaseShutokuGaku)
            kyuLeaseGaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x04ResultData.M_HtsB16x04(0).KyuLeaseShutokuGaku)
            LeaseGaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x04ResultData.M_HtsB16x04(0).LeaseShutokuGaku)
        End If
        'B16x06
        Dim htsB16x06_02 As Decimal = 0
        Dim htsB16x06_04 As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB16x06ResultData.M_HtsB16x06.Count Then
            htsB16x06_02 = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x06ResultData.M_HtsB16x06(0).KintoShishutsuTotal)
            htsB16x06_04 = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x06ResultData.M_HtsB16x06(0).IchijiShishutsuTotal)
        End If
        'B16x07
        Dim sumTokiShutokuGakuTotal As Decimal = 0
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB16x07ResultData.M_HtsB16x07.Count Then
            sumTokiShutokuGakuTotal = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x07ResultData.M_HtsB16x07(0).TokiShutokuGakuTotal)
        End If
        'B16x08
        Dim sumOver As Boolean = False
        ' Any one row with a positive acquisition total lists B16x08.
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB16x08ResultData.M_HtsB16x08.Count Then
            ' The loop does not stop at the first positive row, so the result is the same
            ' whichever row qualifies.
            For i As Integer = 0 To Me.reportData.HtsPrintResultClass.HtsB16x08ResultData.M_HtsB16x08.Rows.Count - 1
                If 0 < Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x08ResultData.M_HtsB16x08(i).ShutokuKingakuTotal) Then
                    sumOver = True
                End If
            Next
        End If

        'B16x10
        Dim tokiOver As Boolean = False
        Dim chokaOver As Boolean = False
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB16x10MeisaiResultData.M_HtsB16x10Meisai.Count Then
            ' A row qualifies on either its current-year amount or its carried-over excess. Both
            ' flags are checked for every row.
            For i As Integer = 0 To Me.reportData.HtsPrintResultClass.HtsB16x10MeisaiResultData.M_HtsB16x10Meisai.Rows.Count - 1
                If 0 < Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x10MeisaiResultData.M_HtsB16x10Meisai(i).TokiSonkinKeirigaku) Then
                    tokiOver = True
                End If
                If 0 < Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB16x10MeisaiResultData.M_HtsB16x10Meisai(i).SonkinChokaZenkiKurikoshigaku) Then
                    chokaOver = True
                End If
            Next
        End If

        '災害損失
        Dim saigaiSonshitsuGaku As Decimal = 0
        If Not Me.reportData.HtsPrintResultClass.HtsSaigaiSonshitsuResultData.M_HtsSaigaiSonshitsu.Count = 0 Then
            ' The disaster amounts are tested further down for non-zero rather than positive, so a
            ' negative total also lists its form.
            saigaiSonshitsuGaku = _
                   Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsSaigaiSonshitsuResultData.M_HtsSaigaiSonshitsu(0).SonshitsuGakuTotal)
        End If
        '災害損失金額の計算
        Dim saigaiSonkinGaku As Decimal = 0
        If Not Me.reportData.HtsPrintResultClass.HtsSaigaiSonkinResultData.M_HtsSaigaiSonkin.Count = 0 Then
            saigaiSonkinGaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsSaigaiSonkinResultData.M_HtsSaigaiSonkin(0).TokiKuriireGaku)
        End If

        Dim ekikinKuriireGaku As Decimal = 0
        Dim saigaiTokubetsuKuriireGaku As Decimal = 0
        If Not Me.reportData.HtsPrintResultClass.HtsSaigaiEkikinResultData.M_HtsSaigaiEkikin.Count = 0 Then
            ekikinKuriireGaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsSaigaiEkikinResultData.M_HtsSaigaiEkikin(0).EkikinSannyuGaku)
            saigaiTokubetsuKuriireGaku = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsSaigaiEkikinResultData.M_HtsSaigaiEkikin(0).KimatsuSaigaiTokubetsuZandaka)
        End If

        'B14x09
        Dim bokaShisanGaku1 As Decimal = Nothing
        Dim shutokuZaisanZanGaku1 As Decimal = Nothing
        Dim bokaShisanGaku2 As Decimal = Nothing
        Dim bokaShisanGaku3 As Decimal = Nothing
        Dim zaisanTyouseki As Decimal = Nothing
        ' These three flags are read from basic info whenever a basic-info row exists. ippanShadan
        ' also affects the refund form further down.
        Dim koekiKoekiShadan As Boolean = Nothing '法人情報　公益法人 AND 公益社団
        Dim koekiIppanShadan As Boolean = Nothing '法人情報　公益法人 AND 一般社団
        Dim ippanShadan As Boolean = Nothing '法人情報　普通法人 AND 一般社団
        If 0 <> Me.reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09.Count Then
            bokaShisanGaku1 = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09(0).BokaShisanGaku1)
            shutokuZaisanZanGaku1 = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09(0).ShutokuZaisanZanGaku1)
            bokaShisanGaku2 = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09(0).BokaShisanGaku2)
            zaisanTyouseki = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09(0).ToshoChoseiZaisanzangaku)
            bokaShisanGaku3 = Me.reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09(0).BokaShisanGaku3
        End If
        If 0 <> Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count Then
            '公益法人情報
            koekiKoekiShadan = Library.NullReplace.NBool(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn)
            koekiIppanShadan = Library.NullReplace.NBool(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn)
            '普通法人情報
            ippanShadan = Library.NullReplace.NBool(Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn)
        End If

        Dim kampuKingaku As Decimal = 0
        ' kampuKingaku is read from row 0 only, and it gates the whole refund-form branch below.
        If 0 < Me.reportData.HtsPrintResultClass.HtsKampuSeikyushoResultData.M_HtsKampuSeikyusho.Count Then
            kampuKingaku = Me.reportData.HtsPrintResultClass.HtsKampuSeikyushoResultData.M_HtsKampuSeikyusho(0).KampuKingaku
        End If

        Dim saigaiKampuKingaku As Decimal = 0
        ' Every refund row is summed, not just row 0, so several rows can together reach a
        ' qualifying total.
        If Not Me.reportData.HtsPrintResultClass.HtsSaigaiKampuSeikyuResultData.M_HtsSaigaiKampuSeikyu.Count = 0 Then
            For i As Integer = 0 To Me.reportData.HtsPrintResultClass.HtsSaigaiKampuSeikyuResultData.M_HtsSaigaiKampuSeikyu.Count - 1
                saigaiKampuKingaku += Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsSaigaiKampuSeikyuResultData.M_HtsSaigaiKampuSeikyu(i).KampuKingaku)
            Next
        End If

        '選択されている申告書リスト
        Dim data As New ArrayList

        'ArrayListに選択されている申告書を設定する
        data.Add("HtsHojinB01") '第一号様式
        data.Add("HtsHojinB01Jiyo") '事業概況書

        If hojinKbn = HojinKbnHutsu Then data.Add("HtsHojinB02") '別表二

        If shinkokuKbn.Equals(ChushoHojin) OrElse shinkokuKbn.Equals(HojinKbnKoeki) Then
            If myNumberSakuseiShoShinkokuKbn.Equals("0") AndAlso hojinKbn.Equals(HojinKbnHutsu) Then
                data.Add("HtsHojinB03x01") '別表三（一）
                data.Add("HtsHojinB03x01f") '別表三（一）付表
            End If
        End If

        data.Add("HtsHojinB04") '別表四
        data.Add("HtsHojinB05x01") '別表五（一）
        ' The attached table is listed only when opening capital or the difference column is
        ' positive. Negative or zero totals leave it out.
        If (sumB05x01fKishu > 0) OrElse (sumB05x01fSasihiki_01 > 0) Then
            data.Add("HtsHojinB05x01f") '別表五（一）付表
        End If
        data.Add("HtsHojinB05x02") '別表五（二）

        ' B06x01 needs its total strictly above zero; a zero or negative total leaves it out.
        If 0 < hsB06x01_03 Then
            data.Add("HtsHojinB06x01")
        End If

        ' Flg is computed first because it drives both B06x02 and B06x03, and B06x02 is added
        ' before B06x03 to keep form order.
        Dim Flg As Boolean = False
        ' For example, one positive TotalSubYoyugakuTokiShiyogaku with the other nine totals at 0
        ' sets Flg and lists both B06x02 and B06x03.
        If (0 < sumHtsB06x03_019) OrElse (0 < sumHtsB06x03_020) OrElse (0 < sumHtsB06x03_021) _
            OrElse (0 < sumHtsB06x03_025) OrElse (0 < sumHtsB06x03_026) _
            OrElse (0 < sumHtsB06x03_027) OrElse (0 < sumHtsB06x03_034) _
            OrElse (0 < sumHtsB06x03_035) _
            OrElse (0 < sumHtsB06x03_061) OrElse (0 < sumHtsB06x03_062) Then
            Flg = True
        End If

        If (0 < B06x02_12) OrElse (0 < B06x02_28) OrElse (Flg = True) Then
            data.Add("HtsHojinB06x02")
        End If

        If (0 < B06x02x02_1) OrElse (0 < B06x02x02_5) Then
            data.Add("HtsHojinB06x02x02")
        End If

        If Flg = True Then
            data.Add("HtsHojinB06x03")
        End If

        If (0 < sumHtsB06x03fx01_014) OrElse (0 < sumHtsB06x03fx01_015) Then
            data.Add("HtsHojinB06x03fx01")
        End If

        If (0 < sumHtsB06x04_009) OrElse (0 < sumHtsB06x04_010) OrElse (0 < sumHtsB06x04_011) OrElse (0 < sumHtsB06x04_012) Then
            data.Add("HtsHojinB06x04")
        End If

        AddGroupCodeWordProcesserReport(data, "HtsWHojinB06x05x02")

        Dim kazeiSettei As Boolean = False
        Dim kazeiHojin As Boolean = False
        ' shikenhi is the amount that, together with ShikenKenkyuhiChohyoKbn, decides B06x09 and
        ' B06x10 in this method.
        Dim shikenhi As Decimal = Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).ShikenKenkyuhi
        Dim tokuteiZeigakuKojoKiteiTekiyoKahi As Boolean = Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).TokuteiZeigakuKojoKiteiTekiyoKahi

        Dim koekiIppan As Boolean = False
        Dim koekiKokeki As Boolean = False
        If mynumberSho = True Then
            If shikenKenkyuhiChohyoKbn.Equals("1") Then
                ' Besides the chart type, the test-and-research amount must be positive. This is
                ' the difference from the full list, which ignores the amount.
                If (0 < shikenhi) Then
                    koekiIppan = True
                    kazeiSettei = True
                    kazeiHojin = True
                End If
            End If
        End If

        If mynumberSho = True Then
            ' koekiKokeki, and with it B06x12, needs a positive special research amount from
            ' B06x12 itself.
            If 0 < htsB06x12_016 Then
                koekiKokeki = True
                kazeiSettei = True
                kazeiHojin = True
            End If
        End If

        ' B06x06 is tested against the special-deduction amount, while B06x06f uses the separate
        ' pairs below, so either can be listed without the other.
        If mynumberSho = True Then
            If 0 < htsB06x24_001 Then
                data.Add("HtsHojinB06x06")
            End If
        End If

        If mynumberSho = True Then
            ' Each pair adds a prior-year deductible amount and a prior-year excess carryover. For
            ' example, 0 + 500 qualifies, while -100 + 50 also gives a positive sum and qualifies.
            If (0 < htsB6x2_006 + htsB6x2_016) _
                OrElse (0 < htsB6x2_007 + htsB6x2_017) _
                OrElse (0 < htsB6x2_008 + htsB6x2_018) _
                OrElse (0 < htsB6x2_009 + htsB6x2_019) _
                OrElse (0 < htsB6x2_010 + htsB6x2_020) _
                OrElse (0 < vgkHojinB06x02_ChushoKojoKanogakuZenki + vgkHojinB06x02_ChushoChokaKoseigakuZenki) _
                OrElse (0 < vgkHojinB06x02_FukkoKojoKanogakuZenki + vgkHojinB06x02_FukkoChokaKoseigakuZenki) Then
                data.Add("HtsHojinB06x06f")
            End If
        End If

        ' Same rule as the full list: B06x07 is never listed when ChushoKigyoKbn is True.
        If kazeiHojin = True AndAlso ippanKaisya = False Then
            data.Add("HtsHojinB06x07")
        End If

        If koekiIppan = True Then
            data.Add("HtsHojinB06x09")
        End If

        ' For example, chart type "2" with shikenhi 0 lists neither B06x10 nor sets kazeiSettei
        ' here, so kazeiSettei keeps whatever the blocks above gave it.
        If mynumberSho = True Then
            If shikenKenkyuhiChohyoKbn.Equals("2") Then
                If (0 < shikenhi) Then
                    data.Add("HtsHojinB06x10")
                    kazeiSettei = True
                End If
            End If
        End If

        ' kazeiSettei is set by the conditions of B06x09, B06x12 or B06x10, so B06x11 appears
        ' whenever any of those three is listed.
        If kazeiSettei = True Then
            data.Add("HtsHojinB06x11")
        End If

        If koekiKokeki = True Then
            data.Add("HtsHojinB06x12")
        End If

        If mynumberSho = True Then
            ' SUM over an empty detail table yields DBNull, which is passed through NDec before
            ' the comparison.
            Dim jutokuk As Decimal = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB06x15MeisaiResultData.M_HtsB06x15Meisai.Compute("SUM(ShutokuGaku)", ""))
            If (0 < jutokuk) OrElse (0 < htsB06x15_012) OrElse (0 < htsB06x15_011) Then
                data.Add("HtsHojinB06x15")
            End If
        End If

        AddGroupCodeWordProcesserReport(data, "HtsWHojinB06x22")
        If mynumberSho = True Then
            ' Same pattern as B06x15: a positive detail sum or either positive carryover total in
            ' B06x23's header lists the form.
            Dim sum As Decimal = Library.NullReplace.NDec(Me.reportData.HtsPrintResultClass.HtsB06x23MeisaiResultData.M_HtsB06x23Meisai.Compute("SUM(ShutokuGaku)", ""))
            If (0 < sum) OrElse (0 < Me.reportData.HtsPrintResultClass.HtsB06x23ResultData.M_HtsB06x23(0).YokukiTotalYokukiKurikoshigaku) OrElse (0 < Me.reportData.HtsPrintResultClass.HtsB06x23ResultData.M_HtsB06x23(0).YokukiSubTotalZenkiKurikoshigaku) Then
                data.Add("HtsHojinB06x23")
            End If
        End If
        If mynumberSho = True Then

            ' B06x24 needs a positive domestic salary amount. Its attached table also accepts a
            ' positive prior-year carryover.
            If (0 < htsB06x24x1_001) Then
                data.Add("HtsHojinB06x24")
            End If
        End If
        If mynumberSho = True Then

            ' For example, a salary amount of 0 with a carryover of 1,000 lists only B06x24f1 and
            ' not B06x24.
            If (0 < htsB06x24x1_001) OrElse (0 < htsB06x24x1_006) Then
                data.Add("HtsHojinB06x24f1")
            End If
        End If

        '欠損金等の控除
        If sumMisumiKessonGakuTotal > 0 OrElse sumTokiKessonGaku > 0 Then
            data.Add("HtsHojinB07x01")
        End If

        ' SelectKbn "0" tests the reorganization amount and "1" the rehabilitation amount. Any
        ' other SelectKbn never lists B07x03.
        If (formShubetsuKeisan = "0" AndAlso shurui_34 > 0) OrElse (formShubetsuKeisan = "1" AndAlso shurui_35 > 0) Then
            data.Add("HtsHojinB07x03")
        End If

        If (htsB07x04_008 > 0) Then
            data.Add("HtsHojinB07x04")
        End If

        '外国税額の控除に関する明細書
        If htsB08x01_010 > 0 Then
            data.Add("HtsHojinB08x01")
        End If

        If CheckWordProcesserOutput("HtsWB08x02Edit") Then
            data.Add("HtsWHojinB08x02")
        End If

        For Each groupCode As String In New String() {"HtsWHojinB09x01", _
                                                      "HtsWHojinB09x02"}
            AddGroupCodeWordProcesserReport(data, groupCode)
        Next

        If CheckWordProcesserOutput("HtsWB10x06Edit") Then
            data.Add("HtsWHojinB10x06")
        End If

        If sumShahoSonkinGaku > 0 OrElse sumNogyoTokuKojoGaku > 0 OrElse totalTokuteiKikinSonkinGaku > 0 Then
            data.Add("HtsHojinB10x08")
        End If
        If sumTokiKuriireTotal > 0 Then
            data.Add("HtsHojinB11x01")
        End If

        If sumToukiKuriireGaku > 0 Then
            data.Add("HtsHojinB11x01x02")
        End If

        If sumTokiKuriireGaku > 0 Then
            data.Add("HtsHojinB11x02")
        End If

        If CheckWordProcesserOutput("HtsWB12x13Edit") Then
            data.Add("HtsWHojinB12x13")
        End If

        For Each groupCode As String In New String() {"HtsWHojinB13x01", "HtsWHojinB13x02", "HtsWHojinB13x03", _
                                                      "HtsWHojinB13x04", "HtsWHojinB13x05"}
            AddGroupCodeWordProcesserReport(data, groupCode)
        Next

        If otherKifuGakuTotal > 0 OrElse koekiKifuGakuTotal > 0 Then
            data.Add("HtsHojinB14x02")
        End If

        'B14x06
        If 0 < TokiSonkinSannyuGaku OrElse 0 < tokiEkikinSannyuGaku OrElse 0 < riekiChoseiTokiSannyuGaku OrElse 0 < sonshitsuChoseiTokiSonkinSannyuGaku Then
            data.Add("HtsHojinB14x06")
        End If
        'B14x09
        If bokaShisanGaku1 > 0 OrElse shutokuZaisanZanGaku1 > 0 OrElse bokaShisanGaku2 > 0 OrElse zaisanTyouseki > 0 OrElse bokaShisanGaku3 > 0 Then
            data.Add("HtsHojinB14x09")
        End If

        If 0 < htsB15Total Then
            data.Add("HtsHojinB15")
        End If

        If sumShutokuGaku > 0 OrElse sumSashihikiShutokuGaku > 0 Then
            data.Add("HtsHojinB16x01")
        End If

        If htsB16x02Gaku > 0 Then
            data.Add("HtsHojinB16x02")
        End If

        If kyuKokugaiLeaseGaku > 0 OrElse kyuLeaseGaku > 0 OrElse LeaseGaku > 0 Then
            data.Add("HtsHojinB16x04")
        End If

        If htsB16x06_02 > 0 OrElse htsB16x06_04 > 0 Then
            data.Add("HtsHojinB16x06")
        End If

        If sumTokiShutokuGakuTotal > 0 Then
            data.Add("HtsHojinB16x07")
        End If

        If sumOver = True Then
            data.Add("HtsHojinB16x08")
        End If

        AddGroupCodeWordProcesserReport(data, "HtsWHojinB16x09")

        ' For example, no positive detail rows but a positive TokiSonkinSanyugaku in the header
        ' row still lists B16x10.
        If tokiOver = True OrElse chokaOver = True OrElse 0 < Me.reportData.HtsPrintResultClass.HtsB16x10ResultData.M_HtsB16x10(0).TokiSonkinSanyugaku Then
            data.Add("HtsHojinB16x10")
        End If

        AddGroupCodeWordProcesserReport(data, "HtsWHojinB17x04")

        If mynumberSho = True Then
            If shinkokuKbn = ChushoHojin OrElse shinkokuKbn = HojinKbnKoeki Then
                '還付金額がある場合
                If kampuKingaku > 0 Then
                    If seisanHojinKbn.Equals(SeisanHojinKbnKaisan) OrElse seisanHojinKbn.Equals(SeisanHojinKbnSeisan) Then
                        data.Add("HtsKampuSeikyu")
                    ElseIf seisanHojinKbn.Equals(SeisanHojinKbnNashi) Then
                        If SeisanHojinKbnNashi.Equals(hojinKbn) OrElse HojinKbnIryo.Equals(hojinKbn) Then
                            Dim shihonkin = Me.reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).Shihonkin
                            Dim hiChushoKaisha = Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).HiChushoHojinKbn
                            Dim toJigyoNendo = Me.UserContext.Komonsaki.ToJigyoNendo
                            If HtsCommon.IsValidShihonkinKurimodoshiSekyusho(shihonkin, hiChushoKaisha, toJigyoNendo) OrElse ippanShadan Then
                                data.Add("HtsKampuSeikyu")
                            End If
                        Else
                            data.Add("HtsKampuSeikyu")
                        End If
                    End If
                End If
            End If
        End If
        ' 災害損失
        If Not saigaiSonshitsuGaku = 0 Then
            data.Add("HtsSaigaiSonshitsu")
        End If
        If Not saigaiSonkinGaku = 0 Then
            data.Add("HtsSaigaiSonkin")
        End If
        ' Either amount being non-zero, a negative one included, lists the form.
        If Not ekikinKuriireGaku = 0 OrElse Not saigaiTokubetsuKuriireGaku = 0 Then
            data.Add("HtsSaigaiEkikin")
        End If

        ' Both forms are added together when the summed refund is positive. For example, rows of
        ' 300 and -100 sum to 200, which qualifies.
        If Not saigaiKampuKingaku <= 0 Then
            data.Add("HtsSaigaiKampuSeikyu")
            data.Add("HtsSaigaiKesson")
        End If

        Dim tekiyoFlg As Boolean = Me.reportData.HtsPrintResultClass.HtsB010CommonResultData.M_HtsB010Common(0).TekiyogakuTeishutsuKbn
        If tekiyoFlg Then
            data.Add("HtsTeikiyogakumeisai")
        End If

        ' The filter runs after all amount checks, so switching report type never changes which
        ' forms qualify, only which are shown.
        data = RefineGroupCodeByReportType(data)
        GetReportList(CType(data.ToArray(GetType(String)), String()), True)

    End Sub
    Private Sub SetCaptionBusu()

        Me.Etc1Visible = True
        ' Only the Etc1 column is shown, captioned "部数".
        Me.Etc1Caption = "部数"
        ' Every other count column is hidden, so each report row carries a single count, the one
        ' F9 reads.
        Me.TeishutsuVisible = False
        Me.JumenVisible = False
        Me.Etc2Visible = False
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False

    End Sub


    '概要： 計算を行う
    Private Sub CalcHtsAllNoLimitCheck()

        ' Loads the stored input, runs the main calculation, then the Tekiyogaku calculation on
        ' its output, and merges that result and the word-processor input into reportData. It must
        ' run before either list builder, since both read only reportData.
        Dim calcLogic As New HtsAllCalcLogicGW

        Dim HtsShinkokushoInputBus As HtsShinkokushoInputBusinessLogicGW
        Dim HtsShinkokushoInputData As HtsShinkokushoInputData

        Dim hojinInputData As HtsWordProcessorInputResultData

        Dim TekiyogakuCalcLogic As New HtsTekiyogakumeisaiCalcLogicGW

        Dim dset As New System.Data.DataSet

        HtsShinkokushoInputBus = New HtsShinkokushoInputBusinessLogicGW
        ' Me.Name is "frmHtsShinkokushoHojinOutput", as set by the designer. It selects which
        ' stored input is loaded.
        HtsShinkokushoInputData = HtsShinkokushoInputBus.GetDataKobetsu(Me.UserContext, Me.Name)

        '計算前データを渡して計算
        dset = calcLogic.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(HtsShinkokushoInputData))
        ' The second calculation takes the output of the first, so the two CalcControl calls must
        ' stay in this order.
        dset = TekiyogakuCalcLogic.CalcControl(Me.UserContext, dset)
        ' SetCalcData writes into the form-level reportData, the same object that both list
        ' builders and F9 read.
        HtsCommon.SetCalcData(dset, Me.reportData)

        hojinInputData = (New HtsWordProcessorInputBusinessLogicGW).GetData(Me.UserContext)
        ' The word-processor input is merged into reportData after the calculated data.
        ' CheckWordProcesserOutput and the "HtsW" codes depend on it.
        HtsCommon.SetCalcData(hojinInputData.ToDataSet(), Me.reportData)

        ' The source data sets are disposed only after both SetCalcData calls have run.
        dset.Dispose()
        HtsShinkokushoInputData.Dispose()
        hojinInputData.Dispose()

        dset = Nothing
        HtsShinkokushoInputData = Nothing
        hojinInputData = Nothing
        calcLogic = Nothing
        TekiyogakuCalcLogic = Nothing
        HtsShinkokushoInputBus = Nothing

    End Sub


    ''' <summary>
    ''' Overloads lets this two-argument version stand beside the base class's
    ''' ReportStartCallingAuto, which F9 reaches through MyBase. It selects preview, rebuilds the
    ''' list, hides a fixed set of rows, shows className again, hides both copy columns, and sends
    ''' data under that name.
    ''' </summary>
    <Obsolete("<10.0.0>時点で使用していない。")>
    Public Overloads Sub ReportStartCallingAuto(ByVal className As String, ByVal data As System.Data.DataSet)

        '初期処理として全ての申告書を非表示にする
        Me.optPreview.Checked = True
        ' The list is rebuilt before hiding, so that every row named in AllRowHidden exists before
        ' only className is shown again.
        Me.SetGroupList()
        Me.AllRowHidden()

        Me.RowHidden(className) = False

        Me.JimushoHikaeVisible = False
        Me.HikaeVisible = False

        Dim printData As New PrintShijiDataInfo
        ' Nothing is passed as the holder data, so this request carries no submission date or
        ' PrintKbn, unlike the one F9 builds.
        printData.Add(className, data, Nothing)
        MyBase.ReportStartCallingAuto(printData)

    End Sub
    ''' <summary>
    ''' Hides rows by report class names ending in Edit or EditControl, a naming different from the
    ''' group codes the list builders add.
    ''' </summary>
    <Obsolete("<10.0.0>時点で使用していない。")>
    Private Sub AllRowHidden()

        Me.RowHidden("HtsB01x01Edit") = True
        Me.RowHidden("HtsB01x02Edit") = True
        Me.RowHidden("HtsB02Edit") = True
        Me.RowHidden("HtsB03Edit") = True
        Me.RowHidden("HtsFuhyoDozokuEdit") = True
        Me.RowHidden("HtsB04EditControl") = True
        Me.RowHidden("HtsB05x01Edit") = True

        Me.RowHidden("HtsB05x02Edit") = True

        Me.RowHidden("HtsB06x01EditControl") = True
        Me.RowHidden("HtsB06x06Edit") = True
        Me.RowHidden("HtsB06x06fEdit") = True
        Me.RowHidden("HtsB06x07Edit") = True
        Me.RowHidden("HtsB06x08Edit") = True
        Me.RowHidden("HtsB06x09Edit") = True
        Me.RowHidden("HtsB06x10Edit") = True

        Me.RowHidden("HtsB06x14Edit") = True
        Me.RowHidden("HtsB06x20Edit") = True
        Me.RowHidden("HtsB06x21Edit") = True

        Me.RowHidden("HtsB06x23Edit") = True
        Me.RowHidden("HtsB06x24Edit") = True

        Me.RowHidden("HtsB07x01Edit") = True
        Me.RowHidden("HtsB07x02Edit") = True
        Me.RowHidden("HtsB08x01EditControl") = True
        Me.RowHidden("HtsB11x01Edit") = True
        Me.RowHidden("HtsB11x01x02Edit") = True
        Me.RowHidden("HtsB11x02Edit") = True
        Me.RowHidden("HtsB11x03Edit") = True
        Me.RowHidden("HtsB11x04Edit") = True
        Me.RowHidden("HtsB12x11Edit") = True
        Me.RowHidden("HtsB15Edit") = True
        Me.RowHidden("HtsB16x01Edit") = True
        Me.RowHidden("HtsB16x02Edit") = True
        Me.RowHidden("HtsB16x05Edit") = True
        Me.RowHidden("HtsB16x06Edit") = True

        Me.RowHidden("HtsB14x07Edit") = True

    End Sub

    ''' <summary>
    ''' ワープロ形式の出力対象帳票であればtrue
    ''' </summary>
    ''' <param name="reportClassName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckWordProcesserOutput(ByVal reportClassName As String) As Boolean

        ' True only when some output-info row has exactly this report class name and an OutputKbn
        ' equal to the string "1". An empty table, or a row with any other OutputKbn, gives False,
        ' so the word-processor form is left out of the list.
        If Me.reportData.HtsPrintResultClass.HtsWordProcessorOutputInfoResultData.M_HtsWordProcessorOutputInfo.AsEnumerable.Any(Function(r) _
              reportClassName.Equals(r.ReportClassName) AndAlso _
                    "1".Equals(r.OutputKbn)) Then
            ' Any stops at the first matching row, so duplicate rows for one class name do not
            ' change the result.
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' 出力帳表の種類で帳票グループを絞り込む
    ''' </summary>
    ''' <param name="groupCodeArray"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function RefineGroupCodeByReportType(ByVal groupCodeArray As ArrayList) As ArrayList

        ' Keeps all codes, only the codes not starting with "HtsW", or only the "HtsW" codes,
        ' depending on which option is checked. When no option is checked, the new list stays
        ' empty and gets the blank entry.
        Dim groups As ArrayList = Nothing
        ' With "すべて" selected, the caller's own list is returned, not a copy. The blank entry
        ' appended below therefore goes into that same list.
        If groupCodeArray Is Nothing OrElse Me.optReportTypeAll.Checked Then
            groups = groupCodeArray
        Else
            ' 帳票名が"HtsW"で始まるかどうかで抽出する
            groups = New ArrayList
            ' Classification rests only on the "HtsW" prefix. Every word-processor code added in
            ' this class starts with "HtsWHojin", and no other code starts with "HtsW". A new code
            ' must follow that rule, or it lands in the wrong filter.
            If Me.optReportTypeShinkokushoInput.Checked Then

                ' 申告書入力で入力可能な帳票
                groupCodeArray.Cast(Of String)().Where(Function(s) Not s.StartsWith(PrefixWordProcessorReport)).ToList.ForEach(Sub(s) groups.Add(s))
            ElseIf Me.optReportTypeWordProcessorInput.Checked Then
                ' ワープロ形式入力で入力可能な帳票
                groupCodeArray.Cast(Of String)().Where(Function(s) s.StartsWith(PrefixWordProcessorReport)).ToList.ForEach(Sub(s) groups.Add(s))
            End If
        End If

        ' 帳票が1件もない場合はブランクにする
        '  （ラジオボタン選択後の再表示に影響を与えないため）
        If groups.Count = 0 Then
            ' GetReportList is never handed an empty array. When nothing qualifies, it gets one
            ' blank code instead.
            groups.Add(String.Empty)
        End If

        ' For example, {"HtsHojinB01", "HtsWHojinB09x01"} becomes {"HtsHojinB01"} under
        ' optReportTypeShinkokushoInput and {"HtsWHojinB09x01"} under
        ' optReportTypeWordProcessorInput. A list with no "HtsW" code, filtered to word-processor
        ' reports, yields only the blank entry.
        Return groups

    End Function

    ''' <summary>
    ''' ワープロ形式入力の場合は印刷対象とする（規定帳票の条件を満たす場合）
    ''' </summary>
    ''' <param name="groupCodeList"></param>
    ''' <param name="groupCode"></param>
    ''' <remarks></remarks>
    Private Sub AddGroupCodeWordProcesserReport(ByVal groupCodeList As System.Collections.ArrayList, ByVal groupCode As String)
        ' Maps a group code to its report class name, e.g. "HtsWHojinB06x22" becomes
        ' "HtsWB06x22Edit". This is the same form as the literal names passed to
        ' CheckWordProcesserOutput elsewhere in this class, so group codes must keep the
        ' "HtsWHojin" prefix for the lookup to match.
        Dim reportClassName As String = groupCode.Replace("HtsWHojin", PrefixWordProcessorReport) + "Edit"
        ' ArrayList is a reference type, so Add here changes the caller's list even though it is
        ' passed ByVal. Nothing is added when the lookup fails, so codes that pass keep their call
        ' order.
        If CheckWordProcesserOutput(reportClassName) Then
            groupCodeList.Add(groupCode)
        End If
    End Sub
End Class
