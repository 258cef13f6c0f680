' Decides which output edit classes a client's corporate tax return needs for e-Tax, then produces
' the e-Tax data by running the report engine over those classes. GetEditClassList runs the full
' calculation through HtsAllCalc, adds the word-processor input data, picks class names with
' GetOutputClassName and keeps the merged DataSet in CalcData. EtaxDataMake reuses that cached
' DataSet when CalcData is set. Otherwise it repeats the same calculation and merge, then selects
' the classes again and hands each one, with a shared edited DataSet, to ReportController. Calling
' GetEditClassList first therefore spares EtaxDataMake a second full calculation.
' GetOutputClassName picks a rule set from the user context's sub-system ID, and most of its rules
' test whether amounts read from the first row of a result table are positive.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report.Engine

''' <summary>e-Tax用の計算処理を行うクラス</summary>
<ClassVersion("11.4.3")> _
Public Class HtsEtaxDataControl
    Implements IEtaxDataControl

    ''' <summary>中小業種区分：0（中小企業）</summary>
    Private Const ChushoHojin As String = "0"
    ''' <summary>法人区分：0（通常）</summary>
    Private Const HojinKbnHutsu As String = "0"
    ''' <summary>法人区分：1（公益法人）</summary>
    Private Const HojinKbnKoeki As String = "1"
    ''' <summary>法人区分：2（協同組合）</summary>
    Private Const HojinKbnKyodou As String = "2"
    ''' <summary>法人区分：3（特別）</summary>
    Private Const HojinKbnTokubetsu As String = "3"
    ''' <summary>法人区分：4（医療）</summary>
    Private Const HojinKbnIryo As String = "4"
    ''' <summary>清算法人区分：0（なし）</summary>
    Private Const SeisanHojinKbnNashi As String = "0"
    ''' <summary>清算法人区分：1</summary>
    Private Const SeisanHojinKbnKaisan As String = "1"
    ''' <summary>清算法人区分：2</summary>
    Private Const SeisanHojinKbnSeisan As String = "2"

    ''' <summary>
    ''' Holds the merged calculation DataSet stored by GetEditClassList and read back by
    ''' EtaxDataMake. EtaxDataMake converts it with CType to DataSet, so any non-Nothing value that
    ''' is not a DataSet makes that conversion throw InvalidCastException.
    ''' </summary>
    Private _CalcData As Object

    ''' <summary>
    ''' e-Tax用に算出したデータを保持する領域を取得または設定します
    ''' </summary>
    Public Property CalcData() As Object Implements IEtaxDataControl.CalcData
        Get
            Return _CalcData
        End Get
        Set(ByVal value As Object)
            _CalcData = value
        End Set
    End Property

    ''' <summary>
    ''' e-Tax用に転換編集する必要のある出力クラス名配列を取得する
    ''' </summary>
    ''' <param name="userContext">ログオンユーザ情報</param>
    ''' <returns>出力クラス名配列</returns>
    Public Function GetEditClassList(ByVal userContext As UserContextData) As String() Implements IEtaxDataControl.GetEditClassList
        ' This result object is used only to choose class names; it is filled from the calculation
        ' DataSet and is not the one EtaxDataMake later edits.
        Dim reportResult As New HtsReportResultData
        ' Runs the whole calculation chain for the logged-on client, giving the DataSet that is
        ' both inspected here and cached in CalcData.
        Dim calcDataSet As DataSet = HtsAllCalc(userContext)
        ' Copies the calculation results into reportResult first, so the second call below adds
        ' the word-processor data on top before any class is chosen.
        HtsCommon.SetCalcData(calcDataSet, reportResult)

        'データ抽出にワープロ入力の項目も含める。
        Dim htsWordProcessorInputResultData As HtsWordProcessorInputResultData = _
        (New HtsWordProcessorInputBusinessLogicGW).GetData(userContext)
        ' Passing the word-processor data as well lets GetOutputClassName see the word-processor
        ' output rows that CheckWordProcesserOutput searches.
        HtsCommon.SetCalcData(htsWordProcessorInputResultData.ToDataSet, reportResult)
        ' Merging into calcDataSet makes the cached CalcData hold the same combined data that
        ' EtaxDataMake builds itself when it has to recalculate.
        calcDataSet.Merge(htsWordProcessorInputResultData.ToDataSet)
        ' ToDataSet is called twice above, so the word-processor result is disposed only after
        ' both uses.
        htsWordProcessorInputResultData.Dispose()
        htsWordProcessorInputResultData = Nothing

        ' With isDataMake False, GetOutputClassName disposes reportResult.HtsPrintResultClass
        ' before it returns; that is fine here because reportResult is not touched again.
        Dim ret() As String = GetOutputClassName(userContext, reportResult, False)

        ' Stored only after class selection succeeds, so if selection throws, CalcData keeps
        ' whatever value it had before.
        Me.CalcData = calcDataSet

        Return ret
    End Function

    ''' <summary>
    ''' 還付請求を行う事業年度を判定する
    ''' </summary>
    ''' <param name="userContext">ログオンユーザー情報</param>
    ''' <returns>判定結果</returns>
    Public Function JudgeKampuSeikyuNendo(ByVal userContext As UserContextData) As String Implements IEtaxDataControl.JudgeKampuSeikyuNendo
        ' Delegates entirely to the other-calculation gateway; this class adds no logic to the
        ' result.
        Return (New HtsOtherCalcLogicGW).JudgeKampuSeikyuNendo(userContext)
    End Function

    ''' <summary>
    ''' 新型コロナの特例の繰戻による還付請求書の提出可能期間を延長するかを判定する
    ''' </summary>
    ''' <param name="userContext">ログオンユーザー情報</param>
    ''' <returns>期間を延長する場合、Trueを返す/期間を延長しない場合、Falseを返す</returns>
    Public Function JudgeNewCoronaKigenEncho(ByVal userContext As Framework.Data.UserContextData) As Boolean Implements IEtaxDataControl.JudgeNewCoronaKigenEncho
        Dim data As HtsBasicInfoData = Nothing
        ' Every path through this method, including the Catch, returns False, so callers get False
        ' no matter what the client's data holds.
        Try
            Return False
        Catch ex As Exception
            '例外が発生した場合には延長しない
            Return False
        Finally
            If data IsNot Nothing Then
                data.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' e-Tax提出用データを作成する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    Public Sub EtaxDataMake(ByVal userContext As UserContextData) Implements IEtaxDataControl.EtaxDataMake

        ' One holder carries the submission date and print flags and is shared by every output
        ' entry built below.
        Dim reportDataHolder As New HtsReportDataHolderData
        Dim calcDataSet As DataSet
        Dim hojinShinkokushoOutputBL As New HtsShinkokushoHojinOutputBusinessLogicGW
        Dim calcReportResult As HtsReportResultData

        ' A fresh result object is filled here rather than reusing the one from GetEditClassList,
        ' which that method has already had disposed.
        Dim reportData As New HtsReportResultData
        ' Only a Nothing CalcData causes recalculation; a DataSet left by an earlier
        ' GetEditClassList call is reused without checking whether the client's data has changed
        ' since.
        If CalcData Is Nothing Then
            '全ての計算を行う
            calcDataSet = HtsAllCalc(userContext)
            'データ抽出にワープロ入力の項目も含める。
            Dim htsWordProcessorInputResultData As HtsWordProcessorInputResultData = _
                (New HtsWordProcessorInputBusinessLogicGW).GetData(userContext)
            ' Same merge as in GetEditClassList, so both paths hand SetCalcData a DataSet with the
            ' word-processor items included.
            calcDataSet.Merge(htsWordProcessorInputResultData.ToDataSet)
            htsWordProcessorInputResultData.Dispose()
            htsWordProcessorInputResultData = Nothing
        Else
            ' Throws InvalidCastException if something other than a DataSet was assigned to
            ' CalcData.
            calcDataSet = CType(CalcData, DataSet)
        End If
        ' Here SetCalcData runs once, because the DataSet already contains the merged
        ' word-processor data in both branches above.
        HtsCommon.SetCalcData(calcDataSet, reportData)

        ' isDataMake True keeps reportData.HtsPrintResultClass alive after selection, which is
        ' required because EditData below reads it.
        Dim outputClassName() As String = GetOutputClassName(userContext, reportData, True)

        'データ作成用の引数を設定する
        reportDataHolder.TeishutsuYear = Now.Year
        reportDataHolder.TeishutsuMonth = Now.Month
        reportDataHolder.TeishutsuDay = Now.Day
        '印刷区分をセット
        reportDataHolder.PrintKbn = False
        reportDataHolder.OCRPrintKbn = True

        ' Editing happens once; the resulting HtsPrintEditDataSet is passed to every selected
        ' class instead of being rebuilt per class.
        calcReportResult = hojinShinkokushoOutputBL.EditData(userContext, reportData.HtsPrintResultClass)

        Dim outputInfo As New OutputInfoCollection '出力情報管理クラス

        Dim reportClassName As String
        ' Classes are added in the order GetOutputClassName listed them, each with a count of 1
        ' and ReportSyurui.None, all sharing the same edited DataSet and holder.
        For Each reportClassName In outputClassName

            outputInfo.add(userContext, _
                           reportClassName, _
                           1, _
                           ReportSyurui.None, _
                           calcReportResult.HtsPrintEditClass.HtsPrintEditDataSet, _
                           reportDataHolder)
        Next

        ' The report engine starts only when at least one class was chosen and at least one entry
        ' was registered; for example, the HtsFuhyo sub-system always yields an empty list, so no
        ' report is started.
        If outputClassName.Length <> 0 AndAlso outputInfo.OutputInfos.Length <> 0 Then

            ' The currently active form is passed to the controller; report generation is then
            ' driven entirely by the registered output entries.
            Dim outputController As New ReportController(Form.ActiveForm)
            outputController.ReportStart(userContext, outputInfo)

        End If

    End Sub

    ''' <summary>
    ''' e-Tax用に転換編集する必要のある出力クラス名配列を取得する
    ''' </summary>
    ''' <param name="usercontext">ログオンユーザ情報</param>
    ''' <param name="reportData">入力データ</param>
    ''' <param name="isDataMake">データ作成フラグ</param>
    ''' <returns>出力クラス名配列</returns>
    Private Function GetOutputClassName( _
                                     ByVal usercontext As UserContextData, _
                                     ByVal reportData As HtsReportResultData, _
                                     ByVal isDataMake As Boolean) As String()

        Dim newNendo As DateTime = usercontext.Komonsaki.FromJigyoNendo

        Dim hojinKbn As String = "" '法人区分
        Dim shinkokuKbn As String = ""
        Dim koekiHojinKoekiShadanKbn As Boolean = False
        Dim koekiHojinIppanShadanKbn As Boolean = False
        Dim futsuHojinIppanShadanKbn As Boolean = False
        Dim SeisanHojinKbn As String = ""
        Dim shikenKenkyuhiChohyoKbn As String = ""
        Dim kyuyoShikyugakuChohyoKbn As String = String.Empty
        ' These defaults stand when the basic-info table has no rows: empty codes and False flags,
        ' so checks such as hojinKbn = "0" fail and the forms they guard are left out.
        If 0 <> reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count Then
            hojinKbn = NStr(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).HojinKbn)
            shinkokuKbn = NStr(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).ShinkokuKbn)
            koekiHojinKoekiShadanKbn = NBool(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn)
            koekiHojinIppanShadanKbn = NBool(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn)
            futsuHojinIppanShadanKbn = NBool(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn)
            SeisanHojinKbn = NStr(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).SeisanHojinKbn)
            shikenKenkyuhiChohyoKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).ShikenKenkyuhiChohyoKbn
            kyuyoShikyugakuChohyoKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).KyuyoShikyugakuChohyoKbn
        End If

        Dim aoiroShinkokuKbn As Boolean = False         '青色申告区分
        Dim chushoKigyoKbn As Boolean = False           '中小企業者区分
        ' Both company flags stay False when the client-info table is empty, which suppresses
        ' every form that needs aoiroShinkokuKbn.
        If 0 <> reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo.Count Then
            aoiroShinkokuKbn = NBool(reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).AoiroShinkokuKbn)
            chushoKigyoKbn = NBool(reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).ChushoKigyoKbn)
        End If

        If (reportData.HtsPrintResultClass.HtsKomokuGuide.M_HtsKomokuGuide.Rows.Count <> 0) Then
            Dim data As HtsShinkokushoInputData = New HtsShinkokushoInputData
            data.HtsKomokuGuide = reportData.HtsPrintResultClass.HtsKomokuGuide
        End If
        Dim whereGuide As String = String.Format("KomokuGuideNumber = {0} AND GuideNumber = {1}", 2, 2)
        Dim guideResultRows() As HtsKomokuGuideData.M_HtsKomokuGuideRow = _
                        CType(reportData.HtsPrintResultClass.HtsKomokuGuide.M_HtsKomokuGuide.Select(whereGuide), HtsKomokuGuideData.M_HtsKomokuGuideRow())
        Dim nGuideItem As Object
        If (guideResultRows.Length > 0) Then
            nGuideItem = guideResultRows(0).NGuideItem
        End If

        '適用額明細書の添付を行うか
        Dim isTekiyoMeisai As Boolean = False
        ' Only the first common row decides whether the applicable-amount statement form is
        ' appended at the end of the general list.
        If 0 <> reportData.HtsPrintResultClass.HtsB010CommonResultData.M_HtsB010Common.Count Then
            isTekiyoMeisai = reportData.HtsPrintResultClass.HtsB010CommonResultData.M_HtsB010Common(0).TekiyogakuTeishutsuKbn
        End If

        Dim koekiHojinShadanHantei As String = ""
        If 0 <> reportData.HtsPrintResultClass.HtsB02ResultData.M_HtsB02.Count Then
            koekiHojinShadanHantei = NStr(reportData.HtsPrintResultClass.HtsB02ResultData.M_HtsB02(0).HanteiResult)
        End If

        ' Each amount below follows one pattern: it stays 0 unless its table has a row, only row 0
        ' is read, and the later rules compare it with 0, so an empty table simply leaves its form
        ' out.
        Dim kishuShihonTotal As Decimal = 0
        Dim sashihikiShihonTotal As Decimal = 0 '差引
        If 0 <> reportData.HtsPrintResultClass.HtsB05x01fResultData.M_HtsB05x01f.Count Then
            kishuShihonTotal = NDec(reportData.HtsPrintResultClass.HtsB05x01fResultData.M_HtsB05x01f(0).KishuShihonTotal)
            sashihikiShihonTotal = NDec(reportData.HtsPrintResultClass.HtsB05x01fResultData.M_HtsB05x01f(0).SashihikiShihonTotal)
        End If

        Dim KojoShotokuTotal1 As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB06x01ResultData.M_HtsB06x01.Count Then
            KojoShotokuTotal1 = reportData.HtsPrintResultClass.HtsB06x01ResultData.M_HtsB06x01(0).KojoShotokuTotal1
        End If

        Dim TokiKojoKingaku As Decimal = 0
        Dim ChihoForeignZeiKojogaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB06x02ResultData.M_HtsB06x02.Count Then
            TokiKojoKingaku = reportData.HtsPrintResultClass.HtsB06x02ResultData.M_HtsB06x02(0).TokiKojoKingaku
            ChihoForeignZeiKojogaku = reportData.HtsPrintResultClass.HtsB06x02ResultData.M_HtsB06x02(0).ChihoForeignZeiKojogaku
        End If

        Dim GengakuForeignHojinZeigakuCalc As Decimal = 0
        Dim TokiKojoForeignHojinZeigakuCalc As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB06x02x02ResultData.M_HtsB06x02x02.Count Then
            GengakuForeignHojinZeigakuCalc = reportData.HtsPrintResultClass.HtsB06x02x02ResultData.M_HtsB06x02x02(0).GengakuForeignHojinZeigakuCalc
            TokiKojoForeignHojinZeigakuCalc = reportData.HtsPrintResultClass.HtsB06x02x02ResultData.M_HtsB06x02x02(0).TokiKojoForeignHojinZeigakuCalc
        End If

        Dim TotalYoyugakuTokiShiyogaku As Decimal = 0
        Dim TotalYoyugakuTokiShiyogakuSoto As Decimal = 0
        Dim TotalYoyugakuYokukiKurikoshigaku As Decimal = 0
        Dim TokiKojoGendogakuOverTokishiyogaku As Decimal = 0
        Dim TokiKojoGendogakuOverTokishiyogakuSoto As Decimal = 0
        Dim TokiKojoGendogakuOverYokukiKurikoshigaku As Decimal = 0
        Dim TotalSubYoyugakuTokiShiyogaku As Decimal = 0
        Dim TotalSubYoyugakuYokukiKurikoshigaku As Decimal = 0
        Dim TokiSubYoyugakuTokiShiyogaku As Decimal = 0
        Dim TokiSubYoyugakuYokukiKurikoshigaku As Decimal = 0
        ' These ten amounts are examined together later; any one of them above 0 is enough to list
        ' both HtsB06x02Edit and HtsB06x03Edit.
        If 0 <> reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03.Count Then
            TotalYoyugakuTokiShiyogaku = reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TotalYoyugakuTokiShiyogaku
            TotalYoyugakuTokiShiyogakuSoto = reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TotalYoyugakuTokiShiyogakuSoto
            TotalYoyugakuYokukiKurikoshigaku = reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TotalYoyugakuYokukiKurikoshigaku
            TokiKojoGendogakuOverTokishiyogaku = reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TokiKojoGendogakuOverTokishiyogaku
            TokiKojoGendogakuOverTokishiyogakuSoto = reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TokiKojoGendogakuOverTokishiyogakuSoto
            TokiKojoGendogakuOverYokukiKurikoshigaku = reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TokiKojoGendogakuOverYokukiKurikoshigaku
            TotalSubYoyugakuTokiShiyogaku = reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TotalSubYoyugakuTokiShiyogaku
            TotalSubYoyugakuYokukiKurikoshigaku = reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TotalSubYoyugakuYokukiKurikoshigaku
            TokiSubYoyugakuTokiShiyogaku = reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TokiSubYoyugakuTokiShiyogaku
            TokiSubYoyugakuYokukiKurikoshigaku = reportData.HtsPrintResultClass.HtsB06x03ResultData.M_HtsB06x03(0).TokiSubYoyugakuYokukiKurikoshigaku
        End If

        Dim TotalDofukenZei As Decimal = 0
        Dim TotalShichosonZei As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB06x03fx01ResultData.M_HtsB06x03fx01.Count Then
            TotalDofukenZei = reportData.HtsPrintResultClass.HtsB06x03fx01ResultData.M_HtsB06x03fx01(0).TotalDofukenZei
            TotalShichosonZei = reportData.HtsPrintResultClass.HtsB06x03fx01ResultData.M_HtsB06x03fx01(0).TotalShichosonZei
        End If

        Dim NofuKojoForeignHojinZeigaku As Decimal = 0
        Dim MinashiKojoForeignHojinZeigaku As Decimal = 0
        Dim GengakuNofuKojoForeignHojinZeigaku As Decimal = 0
        Dim GengakuMinashiKojoForeignHojinZeigaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB06x04ResultData.M_HtsB06x04.Count Then
            NofuKojoForeignHojinZeigaku = reportData.HtsPrintResultClass.HtsB06x04ResultData.M_HtsB06x04(0).NofuKojoForeignHojinZeigaku
            MinashiKojoForeignHojinZeigaku = reportData.HtsPrintResultClass.HtsB06x04ResultData.M_HtsB06x04(0).MinashiKojoForeignHojinZeigaku
            GengakuNofuKojoForeignHojinZeigaku = reportData.HtsPrintResultClass.HtsB06x04ResultData.M_HtsB06x04(0).GengakuNofuKojoForeignHojinZeigaku
            GengakuMinashiKojoForeignHojinZeigaku = reportData.HtsPrintResultClass.HtsB06x04ResultData.M_HtsB06x04(0).GengakuMinashiKojoForeignHojinZeigaku
        End If

        Dim SpecialKenkyuGaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB06x12ResultData.M_HtsB06x12.Count Then
            SpecialKenkyuGaku = reportData.HtsPrintResultClass.HtsB06x12ResultData.M_HtsB06x12(0).SpecialKenkyuGaku
        End If

        Dim chokaYokuzenkiKurikoshigaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB06x15ResultData.M_HtsB06x15.Count Then
            chokaYokuzenkiKurikoshigaku = reportData.HtsPrintResultClass.HtsB06x15ResultData.M_HtsB06x15(0).YokukiChokaTotalYokukiKurikoshi
        End If

        Dim KoyoShaKokunaiKyuyoShiharaiGaku As Decimal = 0
        Dim ZenkiKurikoshiGaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB06x24f1ResultData.M_HtsB06x24f1.Count Then
            KoyoShaKokunaiKyuyoShiharaiGaku = reportData.HtsPrintResultClass.HtsB06x24f1ResultData.M_HtsB06x24f1(0).KoyoshaKokunaiKyuyoShiharaiGaku
            ZenkiKurikoshiGaku = reportData.HtsPrintResultClass.HtsB06x24f1ResultData.M_HtsB06x24f1(0).SubtotalZenkiKurikoshiGaku
        End If

        Dim TokiKojoKanogaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsTokubetsuKojoMeisaiResultData.M_HtsTokubetsuKojoMeisai.Count Then
            TokiKojoKanogaku = reportData.HtsPrintResultClass.HtsTokubetsuKojoMeisaiResultData.M_HtsTokubetsuKojoMeisai(0).TokiKojoKanogaku
        End If

        Dim ChushoKikaiShutokuKojoKanogakuZenkiKei As Decimal = 0
        Dim ChushoKikaiShutokuChokaKoseigakuZenkiKei As Decimal = 0
        Dim OkinawaKikaishutokuKojoKanogakuZenkiKei As Decimal = 0
        Dim OkinawaKikaishutokuChokaKoseigakuZenkiKei As Decimal = 0
        Dim ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei As Decimal = 0
        Dim ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei As Decimal = 0
        Dim KyuyoUpKojoKanogakuZenkiKei As Decimal = 0
        Dim KyuyoChokaKoseigakuZenkiKei As Decimal = 0
        Dim SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei As Decimal = 0
        Dim SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei As Decimal = 0
        Dim SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei As Decimal = 0
        Dim SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei As Decimal = 0
        Dim FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei As Decimal = 0
        Dim FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei As Decimal = 0
        ' The fourteen values form seven pairs (deductible amount and excess amount per relief),
        ' and each pair is later summed before the positive test.
        If 0 <> reportData.HtsPrintResultClass.HtsChokaKoseigakuMeisaiResultData.M_HtsChokaKoseigakuMeisai.Count Then
            With reportData.HtsPrintResultClass.HtsChokaKoseigakuMeisaiResultData.M_HtsChokaKoseigakuMeisai(0)
                ChushoKikaiShutokuKojoKanogakuZenkiKei = .ChushoKikaiShutokuKojoKanogakuZenkiKei
                ChushoKikaiShutokuChokaKoseigakuZenkiKei = .ChushoKikaiShutokuChokaKoseigakuZenkiKei
                OkinawaKikaishutokuKojoKanogakuZenkiKei = .OkinawaKikaishutokuKojoKanogakuZenkiKei
                OkinawaKikaishutokuChokaKoseigakuZenkiKei = .OkinawaKikaishutokuChokaKoseigakuZenkiKei
                ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei = .ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei
                ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei = .ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei
                KyuyoUpKojoKanogakuZenkiKei = .KyuyoUpKojoKanogakuZenkiKei
                KyuyoChokaKoseigakuZenkiKei = .KyuyoChokaKoseigakuZenkiKei
                SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei = .SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei
                SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei = .SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei
                SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei = .SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei
                SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei = .SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei
                FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei = .FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei
                FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei = .FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei
            End With
        End If

        Dim MisumiKessonGakuTotal As Decimal = 0
        Dim TokiKessonGaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB07x01ResultData.M_HtsB07x01.Count Then
            MisumiKessonGakuTotal = NDec(reportData.HtsPrintResultClass.HtsB07x01ResultData.M_HtsB07x01(0).MisumiKessonGakuTotal)
            TokiKessonGaku = NDec(reportData.HtsPrintResultClass.HtsB07x01ResultData.M_HtsB07x01(0).TokiKessonGaku)
        End If

        Dim selectKbn As String = ""
        Dim KoseiTokiKojoGaku As Decimal = 0
        Dim SaiseiTokiKojoGaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB07x03ResultData.M_HtsB07x03.Count Then
            selectKbn = NStr(reportData.HtsPrintResultClass.HtsB07x03ResultData.M_HtsB07x03(0).SelectKbn)
            KoseiTokiKojoGaku = NDec(reportData.HtsPrintResultClass.HtsB07x03ResultData.M_HtsB07x03(0).KoseiTokiKojoGaku)
            SaiseiTokiKojoGaku = NDec(reportData.HtsPrintResultClass.HtsB07x03ResultData.M_HtsB07x03(0).SaiseiTokiKojoGaku)
        End If

        Dim TokiKojoGaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB07x04ResultData.M_HtsB07x04.Count Then
            TokiKojoGaku = NDec(reportData.HtsPrintResultClass.HtsB07x04ResultData.M_HtsB07x04(0).TokiKojoGaku)
        End If

        Dim EkikinFusannyuGaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB08x01ResultData.M_HtsB08x01.Count Then
            EkikinFusannyuGaku = NDec(reportData.HtsPrintResultClass.HtsB08x01ResultData.M_HtsB08x01(0).EkikinFusannyuGaku)
        End If

        Dim ShahoSonkinGaku As Decimal = 0
        Dim NogyoTokuKojoGaku As Decimal = 0
        Dim TokuteiKikinSonkinGaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB10x08ResultData.M_HtsB10x08.Count Then
            ShahoSonkinGaku = reportData.HtsPrintResultClass.HtsB10x08ResultData.M_HtsB10x08(0).ShahoSonkinGaku
            NogyoTokuKojoGaku = reportData.HtsPrintResultClass.HtsB10x08ResultData.M_HtsB10x08(0).NogyoTokuKojoGaku
        End If
        ' Unlike the other amounts, this one adds up every detail row; for example rows of 100 and
        ' -40 give 60, which lists HtsB10x08Edit. With no rows the loop does nothing and the total
        ' stays 0.
        For Each rowB10x08 As HtsB10x08MeisaiData.M_HtsB10x08MeisaiRow In reportData.HtsPrintResultClass.HtsB10x08MeisaiResultData.M_HtsB10x08Meisai
            TokuteiKikinSonkinGaku += rowB10x08.TokuteiKikinSonkinGaku
        Next

        Dim TokiKuriireTotal As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB11x01ResultData.M_HtsB11x01.Count Then
            TokiKuriireTotal = NDec(reportData.HtsPrintResultClass.HtsB11x01ResultData.M_HtsB11x01(0).TokiKuriireTotal)
        End If

        Dim ToukiKuriireGaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB11x01x02ResultData.M_HtsB11x01x02.Count Then
            ToukiKuriireGaku = NDec(reportData.HtsPrintResultClass.HtsB11x01x02ResultData.M_HtsB11x01x02(0).ToukiKuriireGaku)
        End If

        Dim TokiKuriireGaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB11x02ResultData.M_HtsB11x02.Count Then
            TokiKuriireGaku = NDec(reportData.HtsPrintResultClass.HtsB11x02ResultData.M_HtsB11x02(0).TokiKuriireGaku)
        End If

        Dim jiyu_koekiHojinKifuShishutsuTotalGaku As Decimal = 0
        Dim jiyu_tokuteiHojinjigyoshaKifuShishutsuGaku As Decimal = 0
        If reportData.HtsPrintResultClass.HtsB14x02ResultData.M_HtsB14x02.Count > 0 Then
            jiyu_koekiHojinKifuShishutsuTotalGaku = NDec(reportData.HtsPrintResultClass.HtsB14x02ResultData.M_HtsB14x02(0).OtherKifuGakuTotal)
            jiyu_tokuteiHojinjigyoshaKifuShishutsuGaku = NDec(reportData.HtsPrintResultClass.HtsB14x02ResultData.M_HtsB14x02(0).KoekiKifuGakuTotal)
        End If

        Dim TokiSonkinSannyuGaku As Decimal = 0
        Dim jiyu_chusho_jyunbi_tokiEkikinSannyuGaku As Decimal = 0
        Dim RiekiChoseiTokiEkikinSannyuGaku As Decimal = 0
        Dim SonshitsuChoseiTokiSonkinSannyuGaku As Decimal = 0
        ' 0 < Count here and Count > 0 above mean the same as the 0 <> Count checks elsewhere,
        ' since Count is never negative.
        If 0 < reportData.HtsPrintResultClass.HtsB14x06ResultData.M_HtsB14x06.Count Then
            TokiSonkinSannyuGaku = reportData.HtsPrintResultClass.HtsB14x06ResultData.M_HtsB14x06(0).TokiSonkinSannyuGaku
            jiyu_chusho_jyunbi_tokiEkikinSannyuGaku = reportData.HtsPrintResultClass.HtsB14x06ResultData.M_HtsB14x06(0).TokiEkikinSannyuGaku
            RiekiChoseiTokiEkikinSannyuGaku = reportData.HtsPrintResultClass.HtsB14x06ResultData.M_HtsB14x06(0).RiekiChoseiTokiEkikinSannyuGaku
            SonshitsuChoseiTokiSonkinSannyuGaku = reportData.HtsPrintResultClass.HtsB14x06ResultData.M_HtsB14x06(0).SonshitsuChoseiTokiSonkinSannyuGaku
        End If

        Dim jiyu_tibou_kessonkin As Decimal = 0
        Dim jiyu_zandhaka As Decimal = 0
        Dim jiyu_tibou_kessonkin2 As Decimal = 0
        Dim jiyu_kashitsukinShin As Decimal = 0
        Dim jiyu_tibou_kessonkin3 As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09.Count Then
            jiyu_tibou_kessonkin = NDec(reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09(0).BokaShisanGaku1)
            jiyu_zandhaka = NDec(reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09(0).ShutokuZaisanZanGaku1)
            jiyu_tibou_kessonkin2 = NDec(reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09(0).BokaShisanGaku2)
            jiyu_kashitsukinShin = NDec(reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09(0).ToshoChoseiZaisanzangaku)
            jiyu_tibou_kessonkin3 = reportData.HtsPrintResultClass.HtsB14x09ResultData.M_HtsB14x09(0).BokaShisanGaku3
        End If

        Dim HojinShinkokushoShishutsuKingaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB15ResultData.M_HtsB15.Count Then
            HojinShinkokushoShishutsuKingaku = NDec(reportData.HtsPrintResultClass.HtsB15ResultData.M_HtsB15(0).ShishutsuTotal)
        End If

        Dim ShutokuGaku As Decimal = 0
        Dim SashikiShutokuGaku As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB16x01ResultData.M_HtsB16x01.Count Then
            ShutokuGaku = NDec(reportData.HtsPrintResultClass.HtsB16x01ResultData.M_HtsB16x01(0).ShutokuGaku)
            SashikiShutokuGaku = NDec(reportData.HtsPrintResultClass.HtsB16x01ResultData.M_HtsB16x01(0).SashihikiShutokuGaku)
        End If

        Dim ShutokuGaku2 As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB16x02ResultData.M_HtsB16x02.Count Then
            ShutokuGaku2 = NDec(reportData.HtsPrintResultClass.HtsB16x02ResultData.M_HtsB16x02(0).ShutokuGaku)
        End If

        ' Three columns of the same table are read in three separate blocks; they are only ever
        ' used together, in a single OrElse test for HtsB16x04Edit.
        Dim LeaseShutokuGaku_kyuido As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB16x04ResultData.M_HtsB16x04.Count Then
            LeaseShutokuGaku_kyuido = NDec(reportData.HtsPrintResultClass.HtsB16x04ResultData.M_HtsB16x04(0).KyuKokugaiLeaseShutokuGaku)
        End If

        Dim LeaseShutokuGaku_shinkidou As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB16x04ResultData.M_HtsB16x04.Count Then
            LeaseShutokuGaku_shinkidou = NDec(reportData.HtsPrintResultClass.HtsB16x04ResultData.M_HtsB16x04(0).KyuLeaseShutokuGaku)
        End If

        Dim LeaseShutokuGaku As Decimal = 0                        'リース資産　取得価額
        If 0 <> reportData.HtsPrintResultClass.HtsB16x04ResultData.M_HtsB16x04.Count Then
            LeaseShutokuGaku = NDec(reportData.HtsPrintResultClass.HtsB16x04ResultData.M_HtsB16x04(0).LeaseShutokuGaku)
        End If

        Dim KukanShishutuGaku1 As Decimal = 0
        Dim KukanShishutuGaku2 As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB16x06ResultData.M_HtsB16x06.Count Then
            KukanShishutuGaku1 = NDec(reportData.HtsPrintResultClass.HtsB16x06ResultData.M_HtsB16x06(0).KintoShishutsuTotal)
            KukanShishutuGaku2 = NDec(reportData.HtsPrintResultClass.HtsB16x06ResultData.M_HtsB16x06(0).IchijiShishutsuTotal)
        End If

        Dim TokiShutokuGakuTotal As Decimal = 0
        If 0 <> reportData.HtsPrintResultClass.HtsB16x07ResultData.M_HtsB16x07.Count Then
            TokiShutokuGakuTotal = NDec(reportData.HtsPrintResultClass.HtsB16x07ResultData.M_HtsB16x07(0).TokiShutokuGakuTotal)
        End If

        Dim ShutokuKingakuTotal As Boolean = False
        If 0 <> reportData.HtsPrintResultClass.HtsB16x08ResultData.M_HtsB16x08.Count Then
            ' The loop does not stop at the first hit; the flag becomes True if any row's total is
            ' positive and never returns to False.
            For i As Integer = 0 To reportData.HtsPrintResultClass.HtsB16x08ResultData.M_HtsB16x08.Rows.Count - 1
                If NDec(reportData.HtsPrintResultClass.HtsB16x08ResultData.M_HtsB16x08(i).ShutokuKingakuTotal) > 0 Then
                    ShutokuKingakuTotal = True
                End If
            Next
        End If

        Dim TokiSonkinKeirigaku As Boolean = False
        Dim SonkinChokaZenkiKurikoshigaku As Boolean = False
        If 0 <> reportData.HtsPrintResultClass.HtsB16x10MeisaiResultData.M_HtsB16x10Meisai.Count Then
            ' The two flags are set independently per row; either one, from any row, is enough to
            ' list HtsB16x10Edit later.
            For i As Integer = 0 To reportData.HtsPrintResultClass.HtsB16x10MeisaiResultData.M_HtsB16x10Meisai.Rows.Count - 1
                If NDec(reportData.HtsPrintResultClass.HtsB16x10MeisaiResultData.M_HtsB16x10Meisai(i).TokiSonkinKeirigaku) > 0 Then
                    TokiSonkinKeirigaku = True
                End If
                If NDec(reportData.HtsPrintResultClass.HtsB16x10MeisaiResultData.M_HtsB16x10Meisai(i).SonkinChokaZenkiKurikoshigaku) > 0 Then
                    SonkinChokaZenkiKurikoshigaku = True
                End If
            Next
        End If

        '災害損失金額
        Dim SonshitsuGakuTotal As Decimal = 0
        If 0 < reportData.HtsPrintResultClass.HtsSaigaiSonshitsuResultData.M_HtsSaigaiSonshitsu.Count Then
            SonshitsuGakuTotal = NDec(reportData.HtsPrintResultClass.HtsSaigaiSonshitsuResultData.M_HtsSaigaiSonshitsu(0).SonshitsuGakuTotal)
        End If

        Dim KyorokuiKariireGaku As Decimal = 0
        If 0 < reportData.HtsPrintResultClass.HtsSaigaiSonkinResultData.M_HtsSaigaiSonkin.Count Then
            KyorokuiKariireGaku = NDec(reportData.HtsPrintResultClass.HtsSaigaiSonkinResultData.M_HtsSaigaiSonkin(0).TokiKuriireGaku)
        End If

        Dim jiyu_tibou_fusannyuGaku As Decimal = 0
        Dim jiyu_zandhaka2 As Decimal = 0
        If 0 < reportData.HtsPrintResultClass.HtsSaigaiEkikinResultData.M_HtsSaigaiEkikin.Count Then
            jiyu_tibou_fusannyuGaku = NDec(reportData.HtsPrintResultClass.HtsSaigaiEkikinResultData.M_HtsSaigaiEkikin(0).EkikinSannyuGaku)
            jiyu_zandhaka2 = NDec(reportData.HtsPrintResultClass.HtsSaigaiEkikinResultData.M_HtsSaigaiEkikin(0).KimatsuSaigaiTokubetsuZandaka)
        End If

        Dim KampuKingaku As Decimal = 0
        ' This refund amount is consulted only in the HtsKampuSeikyu branch.
        If 0 < reportData.HtsPrintResultClass.HtsKampuSeikyushoResultData.M_HtsKampuSeikyusho.Count Then
            KampuKingaku = NDec(reportData.HtsPrintResultClass.HtsKampuSeikyushoResultData.M_HtsKampuSeikyusho(0).KampuKingaku)
        End If

        Dim SaigaiKampuKingaku As Decimal = 0
        If 0 < reportData.HtsPrintResultClass.HtsSaigaiKampuSeikyuResultData.M_HtsSaigaiKampuSeikyu.Count Then
            ' Row 0 is read whenever the table has any row, and row 1 when it exists. For
            ' example, refund amounts 300 and -100 give 200, which lists the disaster refund
            ' forms.
            SaigaiKampuKingaku = NDec(reportData.HtsPrintResultClass.HtsSaigaiKampuSeikyuResultData.M_HtsSaigaiKampuSeikyu(0).KampuKingaku)
            If 1 < reportData.HtsPrintResultClass.HtsSaigaiKampuSeikyuResultData.M_HtsSaigaiKampuSeikyu.Count Then
                SaigaiKampuKingaku += NDec(reportData.HtsPrintResultClass.HtsSaigaiKampuSeikyuResultData.M_HtsSaigaiKampuSeikyu(1).KampuKingaku)
            End If
        End If

        Dim isHtsFuhyo As Boolean = False
        Dim isKampuSeikyu As Boolean = False
        Dim isHts2 As Boolean = False
        Dim isSaigaiKampuSeikyu As Boolean = False

        ' The IDs are compared with case-sensitive String.Equals and the first match wins; any
        ' other ID falls through to the general branch. A Nothing SubSystemID makes the first
        ' Equals call throw NullReferenceException.
        If (usercontext.SubSystemID).Equals("HtsFuhyo") = True Then
            isHtsFuhyo = True
        ElseIf (usercontext.SubSystemID).Equals("HtsKampuSeikyu") = True Then
            isKampuSeikyu = True
        ElseIf (usercontext.SubSystemID).Equals("Hts2") = True Then
            isHts2 = True
        ElseIf (usercontext.SubSystemID).Equals("HtsSaigaiKampuSeikyu") = True Then
            isSaigaiKampuSeikyu = True
        End If
        ' General return branch: the Add calls run in a fixed order, and that order becomes the
        ' order of the returned array and of the report entries in EtaxDataMake.
        If Not isHtsFuhyo AndAlso Not isKampuSeikyu AndAlso Not isHts2 AndAlso Not isSaigaiKampuSeikyu Then

            Dim gaitoMeisai As New ArrayList

            ' These two forms are always listed, even when every table is empty.
            gaitoMeisai.Add("HtsB01Edit")
            gaitoMeisai.Add("HtsB01JiyoEdit")
            ' Only a hojinKbn of exactly "0" adds this form; an empty code from an empty
            ' basic-info table does not.
            If hojinKbn = "0" Then
                gaitoMeisai.Add("HtsB02Edit")
            End If
            ' All three conditions must hold: shinkokuKbn "0" or "1", a judgment result of "0" and
            ' hojinKbn "0"; then both B03x01 forms are added together.
            If shinkokuKbn = "0" OrElse shinkokuKbn = "1" Then
                If koekiHojinShadanHantei = "0" AndAlso hojinKbn = "0" Then
                    gaitoMeisai.Add("HtsB03x01Edit")
                    gaitoMeisai.Add("HtsB03x01fEdit")
                End If
            End If
            gaitoMeisai.Add("HtsB04EditControl")
            gaitoMeisai.Add("HtsB05x01DenEdit")
            ' Either capital total being positive is enough; for example an opening total of 0
            ' with a net total of 500 still lists HtsB05x01fEdit.
            If kishuShihonTotal > 0 OrElse sashihikiShihonTotal > 0 Then
                gaitoMeisai.Add("HtsB05x01fEdit")
            End If
            gaitoMeisai.Add("HtsB05x02Edit")
            If KojoShotokuTotal1 > 0 Then
                gaitoMeisai.Add("HtsB06x01EditControl")
            End If

            Dim hasHtsWB06x02Edit As Boolean = False
            ' The Then part is empty on purpose so that the flag becomes True only when at least
            ' one of the ten amounts is above 0; for example all zeros except 1 in
            ' TokiSubYoyugakuYokukiKurikoshigaku sets it.
            If 0 >= TotalYoyugakuTokiShiyogaku AndAlso _
               0 >= TotalYoyugakuTokiShiyogakuSoto AndAlso _
               0 >= TotalYoyugakuYokukiKurikoshigaku AndAlso _
               0 >= TokiKojoGendogakuOverTokishiyogaku AndAlso _
               0 >= TokiKojoGendogakuOverTokishiyogakuSoto AndAlso _
               0 >= TokiKojoGendogakuOverYokukiKurikoshigaku AndAlso _
               0 >= TotalSubYoyugakuTokiShiyogaku AndAlso _
               0 >= TotalSubYoyugakuYokukiKurikoshigaku AndAlso _
               0 >= TokiSubYoyugakuTokiShiyogaku AndAlso _
               0 >= TokiSubYoyugakuYokukiKurikoshigaku Then
            Else
                hasHtsWB06x02Edit = True
            End If

            ' Same empty-Then form: HtsB06x02Edit is listed when either deduction amount is
            ' positive or when the flag above is set, so the B06x03 amounts also pull in B06x02.
            If 0 >= TokiKojoKingaku AndAlso _
               0 >= ChihoForeignZeiKojogaku AndAlso _
               hasHtsWB06x02Edit = False Then
            Else
                gaitoMeisai.Add("HtsB06x02Edit")
            End If

            If 0 < GengakuForeignHojinZeigakuCalc OrElse 0 < TokiKojoForeignHojinZeigakuCalc Then
                gaitoMeisai.Add("HtsB06x02x02Edit")
            End If

            ' Added after HtsB06x02x02Edit, so in the returned order B06x03 follows B06x02x02
            ' rather than B06x02 directly.
            If hasHtsWB06x02Edit = True Then
                gaitoMeisai.Add("HtsB06x03Edit")
            End If

            If 0 < TotalDofukenZei OrElse 0 < TotalShichosonZei Then
                gaitoMeisai.Add("HtsB06x03fx01Edit")
            End If

            If 0 < NofuKojoForeignHojinZeigaku OrElse _
               0 < MinashiKojoForeignHojinZeigaku OrElse _
               0 < GengakuNofuKojoForeignHojinZeigaku OrElse _
               0 < GengakuMinashiKojoForeignHojinZeigaku Then
                gaitoMeisai.Add("HtsB06x04Edit")
            End If

            ' Word-processor forms depend only on the output-info rows, not on any calculated
            ' amount; see CheckWordProcesserOutput.
            If CheckWordProcesserOutput(reportData, "HtsWB06x05x02Edit") = True Then
                gaitoMeisai.Add("HtsWB06x05x02Edit")
            End If

            Dim shikenKenkyuhi As Decimal = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).ShikenKenkyuhi
            Dim tokuteiZeigakuKojoKiteiTekiyoKahi As Boolean = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).TokuteiZeigakuKojoKiteiTekiyoKahi
            Dim hasHtsB06x11Edit As Boolean = False
            Dim hasHtsB06x07Edit As Boolean = False
            Dim hasHtsB06x09Edit As Boolean = False
            Dim hasHtsB06x12Edit As Boolean = False
            ' With shikenKenkyuhiChohyoKbn "1", a blue-return client with positive research cost
            ' gets B06x09 and B06x11, and B06x07 too unless chushoKigyoKbn is True; for example
            ' cost 300 with chushoKigyoKbn True lists B06x09 and B06x11 only.
            If aoiroShinkokuKbn AndAlso shikenKenkyuhiChohyoKbn.Equals("1") AndAlso 0 < shikenKenkyuhi Then
                hasHtsB06x09Edit = True
                hasHtsB06x11Edit = True
                hasHtsB06x07Edit = True
            End If
            ' A positive special research amount raises B06x12, B06x11 and B06x07 independently of
            ' the research-cost code, so B06x11 can be set by more than one rule but is added
            ' once.
            If aoiroShinkokuKbn AndAlso 0 < SpecialKenkyuGaku Then
                hasHtsB06x12Edit = True
                hasHtsB06x11Edit = True
                hasHtsB06x07Edit = True
            End If
            If aoiroShinkokuKbn AndAlso 0 < TokiKojoKanogaku Then
                gaitoMeisai.Add("HtsB06x06Edit")
            End If
            If aoiroShinkokuKbn Then
                ' Each pair is summed before the test, so a deductible amount of 100 and an excess
                ' amount of -100 count as 0 for that pair; any single pair with a positive sum
                ' lists HtsB06x06fEdit.
                If 0 < ChushoKikaiShutokuKojoKanogakuZenkiKei + ChushoKikaiShutokuChokaKoseigakuZenkiKei OrElse _
                   0 < OkinawaKikaishutokuKojoKanogakuZenkiKei + OkinawaKikaishutokuChokaKoseigakuZenkiKei OrElse _
                   0 < ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei + ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei OrElse _
                   0 < KyuyoUpKojoKanogakuZenkiKei + KyuyoChokaKoseigakuZenkiKei OrElse _
                   0 < SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei + SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei OrElse _
                   0 < SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei + SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei OrElse _
                   0 < FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei + FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei Then
                    gaitoMeisai.Add("HtsB06x06fEdit")
                End If
            End If
            ' The flags are collected first and added here in a fixed order (B06x07, B06x09,
            ' B06x10, B06x11, B06x12), whatever order the rules above set them in.
            If hasHtsB06x07Edit AndAlso Not chushoKigyoKbn Then
                gaitoMeisai.Add("HtsB06x07Edit")
            End If
            If hasHtsB06x09Edit Then
                gaitoMeisai.Add("HtsB06x09Edit")
            End If
            ' Research-cost code "2" lists B06x10 directly and turns on B06x11, which is added
            ' just below; code "1" instead goes through the B06x09 path.
            If aoiroShinkokuKbn AndAlso shikenKenkyuhiChohyoKbn.Equals("2") AndAlso 0 < shikenKenkyuhi Then
                gaitoMeisai.Add("HtsB06x10Edit")
                hasHtsB06x11Edit = True
            End If
            If hasHtsB06x11Edit Then
                gaitoMeisai.Add("HtsB06x11Edit")
            End If
            If hasHtsB06x12Edit Then
                gaitoMeisai.Add("HtsB06x12Edit")
            End If
            If aoiroShinkokuKbn Then
                ' DataTable.Compute returns DBNull.Value when the table has no rows, and the
                ' result goes through NDec before the comparison.
                Dim totalShutokuGakuB06x15 As Decimal = NDec(reportData.HtsPrintResultClass.HtsB06x15MeisaiResultData.M_HtsB06x15Meisai.Compute("SUM(ShutokuGaku)", ""))
                If 0 < totalShutokuGakuB06x15 OrElse _
                   0 < chokaYokuzenkiKurikoshigaku OrElse _
                   0 < reportData.HtsPrintResultClass.HtsB06x15ResultData.M_HtsB06x15(0).YokukiChokaSubTotalZenkiKurikoshi Then
                    gaitoMeisai.Add("HtsB06x15Edit")
                End If
            End If
            If CheckWordProcesserOutput(reportData, "HtsWB06x22Edit") = True Then
                gaitoMeisai.Add("HtsWB06x22Edit")
            End If
            If aoiroShinkokuKbn Then
                ' The detail rows' ShutokuGaku sum is one of three values checked; any of them
                ' above 0 lists HtsB06x23Edit.
                Dim yokukiTotalYokukiKurikoshigaku As Decimal = NDec(reportData.HtsPrintResultClass.HtsB06x23MeisaiResultData.M_HtsB06x23Meisai.Compute("SUM(ShutokuGaku)", ""))
                If 0 < yokukiTotalYokukiKurikoshigaku OrElse _
                   0 < reportData.HtsPrintResultClass.HtsB06x23ResultData.M_HtsB06x23(0).YokukiTotalYokukiKurikoshigaku OrElse _
                   0 < reportData.HtsPrintResultClass.HtsB06x23ResultData.M_HtsB06x23(0).YokukiSubTotalZenkiKurikoshigaku Then
                    gaitoMeisai.Add("HtsB06x23Edit")
                End If
            End If
            ' HtsB06x24Edit needs the domestic payroll amount, while HtsB06x24f1Edit below also
            ' accepts a carried-forward amount; for example payroll 0 with carry-forward 50 lists
            ' only HtsB06x24f1Edit.
            If aoiroShinkokuKbn AndAlso 0 < KoyoShaKokunaiKyuyoShiharaiGaku Then
                gaitoMeisai.Add("HtsB06x24Edit")
            End If
            If aoiroShinkokuKbn Then
                If 0 < KoyoShaKokunaiKyuyoShiharaiGaku OrElse 0 < ZenkiKurikoshiGaku Then
                    gaitoMeisai.Add("HtsB06x24f1Edit")
                End If
            End If

            If MisumiKessonGakuTotal > 0 OrElse TokiKessonGaku > 0 Then
                gaitoMeisai.Add("HtsB07x01Edit")
            End If

            ' selectKbn picks which amount counts: with "1", a KoseiTokiKojoGaku of 500 and a
            ' SaiseiTokiKojoGaku of 0 lists nothing. Any other selectKbn value never lists
            ' HtsB07x03Edit.
            If (selectKbn = "0" AndAlso KoseiTokiKojoGaku > 0) OrElse _
               (selectKbn = "1" AndAlso SaiseiTokiKojoGaku > 0) Then
                gaitoMeisai.Add("HtsB07x03Edit")
            End If

            If TokiKojoGaku > 0 Then
                gaitoMeisai.Add("HtsB07x04Edit")
            End If

            If EkikinFusannyuGaku > 0 Then
                gaitoMeisai.Add("HtsB08x01Edit")
            End If

            If CheckWordProcesserOutput(reportData, "HtsWB08x02Edit") = True Then
                gaitoMeisai.Add("HtsWB08x02Edit")
            End If
            If CheckWordProcesserOutput(reportData, "HtsWB09x01Edit") = True Then
                gaitoMeisai.Add("HtsWB09x01Edit")
            End If
            If CheckWordProcesserOutput(reportData, "HtsWB09x02Edit") = True Then
                gaitoMeisai.Add("HtsWB09x02Edit")
            End If
            If CheckWordProcesserOutput(reportData, "HtsWB10x06Edit") = True Then
                gaitoMeisai.Add("HtsWB10x06Edit")
            End If

            ' The summed detail total from all rows is tested alongside the two first-row amounts.
            If ShahoSonkinGaku > 0 OrElse _
               NogyoTokuKojoGaku > 0 OrElse _
               TokuteiKikinSonkinGaku > 0 Then
                gaitoMeisai.Add("HtsB10x08Edit")
            End If

            ' Three similarly named carry-back amounts come from three different tables, and each
            ' one controls only its own form.
            If TokiKuriireTotal > 0 Then
                gaitoMeisai.Add("HtsB11x01Edit")
            End If
            If ToukiKuriireGaku > 0 Then
                gaitoMeisai.Add("HtsB11x01x02DenEdit")
            End If
            If TokiKuriireGaku > 0 Then
                gaitoMeisai.Add("HtsB11x02Edit")
            End If

            If CheckWordProcesserOutput(reportData, "HtsWB12x13Edit") = True Then
                gaitoMeisai.Add("HtsWB12x13Edit")
            End If
            If CheckWordProcesserOutput(reportData, "HtsWB13x01Edit") = True Then
                gaitoMeisai.Add("HtsWB13x01Edit")
            End If
            If CheckWordProcesserOutput(reportData, "HtsWB13x02Edit") = True Then
                gaitoMeisai.Add("HtsWB13x02Edit")
            End If
            If CheckWordProcesserOutput(reportData, "HtsWB13x03Edit") = True Then
                gaitoMeisai.Add("HtsWB13x03Edit")
            End If
            If CheckWordProcesserOutput(reportData, "HtsWB13x04Edit") = True Then
                gaitoMeisai.Add("HtsWB13x04Edit")
            End If
            If CheckWordProcesserOutput(reportData, "HtsWB13x05Edit") = True Then
                gaitoMeisai.Add("HtsWB13x05Edit")
            End If

            If jiyu_koekiHojinKifuShishutsuTotalGaku > 0 OrElse jiyu_tokuteiHojinjigyoshaKifuShishutsuGaku > 0 Then
                gaitoMeisai.Add("HtsB14x02EditControl")
            End If

            If 0 < TokiSonkinSannyuGaku OrElse _
               0 < jiyu_chusho_jyunbi_tokiEkikinSannyuGaku OrElse _
               0 < RiekiChoseiTokiEkikinSannyuGaku OrElse _
               0 < SonshitsuChoseiTokiSonkinSannyuGaku Then
                gaitoMeisai.Add("HtsB14x06Edit")
            End If

            If jiyu_tibou_kessonkin > 0 OrElse _
                jiyu_zandhaka > 0 OrElse _
                jiyu_tibou_kessonkin2 > 0 OrElse _
                jiyu_kashitsukinShin > 0 OrElse _
                jiyu_tibou_kessonkin3 > 0 Then
                gaitoMeisai.Add("HtsB14x09Edit")
            End If

            If HojinShinkokushoShishutsuKingaku > 0 Then
                gaitoMeisai.Add("HtsB15Edit")
            End If

            If ShutokuGaku > 0 OrElse SashikiShutokuGaku > 0 Then
                gaitoMeisai.Add("HtsB16x01Edit")
            End If

            If ShutokuGaku2 > 0 Then
                gaitoMeisai.Add("HtsB16x02Edit")
            End If

            If LeaseShutokuGaku_kyuido > 0 OrElse LeaseShutokuGaku_shinkidou > 0 OrElse LeaseShutokuGaku > 0 Then
                gaitoMeisai.Add("HtsB16x04Edit")
            End If

            ' Or evaluates both sides, unlike the OrElse used elsewhere; the result is the same
            ' here because both sides are plain comparisons.
            If KukanShishutuGaku1 > 0 Or KukanShishutuGaku2 > 0 Then
                gaitoMeisai.Add("HtsB16x06Edit")
            End If
            If TokiShutokuGakuTotal > 0 Then
                gaitoMeisai.Add("HtsB16x07Edit")
            End If
            If ShutokuKingakuTotal Then
                gaitoMeisai.Add("HtsB16x08Edit")
            End If

            If CheckWordProcesserOutput(reportData, "HtsWB16x09Edit") = True Then
                gaitoMeisai.Add("HtsWB16x09Edit")
            End If

            If TokiSonkinKeirigaku OrElse _
               SonkinChokaZenkiKurikoshigaku OrElse _
               0 < reportData.HtsPrintResultClass.HtsB16x10ResultData.M_HtsB16x10(0).TokiSonkinSanyugaku Then
                gaitoMeisai.Add("HtsB16x10Edit")
            End If

            If CheckWordProcesserOutput(reportData, "HtsWB17x04Edit") = True Then
                gaitoMeisai.Add("HtsWB17x04Edit")
            End If

            ' The applicable-amount statement is always the last entry of the general list when it
            ' is present.
            If isTekiyoMeisai Then
                gaitoMeisai.Add("HtsTeikiyogakumeisaiEdit")
            End If

            ' Unless isDataMake is set, reportData.HtsPrintResultClass is disposed in every
            ' branch before the list is returned.
            If Not isDataMake Then reportData.HtsPrintResultClass.Dispose()
            ' ToArray with GetType(String) returns a typed String array keeping the insertion
            ' order, which the CType then exposes as String().
            Return CType(gaitoMeisai.ToArray(GetType(String)), String())

        ElseIf isKampuSeikyu = True Then

            ' Refund branch: a form is listed only for a blue-return client with shinkokuKbn "0"
            ' or "1" and a positive refund amount; SeisanHojinKbn "1" or "2" lists it directly,
            ' "0" goes through the capital test, and any other value lists nothing.
            Dim gaitoMeisai As New ArrayList
            If aoiroShinkokuKbn = True Then
                If shinkokuKbn.Equals("0") OrElse shinkokuKbn.Equals("1") Then
                    If 0 < KampuKingaku Then
                        If SeisanHojinKbn.Equals("1") OrElse _
                           SeisanHojinKbn.Equals("2") Then
                            gaitoMeisai.Add("HtsKampuSeikyuEdit")
                        ElseIf SeisanHojinKbn.Equals("0") Then
                            Dim isKyoyuSisaku As Boolean = False
                            Dim shihonkinToBe As Decimal = 0
                            ' When the fiscal year's end date falls inside this window, the larger
                            ' capital limit applies and isKyoyuSisaku stays False; otherwise the
                            ' smaller limit applies and the small-company code below also has to
                            ' match.
                            If DateValue("2020/2/1") <= usercontext.Komonsaki.ToJigyoNendo AndAlso _
                               usercontext.Komonsaki.ToJigyoNendo <= DateValue("2022/1/31") Then
                                shihonkinToBe = 1000000000
                            Else
                                shihonkinToBe = 100000000
                                isKyoyuSisaku = True
                            End If

                            Dim kibanHikiitUmu As Boolean = False

                            ' The client's capital is compared with the chosen limit; for example
                            ' a capital of 300,000,000 passes against 1,000,000,000 but fails
                            ' against 100,000,000.
                            If (reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).Shihonkin <= shihonkinToBe) Then
                                kibanHikiitUmu = True
                            Else
                                kibanHikiitUmu = False
                            End If
                            ' Only matters outside the window, where a passing capital test also
                            ' needs HiChushoHojinKbn "0".
                            Dim isChushoHojin As Boolean = "0".Equals(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).HiChushoHojinKbn)

                            ' hojinKbn "0" or "4" lists the refund form when the capital test
                            ' passes under the applicable window rule, or whenever
                            ' futsuHojinIppanShadanKbn is True regardless of capital.
                            If ("0".Equals(hojinKbn) OrElse "4".Equals(hojinKbn)) AndAlso _
                               ((kibanHikiitUmu = True AndAlso isKyoyuSisaku = False) OrElse _
                               (kibanHikiitUmu = True AndAlso isKyoyuSisaku = True AndAlso isChushoHojin = True) OrElse _
                               futsuHojinIppanShadanKbn = True) Then
                                gaitoMeisai.Add("HtsKampuSeikyuEdit")
                            ElseIf Not ("0".Equals(hojinKbn) OrElse "4".Equals(hojinKbn)) Then
                                gaitoMeisai.Add("HtsKampuSeikyuEdit")
                            End If
                        End If
                    End If
                End If
            End If

            If Not isDataMake Then reportData.HtsPrintResultClass.Dispose()
            Return CType(gaitoMeisai.ToArray(GetType(String)), String())

        ElseIf isHtsFuhyo = True Then

            ' The HtsFuhyo sub-system never selects a form, so EtaxDataMake registers nothing and
            ' does not start the report controller.
            Dim gaitoMeisai As New ArrayList
            If Not isDataMake Then reportData.HtsPrintResultClass.Dispose()
            Return CType(gaitoMeisai.ToArray(GetType(String)), String())

        ElseIf isHts2 = True Then

            ' This branch uses <> 0 instead of > 0, so negative totals list forms too; for example
            ' a loss total of -10 still adds HtsSaigaiSonshitsuEdit.
            Dim gaitoMeisai As New ArrayList
            If 0 <> SonshitsuGakuTotal Then
                gaitoMeisai.Add("HtsSaigaiSonshitsuEdit")
            End If

            If 0 <> KyorokuiKariireGaku Then
                gaitoMeisai.Add("HtsSaigaiSonkinEdit")
            End If

            ' Either the income amount or the closing balance being non-zero lists the disaster
            ' income form.
            If (0 <> jiyu_tibou_fusannyuGaku OrElse 0 <> jiyu_zandhaka2) Then
                gaitoMeisai.Add("HtsSaigaiEkikinEdit")
            End If

            If Not isDataMake Then reportData.HtsPrintResultClass.Dispose()

            Return CType(gaitoMeisai.ToArray(GetType(String)), String())

        ElseIf isSaigaiKampuSeikyu = True Then

            Dim gaitoMeisai As New ArrayList
            ' Both disaster forms are listed together and only when the combined refund amount
            ' from the first two rows is positive.
            If 0 < SaigaiKampuKingaku Then
                gaitoMeisai.Add("HtsSaigaiKampuSeikyuEdit")
                gaitoMeisai.Add("HtsSaigaiKessonEdit")
            End If

            If Not isDataMake Then reportData.HtsPrintResultClass.Dispose()

            Return CType(gaitoMeisai.ToArray(GetType(String)), String())

        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' 全ての計算を行います
    ''' </summary>
    ''' <param name="usercontext">ログオンユーザー情報</param>
    Private Function HtsAllCalc(ByVal usercontext As UserContextData) As DataSet

        ' New gateway instances are created on each call, so every call to HtsAllCalc fetches the
        ' input afresh rather than reusing earlier data.
        Dim htsShinkokushoBL As New HtsShinkokushoInputBusinessLogicGW

        Dim inputData As HtsShinkokushoInputData
        ' Loads the return's input data with an empty string as the second argument; the result is
        ' converted to a DataSet before calculation.
        inputData = htsShinkokushoBL.GetDataKobetsu(usercontext, String.Empty)

        '計算を行なう
        Dim allCalcLogicGw As New HtsAllCalcLogicGW
        ' CalcControl receives the input as a DataSet and its returned DataSet is passed straight
        ' back to the caller without further changes.
        Return allCalcLogicGw.CalcControl(usercontext, HtsCommon.ToDataSetShinkokushoData(inputData))

    End Function

    ''' <summary>
    ''' ワープロ出力項目のチェック処理(指定された出力クラスの出力が必要な場合、trueを返す)
    ''' </summary>
    ''' <param name="reportData">印刷データ</param>
    ''' <param name="reportClassName">出力クラス名称</param>
    ''' <returns>チェック結果</returns>
    Private Function CheckWordProcesserOutput(ByVal reportData As HtsReportResultData, _
                                              ByVal reportClassName As String) As Boolean

        'ワープロ出力情報より、指定された出力クラス名で
        '出力区分が'1'のものを検索
        If reportData.HtsPrintResultClass.HtsWordProcessorOutputInfoResultData.M_HtsWordProcessorOutputInfo.AsEnumerable() _
        .Any(Function(r) reportClassName.Equals(r.ReportClassName) AndAlso "1".Equals(r.OutputKbn)) Then
            Return True
        End If

        Return False

    End Function

End Class
